' Builds the print-preview data for a billing edit screen after the user picks service types in a
' FormService dialog. The selected codes become a SQL IN list that feeds several Access/OleDb
' queries. Each query result is appended as rows to the "Nissu", "Meisai" and "Syukei" tables of
' dsSeikyu, or written into FGridTokutei. Every append continues the page and row numbering from
' the last existing row and raises AllPage. GetSvcFromToDay supplies the start and end day for
' each day-count row, from contracts and from the service-day records.
Option Strict Off
Option Explicit On 
Imports VB = Microsoft.VisualBasic
Partial Public Class FormEdit
	Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "
#End Region

    ''' <summary>
    ''' Returns False on a cancelled dialog or on any failed query or helper call, and sets EditOn
    ''' only when every section succeeds. Rows committed by earlier sections stay in dsSeikyu when a
    ''' later section fails.
    ''' </summary>
    Private Function GetInputService() As Boolean

        Dim ComFnc As DordaVo.ClassComProc
        Dim RdService As OleDb.OleDbDataReader
        Dim Drv As DataRowView
        Dim dv As DataView
        Dim i As Integer
        Dim PageNo As Integer
        Dim GyouNo As Integer
        Dim NyuuinCnt As Integer
        Dim GaihakuCnt As Integer
        Dim dsSlctService As New FormService

        '画面に明細項目を設定
        dsSlctService.FGridService.Rows.Count = dsGetService.Tables(0).Rows.Count + 1

        ' Grid row 0 is the header, so result row i goes to grid row i + 1, with the code in
        ' column 0 and the name in column 1.
        For i = 0 To dsGetService.Tables(0).Rows.Count - 1
            With dsGetService.Tables(0).Rows(i)
                dsSlctService.FGridService.Item(i + 1, 0) = .Item("SvcSyuruiCD")
                dsSlctService.FGridService.Item(i + 1, 1) = .Item("SvcSyuruiMei")
            End With
        Next

        ' Cancelling disposes the dialog and leaves before any database work, so nothing is added
        ' to dsSeikyu.
        If dsSlctService.ShowDialog() = Windows.Forms.DialogResult.Cancel Then dsSlctService.Dispose() : Return False

        ' SelectService must be read before Dispose. Its text is inserted verbatim inside every IN
        ' (...) below, so it must already be a valid SQL value list.
        Dim SelSVCCD As String = dsSlctService.SelectService

        dsSlctService.Dispose()
        dsSlctService = Nothing
        ComFnc = New DordaVo.ClassComProc()

        Dim strColFlds As String
        strColFlds = "RecordKbn, SvcSyuruiCD, SvcDay, SvcCD"
        strColFlds = strColFlds & ", Tanisuu, Suuryou, TanisuuSum"

        ' SQLKoSvc unions the three detail tables with identical columns. TblNo tags the source
        ' table, and T032 gets '' for AddNo because it has no such column. The later queries wrap
        ' SQLKoSvc as a subquery.
        Dim SQLstr, SQLKoSvc, SQLStr1, SQLStr2, SQLStr3 As String
        '抽出条件：サービス単位でグループ化
        SQLKoSvc = "SELECT 'T032' AS TblNo, '' AS AddNo, "
        SQLKoSvc = SQLKoSvc & strColFlds
        SQLKoSvc = SQLKoSvc & " FROM T032_KoSvc"
        SQLKoSvc = SQLKoSvc & " WHERE JgyNo = '" & SelJigyoCD & "'"
        SQLKoSvc = SQLKoSvc & " AND ShikyuuKanriID = " & strCurShikyuID
        ' SvcDay is a yyyyMMdd integer and strCurMonth is yyyyMM. Appending "01" and "31" spans
        ' the whole month for any month length.
        SQLKoSvc = SQLKoSvc & " AND SvcDay >= " & strCurMonth & "01"
        SQLKoSvc = SQLKoSvc & " AND SvcDay <= " & strCurMonth & "31"
        SQLKoSvc = SQLKoSvc & " AND SvcSyuruiCD IN (" & SelSVCCD & ")"

        SQLKoSvc = SQLKoSvc & " UNION ALL SELECT 'T112' AS TblNo, AddNo, "
        SQLKoSvc = SQLKoSvc & strColFlds
        SQLKoSvc = SQLKoSvc & " FROM T112_NckKoSvc"
        ' The T112 and T102 parts filter with the shared SQLComWhere text rather than the explicit
        ' T032 conditions, then add the same service-type restriction.
        SQLKoSvc = SQLKoSvc & SQLComWhere
        SQLKoSvc = SQLKoSvc & " AND SvcSyuruiCD IN (" & SelSVCCD & ")"

        SQLKoSvc = SQLKoSvc & " UNION ALL SELECT 'T102' AS TblNo, AddNo, "
        SQLKoSvc = SQLKoSvc & strColFlds
        SQLKoSvc = SQLKoSvc & " FROM T102_KyjKoSvc"
        SQLKoSvc = SQLKoSvc & SQLComWhere
        SQLKoSvc = SQLKoSvc & " AND SvcSyuruiCD IN (" & SelSVCCD & ")"

        ' SQLStr1 yields one row per distinct (type, day), so a day with several records counts
        ' once.
        SQLStr1 = "SELECT SvcSyuruiCD, SvcDay"
        SQLStr1 = SQLStr1 & " FROM (" & SQLKoSvc & ") AS QKoSvc"
        ' T032 rows carry '' rather than NULL in AddNo, so they pass this test. Rows with AddNo
        ' 'A027' are dropped from day counting.
        SQLStr1 = SQLStr1 & " WHERE (AddNo IS NULL OR AddNo <> 'A027')"
        ' T032 rows count only when RecordKbn = 0, while rows from the other two tables are kept
        ' regardless of RecordKbn.
        SQLStr1 = SQLStr1 & " AND (TblNo <> 'T032' OR RecordKbn = 0)"
        ' Days whose last two digits are 99 are excluded. For example, yyyyMM99 gives MOD 100 =
        ' 99.
        SQLStr1 = SQLStr1 & " AND SvcDay MOD 100 <> 99"
        SQLStr1 = SQLStr1 & " GROUP BY SvcSyuruiCD, SvcDay"

        ' SQLStr2 lists the chosen types from T902 together with their Priority, which sets the
        ' output order.
        SQLStr2 = "SELECT SvcSyuruiCD, Priority"
        SQLStr2 = SQLStr2 & " FROM T902_SvcSyuruiList"
        SQLStr2 = SQLStr2 & " WHERE SvcSyuruiCD IN (" & SelSVCCD & ")"

        SQLStr3 = "SELECT T902.SvcSyuruiCD"
        SQLStr3 = SQLStr3 & ", COUNT(SDAY.SvcDay) AS SvcDayCnt"
        SQLStr3 = SQLStr3 & " FROM (" & SQLStr2 & ") AS T902"
        SQLStr3 = SQLStr3 & " LEFT JOIN (" & SQLStr1 & ") AS SDAY"
        SQLStr3 = SQLStr3 & " ON T902.SvcSyuruiCD = SDAY.SvcSyuruiCD"
        ' Priority has to appear in GROUP BY so that ORDER BY may use it. The LEFT JOIN keeps a
        ' selected type that has no service days, giving SvcDayCnt = 0.
        SQLStr3 = SQLStr3 & " GROUP BY T902.SvcSyuruiCD, T902.Priority"
        SQLStr3 = SQLStr3 & " ORDER BY T902.Priority"
        SQLStr = SQLStr3

        'T112_NckKoSvc情報を読み込む
        RdService = Nothing
        ' A failed open returns before any row is added to "Nissu".
        If ComDB.OpenReader(RdService, SQLStr) = False Then
            Return False
        End If
        'DataView作成
        dv = New DataView(dsSeikyu.Tables("Nissu"), "", "PageNo, GyouNo", DataViewRowState.CurrentRows)
        ' The DataView is sorted by PageNo, GyouNo, so its last entry is the highest existing
        ' position, and new rows continue from there.
        Drv = Nothing

        ' An empty table starts at page 1 with GyouNo 0, so the first new row becomes page 1, row
        ' 1.
        PageNo = 1
        GyouNo = 0
        If dv.Count > 0 Then
            PageNo = dv(dv.Count - 1).Item("PageNo")
            GyouNo = dv(dv.Count - 1).Item("GyouNo")
        End If


        Dim NyuinGaihaku As Integer
        Dim EntryFromDay As Integer
        Dim EntryToDay As Integer

        ' EntryFromDay and EntryToDay are passed ByRef and reused across loop passes. A pass whose
        ' queries return no row keeps the previous values.
        EntryFromDay = 0
        EntryToDay = 0

        Dim SvcSyuruiCD As String

        While RdService.Read()
            SvcSyuruiCD = RdService.Item("SvcSyuruiCD")

            Drv = dv.AddNew()
            Drv.BeginEdit()

            ' Paging example: with FGridNissu.Rows.Count = 10 and the last row at page 2, row 10,
            ' the next row becomes page 3, row 1.
            GyouNo += 1
            If GyouNo > FGridNissu.Rows.Count Then
                PageNo += 1
                GyouNo = 1
            End If
            Drv.Item("PageNo") = PageNo
            Drv.Item("GyouNo") = GyouNo

            ' The three count columns start at 0 so that the row is complete even when neither
            ' branch below overwrites them.
            Drv.Item("RiyouNissuu") = 0
            Drv.Item("NyuuinCnt") = 0
            Drv.Item("GaihakuCnt") = 0

            Drv.Item("SvcSyuruiCD") = SvcSyuruiCD

            ' On failure the pending AddNew row is cancelled and the reader closed. Rows already
            ' ended in this loop remain in the table.
            If Not Me.GetSvcFromToDay(SvcSyuruiCD, EntryFromDay, EntryToDay) Then
                Drv.CancelEdit()
                RdService.Close()
                Return False
            End If

            Drv.Item("FromDay") = EntryFromDay
            Drv.Item("ToDay") = EntryToDay

            '利用日数の表示対象サービス以外の場合
            '２０１５年改正用　対応　２０１６１０　Ver04.00
            Select Case SvcSyuruiCD
                ' For these codes the counts come from GetNyusyoRiyoNissu and its three ByRef
                ' results. Every other code uses the distinct-day count from SQLStr3.
                Case "31" To "34", "81", "83", "85", "91", "93", "95" '２０１５年改正用　対応　２０１６１０　Ver04.00

                    If GetNyusyoRiyoNissu(SvcSyuruiCD, NyuuinCnt, GaihakuCnt, NyuinGaihaku) = False Then
                        Drv.CancelEdit()
                        RdService.Close()
                        Return False
                    End If
                    Drv.Item("RiyouNissuu") = NyuuinCnt
                    Drv.Item("NyuuinCnt") = GaihakuCnt
                    Drv.Item("GaihakuCnt") = NyuinGaihaku

                Case Else '利用日数の通常処理
                    ' A type with no service days (count 0 from the LEFT JOIN) is shown as 1 day.
                    Drv.Item("RiyouNissuu") = RdService("SvcDayCnt")
                    If Drv.Item("RiyouNissuu") = 0 Then
                        Drv.Item("RiyouNissuu") = 1
                    End If
            End Select


            ' EndEdit commits the row into dsSeikyu.Tables("Nissu").
            Drv.EndEdit()
        End While
        RdService.Close()
        RdService = Nothing
        dv.Dispose()
        dv = Nothing

        'ページ数を累積（2011/11/16 Ver03.03 追加）
        If PageNo > AllPage Then
            ' AllPage keeps the highest page reached by any section, so it never shrinks here.
            AllPage = PageNo
        End If

        '明細項目設定
        If Yoshiki <> "99" Then
            ' Detail lines group the unfiltered SQLKoSvc union by code and unit count, summing
            ' Suuryou. Unlike SQLStr1, this does not drop the 'A027', RecordKbn or day-99 rows.
            SQLStr = "SELECT SvcCD, Tanisuu, SUM(Suuryou) AS Kaisu"
            SQLStr = SQLStr & " FROM (" & SQLKoSvc & ") AS QKoSvc"  'SELECT文組み込み
            SQLStr = SQLStr & " GROUP BY SvcCD, Tanisuu"
            SQLStr = SQLStr & " ORDER BY SvcCD, Tanisuu"
        Else
            ' For Yoshiki "99" the code is rebuilt by concatenating SvcSyuruiCD and SvcNxCD, and
            ' Kaisu is a row count from T131 instead of a quantity sum.
            SQLStr = "SELECT SvcSyuruiCD + SvcNxCD AS SvcCD"
            SQLStr = SQLStr & ", Tanisuu"
            SQLStr = SQLStr & ", COUNT(CksOyaSvcID) AS Kaisu"
            SQLStr = SQLStr & " FROM T131_CksOyaSvc"
            SQLStr = SQLStr & SQLComWhere
            SQLStr = SQLStr & " AND SvcSyuruiCD IN (" & SelSVCCD & ")"
            SQLStr = SQLStr & " GROUP BY SvcSyuruiCD, SvcNxCD, Tanisuu"
            SQLStr = SQLStr & " ORDER BY SvcSyuruiCD, SvcNxCD, Tanisuu"
        End If
        'Ｔ１１２情報を読み込む
        If ComDB.OpenReader(RdService, SQLStr) = False Then
            Return False
        End If
        'DataView作成
        dv = New DataView(dsSeikyu.Tables("Meisai"), "", "PageNo, GyouNo", DataViewRowState.CurrentRows)

        ' The paging position is reset and then continued from the last "Meisai" row, independent
        ' of the "Nissu" position.
        PageNo = 1
        GyouNo = 0
        If dv.Count > 0 Then
            PageNo = dv(dv.Count - 1).Item("PageNo")
            GyouNo = dv(dv.Count - 1).Item("GyouNo")
        End If

        ' One ServiceCDInfo instance is reused, and GetServiceCDInfo refills it for each row
        ' before its fields are copied.
        Dim SvcCDInfo As New ServiceCDInfo
        While RdService.Read

            Drv = dv.AddNew()
            Drv.BeginEdit()

            GyouNo += 1
            ' Meisai paging subtracts one grid row for the header. With Rows.Count = 11, rows 1
            ' through 10 fit per page.
            If GyouNo > FGridMeisai.Rows.Count - 1 Then
                PageNo += 1
                GyouNo = 1
            End If
            Drv.Item("PageNo") = PageNo
            Drv.Item("GyouNo") = GyouNo

            Drv.Item("SvcCD") = RdService.Item("SvcCD")

            ' TanisuuSum is derived as units times count. For example, Tanisuu 250 with Kaisu 4
            ' gives 1000.
            Drv.Item("Tanisuu") = ComFnc.DBNullToZero(RdService.Item("Tanisuu"))
            Drv.Item("SvcCnt") = ComFnc.DBNullToZero(RdService.Item("Kaisu"))
            Drv.Item("TanisuuSum") = Drv.Item("Tanisuu") * Drv.Item("SvcCnt")

            '該当する情報を設定

            GetServiceCDInfo(Drv.Item("SvcCD"), SvcCDInfo)

            ' The name, pricing class and other attributes come from the service-code lookup for
            ' this row's SvcCD.
            Drv.Item("ServiceName") = SvcCDInfo.ServiceMei
            Drv.Item("TankaKbn") = SvcCDInfo.TankaKubun
            Drv.Item("Gekihen") = SvcCDInfo.Geikihen
            Drv.Item("RiyoFutan") = SvcCDInfo.RiyoFutan

            Drv.EndEdit()

        End While
        RdService.Close()
        RdService = Nothing
        dv.Dispose()
        RdService = Nothing

        'ページ数を累積（2011/11/16 Ver03.03 追加）
        If PageNo > AllPage Then
            AllPage = PageNo
        End If

        '集計欄項目設定
        If Yoshiki <> "99" Then
            ' The non-99 summary reuses SQLStr3, so its columns match the "Nissu" rows in type,
            ' day count and Priority order.
            SQLStr = SQLStr3
        Else
            ' For Yoshiki "99" the days come from T131. The IN filter is applied on the outer
            ' query after grouping by type and day.
            SQLStr1 = "SELECT SvcSyuruiCD, SvcDay"
            SQLStr1 = SQLStr1 & " FROM T131_CksOyaSvc"
            SQLStr1 = SQLStr1 & SQLComWhere
            SQLStr1 = SQLStr1 & " GROUP BY SvcSyuruiCD, SvcDay"

            SQLStr = "SELECT SvcSyuruiCD, COUNT(SvcDay) AS SvcDayCnt"
            SQLStr = SQLStr & " FROM (" & SQLStr1 & ")"
            SQLStr = SQLStr & " WHERE SvcSyuruiCD IN (" & SelSVCCD & ")"
            SQLStr = SQLStr & " GROUP BY SvcSyuruiCD"
            SQLStr = SQLStr & " ORDER BY SvcSyuruiCD"
        End If
        'Ｔ１１２情報を読み込む
        If ComDB.OpenReader(RdService, SQLStr) = False Then
            Return False
        End If
        'DataView作成
        dv = New DataView(dsSeikyu.Tables("Syukei"), "", "PageNo, ColNo", DataViewRowState.CurrentRows)

        ' The "Syukei" table pages by ColNo, since its entries run across grid columns.
        PageNo = 1
        GyouNo = 0
        If dv.Count > 0 Then
            PageNo = dv(dv.Count - 1).Item("PageNo")
            GyouNo = dv(dv.Count - 1).Item("ColNo")
        End If


        While RdService.Read

            Drv = dv.AddNew()
            Drv.BeginEdit()

            GyouNo += 1
            ' Each summary item takes two grid columns after the first. The division is
            ' floating-point, so with 10 columns the limit is 4.5 and items 1 to 4 fit on one
            ' page.
            If GyouNo > (FGridSyuukei.Cols.Count - 1) / 2 Then
                PageNo += 1
                GyouNo = 1
            End If
            Drv.Item("PageNo") = PageNo
            Drv.Item("ColNo") = GyouNo

            Drv.Item("SvcSyuruiCD") = RdService.Item("SvcSyuruiCD")

            Drv.Item("Nissuu") = ComFnc.DBNullToZero(RdService.Item("SvcDayCnt"))
            If Drv.Item("Nissuu") = 0 Then
                Drv.Item("Nissuu") = 1
            End If

            ' All amount and period fields start at 0. This method fills no amounts in the summary
            ' rows.
            Drv.Item("ColType") = 0
            Drv.Item("Tanisuu") = 0
            Drv.Item("Tanka") = 0
            Drv.Item("KyufuRitsu") = 0
            Drv.Item("HiyouSum") = 0
            Drv.Item("KF_SeikyuuGaku") = 0
            Drv.Item("KF_RiyouFtnGaku") = 0

            Drv.Item("JougenGaku") = 0
            Drv.Item("AtpJgyGen") = 0
            Drv.Item("AtpRyoFtn") = 0
            Drv.Item("CyoRiyouFtnCom") = 0

            Drv.Item("RiyouFtnGaku") = 0
            Drv.Item("DecRyoFtn") = 0
            Drv.Item("SCSeikyuuGaku") = 0
            Drv.Item("KougakuSvcHi") = 0
            Drv.Item("RcpTkbTsh") = 0
            Drv.Item("JoseiSeikyuuGaku") = 0
            Drv.Item("RslRyoFtn") = 0

            Drv.Item("NK_TkrFrom") = 0
            Drv.Item("NK_TkrTo") = 0
            Drv.Item("NK_TkrMonCnt") = 0
            Drv.Item("NK_TkrGskCnt") = 0

            Drv.EndEdit()

        End While
        RdService.Close()
        RdService = Nothing
        dv.Dispose()
        dv = Nothing

        'ページ数を累積（2011/11/16 Ver03.03 追加）
        If PageNo > AllPage Then
            AllPage = PageNo
        End If

        '特定入所者等介護サービス費の項目設定
        If FGridTokutei.Tag = "1" And FGridTokutei.Visible = True And Yoshiki <> "3" Then
            '１２３４サービス下段（19年10月から）
            SQLStr = "SELECT COUNT(SvcCD) FROM T103_KyjKoHiyou"
            ' The scalar counts T103 rows with SvcCD 'HYCDKNSMON' under the shared condition. The
            ' count decides whether the day list needs an extra condition.
            SQLStr = SQLStr & SQLComWhere
            SQLStr = SQLStr & " AND SvcCD = 'HYCDKNSMON'"
            Dim intRtn As Object = New Object
            ' GetScalar returns its value through intRtn, and a failure aborts the whole method.
            If ComDB.GetScalar(SQLStr, intRtn, False) = False Then Return False
            '参考　入退院ボタン
            SQLStr1 = "SELECT SvcSyuruiCD, SvcDay"
            SQLStr1 = SQLStr1 & " FROM T101_KyjOyaSvc"
            SQLStr1 = SQLStr1 & SQLComWhere
            SQLStr1 = SQLStr1 & " AND SvcSyuruiCD IN (" & SelSVCCD & ")"
            SQLStr1 = SQLStr1 & " AND (Len([KhnSvcCD]) > 0"
            SQLStr1 = SQLStr1 & " OR Len([NyuinGaihaku]) > 0"
            SQLStr1 = SQLStr1 & " OR Len([CyoukiNyuin]) > 0)"

            ' Unless exactly one such row exists, a day counts only if it also has a value in one
            ' of the four Hkf columns.
            If CInt(intRtn) <> 1 Then '19年10月以降の場合、条件緩和を行わない
                SQLStr1 = SQLStr1 & " AND (Len([HkfSyhBrf]) > 0"
                SQLStr1 = SQLStr1 & " OR Len([HkfSyhLnc]) > 0"
                SQLStr1 = SQLStr1 & " OR Len([HkfSyhSpr]) > 0"
                SQLStr1 = SQLStr1 & " OR Len([HkfKnsDay]) > 0)"
            End If

            SQLStr1 = SQLStr1 & " GROUP BY SvcSyuruiCD, SvcDay"
            Dim utlSQL As New IxtaTix.ClassComSQL
            ' strWhere selects the T003 versions that overlap the current month.
            Dim strWhere As String = " WHERE FromDay <= " & strCurMonth & "31" & " AND ToDay >= " & strCurMonth & "01"
            Dim strSQLStr As String
            strSQLStr = "SELECT T003.SvcSyuruiCD"
            strSQLStr = strSQLStr & ", SUM(Kingaku) AS KingakuSum"
            strSQLStr = strSQLStr & " FROM T103_KyjKoHiyou AS T103"
            strSQLStr = strSQLStr & " INNER JOIN (T003_JgySvc AS T003"
            ' Joining on FromDayMax keeps, for each JgySvcKanriID, only the T003 row that
            ' T003NewSQL reports for that period.
            strSQLStr = strSQLStr & " INNER JOIN (" & utlSQL.T003NewSQL(strWhere) & ") AS T003New"
            strSQLStr = strSQLStr & " ON T003.FromDay = T003New.FromDayMax"
            strSQLStr = strSQLStr & " AND T003.JgySvcKanriID = T003New.JgySvcKanriID)"
            strSQLStr = strSQLStr & " ON T103.JgySvcKanriID = T003.JgySvcKanriID"
            strSQLStr = strSQLStr & " WHERE T103.ShikyuuKanriID = " & strCurShikyuID
            strSQLStr = strSQLStr & " AND T103.JgyNo = '" & SelJigyoCD & "'"
            strSQLStr = strSQLStr & " AND T103.Month = " & strCurMonth
            strSQLStr = strSQLStr & " AND HskKyfFlg = 1"
            strSQLStr = strSQLStr & " GROUP BY T003.SvcSyuruiCD"
            ' The type filter sits in HAVING, after grouping by T003.SvcSyuruiCD. Only T103 rows
            ' with HskKyfFlg = 1 for the current month are summed.
            strSQLStr = strSQLStr & " HAVING T003.SvcSyuruiCD IN (" & SelSVCCD & ")"

            SQLStr = "SELECT SDAY.SvcSyuruiCD"
            SQLStr = SQLStr & ", COUNT(SDAY.SvcDay) AS SvcDayCnt"
            ' The T103 subquery has one row per type, so FIRST simply carries that type's
            ' KingakuSum through the GROUP BY.
            SQLStr = SQLStr & ", FIRST(T103.KingakuSum) AS HiyouSum"
            SQLStr = SQLStr & " FROM (" & SQLStr1 & ") AS SDAY"
            SQLStr = SQLStr & " INNER JOIN (" & strSQLStr & ") AS T103"
            SQLStr = SQLStr & " ON SDAY.SvcSyuruiCD = T103.SvcSyuruiCD"
            SQLStr = SQLStr & " GROUP BY SDAY.SvcSyuruiCD"
            SQLStr = SQLStr & " ORDER BY SDAY.SvcSyuruiCD"
            utlSQL = Nothing

            If ComDB.OpenReader(RdService, SQLStr) = False Then
                Return False
            End If

            ' The loop merges all matching types into a single grid row. The code of the first
            ' type (alphabetical order) is kept, while days and costs are summed, for example 10 +
            ' 5 days giving 15.
            Dim SvcSyuruiCD2 As String = ""
            Dim SvcDayCnt As Integer = 0
            Dim HiyouSum As Integer = 0

            While RdService.Read
                If SvcSyuruiCD2 = "" Then
                    SvcSyuruiCD2 = RdService.Item("SvcSyuruiCD")
                End If
                SvcDayCnt += RdService.Item("SvcDayCnt")
                HiyouSum += RdService.Item("HiyouSum")
            End While

            ' When the query returns no rows, FGridTokutei is left untouched.
            If SvcSyuruiCD2 <> "" Then
                With FGridTokutei
                    .Item(1, 0) = SvcSyuruiCD2
                    .Item(1, 2) = SvcDayCnt
                    .Item(1, 4) = HiyouSum
                End With
            End If

            RdService.Close()
            RdService = Nothing

        ElseIf Yoshiki = "3" And FGridTokutei.Visible = True Then

            '認定審査(区分申請)

            Dim utlSQL As New IxtaTix.ClassComSQL
            Dim strWhere As String = " WHERE FromDay <= " & strCurMonth & "31" & " AND ToDay >= " & strCurMonth & "01"
            ' For Yoshiki "3", Hkf_Rent is read from T030 rows whose own period and whose T026
            ' contract period both overlap the current month.
            SQLStr = "SELECT T003.SvcSyuruiCD, T030.Hkf_Rent"
            SQLStr = SQLStr & " FROM ((T030_HosokuKyufu AS T030"
            SQLStr = SQLStr & " INNER JOIN T026_Keiyaku AS T026"
            SQLStr = SQLStr & " ON T030.JgySvcKanriID = T026.JgySvcKanriID"
            SQLStr = SQLStr & " AND T030.ShikyuuKanriID = T026.ShikyuuKanriID)"
            SQLStr = SQLStr & " INNER JOIN T003_JgySvc AS T003"
            SQLStr = SQLStr & " ON T030.JgySvcKanriID = T003.JgySvcKanriID)"
            SQLStr = SQLStr & " INNER JOIN (" & utlSQL.T003NewSQL(strWhere) & ") AS T003New"
            SQLStr = SQLStr & " ON T003.FromDay = T003New.FromDayMax"
            SQLStr = SQLStr & " AND T003.JgySvcKanriID = T003New.JgySvcKanriID"
            SQLStr = SQLStr & " WHERE T030.ShikyuuKanriID = " & strCurShikyuID
            SQLStr = SQLStr & " AND T003.JgyNo = '" & SelJigyoCD & "'"
            SQLStr = SQLStr & " AND T003.SvcSyuruiCD IN (" & SelSVCCD & ")"
            SQLStr = SQLStr & " AND T030.FromDay <= " & strCurMonth & "31"
            SQLStr = SQLStr & " AND T030.ToDay >= " & strCurMonth & "01"
            SQLStr = SQLStr & " AND T026.FromDay <= " & strCurMonth & "31"
            SQLStr = SQLStr & " AND T026.ToDay >= " & strCurMonth & "01"
            SQLStr = SQLStr & " ORDER BY T003.SvcSyuruiCD"
            utlSQL = Nothing

            If ComDB.OpenReader(RdService, SQLStr) = False Then
                Return False
            End If

            ' As in the branch above, only the first type code is kept and the amounts of every
            ' row are summed.
            Dim SvcSyuruiCD3 As String = ""
            Dim HskSum As Integer = 0

            While RdService.Read
                If SvcSyuruiCD3 = "" Then
                    SvcSyuruiCD3 = RdService.Item("SvcSyuruiCD")
                End If
                HskSum += RdService.Item("Hkf_Rent")
            End While

            If SvcSyuruiCD3 <> "" Then
                With FGridTokutei
                    .Item(1, 0) = SvcSyuruiCD3
                    ' Column 3 receives ComFnc.MinValue applied to 10000 and the sum, while column
                    ' 4 receives the sum itself.
                    .Item(1, 3) = ComFnc.MinValue(10000, HskSum) '特定目標額　←１００００円と比較するように変更 20161019
                    .Item(1, 4) = HskSum               '区分記載_総単位数　←上限を廃止 20161019
                End With
            End If

            RdService.Close()
            RdService = Nothing

        End If

        ComFnc = Nothing

        '更新可能状態として設定
        EditOn = True

        ' Reaching this point means every section succeeded, and EditOn has already been set.
        Return True

    End Function

    '********************************************************
    '処理概要：サービス開始日、終了日を取得
    '********************************************************
    Private Function GetSvcFromToDay(ByVal SvcSyuruiCD As String, ByRef FromDay As Integer, ByRef ToDay As Integer) As Boolean

        ' Sets FromDay and ToDay for one service type in three steps. Contract dates come first,
        ' then, for type "24" only, the run of T112 service days, and finally, if FromDay is still
        ' 0 or 99999999, the earliest SvcDay in any of the three detail tables. Returns False only
        ' when a query fails.
        Dim ComFnc As New DordaVo.ClassComProc()
        Dim RdService As OleDb.OleDbDataReader
        Dim SQLStr As String

        Dim strWhere As String

        ' strWhere holds the recipient, office and type key. It is shared by the contract query,
        ' the T112 queries and the fallback union.
        strWhere = " WHERE ShikyuuKanriID = " & strCurShikyuID
        strWhere = strWhere & " AND JgyNo = '" & SelJigyoCD & "'"
        strWhere = strWhere & " AND SvcSyuruiCD = '" & SvcSyuruiCD & "'"

        ' An aggregate without GROUP BY returns one row even when no contract matches, in which
        ' case the three values are null.
        SQLStr = "SELECT MIN(Nyusyobi) AS NyusyoMin"
        SQLStr = SQLStr & ", MAX(Taisyobi) AS TaisyoMax"
        SQLStr = SQLStr & ", MAX(ToDay) AS ToDayMax"
        SQLStr = SQLStr & " FROM T026_Keiyaku"

        SQLStr = SQLStr & strWhere
        SQLStr = SQLStr & " AND FromDay <= " & strCurMonth & "31"
        SQLStr = SQLStr & " AND ToDay >= " & strCurMonth & "01"

        RdService = Nothing
        If Not ComDB.OpenReader(RdService, SQLStr) Then
            Return False
        End If

        ' Both FromDay and ToDay are run through ComFnc.DBNullToZero. If TaisyoMax is 0 or
        ' 99999999, the latest contract ToDay is used instead, and 0 there becomes 99999999.
        If RdService.Read() Then
            FromDay = ComFnc.DBNullToZero(RdService.Item("NyusyoMin"))
            ToDay = ComFnc.DBNullToZero(RdService.Item("TaisyoMax"))
            If ToDay = 0 Or ToDay = 99999999 Then
                ToDay = ComFnc.DBNullToZero(RdService.Item("ToDayMax"))
                If ToDay = 0 Then
                    ToDay = 99999999
                End If
            End If
        End If
        RdService.Close()
        RdService = Nothing

        ' For type "24", the contract dates are replaced by the first run of consecutive T112
        ' service days in the month. They are kept only when that query finds no rows.
        If SvcSyuruiCD = "24" Then
            SQLStr = "SELECT SvcDay FROM T112_NckKoSvc"
            SQLStr = SQLStr & strWhere
            SQLStr = SQLStr & " AND Month = " & strCurMonth
            '至急対応（2011/12/15)
            SQLStr = SQLStr & " AND SvcDay MOD 100 <> 99"
            SQLStr = SQLStr & " GROUP BY SvcDay"
            SQLStr = SQLStr & " ORDER BY SvcDay"
            If ComDB.OpenReader(RdService, SQLStr) = False Then
                Return False
            End If
            ' The reader returns distinct days in ascending order. The first day sets both ends of
            ' the run.
            If RdService.Read Then
                FromDay = RdService.Item("SvcDay")
                ToDay = RdService.Item("SvcDay")
            End If
            ' Chk records the first day after a gap in the run, or 0 when no gap has been met.
            Dim Chk As Integer = 0
            ' A day more than ToDay + 1 ends the run. For example, days 01, 02, 03 and 10 give a
            ' run from 01 to 03 with Chk = 10.
            Do While RdService.Read
                If RdService.Item("SvcDay") > ToDay + 1 Then
                    Chk = RdService.Item("SvcDay")
                    Exit Do
                End If
                ToDay = RdService.Item("SvcDay")
            Loop
            Dim LastDate As Date
            ' The second loop drains the remaining rows, so Chk ends as the last service day of
            ' the month. In the example above, a further day 31 gives Chk = 31.
            If Chk = 0 Then Chk = ToDay
            While RdService.Read
                Chk = RdService.Item("SvcDay")
            End While
            RdService.Close()
            RdService = Nothing

            '前月サービスあるか？（2012/05/16 Ver10.00 追加）
            If FromDay = CInt(strCurMonth & "01") Then
                ' When the run starts on the 1st, the days before the month are read in descending
                ' order to extend the start backwards across the month boundary.
                SQLStr = "SELECT SvcDay FROM T112_NckKoSvc"
                SQLStr = SQLStr & strWhere
                SQLStr = SQLStr & " AND SvcDay < " & strCurMonth & "01"
                SQLStr = SQLStr & " AND SvcDay MOD 100 <> 99"
                SQLStr = SQLStr & " GROUP BY SvcDay"
                SQLStr = SQLStr & " ORDER BY SvcDay DESC"
                If ComDB.OpenReader(RdService, SQLStr) = False Then
                    Return False
                End If
                Do While RdService.Read
                    ' FromDay is converted to a Date via ComFnc.LongDateToString and CDate, one
                    ' day is subtracted, and the result is reformatted as yyyyMMdd. This makes the
                    ' step from the 1st back to the previous month's last day count as
                    ' consecutive. The loop stops at the first gap.
                    If RdService.Item("SvcDay") < CInt(Format(DateAdd(DateInterval.Day, -1, CDate(ComFnc.LongDateToString(FromDay, DordaVo.ClassComProc.DateFormat.Seireki, True, False))), "yyyyMMdd")) Then
                        Exit Do
                    End If
                    FromDay = RdService.Item("SvcDay")
                Loop
                RdService.Close()
                RdService = Nothing
            End If


            '翌月サービスあるか（2012/12/28 Ver10.04 追加）
            Dim NextMonthDate As Date = CDate(ComFnc.LongDateToString(CInt(strCurMonth & "01"), DordaVo.ClassComProc.DateFormat.Seireki, True, False))
            ' NextMonthDate is the 1st of the following month, and LastDate is the day before it,
            ' which is the current month's real last day.
            NextMonthDate = DateAdd(DateInterval.Month, 1, NextMonthDate)
            LastDate = DateAdd(DateInterval.Day, -1, NextMonthDate)

            ' The next-month check runs only when the last service day found is the calendar month
            ' end.
            If Chk = CInt(LastDate.ToString("yyyyMMdd")) Then

                '２１の月末１日だけ！
                SQLStr = "SELECT COUNT(SvcDay) FROM T112_NckKoSvc"
                SQLStr = SQLStr & strWhere
                ' A T112 record on the 1st of the next month means the run continues past the
                ' month end, so ToDay is set to 99999999.
                SQLStr = SQLStr & " AND SvcDay = " & NextMonthDate.ToString("yyyyMMdd")

                Dim Chk2 As Object = New Object
                If ComDB.GetScalar(SQLStr, Chk2, False) = False Then
                    Return False
                End If
                If CInt(Chk2) > 0 Then
                    ToDay = 99999999
                End If
            End If

        End If

        ' The fallback ignores the month and takes the earliest SvcDay of this type across T032,
        ' T112 and T102. An empty result gives FromDay = 0.
        If FromDay = 0 Or FromDay = 99999999 Then
            Dim SQLTanisuu As String
            SQLTanisuu = "SELECT SvcDay FROM T032_KoSvc" & strWhere
            SQLTanisuu = SQLTanisuu & " UNION SELECT SvcDay FROM T112_NckKoSvc" & strWhere
            SQLTanisuu = SQLTanisuu & " UNION SELECT SvcDay FROM T102_KyjKoSvc" & strWhere
            SQLStr = "SELECT MIN(QKoSvc.SvcDay) AS SvcDayMin"
            SQLStr = SQLStr & " FROM (" & SQLTanisuu & ") AS QKoSvc"
            If ComDB.OpenReader(RdService, SQLStr) = False Then
                Return False
            End If
            If RdService.Read Then
                FromDay = ComFnc.DBNullToZero(RdService.Item("SvcDayMin"))
            End If
            RdService.Close()
            RdService = Nothing
        End If

        ComFnc = Nothing

        ' ToDay is never changed by the fallback step.
        Return True
    End Function

End Class
