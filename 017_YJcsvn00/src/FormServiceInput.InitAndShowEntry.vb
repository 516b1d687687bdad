' Sets up and fills the monthly service-entry form: a day grid in ten-day columns, the business's
' region grade and the recipient's class label for the month, pick lists for times, service names
' and fees, and the services and fees already entered. Every validity filter compares
' FromDay/ToDay with strCurMonth plus "01" and "31", so those columns hold yyyymmdd numbers and
' strCurMonth is yyyymm. ShowEntryHiyou marks cells using the same day-to-cell mapping and the
' "Sat"/"Sun" styles that InitEntryHiyoDayGrid creates, so the grid must be set up first.
' Refreshes run with EventOff set and store the parent service ID in each row's UserData.
Option Explicit On

Imports OleDb
Imports DordaVo.ClassComProc
Imports YJComWait
Imports YJcsvn00.ModuleYJcsvn00
Imports YJcsvn00.ModuleYJcsvn00New
Imports IxtaTix.ModuleIxtaTix
Imports Microsoft.VisualBasic
Imports JaldeTro


Partial Public Class FormServiceInput
    Inherits System.Windows.Forms.Form

#Region "        *** 基本情報表示系 ***        "

	Private Sub InitEntryHiyoDayGrid()
		' The day number of the month's last date gives how many day cells to fill, e.g. 30 for a
		' 30-day month.
		Dim intDateNum As Integer = Format(Me.dteMonthEnd, "%d")
		With Me.FGridEntryHiyoDay
			'結合表示設定
			.AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.FixedOnly
			.Rows(0).AllowMerging = True
			'style 作成
			Dim stySvc As C1.Win.C1FlexGrid.CellStyle = .Styles.Add("Sat")
			stySvc.ForeColor = Color.Blue
			Dim stySun As C1.Win.C1FlexGrid.CellStyle = .Styles.Add("Sun")
			stySun.ForeColor = Color.Red
			'日付入力
			Dim CellRangeObj As C1.Win.C1FlexGrid.CellRange
			Dim intRow As Integer
			Dim intCol As Integer
			Dim intDateCount As Integer
			' C1FlexGrid's Item and GetCellRange take the row first, so intCol is used as the row
			' and intRow as the column. Rows 1–10 hold the day within a ten-day block and columns
			' 0–2 hold the block. Day 17 gives row (16 Mod 10)+1 = 7 and column 16 \ 10 = 1. Day
			' 31 has no tenth-block slot and goes to row 11, column 2.
			For intDateCount = 1 To intDateNum
				If intDateCount = 31 Then
					intCol = 11
					intRow = 2
				Else
					intCol = ((intDateCount - 1) Mod 10) + 1
					intRow = CInt((intDateCount - 1) \ 10)
				End If
				' A leading space keeps one-digit days aligned with two-digit days.
				If intDateCount < 10 Then
					.Item(intCol, intRow) = Space(1) & CStr(intDateCount)
				Else
					.Item(intCol, intRow) = CStr(intDateCount)
				End If
				CellRangeObj = .GetCellRange(intCol, intRow)
				' The weekday comes from the first day of the month plus (day − 1), so the colour
				' matches the actual calendar date.
				Select Case Weekday(DateAdd(DateInterval.Day, (intDateCount - 1), Me.dteMonth1st))
					Case vbSunday
						CellRangeObj.Style = stySun
					Case vbSaturday
						CellRangeObj.Style = stySvc
				End Select
			Next intDateCount
			' Row 11, column 0 is the cell for whole-month charges; ShowEntryHiyou marks it for
			' FukaTani = 1.
			.Item(11, 0) = "月"
		End With
	End Sub
#End Region
#Region "        *** サービス定数取得処理用 ***        "

	Private Function InitJigyoInfo() As Boolean

		' Picks the business record whose validity period overlaps the current month. Using "31"
		' as the upper bound works for every month because it is only compared as an upper limit.
		Dim pstrParseFrom As String = "SELECT KyuuchiKbn FROM T001_JgyBase"
		pstrParseFrom &= " WHERE JgyNo = '" & Replace(SelJigyoCD, "'", "''") & "'"
		pstrParseFrom &= " AND FromDay <= " & strCurMonth & "31"
		pstrParseFrom &= " AND ToDay >= " & strCurMonth & "01"
		pstrParseFrom &= " ORDER BY FromDay"

		Dim pobjValue As Object = New Object()
		' A database failure returns False without a message; a missing record is reported to the
		' user before returning False.
		If Not ComDB.GetScalar(pstrParseFrom, pobjValue, False) Then
			Return False
		End If
		If pobjValue Is Nothing Then
			MsgBox("該当年月に有効な事業者情報がありません。" & vbNewLine _
				 & "事業者登録の有効期間を確認してください。", vbExclamation, "ゆう！ケア")
			Return False
		End If
		Dim pstrWK As String = ""
		' Maps the region grade code to its display name. An unknown code leaves the label empty.
		Select Case pobjValue.ToString
			Case "TB"
				pstrWK = "特別区"
			Case "TK"
				pstrWK = "特甲地"
			Case "XK"
				pstrWK = "甲地"
			Case "XO"
				pstrWK = "乙地"
			Case "XH"
				pstrWK = "丙地"
			Case "01"
				pstrWK = "一級地"
			Case "02"
				pstrWK = "二級地"
			Case "03"
				pstrWK = "三級地"
			Case "04"
				pstrWK = "四級地"
			Case "05"
				pstrWK = "五級地"
			Case "06"
				pstrWK = "六級地"
			Case "07"
				pstrWK = "七級地"
			Case "08"
				pstrWK = "八級地"
			Case "09"
				pstrWK = "九級地"
			Case "10"
				pstrWK = "十級地"
			Case "11"
				pstrWK = "十一級地"
			Case "12"
				pstrWK = "十二級地"
			Case "13"
				pstrWK = "十三級地"
			Case "14"
				pstrWK = "十四級地"
			Case "15"
				pstrWK = "十五級地"
			Case "16"
				pstrWK = "十六級地"
			Case "17"
				pstrWK = "十七級地"
			Case "18"
				pstrWK = "十八級地"
			Case "19"
				pstrWK = "十九級地"
			Case "20"
				pstrWK = "その他"
		End Select
		Me.LabelChiikiMei.Text = pstrWK
		' The unit-price label is always set to 10.00, whatever the grade.
		Me.LabelTanka.Text = "10.00"
		Return True

	End Function

	Private Function InitJyukyusyaInfo() As Boolean

		' DESC ordering puts the latest-starting certificate period for the month first.
		Dim pstrParseFrom As String = "SELECT SyougaiKbnN FROM T024_Shikyuu"
		pstrParseFrom &= " WHERE ShikyuuKanriID = " & strCurShikyuID
		pstrParseFrom &= " AND FromDay <= " & strCurMonth & "31"
		pstrParseFrom &= " AND ToDay >= " & strCurMonth & "01"
		pstrParseFrom &= " ORDER BY FromDay DESC"

		Dim pobjValue As Object = New Object()
		If Not ComDB.GetScalar(pstrParseFrom, pobjValue, False) Then
			Return False
		End If
		' Having no certificate for the month is not an error: the label keeps its previous text
		' and loading continues.
		If pobjValue Is Nothing Then
			Return True
		End If
		Dim pstrWork As String = pobjValue.ToString
		' "0" is shown as none. Other values are widened to full-width characters, e.g. "3"
		' becomes "区分３".
		If pstrWork = "0" Then
			pstrWork = "なし"
		Else
			pstrWork = "区分" & StrConv(pstrWork, VbStrConv.Wide)
		End If
		Me.LabelSyougaiKbn.Text = pstrWork
		Return True

	End Function

#End Region
#Region "        *** サービス(手動)入力初期表示 ***        "

	''' <summary>
	''' Stops at the first list that fails. The time list cannot fail.
	''' </summary>
	Private Function InitService() As Boolean
		MakeTimeList()
		If Not MakeServiceCDList() Then
			Return False
		End If
		If Not MakeHiyouList() Then
			Return False
		End If
		Return True
	End Function

	Private Sub MakeTimeList()
		Dim pobjClassIni As New DordaVo.ClassComIni
		' Reads section Svc11 of the ini file. Values are stored as hours and minutes, so ":00" is
		' appended to make them parseable times.
		Me.DefStartTime = pobjClassIni.ReadIniVaue("Svc11", "FromTime")
		Me.DefEndTime = pobjClassIni.ReadIniVaue("Svc11", "ToTime")
		Me.DefKizami = pobjClassIni.ReadIniVaue("Svc11", "TaniTime")
		pobjClassIni = Nothing
		If Me.DefStartTime = "" Then
			Me.DefStartTime = "9:00:00"
		Else
			Me.DefStartTime &= ":00"
		End If
		If Me.DefEndTime = "" Then
			Me.DefEndTime = "11:00:00"
		Else
			Me.DefEndTime &= ":00"
		End If
		If Me.DefKizami = "" Then Me.DefKizami = "15"

		Dim dteTime As DateTime
		Dim intKizami As Integer
		Dim dteWork As DateTime
		Dim pstrWork As String

		' Adds one entry every intKizami minutes for a full 24 hours, wrapping past midnight. The
		' defaults 9:00 and 15 give 96 entries, from 09:00 to 08:45. DefEndTime is not used for
		' the list.
		dteTime = CDate(Me.DefStartTime)
		intKizami = CInt(Me.DefKizami)
		dteWork = dteTime
		Do While DateDiff(DateInterval.Minute, dteTime, dteWork, vbSunday, vbFirstJan1) < 1440
			pstrWork = Format(dteWork, "HH:mm")
			Me.ComboTimeFrom.Items.Add(pstrWork)
			Me.ComboTimeTo.Items.Add(pstrWork)
			dteWork = DateAdd(DateInterval.Minute, intKizami, dteWork)
		Loop

	End Sub

	Private Function MakeServiceCDList() As Boolean

		Dim pstrParseFrom As String

		' The innermost query finds, for each service type, the latest-starting header row
		' (SvcNxCD = '*') that is valid in the month.
		Dim pstrTemp1 As String = "SELECT SvcSyuruiCD, MAX(FromDay) AS FromDayMax"
		pstrTemp1 &= " FROM T062_ChiikiSvcCD"
		pstrTemp1 &= " WHERE SvcNxCD = '*'"
		pstrTemp1 &= " AND FromDay <= " & strCurMonth & "31"
		pstrTemp1 &= " AND ToDay >= " & strCurMonth & "01"
		pstrTemp1 &= " GROUP BY SvcSyuruiCD"

		Dim pstrTemp2 As String
		' The middle query joins back to that header row to get the type's FutanKbn and KyufuRitu.
		pstrTemp2 = "SELECT T062tmp.SvcSyuruiCD, FutanKbn, KyufuRitu"
		pstrTemp2 &= " FROM (" & pstrTemp1 & ") AS T062New"
		pstrTemp2 &= " INNER JOIN T062_ChiikiSvcCD AS T062tmp"
		pstrTemp2 &= " ON T062New.SvcSyuruiCD = T062tmp.SvcSyuruiCD"
		pstrTemp2 &= " AND T062New.FromDayMax = T062tmp.FromDay"
		pstrTemp2 &= " WHERE SvcNxCD = '*'"

		' The outer query returns every detail row valid in the month and attaches its type's
		' burden settings. The sort keeps rows of one type together.
		pstrParseFrom = "SELECT T062.SvcSyuruiCD, SvcNxCD, FromDay, ToDay"
		pstrParseFrom &= ", SvcMei, Tanisuu"
		pstrParseFrom &= ", T062Syu.FutanKbn, T062Syu.KyufuRitu, FutanGaku"
		pstrParseFrom &= " FROM T062_ChiikiSvcCD AS T062"
		pstrParseFrom &= " INNER JOIN (" & pstrTemp2 & ") AS T062Syu"
		pstrParseFrom &= " ON T062.SvcSyuruiCD = T062Syu.SvcSyuruiCD"
		pstrParseFrom &= " WHERE SvcNxCD <> '*'"
		pstrParseFrom &= " AND FromDay <= " & strCurMonth & "31"
		pstrParseFrom &= " AND ToDay >= " & strCurMonth & "01"
		pstrParseFrom &= " ORDER BY T062.SvcSyuruiCD, SvcNxCD, FromDay"
		If Not ComDB.DataFill(Me.dsSvcCD, pstrParseFrom, "SvcCD", False) Then
			Return False
		End If

		' An empty result stops initialisation, because no service could be chosen.
		If Me.dsSvcCD.Tables(0).Rows.Count = 0 Then
			MsgBox("地域生活支援サービスが登録されていません。" & vbNewLine _
				 & "先にサービスマスタを登録してください。", vbExclamation, "ゆう！ケア")
			Return False
		End If

		Dim intLpCnt As Integer
		' Names are added in table row order, so a combo index matches the row index in
		' dsSvcCD.Tables(0) as long as the combo started empty.
		For intLpCnt = 0 To Me.dsSvcCD.Tables(0).Rows.Count - 1
			With dsSvcCD.Tables(0).Rows(intLpCnt)
				Me.ComboServiceMei.Items.Add(.Item("SvcMei"))
			End With
		Next intLpCnt

		Return True

	End Function

	Private Function MakeHiyouList() As Boolean

		' EventOff stays set while rows are added and is cleared after both grids finish updating,
		' on both the success and the failure path.
		Me.EventOff = True

		Me.FGridHiyoDayList.BeginUpdate()
		Me.FGridHiyoMonthList.BeginUpdate()

		Dim pobjGrid As C1.Win.C1FlexGrid.C1FlexGrid
		Dim pblnBlankLine As Boolean = False
		Dim pstrParseFrom As String
		pstrParseFrom = JigyoHiyoMasterSQL(SelJigyoCD, strCurMonth, "")
		Dim lngRow As Integer
		Dim pobjReader As OleDbDataReader = Nothing
		If ComDB.OpenReader(pobjReader, pstrParseFrom) Then
			Do While pobjReader.Read()
				' TaisyouTani 0 sends the fee to the per-day list. Any other value sends it to the
				' per-month list.
				If pobjReader.Item("TaisyouTani") = 0 Then
					pobjGrid = Me.FGridHiyoDayList
				Else
					pobjGrid = Me.FGridHiyoMonthList
				End If
				With pobjGrid
					.Rows.Add()
					lngRow = .Rows.Count - 1
					.Item(lngRow, 0) = False
					.Item(lngRow, 1) = pobjReader.Item("HiyouCD")
					.Item(lngRow, 2) = pobjReader.Item("HiyouMei")
					.Item(lngRow, 3) = pobjReader.Item("ZeinukiTanka")
					.Item(lngRow, 4) = pobjReader.Item("ZeiKbn")
					.Item(lngRow, 5) = pobjReader.Item("ZeiRitsu")
					.Item(lngRow, 6) = pobjReader.Item("ZeiGaku")
					.Item(lngRow, 7) = pobjReader.Item("SellTani")
					' Columns 8–10 are the pre-tax total, tax total and grand total for the sell
					' unit. For example, price 500, tax 50 and unit 2 give 1000, 100 and 1100.
					.Item(lngRow, 8) = .Item(lngRow, 3) * .Item(lngRow, 7)
					.Item(lngRow, 9) = .Item(lngRow, 6) * .Item(lngRow, 7)
					.Item(lngRow, 10) = .Item(lngRow, 8) + .Item(lngRow, 9)
					.Item(lngRow, 11) = "円"
					.Item(lngRow, 12) = 0
					.Item(lngRow, 13) = pobjReader.Item("DefaultFlg")
				End With
			Loop

			pobjReader.Close()
			pobjReader = Nothing

			pblnBlankLine = True
		End If

		Me.FGridHiyoDayList.EndUpdate()
		Me.FGridHiyoMonthList.EndUpdate()

		Me.EventOff = False

		' True whenever the reader opened, even if there were no rows. False only when the query
		' could not be opened.
		Return pblnBlankLine

	End Function

#End Region
#Region "        *** 画面表示（サービス、費用の最大６行）ロジック ***        "

	Private Sub ShowInputData()

		' EventOff is set around all three refreshes. Their results are not checked.
		Me.EventOff = True
		ShowEntryService()
		ShowEntryHiyou()
		CalcMonthGoukei()
		Me.EventOff = False

	End Sub
	
	Private Function ShowEntryService() As Boolean

		' Removes all data rows but keeps the fixed header rows.
		Me.FGridEntryService.Rows.Count = Me.FGridEntryService.Rows.Fixed

		Dim bytFutanKbn As Byte
		Dim objCom As DordaVo.ClassComProc
		Dim ppobjReader As OleDbDataReader
		Dim intMonth As Integer
		Dim intDay As Integer
		Dim intLongDay As Integer
		Dim strYMD As String
		Dim CellRangeObj As C1.Win.C1FlexGrid.CellRange
		Dim intRow As Integer
		Dim pstrFutan As String
		Dim pstrSQL As String
		Dim i As Integer

		'休日の一括クリア
		With Me.GcCalendarService
			' Clears the days marked on every holiday style, so only this month's service days are
			' shown after the refresh.
			For i = 0 To .HolidayStyles.Count - 1
				.HolidayStyles(i).Holidays.Clear()
			Next i
		End With

		pstrSQL = "SELECT * FROM T131_CksOyaSvc"
		pstrSQL &= Me.strSQLWhere
		pstrSQL &= " ORDER BY SvcDay, FromTime"
		ppobjReader = Nothing
		' If the query fails, the grid has already been emptied and the calendar cleared.
		If Not ComDB.OpenReader(ppobjReader, pstrSQL) Then
			Return False
		End If

		objCom = New DordaVo.ClassComProc

		Me.FGridEntryService.BeginUpdate()
		Me.GcCalendarService.Redraw = False

		' 月選択切り替え時のカレンダー表示月
		intMonth = CInt(Mid(strCurMonth, 5))

		intRow = 0
		With Me.FGridEntryService
			Do While ppobjReader.Read()
				.Rows.Add()
				intRow = .Rows.Count - 1
				.Rows(intRow).UserData = ppobjReader.Item("CksOyaSvcID")
				intLongDay = CInt(ppobjReader.Item("SvcDay"))
				' SvcDay is a yyyymmdd integer: characters 7 onward give the day, \ 10000 the
				' year, and (\ 100) Mod 100 the month.
				intDay = CInt(Mid(CStr(intLongDay), 7))
				strYMD = objCom.LongDateToString(intLongDay, DordaVo.ClassComProc.DateFormat.Slash, True, True)
				.Item(intRow, 0) = strYMD
				' The cell shows formatted text while UserData keeps the raw yyyymmdd value. The
				' same pattern is used for the duration in column 4.
				.SetUserData(intRow, 0, intLongDay)

				CellRangeObj = .GetCellRange(intRow, 0)
				Select Case Weekday(DateSerial(intLongDay \ 10000, (intLongDay \ 100) Mod 100, intDay))
					Case vbSaturday
						CellRangeObj.Style = .Styles("Sat")
					Case vbSunday
						CellRangeObj.Style = .Styles("Sun")
				End Select

				'日程表示
				Me.GcCalendarService.HolidayStyles("hsSvc").Holidays.Add(New GrapeCity.Win.Calendar.Holiday(intMonth, intDay))

				.Item(intRow, 1) = ppobjReader.Item("FromTime")
				.Item(intRow, 2) = ppobjReader.Item("ToTime")
				.Item(intRow, 3) = ppobjReader.Item("SvcNxMei").ToString
				.Item(intRow, 4) = NumTimeToString(CDec(ppobjReader.Item("JisshiJikan")), True)
				.SetUserData(intRow, 4, ppobjReader.Item("JisshiJikan"))

				.Item(intRow, 5) = ppobjReader.Item("Tanisuu")
				bytFutanKbn = CByte(ppobjReader.Item("FutanKbn"))
				' FutanKbn 1 shows the user's share as a percentage, e.g. KyufuRitsu 90 shows
				' "10％". Other values show the fixed amount in yen.
				Select Case bytFutanKbn
					Case 1
						pstrFutan = CStr(100 - ppobjReader.Item("KyufuRitsu")) & "％"
					Case Else
						pstrFutan = CStr(ppobjReader.Item("RiyoFtnGaku")) & "円"
				End Select
				.Item(intRow, 6) = pstrFutan
				.SetUserData(intRow, 6, bytFutanKbn)

				.Item(intRow, 7) = ppobjReader.Item("Bikou").ToString
			Loop
		End With

		ppobjReader.Close()
		ppobjReader = Nothing
		objCom = Nothing

		Me.FGridEntryService.EndUpdate()

		Me.GcCalendarService.Redraw = True

		Return True

	End Function

	Private Function ShowEntryHiyou() As Boolean

		Me.FGridEntryHiyo.Rows.Count = Me.FGridEntryHiyo.Rows.Fixed

		Dim ppobjCom As DordaVo.ClassComProc
		Dim i As Integer
		Dim j As Integer
		Dim ppobjReader As OleDbDataReader
		Dim intDay As Integer
		Dim intLongDay As Integer
		Dim CellRangeObj As C1.Win.C1FlexGrid.CellRange
		Dim intRow As Integer
		Dim pstrSQL As String
		Dim strYMD As String, strSTY As String
		With Me.FGridEntryHiyoDay
			' Resets every day cell with an "Entry…" style to its base style: "EntrySat" becomes
			' "Sat", and plain "Entry" becomes "Normal". Row 0 is skipped.
			For i = 1 To .Rows.Count - 1
				For j = 0 To .Cols.Count - 1
					CellRangeObj = .GetCellRange(i, j)
					strSTY = CellRangeObj.StyleDisplay.Name
					If Mid(strSTY, 1, 5) = "Entry" Then
						strSTY = Mid(strSTY, 6)
						If strSTY = "" Then strSTY = "Normal"
						CellRangeObj.Style = .Styles(strSTY)
					End If
				Next j
			Next i
		End With

		' Fee totals are grouped per charge unit, parent service and day. HskKyfSum is always 0
		' and TktHyoSum repeats the amount total.
		pstrSQL = "SELECT FukaTani, SvcDay, CksOyaSvcID"
		pstrSQL &= ", Sum(TankaKei) AS TankaKeiSum"
		pstrSQL &= ", Sum(TaxKei) AS TaxKeiSum"
		pstrSQL &= ", Sum(Kingaku) AS KingakuSum"
		pstrSQL &= ", 0 AS HskKyfSum"
		pstrSQL &= ", Sum(Kingaku) AS TktHyoSum"
		pstrSQL &= " FROM T133_CksKoHiyou"
		pstrSQL &= Me.strSQLWhere
		pstrSQL &= " GROUP BY FukaTani, CksOyaSvcID, SvcDay"
		pstrSQL &= " ORDER BY FukaTani, SvcDay"
		ppobjReader = Nothing
		If Not ComDB.OpenReader(ppobjReader, pstrSQL) Then
			Return False
		End If

		ppobjCom = New DordaVo.ClassComProc

		Me.FGridEntryHiyo.BeginUpdate()
		Me.FGridEntryHiyoDay.BeginUpdate()

		intRow = 0
		With Me.FGridEntryHiyo
			Do While ppobjReader.Read()
				.Rows.Add()
				intRow = .Rows.Count - 1
				.Rows(intRow).UserData = ppobjReader.Item("CksOyaSvcID")
				intLongDay = CInt(ppobjReader.Item("SvcDay"))
				strYMD = ppobjCom.LongDateToString(intLongDay, DordaVo.ClassComProc.DateFormat.SeiReki, True, True)
				.Item(intRow, 0) = strYMD
				.SetUserData(intRow, 0, intLongDay)

				CellRangeObj = .GetCellRange(intRow, 0)
				Select Case Weekday(CDate(strYMD))
					Case vbSaturday
						strSTY = "Sat"
					Case vbSunday
						strSTY = "Sun"
					Case Else
						strSTY = ""
				End Select
				If strSTY <> "" Then
					CellRangeObj.Style = .Styles(strSTY)
				End If

				' 1 when the fee belongs to a parent service (ID greater than 0), otherwise 0.
				.Item(intRow, 1) = IIf(ppobjReader.Item("CksOyaSvcID") > 0, 1, 0)
				.Item(intRow, 2) = ppobjReader.Item("TankaKeiSum")
				.Item(intRow, 3) = ppobjReader.Item("TaxKeiSum")
				.Item(intRow, 4) = ppobjReader.Item("KingakuSum")
				.Item(intRow, 5) = ppobjReader.Item("FukaTani")
				.Item(intRow, 6) = ppobjReader.Item("HskKyfSum")
				.Item(intRow, 7) = ppobjReader.Item("TktHyoSum")

				intDay = CInt(Mid(CStr(intLongDay), 7))
				' Month-unit fees (FukaTani = 1) mark the "月" cell with plain "Entry". Day fees
				' use the same row/column mapping as InitEntryHiyoDayGrid, with the row's weekday
				' suffix.
				If ppobjReader.Item("FukaTani") = 1 Then
					i = 11 : j = 0 : strSTY = ""
				Else
					If intDay = 31 Then
						i = 11 : j = 2
					Else
						i = ((intDay - 1) Mod 10) + 1
						j = CInt((intDay - 1) \ 10)
					End If
				End If
				With Me.FGridEntryHiyoDay
					CellRangeObj = .GetCellRange(i, j)
					' Needs styles named "Entry", "EntrySat" and "EntrySun" to exist on the day
					' grid.
					CellRangeObj.Style = .Styles("Entry" & strSTY)
				End With
			Loop
		End With

		ppobjReader.Close()
		ppobjReader = Nothing
		ppobjCom = Nothing

		Me.FGridEntryHiyo.EndUpdate()
		Me.FGridEntryHiyoDay.EndUpdate()

		Return True

	End Function

#End Region

End Class
