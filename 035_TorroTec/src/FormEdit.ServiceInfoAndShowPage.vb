' Partial form code that reads resident-facility day counts and service-code details from the
' database, and paints one page of the billing dataset onto three grids. GetNyusyoRiyoNissu
' tallies the T101_KyjOyaSvc rows for one service type into use, hospital and overnight-out
' counts, returned through ByRef outputs. GetServiceCDInfo fills a ServiceCDInfo from M901_SvcCD,
' or from T062_ChiikiSvcCD when Yoshiki is "99". ShowPage clears the grids, filters the Nissu,
' Meisai and Syukei tables of dsSeikyu to CurPage, and writes their rows into fixed cell
' positions. The queries rely on SQLComWhere, strCurMonth and Yoshiki being set on the form before
' they are called.
Imports DordaVo
Imports OleDb

Partial Public Class FormEdit
    Inherits System.Windows.Forms.Form

    '入居施設の利用数（日単位）算出
    '
    '引き数
    '  [In]  サービス種類コード
    '  [Out] 利用日数
    '  [Out] 入院日数
    '  [Out] 外泊日数
    '
    '戻り値　True ：正常終了　False：異常終了
    '
    Private Function GetNyusyoRiyoNissu(ByVal SvcSyuruiCD As String, _
                                        ByRef RiyoCount As Integer, _
                                        ByRef NyuinCount As Integer, _
                                        ByRef GaihakuCount As Integer) As Boolean

        ' The outputs are zeroed first, so a False return from a failed query still leaves all
        ' three counts at 0.
        RiyoCount = 0
        NyuinCount = 0
        GaihakuCount = 0

        'SQL文の作成
        Dim sql As String
        sql = "SELECT KhnSvcCD, Joukyou"
        sql = sql & " FROM T101_KyjOyaSvc"
        sql = sql & SQLComWhere
        ' SQLComWhere supplies the WHERE clause that this AND extends. Single quotes in the code
        ' are doubled so the value stays inside the string literal.
        sql = sql & " AND SvcSyuruiCD = '" & Replace(SvcSyuruiCD, "'", "''") & "'"

        'SQLの実行
        Dim dr As OleDbDataReader = Nothing
        If ComDB.OpenReader(dr, sql) = False Then
            Return False
        End If

        ' Each row counts at most once. A non-empty KhnSvcCD counts as a use day whatever its
        ' Joukyou. Only rows without one are classified by status, and status values outside both
        ' lists, such as 1, are counted nowhere.
        Do Until dr.Read = False

            If dr("KhnSvcCD").ToString <> "" Then
                '利用カウント
                RiyoCount = RiyoCount + 1
            Else
                '状況
                Select Case dr("Joukyou")
                    Case 2, 5, 7    '入院
                        NyuinCount = NyuinCount + 1
                    Case 3, 4, 6    '外泊
                        GaihakuCount = GaihakuCount + 1
                End Select
            End If
        Loop

        dr.Close()
        dr = Nothing

        Return True

    End Function

    Private Sub GetServiceCDInfo(ByVal ServiceCD As String, ByRef ServiceInfo As ServiceCDInfo)

        ' Defaults are set before any query. A failed open or a code with no matching row
        ' therefore returns an empty name, zero units and a zero charge.
        ServiceInfo.ServiceMei = ""
        ServiceInfo.Tanisu = 0
        ServiceInfo.TankaKubun = ""
        ServiceInfo.Geikihen = ""
        ServiceInfo.RiyoFutan = 0

        Dim cProc As ClassComProc = Nothing

        Dim dr As OleDbDataReader = Nothing
        Try
            If Yoshiki <> "99" Then
                '標準サービス

                'M901_SvcCDを検索
                Dim sql As String
                ' FutanGaku is a constant 0 here, so both branches return the same four columns
                ' and the shared reading code below works for either source.
                sql = "SELECT SvcMei, Tanisu, AddNo, 0 AS FutanGaku"
                sql = sql & " FROM M901_SvcCD"
                sql = sql & " WHERE SvcCD = '" & Replace(ServiceCD, "'", "''") & "'"
                ' strCurMonth followed by 31 and 01 forms the month's upper and lower day bounds.
                ' A code matches when its validity range overlaps any part of the month, and 31
                ' serves as the bound even in shorter months.
                sql = sql & " AND FromDay <= " & strCurMonth & "31"
                sql = sql & " AND ToDay >= " & strCurMonth & "01"

                If ComSvcDB.OpenReader(dr, sql) = False Then
                    Exit Sub
                End If
            Else
                '地域保健福祉

                'T062_ChiikiSvcCDを検索
                Dim sql As String
                sql = "SELECT SvcMei, Tanisuu AS Tanisu, '' AS AddNo, FutanGaku"
                sql = sql & " FROM T062_ChiikiSvcCD"
                ' The combined code is split after its second character, so a code such as
                ' "AB1234" is looked up as type "AB" with the rest "1234".
                sql = sql & " WHERE SvcSyuruiCD = '" & Replace(Mid(ServiceCD, 1, 2), "'", "''") & "'"
                sql = sql & " AND SvcNxCD = '" & Replace(Mid(ServiceCD, 3), "'", "''") & "'"
                sql = sql & " AND FromDay <= " & strCurMonth & "31"
                sql = sql & " AND ToDay >= " & strCurMonth & "01"

                ' Regional codes are read through ComDB, while standard codes use ComSvcDB.
                If ComDB.OpenReader(dr, sql) = False Then
                    Exit Sub
                End If
            End If

            cProc = New ClassComProc
            ' Only the first matching row is read; further rows for the same code and month are
            ' ignored.
            If dr.Read Then
                ServiceInfo.ServiceMei = dr("SvcMei").ToString
                ServiceInfo.Tanisu = cProc.DBNullToZero(dr("Tanisu"))

                '単価区分(サービス種類から設定)
                Select Case ServiceCD
                    ' Exactly these two codes get unit-price class "0"; every other code from
                    ' either branch gets "1".
                    Case "835540", "835550"
                        ServiceInfo.TankaKubun = "0"
                    Case Else
                        ServiceInfo.TankaKubun = "1"
                End Select
                '摘要欄表示項目(AddNoから設定)
                Select Case dr("AddNo").ToString
                    Case "A025"
                        '療養環境減算対応 1：療養環境減算個室
                        ServiceInfo.Geikihen = "1"
                    Case "A026",
                         "B012"
                        '療養環境減算対応 2：療養環境減算2人室
                        '認知症加算     2：認知症専門ケア加算(I)
                        ServiceInfo.Geikihen = "2"
                End Select
                ServiceInfo.RiyoFutan = cProc.DBNullToZero(dr("FutanGaku"))
            End If

            dr.Close()
            dr = Nothing

            cProc = Nothing

        Catch ex As Exception
            ' The error is swallowed after the reader is closed, so the caller cannot tell a
            ' failure from a code with no row. Fields set before the exception keep their values.
            If dr IsNot Nothing Then
                dr.Close()
            End If
        End Try

    End Sub

    Private Sub ShowPage()

        ' EventOff stays True while cells are rewritten and is cleared only at the end of the
        ' method.
        EventOff = True

        '日数別
        With FGridNissu
            ' Only even columns are cleared, which is where the data below is written (columns 2
            ' to 12). The odd columns between them keep their content.
            For i As Integer = 0 To .Cols.Count - 1 Step 2
                .GetCellRange(0, i, .Rows.Count - 1, i).Data = Nothing
            Next
        End With

        '明細
        With FGridMeisai
            ' Starting at row 1, column 1 keeps the header row and the first column intact.
            .GetCellRange(1, 1, .Rows.Count - 1, .Cols.Count - 1).Data = Nothing
        End With

        '種類別集計
        With FGridSyuukei
            ' Each service-type slot spans an odd value column and the even column after it. The
            ' odd column is cleared in full, but in the even column only the name cell in row 1 is
            ' blanked.
            For i As Integer = 1 To .Cols.Count - 1 Step 2
                .GetCellRange(0, i, .Rows.Count - 1, i).Data = Nothing
                .Item(1, i + 1) = ""
            Next
        End With

        Dim cProc As New ClassComProc

        Dim selectEx As String
        Dim shortName As String
        Dim longName As String
        Dim dateText As String
        Dim colIndex As Integer
        Dim rowIndex As Integer

        '日数別 Rowの取得
        selectEx = "PageNo = " & CurPage.ToString
        shortName = "PageNo, GyouNo"
        longName = "PageNo, ColNo"
        ' The view field is reused on every page change, so the previous page's view is disposed
        ' before it is replaced.
        If dvNissu IsNot Nothing Then
            dvNissu.Dispose()
            dvNissu = Nothing
        End If
        dvNissu = New DataView(dsSeikyu.Tables("Nissu"), selectEx, shortName, DataViewRowState.CurrentRows)

        For i As Integer = 0 To dvNissu.Count - 1
            rowIndex = dvNissu.Item(i)("GyouNo") - 1
            If dvNissu.Item(i)("SvcSyuruiCD").ToString <> "" Then
                '1列目
                FGridNissu(rowIndex, 2) = dvNissu.Item(i)("SvcSyuruiCD")
                dateText = cProc.LongDateToString(dvNissu.Item(i)("FromDay"), ClassComProc.DateFormat.Slash, True, False)
                ' The no-limit text returned for an open date is shown as a blank cell.
                FGridNissu(rowIndex, 4) = IIf(dateText = "無期限", "", dateText)
                dateText = cProc.LongDateToString(dvNissu.Item(i)("ToDay"), ClassComProc.DateFormat.Slash, True, False)
                FGridNissu(rowIndex, 6) = IIf(dateText = "無期限", "", dateText)
                '2列目
                FGridNissu(rowIndex, 8) = dvNissu.Item(i)("RiyouNissuu")
                FGridNissu(rowIndex, 10) = dvNissu.Item(i)("NyuuinCnt")
                FGridNissu(rowIndex, 12) = dvNissu.Item(i)("GaihakuCnt")
            End If
        Next

        FGridNissu.Row = 0
        FGridNissu.Col = 2

        '明細
        If dvMeisai IsNot Nothing Then
            dvMeisai.Dispose()
            dvMeisai = Nothing
        End If
        dvMeisai = New DataView(dsSeikyu.Tables("Meisai"), selectEx, shortName, DataViewRowState.CurrentRows)

        For i As Integer = 0 To dvMeisai.Count - 1
            ' GyouNo is used as-is here, unlike in the day-count grid, because row 0 of this grid
            ' is the header.
            rowIndex = dvMeisai.Item(i)("GyouNo")

            If dvMeisai.Item(i)("SvcCD").ToString <> "" Then
                FGridMeisai(rowIndex, 2) = dvMeisai.Item(i)("ServiceName")
                FGridMeisai(rowIndex, 3) = dvMeisai.Item(i)("SvcCD")
                FGridMeisai(rowIndex, 4) = dvMeisai.Item(i)("Tanisuu")
                ' RiyoFutan is attached to the units cell as user data rather than shown as text.
                FGridMeisai.SetUserData(rowIndex, 4, dvMeisai.Item(i)("RiyoFutan"))
                FGridMeisai(rowIndex, 5) = dvMeisai.Item(i)("SvcCnt")
                FGridMeisai(rowIndex, 6) = dvMeisai.Item(i)("TanisuuSum")
                FGridMeisai(rowIndex, 7) = dvMeisai.Item(i)("Tekiyou").ToString
                FGridMeisai(rowIndex, 8) = dvMeisai.Item(i)("TankaKbn")   '単価区分(0:総単位数単価,1:1単位数単価)
                FGridMeisai(rowIndex, 9) = dvMeisai.Item(i)("Gekihen")     '摘要欄表示項目(1:療養環境減算,2:認知症専門ケア加算)
            End If
        Next

        FGridMeisai.Row = 1
        FGridMeisai.Col = 3

        Dim ClmIndex() As String
        Dim idxSum As Integer

        ClmIndex = SvcSyuruiList.Split("|"c)
        idxSum = 0

        '種類別集計
        If dvSyukei IsNot Nothing Then
            dvSyukei.Dispose()
            dvSyukei = Nothing
        End If
        dvSyukei = New DataView(dsSeikyu.Tables("Syukei"), selectEx, longName, DataViewRowState.CurrentRows)

        For i As Integer = 0 To dvSyukei.Count - 1
            ' ColNo n maps to value column 2n-1, with the name in column 2n. For example, ColNo 3
            ' fills column 5 and puts its name in column 6.
            colIndex = dvSyukei.Item(i)("ColNo") * 2 - 1
            If dvSyukei.Item(i)("SvcSyuruiCD").ToString <> "" Then
                '列の中での順番をセット
                FGridSyuukei(1, colIndex) = dvSyukei.Item(i)("SvcSyuruiCD")
                ' Positions in the split list run one ahead of rows in dsSvcSyurui, so a code at
                ' position 2 takes its name from row 1. A code at position 0, or one not found
                ' (-1), leaves the name cell blank.
                idxSum = Array.IndexOf(ClmIndex, dvSyukei.Item(i)("SvcSyuruiCD"))
                If idxSum > 0 Then
                    FGridSyuukei(1, colIndex + 1) = dsSvcSyurui.Tables(0).Rows(idxSum - 1)("SvcSyuruiMei")
                End If

                '種類別の数値
                FGridSyuukei(2, colIndex) = dvSyukei.Item(i)("ColType")
                FGridSyuukei(3, colIndex) = dvSyukei.Item(i)("Nissuu")
                FGridSyuukei(4, colIndex) = dvSyukei.Item(i)("Tanisuu")
                FGridSyuukei(5, colIndex) = dvSyukei.Item(i)("Tanka")
                '給付率
                '給付率が０もあり
                If dvSyukei.Item(i)("KyufuRitsu") >= 0 Then
                    FGridSyuukei(6, colIndex) = dvSyukei.Item(i)("KyufuRitsu")
                End If
                FGridSyuukei(7, colIndex) = dvSyukei.Item(i)("HiyouSum")
                FGridSyuukei(8, colIndex) = dvSyukei.Item(i)("KF_SeikyuuGaku")
                FGridSyuukei(9, colIndex) = dvSyukei.Item(i)("KF_RiyouFtnGaku")
                FGridSyuukei(10, colIndex) = dvSyukei.Item(i)("JougenGaku")
                '変更後
                If AGenAri = True Then
                    FGridSyuukei(11, colIndex) = dvSyukei.Item(i)("AtpJgyGen")
                    FGridSyuukei(12, colIndex) = dvSyukei.Item(i)("AtpRyoFtn")
                End If

                ' Rows 13, 17 and 18 show a value only when it is positive, so zero and negative
                ' amounts appear as blanks.
                If dvSyukei.Item(i)("CyoRiyouFtnCom") > 0 Then
                    FGridSyuukei(13, colIndex) = dvSyukei.Item(i)("CyoRiyouFtnCom")
                End If
                ' Row 14 is filled only when an item other than the first is selected in
                ' ComboKanriKekka.
                If ComboKanriKekka.SelectedIndex > 0 Then
                    FGridSyuukei(14, colIndex) = dvSyukei.Item(i)("RiyouFtnGaku")
                End If
                FGridSyuukei(15, colIndex) = dvSyukei.Item(i)("DecRyoFtn")
                FGridSyuukei(16, colIndex) = dvSyukei.Item(i)("SCSeikyuuGaku")
                If dvSyukei.Item(i)("KougakuSvcHi") > 0 Then
                    FGridSyuukei(17, colIndex) = dvSyukei.Item(i)("KougakuSvcHi")
                End If
                If dvSyukei.Item(i)("RcpTkbTsh") > 0 Then
                    FGridSyuukei(18, colIndex) = dvSyukei.Item(i)("RcpTkbTsh")
                End If
                ' The subsidy amount is shown when a subsidy code has been entered, even if the
                ' amount is zero, or whenever the amount is positive.
                If GcTextJoseiCD.Text <> "" Or dvSyukei.Item(i)("JoseiSeikyuuGaku") > 0 Then    '助成
                    FGridSyuukei(19, colIndex) = dvSyukei.Item(i)("JoseiSeikyuuGaku")
                End If

            End If
        Next

        FGridSyuukei.Row = 1
        FGridSyuukei.Col = 1

        ' CurPage is 1-based. Previous is enabled only above page 1 and Next only below AllPage,
        ' so a single page disables both buttons.
        LabelPage.Text = CurPage.ToString & "／" & AllPage.ToString
        If CurPage > 1 Then
            ButtonPrevPage.Enabled = True
        Else
            ButtonPrevPage.Enabled = False
        End If
        If CurPage < AllPage Then
            ButtonNextPage.Enabled = True
        Else
            ButtonNextPage.Enabled = False
        End If

        cProc = Nothing

        EventOff = False

    End Sub

End Class
