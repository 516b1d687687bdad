' Loads what the edit form needs for one recipient and month in three steps. First come the
' entitlement details, the cap-managing provider choices and the service types used that month.
' Then come any saved billing header, detail and summary rows, and last the cap management result.
' Each function builds SQL text from form-level state (strCurShikyuID, strCurMonth, Yoshiki,
' SQLComWhere, SelJigyoCD), reads it through ComDB, and writes the values straight into controls,
' grids and datasets. Each returns True only when every query it runs succeeds, and any Exit
' Function before the last line leaves the default False. Month ranges are made by appending "01"
' and "31" to strCurMonth and comparing the unquoted values against FromDay, ToDay and SvcDay.
Option Strict Off
Option Explicit On

Imports DordaVo.ClassComProc
Imports C1.Win.C1FlexGrid
Imports JaldeTro.ClassComEvent

Partial Public Class FormEdit

    Inherits System.Windows.Forms.Form

    '請求あり月フラグ

    '上限額管理結果あり月フラグ

    '上限額管理結果内部ID

    'データ無検索用請求WHERE

    '総ページ数

    '編集モードフラグ

    'トグルイベント_Off

    '加算減算フラグ

    '上限対象事業書データセット
    '日中短期利用事業書データセット
    'サービス種類データセット

#Region "上限管理事業書読込み関数"
    ''' <summary>
    ''' Reads the entitlement, cost-burden and special-benefit rows valid in the current month and
    ''' fills the related controls. Then it fills the cap-managing and daytime provider combos and
    ''' loads the month's service types into dsGetService.
    ''' </summary>
    Private Function ReadJyukyusyaData() As Boolean

        Dim objCom As New IxtaTix.ClassComSQL
        Dim SelWhere As String
        Dim SQLComStr As String
        Dim OleDr As OleDb.OleDbDataReader
        Dim Kanri As Integer
        Dim Round As Integer
        Dim RsCnt As Integer
        Dim i As Integer
        Dim Code As String
        Dim SelectStr As String

        ' Using 31 as the upper day covers the whole month even for shorter months, because the
        ' bound is only compared by order.
        SelWhere = " WHERE FromDay <= " & strCurMonth & "31"
        SelWhere = SelWhere & " AND ToDay >= " & strCurMonth & "01"

        ' Form type "99" skips all entitlement reads and takes the community-service branch for
        ' service types further down.
        If Yoshiki <> "99" Then

            SQLComStr = "SELECT T024.SyougaiKbnN"
            SQLComStr = SQLComStr & ", T024.KanriHyouFlg"
            SQLComStr = SQLComStr & ", T024.JK_JgyNo"
            SQLComStr = SQLComStr & ", T011.RoundType"
            ' The T024NewSQL subquery is joined on FromDayMax, so only the T024 row whose FromDay
            ' equals that value is kept for this entitlement.
            SQLComStr = SQLComStr & " FROM ((" & objCom.T024NewSQL(SelWhere) & ") AS T024New"
            SQLComStr = SQLComStr & " INNER JOIN T024_Shikyuu AS T024"
            SQLComStr = SQLComStr & " ON T024New.ShikyuuKanriID = T024.ShikyuuKanriID"
            SQLComStr = SQLComStr & " AND T024New.FromDayMax = T024.FromDay)"
            SQLComStr = SQLComStr & " INNER JOIN T011_Shicyouson AS T011"
            SQLComStr = SQLComStr & " ON T024.ShicyousonCD = T011.ShicyousonCD"
            SQLComStr = SQLComStr & " WHERE T024.ShikyuuKanriID = " & strCurShikyuID
            SQLComStr = SQLComStr & " AND T011.FukushiCD = '0'"

            OleDr = Nothing
            ' If the reader cannot be opened, the function stops here and returns False.
            If ComDB.OpenReader(OleDr, SQLComStr) = False Then Exit Function

            ' With no entitlement valid this month, the user is warned and the function returns
            ' False, so none of the later loads run.
            If OleDr.Read = False Then

                MsgBox("当月に有効な支給情報がありません。" & vbCrLf & _
                       "受給者登録の支給情報を確認してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                OleDr.Close()
                OleDr = Nothing
                Exit Function

            End If

            Code = OleDr("SyougaiKbnN").ToString
            ' Codes above zero are shown as the prefix plus full-width digits, so "3" becomes
            ' "区分３". The Tag keeps the raw code even when the label is blanked.
            If Val(Code) > 0 Then
                LabelSyougaiKbn.Text = "区分" & StrConv(Code, VbStrConv.Wide)
            Else
                LabelSyougaiKbn.Text = ""
            End If
            LabelSyougaiKbn.Tag = Code

            GcTextJogenJigyoCD.Text = OleDr("JK_JgyNo").ToString
            ' Kanri and Round are copied into locals because the reader is closed before they are
            ' used.
            Kanri = OleDr("KanriHyouFlg")
            Round = OleDr("RoundType")

            OleDr.Close()
            OleDr = Nothing

            SQLComStr = "SELECT JougenGaku"
            SQLComStr = SQLComStr & ", AtpGen"
            SQLComStr = SQLComStr & ", JoseiFlg"
            SQLComStr = SQLComStr & ", JoseiRitsu"
            SQLComStr = SQLComStr & " FROM T039_RyoFtn"
            SQLComStr = SQLComStr & " WHERE ShikyuuKanriID = " & strCurShikyuID
            SQLComStr = SQLComStr & " AND FromDay <= " & strCurMonth & "31"
            SQLComStr = SQLComStr & " AND ToDay >= " & strCurMonth & "01"
            ' With FromDay DESC, the single Read below takes the burden period that starts latest
            ' among those overlapping the month.
            SQLComStr = SQLComStr & " ORDER BY FromDay DESC"

            If ComDB.OpenReader(OleDr, SQLComStr) = False Then Exit Function

            If OleDr.Read Then

                GcNumberJogenGaku.Value = CType(OleDr("JougenGaku"), Integer)
                LabelJyukyuAGen.Text = RiyoAGenMei(OleDr("AtpGen"))

                ' Only when JoseiFlg is 1 is a subsidy set up. The subsidy code is copied from the
                ' city code label, and the municipality's rounding type is kept in the rate
                ' control's Tag.
                If OleDr("JoseiFlg") = 1 Then

                    GcTextJoseiCD.Text = LabelCityCD.Text
                    NumUpDownJoseiRitu.Value = CType(OleDr("JoseiRitsu"), Decimal)
                    NumUpDownJoseiRitu.Tag = Round

                End If

            Else

                ' With no burden row, the income label falls back to RiyoAGenMei(0) and the cap
                ' amount is left as it was.
                LabelJyukyuAGen.Text = RiyoAGenMei(0)

            End If

            OleDr.Close()
            OleDr = Nothing

            SQLComStr = "SELECT HskKyfGak FROM T040_HskKyfGaku"
            SQLComStr = SQLComStr & " WHERE ShikyuuKanriID = " & strCurShikyuID
            SQLComStr = SQLComStr & " AND FromDay <= " & strCurMonth & "31"
            SQLComStr = SQLComStr & " AND ToDay >= " & strCurMonth & "01"
            SQLComStr = SQLComStr & " ORDER BY FromDay DESC"

            If ComDB.OpenReader(OleDr, SQLComStr) = False Then Exit Function

            If OleDr.Read Then
                ' Cell (1,1) of the special-benefit grid gets the benefit amount, and the grid's
                ' Tag of "1" records that a value was loaded.
                FGridTokutei.Item(1, 1) = CType(OleDr("HskKyfGak"), Integer)
                FGridTokutei.Tag = "1"
            End If

            OleDr.Close()
            OleDr = Nothing

            ' KanriHyouFlg decides the provider source. Value 1 lists other providers flagged
            ' JgkFlg = 1. Value 2 lists own providers, keeping each one's row whose FromDay
            ' matches the FromDayMax of the T001NewSQL subquery for the month.
            If Kanri > 0 Then

                Select Case Kanri

                    Case 1

                        SQLComStr = "SELECT JgyNo"
                        SQLComStr = SQLComStr & ", JgyMei"
                        SQLComStr = SQLComStr & " FROM T071_OtherJgy"
                        SQLComStr = SQLComStr & " WHERE JgkFlg = 1"
                        SQLComStr = SQLComStr & " ORDER BY JgyNo"

                    Case 2

                        SQLComStr = "SELECT T001.JgyNo"
                        SQLComStr = SQLComStr & ", T001.JgyMei"
                        SQLComStr = SQLComStr & " FROM T001_JgyBase AS T001"
                        SQLComStr = SQLComStr & " INNER JOIN (" & objCom.T001NewSQL(SelWhere) & ") AS T001New"
                        SQLComStr = SQLComStr & " ON (T001.JgyNo = T001New.JgyNo)"
                        SQLComStr = SQLComStr & " AND (T001.FromDay = T001New.FromDayMax)"
                        SQLComStr = SQLComStr & " ORDER BY T001.JgyNo"

                End Select

                If ComDB.DataFill(dsJogenJigyo, SQLComStr, "Jigyo", False) = False Then Exit Function

                With dsJogenJigyo.Tables(0)

                    ' Items are added in row order, so combo index i matches row i of
                    ' dsJogenJigyo. The row whose JgyNo equals the loaded code becomes selected;
                    ' with no match nothing is selected, and with several matches the last one
                    ' wins.
                    For i = 0 To .Rows.Count - 1

                        With .Rows(i)

                            ComboJogenJigyoMei.Items.Add(.Item("JgyMei"))

                            If .Item("JgyNo") = GcTextJogenJigyoCD.Text Then

                                ComboJogenJigyoMei.SelectedIndex = i

                            End If

                        End With

                    Next i

                End With

            End If

        End If

        ' Only form type "3" loads daytime short-term providers (SvcFlg = 1). No entry is
        ' preselected here.
        If Yoshiki = "3" Then

            SQLComStr = "SELECT JgyNo, JgyMei"
            SQLComStr = SQLComStr & " FROM T071_OtherJgy"
            SQLComStr = SQLComStr & " WHERE SvcFlg = 1"
            SQLComStr = SQLComStr & " ORDER BY JgyNo"

            If ComDB.DataFill(dsNiccyuJigyo, SQLComStr, "Jigyo", False) = False Then Exit Function

            With dsNiccyuJigyo.Tables(0)

                For i = 0 To .Rows.Count - 1

                    With .Rows(i)

                        ComboNiccyuJigyoMei.Items.Add(.Item("JgyMei"))

                    End With

                Next i

            End With

        End If

        If Yoshiki <> "99" Then

            ' The service types are gathered from three service tables. The first is filtered
            ' explicitly by provider, entitlement and month, and the other two use SQLComWhere;
            ' UNION drops duplicate codes before the names are joined in.
            SelectStr = "SELECT DISTINCT SvcSyuruiCD FROM T032_KoSvc"
            ' Single quotes are doubled so that SelJigyoCD stays inside the SQL string literal.
            SelectStr = SelectStr & " WHERE JgyNo = '" & Replace(SelJigyoCD, "'", "''") & "'"
            SelectStr = SelectStr & " AND ShikyuuKanriID = " & strCurShikyuID
            SelectStr = SelectStr & " AND SvcDay >= " & strCurMonth & "01"
            SelectStr = SelectStr & " AND SvcDay <= " & strCurMonth & "31"
            SelectStr = SelectStr & " AND " & WhereSvcSyurui
            SelectStr = SelectStr & " UNION"
            SelectStr = SelectStr & " SELECT DISTINCT SvcSyuruiCD FROM T112_NckKoSvc"
            SelectStr = SelectStr & SQLComWhere & " AND " & WhereSvcSyurui
            SelectStr = SelectStr & " UNION"
            SelectStr = SelectStr & " SELECT DISTINCT SvcSyuruiCD FROM T102_KyjKoSvc"
            SelectStr = SelectStr & SQLComWhere & " AND " & WhereSvcSyurui

            SQLComStr = "SELECT QKoSvc.SvcSyuruiCD, T902.SvcSyuruiMei"
            SQLComStr = SQLComStr & " FROM (" & SelectStr & ") AS QKoSvc"
            SQLComStr = SQLComStr & " INNER JOIN T902_SvcSyuruiList AS T902"
            SQLComStr = SQLComStr & " ON QKoSvc.SvcSyuruiCD = T902.SvcSyuruiCD"
            SQLComStr = SQLComStr & " ORDER BY QKoSvc.SvcSyuruiCD"

        Else
            ' Form type "99" takes its service types from T131 for the month. FIRST picks one name
            ' per type among the T062 codes with SvcNxCD '*' that are valid in the month.
            SQLComStr = "SELECT T131.SvcSyuruiCD"
            SQLComStr = SQLComStr & ", FIRST(T062.SvcMei) AS SvcSyuruiMei"
            SQLComStr = SQLComStr & " FROM T131_CksOyaSvc AS T131"
            SQLComStr = SQLComStr & " INNER JOIN T062_ChiikiSvcCD AS T062"
            SQLComStr = SQLComStr & " ON T131.SvcSyuruiCD = T062.SvcSyuruiCD"
            SQLComStr = SQLComStr & " WHERE T131.JgyNo = '" & Replace(SelJigyoCD, "'", "''") & "'"
            SQLComStr = SQLComStr & " AND T131.ShikyuuKanriID = " & strCurShikyuID
            SQLComStr = SQLComStr & " AND T131.Month = " & strCurMonth
            SQLComStr = SQLComStr & " AND T062.SvcNxCD = '*'"
            SQLComStr = SQLComStr & " AND T062.FromDay <= " & strCurMonth & "31"
            SQLComStr = SQLComStr & " AND T062.ToDay >= " & strCurMonth & "01"
            SQLComStr = SQLComStr & " GROUP BY T131.SvcSyuruiCD"
            SQLComStr = SQLComStr & " ORDER BY T131.SvcSyuruiCD"

        End If

        If ComDB.DataFill(dsGetService, SQLComStr, "GetService", False) = False Then Exit Function

        objCom = Nothing

        ReadJyukyusyaData = True

    End Function
#End Region

#Region "請求データ読込み関数"
    ''' <summary>
    ''' Loads the saved billing record for the current form type. The header goes into controls when
    ''' SeikyuInput is True, and the type, detail and summary rows go into dsSeikyu. The detail rows
    ''' are also given display values for each service code.
    ''' </summary>
    Private Function ReadSeikyuData() As Boolean

        Dim YJCom As DordaVo.ClassComProc
        Dim OleDr As OleDb.OleDbDataReader
        Dim SelectStr As String
        Dim AddWhere As String

        ' RMType is appended to every query here, so only rows for the current form type are read.
        AddWhere = " AND RMType = " & Yoshiki

        ' The header is read only when SeikyuInput is True. The detail tables below are always
        ' loaded.
        If SeikyuInput = True Then

            YJCom = New DordaVo.ClassComProc

            SelectStr = "SELECT * FROM T041_RM_Header" & SQLComWhere & AddWhere

            OleDr = Nothing
            If ComDB.OpenReader(OleDr, SelectStr) = False Then Exit Function

            If OleDr.Read Then

                LabelChiikiKubun.Text = ChiikiMei(OleDr("KyuuchiKbn").ToString)
                LabelChiikiKubun.Tag = OleDr("KyuuchiKbn").ToString
                LabelJigyoAGen.Text = JigyoAGenMei(OleDr("Jgy_AtpGen"))
                LabelJyukyuAGen.Text = RiyoAGenMei(OleDr("Jky_AtpGen"))

                ' AGenAri becomes True only when both the provider and recipient labels start with
                ' "2" and the panel is visible. It decides below whether summary cells 11 and 12
                ' are filled.
                If Mid(LabelJigyoAGen.Text, 1, 1) = "2" And _
                   Mid(LabelJyukyuAGen.Text, 1, 1) = "2" And _
                   PanelAGen.Visible = True Then

                    AGenAri = True

                Else

                    AGenAri = False

                End If
                GcTextJoseiCD.Text = OleDr("JoseiCD").ToString
                NumUpDownJoseiRitu.Value = CType(YJCom.DBNullToZero(OleDr("JoseiRitsu")), Decimal)
                GcNumberJogenGaku.Value = CType(OleDr("JougenGaku"), Integer)
                GcTextJogenJigyoCD.Text = OleDr("JK_JgyNo").ToString
                JogenJigyoMeiSet()
                ComboKanriKekka.SelectedIndex = CType(YJCom.DBNullToZero(OleDr("JK_Kekka")), Integer)
                GcNumberKekkaGaku.Value = CType(OleDr("JK_KekkaGaku"), Integer)
                GcTextNiccyuJigyoCD.Text = OleDr("NK_JgyNo").ToString
                NiccyuJigyoMeiSet()
                GcNumberTusyoNissu.Value = CType(OleDr("NK_Nissuu"), Integer)

                ' EventOff stays True only while the special-benefit row is written and is reset
                ' right after.
                EventOff = True

                FGridTokutei.Item(1, 0) = OleDr("TK_SvcSyuruiCD").ToString

                ' The amount and day cells are filled only when a special-benefit service type was
                ' saved, and are left untouched otherwise.
                If OleDr("TK_SvcSyuruiCD").ToString <> "" Then

                    FGridTokutei.Item(1, 1) = OleDr("TK_NichiGaku")
                    FGridTokutei.Item(1, 2) = OleDr("TK_Nissuu")
                    FGridTokutei.Item(1, 3) = OleDr("TK_SCSeikyuuGaku")
                    FGridTokutei.Item(1, 4) = OleDr("TK_JippiGaku")

                End If

                EventOff = False

                FGridGoukei.Item(4, 0) = OleDr("Sm_Tanisuu")
                FGridGoukei.Item(7, 0) = OleDr("Sm_HiyouSum")
                FGridGoukei.Item(10, 0) = OleDr("Sm_JougenGaku")

                If AGenAri = True Then

                    FGridGoukei.Item(11, 0) = OleDr("Sm_AtpJgyGen")
                    FGridGoukei.Item(12, 0) = OleDr("Sm_AtpRyoFtn")

                End If

                ' Zero totals are shown as blank cells; for example, a Sm_KougakuSvcHi of 0 gives
                ' "" in cell 17. Cell 14 shows the burden amount only when a cap result other than
                ' index 0 is selected.
                FGridGoukei.Item(13, 0) = IIf(OleDr("Sm_CyoRiyouFtnCom") = 0, "", OleDr("Sm_CyoRiyouFtnCom"))
                FGridGoukei.Item(14, 0) = IIf(ComboKanriKekka.SelectedIndex > 0, OleDr("Sm_RiyouFtnGaku"), "")
                FGridGoukei.Item(15, 0) = OleDr("Sm_DecRyoFtn")
                FGridGoukei.Item(16, 0) = OleDr("Sm_SCSeikyuuGaku")
                FGridGoukei.Item(17, 0) = IIf(OleDr("Sm_KougakuSvcHi") = 0, "", OleDr("Sm_KougakuSvcHi"))
                FGridGoukei.Item(18, 0) = IIf(OleDr("Sm_RcpTkbTsh") = 0, "", OleDr("Sm_RcpTkbTsh"))
                FGridGoukei.Item(19, 0) = IIf(OleDr("Sm_JoseiSeikyuuGaku") = 0, "", OleDr("Sm_JoseiSeikyuuGaku"))

                ' PageCnt from the header sets AllPage, the total page count.
                AllPage = OleDr("PageCnt")

            End If

            OleDr.Close()
            OleDr = Nothing
            YJCom = Nothing

        End If

        ' A new DataSet replaces any earlier one, so repeated calls do not append to old tables.
        dsSeikyu = New DataSet

        SelectStr = "SELECT * FROM T042_RM_SvcSyurui" & SQLComWhere & AddWhere
        SelectStr = SelectStr & " ORDER BY PageNo, GyouNo"

        If ComDB.DataFill(dsSeikyu, SelectStr, "Nissu", False) = False Then Exit Function

        ' ServiceName, TankaKbn, Gekihen and RiyoFutan are placeholder columns so that the loop
        ' below has fields to fill for each detail row.
        SelectStr = "SELECT *, ' ' AS ServiceName"
        SelectStr = SelectStr & ", ' ' AS TankaKbn, ' ' AS Gekihen, 0 AS RiyoFutan"
        SelectStr = SelectStr & " FROM T043_RM_SvcMeisai" & SQLComWhere & AddWhere
        SelectStr = SelectStr & " ORDER BY PageNo, GyouNo"
        If ComDB.DataFill(dsSeikyu, SelectStr, "Meisai", False) = False Then Exit Function

        Dim ServiceCDInfo As New ServiceCDInfo
        Dim i As Integer
        Dim r As DataRow
        With dsSeikyu.Tables("Meisai")

            ' For each detail row, the service code is looked up through GetServiceCDInfo, and its
            ' name, unit-price class, Gekihen and RiyoFutan values are copied into the row.
            For i = 0 To .Rows.Count - 1
                r = .Rows(i)
                GetServiceCDInfo(r("SvcCD").ToString, ServiceCDInfo)
                r("ServiceName") = ServiceCDInfo.ServiceMei
                r("TankaKbn") = ServiceCDInfo.TankaKubun
                r("Gekihen") = ServiceCDInfo.Geikihen
                r("RiyoFutan") = ServiceCDInfo.RiyoFutan
            Next

        End With

        SelectStr = "SELECT * FROM T044_RM_Syukei" & SQLComWhere & AddWhere
        SelectStr = SelectStr & " ORDER BY PageNo, ColNo"
        If ComDB.DataFill(dsSeikyu, SelectStr, "Syukei", False) = False Then Exit Function

        With dsSeikyu.Tables("Syukei")

            For i = 0 To .Rows.Count - 1

                With .Rows(i)

                    ' If any summary row has a day-management value above zero, the label is set
                    ' to "入力済" and the scan stops. Otherwise the label keeps its current text.
                    If .Item("NK_TkrFrom") > 0 _
                    Or .Item("NK_TkrTo") > 0 _
                    Or .Item("NK_TkrMonCnt") > 0 _
                    Or .Item("NK_TkrGskCnt") > 0 Then

                        LabelNissuKanriState.Text = "入力済"
                        Exit For

                    End If

                End With

            Next i

        End With


        ReadSeikyuData = True

    End Function
#End Region

#Region "上限額管理結果データの読込み"
    ''' <summary>
    ''' Reads the cap management result for the selected provider from the header chosen by
    ''' JogenHeaderID and shows the result and amount. EditOn is set whenever the query opens.
    ''' </summary>
    Private Function GetJogenKekka() As Boolean

        Dim OleDr As OleDb.OleDbDataReader
        Dim SelectStr As String

        SelectStr = "SELECT T091.JgkKekka, T092.JgkRslGaku"
        SelectStr = SelectStr & " FROM T091_JGK_Header AS T091"
        ' The WHERE test on T092.SvcJgyNo drops header rows with no matching detail row, so a
        ' header without a line for this provider reads as no result.
        SelectStr = SelectStr & " LEFT JOIN T092_JGK_Meisai AS T092"
        SelectStr = SelectStr & " ON (T091.JgyNo = T092.JgyNo)"
        SelectStr = SelectStr & " AND (T091.Month = T092.Month)"
        SelectStr = SelectStr & " AND (T091.SKanriID = T092.SKanriID)"
        SelectStr = SelectStr & " WHERE T091.JGKHeaderID = " & JogenHeaderID
        SelectStr = SelectStr & " AND T092.SvcJgyNo = '" & Replace(SelJigyoCD, "'", "''") & "'"
        SelectStr = SelectStr & " ORDER BY T092.Kouban"

        OleDr = Nothing
        If ComDB.OpenReader(OleDr, SelectStr) = False Then Exit Function

        ' Only the first row in Kouban order is used, and nulls become 0. KekkaGet is set only
        ' when a row is found; with no row the combo and amount are reset to 0 and KekkaGet is not
        ' changed.
        If OleDr.Read Then
            With New DordaVo.ClassComProc

                ComboKanriKekka.SelectedIndex = CType(.DBNullToZero(OleDr("JgkKekka")), Integer)
                GcNumberKekkaGaku.Value = CType(.DBNullToZero(OleDr("JgkRslGaku")), Integer)

            End With

            KekkaGet = True

        Else

            ComboKanriKekka.SelectedIndex = 0
            GcNumberKekkaGaku.Value = 0

        End If

        OleDr.Close()
        OleDr = Nothing

        ' EditOn is set True whether or not a result row was found.
        EditOn = True

        GetJogenKekka = True

    End Function

#End Region

End Class
