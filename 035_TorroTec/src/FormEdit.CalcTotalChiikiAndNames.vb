' Builds the per-service-type summary table of a billing form and fills a totals grid from it.
' CalcTotalChiiki rebuilds the Syukei table in dsSeikyu from two sources: the distinct service
' types it already holds and those found in the Meisai detail rows. It prices each row, then sets
' PageNo and ColNo so the rows fit the column count of FGridSyuukei. GridSum then sums the Syukei
' rows into column 0 of FGridGoukei, so it reads what CalcTotalChiiki wrote; both set the shared
' EditOn flag, and arithmetic failures set OverFlow. The remaining helpers select business names
' in combo boxes by code, read a unit price for a region and service type from the database, and
' turn codes into display labels.
Partial Public Class FormEdit
    Inherits System.Windows.Forms.Form


    'サービス種類別集計行
    Private Structure SeikyuSyukei
        ''' <summary>
        ''' Only SvcSyuruiCD, Nissu and DecRiyoFutan are filled in CalcTotalChiiki, where they carry
        ''' each service type's day count and decided user charge across the clearing of the Syukei
        ''' table.
        ''' </summary>
        Dim SvcSyuruiCD As String
        Dim Nissu As Integer                              '請求対象日数
        Dim KyufuRitu As Integer                          '給付率
        Dim AGenGaku As Integer                         'Ａ現単位数金額
        Dim RiyouFtnGaku As Integer                  '利用者負担額（計算値）
        Dim DecRiyoFutan As Integer               '利用者負担額
        Dim NissuKanriFrom As Integer          '日数管理開始日
        Dim NissuKanriTo As Integer                 '日数管理終了日
        Dim NissuKanriCount As Integer   '日数管理 請求対象日数
        Dim NissuKanriSum As Integer       '日数管理 累積実績日数
    End Structure

    'サービスコード名
    Private Structure ServiceCDInfo
        Dim ServiceMei As String
        Dim Tanisu As Integer       '単位数
        Dim TankaKubun As String  '地域
        Dim Geikihen As String
        Dim RiyoFutan As Integer  '利用者負担単価
    End Structure

#Region "集計処理"
    Private Sub CalcTotalChiiki(ByVal JogenKanri As Boolean)

        Dim db As DordaVo.ClassComProc
        Dim dv As DataView
        Dim drv As DataRowView

        dv = New DataView(dsSeikyu.Tables("Syukei"), "", "PageNo, ColNo", DataViewRowState.CurrentRows)

        'サービスコード数分＋１行
        Dim i, cnt, sum1, sum2, sum3, ca_pageorg, ca_pageno, ca_colno As Integer, ws_sql, ws_SvcSyuruiCD As String
        ' Index 0 is never filled and slots start at 1, so Length - 1 is the number of distinct
        ' service types collected.
        Dim SeikyuInfo(0) As SeikyuSyukei
        Dim ex As Exception

        i = 0
        For j As Integer = 0 To dv.Count - 1
            If dv(j)("SvcSyuruiCD") <> "" Then
                ' Linear search of the collected types; when the code is absent the loop runs out
                ' with i equal to Length, which is exactly the new slot that ReDim Preserve adds.
                For i = 1 To SeikyuInfo.Length - 1
                    If dv(j)("SvcSyuruiCD") = SeikyuInfo(i).SvcSyuruiCD Then Exit For
                Next i
                If i = SeikyuInfo.Length Then
                    ReDim Preserve SeikyuInfo(i)
                    ' Only the first row of each type, in PageNo, ColNo order, supplies the kept
                    ' day count and decided user charge; later rows of the same type are ignored.
                    SeikyuInfo(i).SvcSyuruiCD = CType(dv(j)("SvcSyuruiCD"), String)
                    SeikyuInfo(i).Nissu = CType(dv(j)("Nissuu"), Integer)
                    SeikyuInfo(i).DecRiyoFutan = CType(dv(j)("DecRyoFtn"), Integer)
                End If
            End If
        Next j

        ' Every current row is deleted and AcceptChanges drops them, so the table is empty and
        ' each row added next sits at index i - 1.
        Do While dv.Count > 0
            dv.Delete(0)
        Loop
        dsSeikyu.AcceptChanges()
        dv.Dispose()
        dv = Nothing


        'サービス種類の分の行を追加
        For i = 1 To SeikyuInfo.Length - 1
            dsSeikyu.Tables("Syukei").Rows.Add(New Object() {})
            With dsSeikyu.Tables("Syukei").Rows(i - 1)
                ' PageNo here is only a provisional order value; the final PageNo and ColNo are
                ' assigned at the end of this method.
                .Item("PageNo") = CType(i, String)
                .Item("ColNo") = 0
                .Item("SvcSyuruiCD") = SeikyuInfo(i).SvcSyuruiCD

                '※事業者種類のページにも必要なので消さないでください※
                .Item("Nissuu") = SeikyuInfo(i).Nissu
                .Item("DecRyoFtn") = SeikyuInfo(i).DecRiyoFutan
                ' ColType 0 marks a row no detail line has touched yet; the first detail line for
                ' the type switches it to 1 and sets the fixed unit price of 10.
                .Item("ColType") = 0
                .Item("Tanka") = 0
                .Item("Tanisuu") = 0
                '2014/11/13 利用者負担額セット
                .Item("KF_RiyouFtnGaku") = 0
            End With
        Next i
        ' cnt starts at the number of rebuilt rows so that types seen only in the detail rows get
        ' the next PageNo values.
        cnt = SeikyuInfo.Length - 1
        dsSeikyu.AcceptChanges()

        drv = Nothing

        For j As Integer = 0 To dsSeikyu.Tables("Meisai").Rows.Count - 1
            With dsSeikyu.Tables("Meisai").Rows(j)
                ' The service type is the first two characters of the service code; units and user
                ' charge are per-time values multiplied by SvcCnt, e.g. Tanisuu 250 with SvcCnt 4
                ' adds 1000 units.
                ws_SvcSyuruiCD = Mid(CType(.Item("SvcCD"), String), 1, 2)
                sum1 = CType(.Item("SvcCnt"), Integer)              '日数
                sum2 = CType(.Item("Tanisuu") * sum1, Integer)      '単位数
                sum3 = CType(.Item("RiyoFutan") * sum1, Integer)    '利用者負担額  '2014/11/13 集計欄に反映
            End With

            If ws_SvcSyuruiCD <> "" Then
                '対象のCDがあるかさがす。
                ws_sql = "SvcSyuruiCD = '" & ws_SvcSyuruiCD & "'"
                ' At most one row matches, because the table was rebuilt from distinct types and a
                ' missing type is added here only once.
                dv = New DataView(dsSeikyu.Tables("Syukei"), ws_sql, "ColType", DataViewRowState.CurrentRows)
                If dv.Count = 0 Then
                    cnt = cnt + 1

                    ca_pageorg = cnt
                    ' A type found only in the detail rows gets a new row with the next PageNo; it
                    ' is committed to the table at EndEdit below.
                    drv = dv.AddNew()
                    drv("PageNo") = ca_pageorg
                    drv("ColNo") = 0
                    drv("SvcSyuruiCD") = ws_SvcSyuruiCD
                    drv("ColType") = 0
                    drv("Tanka") = 0
                    drv("Nissuu") = 0
                    drv("Tanisuu") = 0
                    drv("KF_RiyouFtnGaku") = 0
                    drv("DecRyoFtn") = 0

                Else
                    drv = dv.Item(0)
                End If
                drv.BeginEdit()
                If drv("ColType") = 0 Then
                    drv("ColType") = 1
                    drv("Tanka") = 10
                    drv("KyufuRitsu") = 0
                End If
                Try
                    ' Days are set only while still 0, so a count carried over from the earlier
                    ' Syukei row, or else the first detail row's count, is kept; units and user
                    ' charge accumulate over all detail rows of the type.
                    If drv("Nissuu") = 0 Then drv("Nissuu") += sum1
                    drv("Tanisuu") += sum2
                    drv("KF_RiyouFtnGaku") += sum3      '2014/11/13追加
                Catch ex
                    ' A failure does not stop the loop; it sets OverFlow so that one warning is
                    ' shown after all rows are processed.
                    OverFlow = True
                End Try
                drv.EndEdit()
                dv.Dispose()
                dv = Nothing
            End If
        Next j

        db = New DordaVo.ClassComProc

        '単位数と単価から費用総額を計算する
        dv = New DataView(dsSeikyu.Tables("Syukei"), "", "PageNo, ColType", DataViewRowState.CurrentRows)
        For i = 0 To dv.Count - 1
            drv = dv.Item(i)
            drv.BeginEdit()
            Try
                ' The benefit rate comes from the service type master: FutanKbn 1 copies KyufuRitu
                ' and any other value sets -1; when the type is not in the master, the rate set
                ' earlier is kept.
                For j As Integer = 0 To dsSvcSyurui.Tables(0).Rows.Count - 1
                    With dsSvcSyurui.Tables(0).Rows(j)
                        If .Item("SvcSyuruiCD") = drv("SvcSyuruiCD") Then
                            If .Item("FutanKbn") = 1 Then
                                drv("KyufuRitsu") = .Item("KyufuRitu")
                            Else
                                drv("KyufuRitsu") = -1
                            End If
                            Exit For
                        End If
                    End With
                Next j

                With drv
                    ' Cost total is units times unit price, truncated toward zero.
                    .Item("HiyouSum") = CType(Fix(CType(.Item("Tanisuu"), Decimal) * CType(.Item("Tanka"), Decimal)), Decimal)
                    ' With Tanisuu 1234, Tanka 10 and KyufuRitsu 90: HiyouSum is 12340,
                    ' KF_SeikyuuGaku is Fix(12340 * 90 / 100) = 11106, and KF_RiyouFtnGaku is
                    ' 1234. With a rate of -1, the accumulated user charge is kept and the claim
                    ' is the remainder.
                    If .Item("KyufuRitsu") >= 0 Then
                        .Item("KF_SeikyuuGaku") = CType(Fix(CType(.Item("HiyouSum"), Decimal) * CType(.Item("KyufuRitsu"), Decimal) / 100), Decimal)
                        .Item("KF_RiyouFtnGaku") = .Item("HiyouSum") - .Item("KF_SeikyuuGaku")
                    Else
                        .Item("KF_SeikyuuGaku") = .Item("HiyouSum") - .Item("KF_RiyouFtnGaku")             '2014/11/13COメント外す
                    End If
                    .Item("JougenGaku") = 0
                    .Item("AtpJgyGen") = 0
                    .Item("AtpRyoFtn") = 0
                    .Item("CyoRiyouFtnCom") = 0
                    .Item("RiyouFtnGaku") = 0
                    ' When upper-limit management is on, DecRyoFtn keeps the value carried over
                    ' from the earlier table (0 for new types); otherwise it takes the computed
                    ' user charge, and the claim is the cost minus that charge.
                    If Not JogenKanri Then
                        .Item("DecRyoFtn") = .Item("KF_RiyouFtnGaku")
                    End If
                    .Item("SCSeikyuuGaku") = .Item("HiyouSum") - .Item("DecRyoFtn")
                    .Item("KougakuSvcHi") = 0
                    .Item("RcpTkbTsh") = 0
                    .Item("JoseiSeikyuuGaku") = 0


                    'タイムスタディ対応項目初期化
                    .Item("NK_TkrFrom") = 0
                    .Item("NK_TkrTo") = 0
                    .Item("NK_TkrMonCnt") = 0
                    .Item("NK_TkrGskCnt") = 0
                End With

            Catch ex
                OverFlow = True
            End Try
            drv.EndEdit()
        Next i
        dv.Dispose()
        dv = Nothing
        dsSeikyu.AcceptChanges()

        ' Covers failures from both the detail accumulation loop and the pricing loop above.
        If OverFlow Then
            MsgBox("オーバーフローが発生しました。" & vbCrLf & vbCrLf & _
                   "単位数・回数を確認してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
        End If

        'データがなくなるまで既定の行数にデータをセット
        ca_colno = CInt((FGridSyuukei.Cols.Count - 1) / 2)
        ' ca_colno is (Cols.Count - 1) / 2, so 11 grid columns give 5 types per page; the page
        ' count rounds up (7 rows give 2 pages) and AllPage is only ever raised here.
        ca_pageorg = dsSeikyu.Tables("Syukei").Rows.Count \ ca_colno
        If ((dsSeikyu.Tables("Syukei").Rows.Count) Mod ca_colno) > 0 Then
            ca_pageorg = ca_pageorg + 1
        End If
        If AllPage < ca_pageorg Then
            AllPage = ca_pageorg
        End If

        ' Rows are renumbered in PageNo, ColType order, filling ColNo from 1 up to the per-page
        ' count before moving on: with 5 per page, 7 rows give page 1 columns 1-5 and page 2
        ' columns 1-2.
        dv = New DataView(dsSeikyu.Tables("Syukei"), "", "PageNo, ColType", DataViewRowState.CurrentRows)
        ca_pageorg = 1
        ca_pageno = 0
        For i = 0 To dv.Count - 1
            ca_pageno = ca_pageno + 1
            If ca_pageno > ca_colno Then
                ca_pageorg = ca_pageorg + 1
                ca_pageno = 1
            End If
            drv = dv.Item(i)
            drv.BeginEdit()
            drv("PageNo") = ca_pageorg
            drv("ColNo") = ca_pageno
            drv.EndEdit()
        Next i
        dv.Dispose()
        dv = Nothing
        dsSeikyu.AcceptChanges()

        db = Nothing
        EditOn = True

    End Sub
#End Region

    ''' <summary>
    ''' Totals the Syukei rows built by CalcTotalChiiki into column 0 of FGridGoukei, one grid row
    ''' per amount kind.
    ''' </summary>
    Private Sub GridSum()

        Dim i, reccount, sum1, sum2, sum3, sum4, sum5, sum6, sum7, sum8, sum9, sum10, sum11 As Integer
        Dim rng As C1.Win.C1FlexGrid.CellRange

        reccount = 0
        sum1 = 0
        sum2 = 0
        sum3 = 0
        sum4 = 0
        sum5 = 0
        sum6 = 0
        sum7 = 0
        sum8 = 0
        sum9 = 0
        sum10 = 0
        sum11 = 0

        dsSeikyu.AcceptChanges()

        Try

            For i = 0 To dsSeikyu.Tables("Syukei").Rows.Count - 1
                With dsSeikyu.Tables("Syukei").Rows(i)
                    If Not .Item("SvcSyuruiCD").ToString = "" Then
                        ' reccount holds the unit total, and rows with an empty service type are
                        ' skipped; the three amounts tested for > 0 add only positive values.
                        reccount = (reccount + .Item("Tanisuu"))

                        sum1 = (sum1 + .Item("HiyouSum"))
                        sum2 = (sum2 + .Item("JougenGaku"))
                        sum3 = (sum3 + .Item("AtpJgyGen"))
                        sum4 = (sum4 + .Item("AtpRyoFtn"))
                        If .Item("CyoRiyouFtnCom") > 0 Then sum5 = (sum5 + .Item("CyoRiyouFtnCom"))
                        If .Item("RiyouFtnGaku") > 0 Then sum6 = (sum6 + .Item("RiyouFtnGaku"))
                        sum7 = (sum7 + .Item("DecRyoFtn"))
                        sum8 = (sum8 + .Item("SCSeikyuuGaku"))
                        sum9 = (sum9 + .Item("KougakuSvcHi"))
                        sum10 = (sum10 + .Item("RcpTkbTsh"))                        '2014/11/28追加
                        If .Item("JoseiSeikyuuGaku") > 0 Then sum11 = (sum11 + .Item("JoseiSeikyuuGaku"))    '2015/02/03追加
                    End If
                End With
            Next i

        Catch ex As Exception
            ' After this message the sums gathered before the failure are still written to the
            ' grid below.
            MsgBox("オーバーフローが発生しました。" & vbCrLf & vbCrLf & _
                   "集計欄の金額等を確認してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
        End Try

        ' Rows 4 to 19 are cleared first, so cells not written below, such as rows 11 and 12 when
        ' AGenAri is off, stay empty.
        rng = FGridGoukei.GetCellRange(4, 0, 19, 0)
        rng.Data = Nothing

        FGridGoukei.Item(4, 0) = reccount                                       '単位数合計
        FGridGoukei.Item(7, 0) = sum1                                           '費用額合計
        FGridGoukei.Item(10, 0) = sum2                                          '上限額  (うち高額介護サービス費)
        If AGenAri Then
            FGridGoukei.Item(11, 0) = sum3                                      '上限額A  (うち高額介護サービス費)
            FGridGoukei.Item(12, 0) = sum4                                      '上限対象利用者負担額A
        End If

        ' Zero totals show as blank for these optional amounts, and the user charge row is filled
        ' only when a management result other than index 0 is selected.
        FGridGoukei.Item(13, 0) = IIf(sum5 = 0, "", sum5)                       '限度額管理対象外費用額
        FGridGoukei.Item(14, 0) = IIf(ComboKanriKekka.SelectedIndex > 0, sum6, "")     '利用者負担額 2014/11/17 限度額管理結果が「対象」以外なら空白
        FGridGoukei.Item(15, 0) = sum7                                          '回収額合計
        FGridGoukei.Item(16, 0) = sum8                                          '請求額
        FGridGoukei.Item(17, 0) = IIf(sum9 = 0, "", sum9)                       '高額介護サービス費
        FGridGoukei.Item(18, 0) = IIf(sum10 = 0, "", sum10)                     '特定入所者介護(予防)サービス費等の額
        FGridGoukei.Item(19, 0) = IIf(sum11 = 0, "", sum11)                     '2015/02/03 添加給付費の額

        EditOn = True

    End Sub

#Region "上限管理中の事業者名セット"
    ''' <summary>
    ''' Selects the combo item at the same index as the table row whose JgyNo equals the entered
    ''' code, so the combo items must follow the row order of dsJogenJigyo.Tables(0); an empty code
    ''' or no match leaves nothing selected.
    ''' </summary>
    Private Sub JogenJigyoMeiSet()
        Dim i As Integer

        If ComboJogenJigyoMei.Items.Count = 0 Then Exit Sub

        ComboJogenJigyoMei.SelectedIndex = -1
        If GcTextJogenJigyoCD.Text = "" Then Exit Sub

        For i = 0 To dsJogenJigyo.Tables(0).Rows.Count - 1
            If dsJogenJigyo.Tables(0).Rows(i).Item("JgyNo") = GcTextJogenJigyoCD.Text Then
                ComboJogenJigyoMei.SelectedIndex = i
                Exit For
            End If
        Next i

    End Sub
#End Region

#Region "日中のみサービスの事業者名セット"
    ''' <summary>
    ''' Same index-matching rule as JogenJigyoMeiSet, applied to dsNiccyuJigyo and its combo box.
    ''' </summary>
    Private Sub NiccyuJigyoMeiSet()
        Dim i As Integer

        If ComboNiccyuJigyoMei.Items.Count = 0 Then Exit Sub

        ComboNiccyuJigyoMei.SelectedIndex = -1
        If GcTextNiccyuJigyoCD.Text = "" Then Exit Sub

        For i = 0 To dsNiccyuJigyo.Tables(0).Rows.Count - 1
            If dsNiccyuJigyo.Tables(0).Rows(i).Item("JgyNo") = GcTextNiccyuJigyoCD.Text Then
                ComboNiccyuJigyoMei.SelectedIndex = i
                Exit For
            End If
        Next i
    End Sub
#End Region

    '単位数単価マスターから単価を取得する
    Private Function GetTaniTanka(ByVal ChiikiCD As String, ByVal SvcSyuruiCD As String) As Decimal
        Dim db As DordaVo.ClassComProc
        Dim strSql As String
        Dim TaniTanka As Object
        Dim Tanka As Decimal

        db = New DordaVo.ClassComProc

        ' 10 is returned whenever the query fails or yields Nothing.
        Tanka = 10          '何かあった時は１０円とする。
        strSql = ""

        TaniTanka = New Object()

        ' Months before the threshold read the old list, where each region is its own column, so
        ' ChiikiCD is used as the column name. Later months read the master row whose validity
        ' range overlaps the month, with day 01 and day 31 appended to strCurMonth.
        If Val(strCurMonth) < 201204 Then
            '201204未満は旧版から参照(旧版は地域ごとにセット)
            strSql = "SELECT " & ChiikiCD

            strSql &= " FROM T902_SvcSyuruiList"

            strSql &= " WHERE SvcSyuruiCD = '" & Replace(SvcSyuruiCD, "'", "''") & "'"

            If Not ComDB.GetScalar(strSql, TaniTanka, False) Then
                GetTaniTanka = Tanka
                Exit Function
            End If

        Else
            '201204以降は単位数単価マスターから取得
            strSql = "SELECT TankaWariai"

            strSql &= " FROM M905_TaniTanka"

            strSql &= " WHERE ChiikiKbn = '" & Replace(ChiikiCD, "'", "''") & "'"

            strSql &= " AND SvcSyuruiCD = '" & Replace(SvcSyuruiCD, "'", "''") & "'"

            strSql &= " AND FromDay <= " & strCurMonth & "31"

            strSql &= " AND ToDay >= " & strCurMonth & "01"

            If Not ComSvcDB.GetScalar(strSql, TaniTanka, False) Then
                GetTaniTanka = Tanka
                Exit Function
            End If
        End If

        If TaniTanka IsNot Nothing Then
            Tanka = CType((db.DBNullToZero(TaniTanka)), Decimal)
            ' The stored value is divided by 100 and formatted to two decimals, e.g. 1072 gives
            ' 10.72.
            Tanka = CType(Format(Tanka / 100, "0.00"), Decimal)
        End If

        db = Nothing

        Return Tanka
    End Function

    '地域区分名を取得
    Private Function ChiikiMei(ByVal ChiikiCD As String) As String
        ' Any code not listed, including an empty one, returns an empty string.
        Dim ws_ChiikiMei As String = ""
        Select Case ChiikiCD
            Case "TB"
                ws_ChiikiMei = "特別区"
            Case "TK"
                ws_ChiikiMei = "特甲地"
            Case "XK"
                ws_ChiikiMei = "甲地"
            Case "XO"
                ws_ChiikiMei = "乙地"
            Case "XH"
                ws_ChiikiMei = "丙地"
            Case "01"
                ws_ChiikiMei = "一級地"
            Case "02"
                ws_ChiikiMei = "二級地"
            Case "03"
                ws_ChiikiMei = "三級地"
            Case "04"
                ws_ChiikiMei = "四級地"
            Case "05"
                ws_ChiikiMei = "五級地"
            Case "06"
                ws_ChiikiMei = "六級地"
            Case "07"
                ws_ChiikiMei = "七級地"
            Case "08"
                ws_ChiikiMei = "八級地"
            Case "09"
                ws_ChiikiMei = "九級地"
            Case "10"
                ws_ChiikiMei = "十級地"
            Case "11"
                ws_ChiikiMei = "十一級地"
            Case "12"
                ws_ChiikiMei = "十二級地"
            Case "13"
                ws_ChiikiMei = "十三級地"
            Case "14"
                ws_ChiikiMei = "十四級地"
            Case "15"
                ws_ChiikiMei = "十五級地"
            Case "16"
                ws_ChiikiMei = "十六級地"
            Case "17"
                ws_ChiikiMei = "十七級地"
            Case "18"
                ws_ChiikiMei = "十八級地"
            Case "19"
                ws_ChiikiMei = "十九級地"
            Case "20"
                ws_ChiikiMei = "その他"
        End Select
        Return ws_ChiikiMei
    End Function

    Private Function JigyoAGenMei(ByVal JigyoAGen) As String
        Dim ws_JigyoAGenMei As String = ""
        ' The parameter is untyped, so the comparison is late-bound; any value not equal to 2 gets
        ' the "1:" label.
        If JigyoAGen = 2 Then
            ws_JigyoAGenMei = "2:有り"
        Else
            ws_JigyoAGenMei = "1:無し"
        End If
        Return ws_JigyoAGenMei
    End Function

    Private Function RiyoAGenMei(ByVal RiyoAGen) As String
        Dim ws_RiyoAGenMei As String = ""
        ' Same two-way rule as JigyoAGenMei: 2 gives the "2:" label and anything else the "1:"
        ' label.
        If RiyoAGen = 2 Then
            ws_RiyoAGenMei = "2:対象"
        Else
            ws_RiyoAGenMei = "1:対象外"
        End If
        Return ws_RiyoAGenMei
    End Function

    Private Sub FGridSyuukei_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FGridSyuukei.Click

    End Sub

    Private Sub FGridNissu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FGridNissu.Click

    End Sub

End Class
