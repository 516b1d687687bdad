' Prints a paged statement report one data-reader row at a time and pads the last page with blank
' rows up to MAX_ROWS. ReportStart sets the bottom margin so that one page holds the header, 31
' detail bands and the footer, and it resets the row and page counters. FetchData moves the shared
' reader drMeisai forward, advances RowNo and PageNo, and sets DataNon when the reader runs out.
' Detail_Format reads the current reader row and the counters to fill one line and add to the
' running totals; once DataNon is set it leaves the line blank. PageHeader_Format fills the header
' from CSVItem and ComSelJg, and only on page one.
Option Strict Off
Option Explicit On

Imports DordaVo
Imports IxtaTix

Partial Public Class AReportMeisai
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' Text boxes whose names begin with fld are blanked by the clearing loops in the format
    ''' handlers. Labels are not blanked, so they keep their designed text.
    ''' </summary>
    Private WithEvents fldKfhScsGk1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKfhJjsGk1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKfhRfnSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    Private WithEvents lblRiyouKeiTotalNo As DataDynamics.ActiveReports.Label
    Private WithEvents Label37 As DataDynamics.ActiveReports.Label
    Private WithEvents Label42 As DataDynamics.ActiveReports.Label
    Private WithEvents Label46 As DataDynamics.ActiveReports.Label
    Private WithEvents Label48 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSyoukan As DataDynamics.ActiveReports.Label
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents fldCityMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJkyTelephone As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJkyAddress As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblSkgAgn As DataDynamics.ActiveReports.Label
    Private WithEvents fldKfhAgnGak As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKfhRfnGak As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label14 As DataDynamics.ActiveReports.Label
    Private WithEvents Label21 As DataDynamics.ActiveReports.Label
    Private WithEvents Label22 As DataDynamics.ActiveReports.Label
    Private WithEvents fldHkfRfnGak As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label23 As DataDynamics.ActiveReports.Label
    Private WithEvents fldAllRfnSm1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label25 As DataDynamics.ActiveReports.Label
    Private WithEvents Label27 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTkhKeiGak As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    Private WithEvents Label28 As DataDynamics.ActiveReports.Label
    Private WithEvents Label24 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKfhScsGk2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label29 As DataDynamics.ActiveReports.Label
    Private WithEvents Label34 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKfhJjsGk2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label35 As DataDynamics.ActiveReports.Label
    Private WithEvents fldAllRfnSm2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label36 As DataDynamics.ActiveReports.Label
    Private WithEvents fldHkfScsGk2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label39 As DataDynamics.ActiveReports.Label
    Private WithEvents Label40 As DataDynamics.ActiveReports.Label
    Private WithEvents Label38 As DataDynamics.ActiveReports.Label

    Private Sub AReportMeisai_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        ' After Read has once returned False, the reader is not read again, and DataNon stays True
        ' for the rest of the run.
        If DataNon = False Then
            If ModuleMineRix.drMeisai.Read = False Then
                DataNon = True
            End If
        End If

        ' Rows after the data ends are still emitted until the page is full. For example, with
        ' MAX_ROWS of 3 and four data rows, page two gets one data row and two blank rows, and EOF
        ' comes on the seventh fetch. With no data at all, one page of blank rows is printed.
        If DataNon = True And RowNo = MAX_ROWS Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False

            ' RowNo cycles from 1 to MAX_ROWS, and PageNo goes up each time RowNo wraps.
            ' Detail_Format uses this numbering for its row numbers.
            If RowNo = MAX_ROWS Then
                RowNo = 1
                PageNo = PageNo + 1
            Else
                RowNo = RowNo + 1
            End If
        End If
    End Sub

    Private Sub AReportMeisai_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim DetailHeight As Double
        Dim LastMargin As Double

        ' The space left on the paper after the top margin, the header, 31 detail bands and the
        ' footer becomes the bottom margin. The extra 0.01 taken off keeps the 31 rows from
        ' spilling onto the next page.
        DetailHeight = Document.Printer.PaperHeight - PageSettings.Margins.Top _
                - (PageHeader.Height + Detail.Height * 31.0F + PageFooter.Height)
        LastMargin = DetailHeight

        PageSettings.Margins.Bottom = LastMargin - 0.01

        ' RowNo starts at 0 so that the first FetchData makes it 1.
        RowNo = 0
        PageNo = 1

    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        ' The header is filled only on page one. On later pages the other header fields are not
        ' touched here, so they keep the values page one set.
        If PageNo = 1 Then

            Dim MblmProc As DordaVo.ClassComProc
            Dim intRyouSeikyuu1 As Integer
            Dim strSeikyuuBi As String
            Dim strJkyAddress As String

            ' Option Strict Off allows the late-bound Name and Text calls on Object.
            For Each Ctl As Object In PageHeader.Controls
                If Mid(Ctl.Name(), 1, 3) = "fld" Then
                    Ctl.Text = ""
                End If
            Next

            MblmProc = New DordaVo.ClassComProc

            lblTitle1.Text = ReportTitle
            ' The label shows when CSVItem(18) is 0. The same test decides below whether the extra
            ' items are added to the billed amount.
            lblSyoukan.Visible = IIf(CSVItem(18) = 0, True, False)

            fldSeikyuubi.Text = MblmProc.LongDateToString(CInt(PrintDate), ClassComProc.DateFormat.WaReki, False, False)

            fldJkyMei.Text = CSVItem(2)

            strJkyAddress = ""
            ' The postal mark and the full-width space are added only when a postcode exists, so
            ' an empty postcode leaves no stray mark.
            If CSVItem(20) <> "" Then
                strJkyAddress = "〒" & CSVItem(20) & "　"
            End If
            fldJkyAddress.Text = strJkyAddress & CSVItem(21)

            fldJkyTelephone.Text = CSVItem(22)

            fldJgyMei.Text = ComSelJg.JgyMei
            If ComSelJg.PostCD <> "" Then
                ' A postcode of "1234567" prints as "123-4567". An empty postcode leaves the field
                ' blank from the clearing loop.
                fldJgyPostCD.Text = Mid(ComSelJg.PostCD, 1, 3) & "-" & Mid(ComSelJg.PostCD, 4)
            End If
            fldJgyAddress.Text = ComSelJg.Address
            fldJgyKanriMei.Text = ComSelJg.KanriMei
            fldJgyTelephone.Text = TelNoFormat(ComSelJg.TelNo)

            ' The service period runs from day 01 of SvcMonth to the last day that MonthLastDay
            ' returns for that month.
            strSeikyuuBi = MblmProc.LongDateToString(CInt(SvcMonth & "01"), ClassComProc.DateFormat.WaReki, False, False)
            fldSvcDay.Text = strSeikyuuBi & " ～ " & MblmProc.MonthLastDay(SvcMonth) & "日"

            fldCityMei.Text = CSVItem(4)

            'Ｄライン用料負担請求額１取得
            '外泊・欠食対応_900番台で計算_20121120_start
            intRyouSeikyuu1 = Val(CSVItem(10)) + Val(CSVItem(13)) + Val(CSVItem(16))
            'サービス提供による食材料費免除に伴う修正_20170130_start
            If CSVItem(18) = 0 Then
                ' Val turns empty or non-numeric items into 0. For example, items 10, 13 and 16 of
                ' 100, 200 and 300 give 600. If item 18 is 0 and items 6, 9 and 12 are 10, 20 and
                ' 30, the total is 660. If item 19 is also 6 and item 7 is 5, the total is 665.
                intRyouSeikyuu1 = intRyouSeikyuu1 + Val(CSVItem(6)) + Val(CSVItem(9)) + Val(CSVItem(12))
                If CSVItem(19) = 6 Then
                    intRyouSeikyuu1 = intRyouSeikyuu1 + Val(CSVItem(7))
                End If
            End If
            'サービス提供による食材料費免除に伴う修正_20170130_end
            '外泊・欠食対応_900番台で計算_20121120_end
            fldRyoSeikyuu1.Value = intRyouSeikyuu1

            MblmProc = Nothing
        Else
            ' Only page one shows the billed amount.
            fldRyoSeikyuu1.Text = ""
        End If

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim MblmProc As DordaVo.ClassComProc
        Dim Ctl As Object
        Dim intTemp As Integer
        Dim strDay As String

        ' Each band is cleared first, so no values from the previous row remain on a blank or
        ' partly filled line.
        For Each Ctl In Detail.Controls
            If Mid(Ctl.Name(), 1, 3) = "fld" Then
                Ctl.Text = ""
            End If
        Next

        ' Padding rows after the data ends stay blank and add nothing to the totals.
        If DataNon = True Then
            Exit Sub
        End If

        MblmProc = New DordaVo.ClassComProc

        ' The row number runs on across pages. For example, with MAX_ROWS of 3, row 2 on page 2
        ' shows 5.
        fldNo.Text = CStr(RowNo + (PageNo - 1) * MAX_ROWS)

        ' Day values above 31 leave the day blank. Otherwise the day number is followed by the
        ' last three characters of the formatted date built from SvcMonth and that day.
        If drMeisai(0) <= 31 Then
            'MemberReferenceError対応_20120523_1_Start
            strDay = MblmProc.LongDateToString(CInt(CInt(SvcMonth) * 100 + drMeisai(0)), ClassComProc.DateFormat.Slash, False, True)
            fldDay.Text = drMeisai(0) & Right(strDay, 3)
            'MemberReferenceError対応_20120523_1_End
        End If

        ' Column 1 selects the kind of line. Kind 0 shows its price in parentheses and adds to no
        ' total. Kinds 1 and 2 add to different running sums. Any other value fills only the day,
        ' number and quantity.
        Select Case drMeisai(1)
            Case 0
                fldSvcMei.Text = RiyouNaiyouGet(drMeisai(2), CSVItem(19))
                fldTanka.Text = "(" & Format(MblmProc.DBNullToZero(drMeisai(6)), "#,##0") & ")"
            Case 1
                fldSvcMei.Text = drMeisai(4)
                fldTanka.Text = Format(MblmProc.DBNullToZero(drMeisai(6)), "#,##0")
                ' Columns 8 and 9 are shown and added to their own sums, and their total goes to
                ' HosokuSum.
                intTemp = MblmProc.DBNullToZero(drMeisai(8))
                fldHkfSyk.Value = intTemp
                SyokuhiSum = SyokuhiSum + intTemp
                intTemp = MblmProc.DBNullToZero(drMeisai(9))
                fldHkfKns.Value = intTemp
                KounetuSum = KounetuSum + intTemp
                intTemp = MblmProc.DBNullToZero(drMeisai(8)) + MblmProc.DBNullToZero(drMeisai(9))

                '外泊・欠食対応_900番台で計算_20121120_start
                If intTemp = 0 Then
                    ' When columns 8 and 9 are both zero, the price in column 6 is used instead.
                    ' For example, 0, 0 and 500 adds 500 to HosokuSum but nothing to SyokuhiSum or
                    ' KounetuSum.
                    intTemp = MblmProc.DBNullToZero(drMeisai(6))
                End If
                '外泊・欠食対応_900番台で計算_20121120_end

                fldHkfKei.Value = intTemp
                HosokuSum = HosokuSum + intTemp

            Case 2
                fldSvcMei.Text = drMeisai(4)
                fldTanka.Text = Format(MblmProc.DBNullToZero(drMeisai(6)), "#,##0")
                ' Columns 10 and 11 are shown and added to their own sums, and their total goes to
                ' TokuteiAllSum.
                intTemp = MblmProc.DBNullToZero(drMeisai(10))
                fldThyKgk.Value = intTemp
                TokuteiHiyoSum = TokuteiHiyoSum + intTemp
                intTemp = MblmProc.DBNullToZero(drMeisai(11))
                fldThyZei.Value = intTemp
                TokuteiZeiSum = TokuteiZeiSum + intTemp
                intTemp = MblmProc.DBNullToZero(drMeisai(10)) + MblmProc.DBNullToZero(drMeisai(11))
                fldThyKei.Value = intTemp
                TokuteiAllSum = TokuteiAllSum + intTemp
        End Select

        ' The quantity is filled for every kind of line.
        fldSuuryou.Text = MblmProc.DBNullToZero(drMeisai(7))

        ' Service names longer than 16 characters are switched to FontGosic65. All others use
        ' FontGosic75.
        If Len(fldSvcMei.Text) > 16 Then
            fldSvcMei.Font = FontGosic65 '中目、１行
        Else
            fldSvcMei.Font = FontGosic75 '標準、１行
        End If

        MblmProc = Nothing
    End Sub

End Class
