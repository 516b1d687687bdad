' Drives a paginated claim report whose page header is filled by a shared routine. ReportStart
' sizes the bottom margin so each page holds exactly one page header, detail and footer, then
' loads the data through SeikyuKagamiDataRead. FetchData then adds one page per call until
' KaigoIdx reaches the length of KaigoRecord. Each page header's Format event passes this report
' to SeikyuPageHeaderFormat, which works on the header controls declared here.
Partial Public Class AReportChiikiSeikyu
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents Label27 As DataDynamics.ActiveReports.Label
    Private WithEvents Label28 As DataDynamics.ActiveReports.Label
    Private WithEvents fldYear1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label29 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonth1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label30 As DataDynamics.ActiveReports.Label
    Private WithEvents fldDay1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label31 As DataDynamics.ActiveReports.Label
    Private WithEvents Label32 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSyucyouMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label66 As DataDynamics.ActiveReports.Label
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    Private WithEvents Label17 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The year and month are each spread over two separate boxes, so filling them means writing
    ''' each box on its own.
    ''' </summary>
    Private WithEvents fldYear2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldYear2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label18 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonth2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldMonth2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label19 As DataDynamics.ActiveReports.Label
    Private WithEvents Label58 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The nine fldSeikyuSumH1 boxes hold one amount split across nine separate text boxes. A value
    ''' must be split to match them.
    ''' </summary>
    Private WithEvents fldSeikyuSumH1_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label59 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSeikyuSumH1_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSeikyuSumH1_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSeikyuSumH1_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label7 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSeikyuSumH1_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label8 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSeikyuSumH1_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label9 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSeikyuSumH1_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label10 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSeikyuSumH1_08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label11 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSeikyuSumH1_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label33 As DataDynamics.ActiveReports.Label
    Private WithEvents Label20 As DataDynamics.ActiveReports.Label
    Private WithEvents Label21 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' fldJgyNo_01 to fldJgyNo_10 are ten separate boxes for one number, filled one box at a time.
    ''' </summary>
    Private WithEvents fldJgyNo_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label22 As DataDynamics.ActiveReports.Label
    Private WithEvents Label23 As DataDynamics.ActiveReports.Label
    Private WithEvents Label24 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyPostCD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label50 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyAddress As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyTelephone As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label25 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyKanrisyaMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents CrossSectionBox1 As DataDynamics.ActiveReports.CrossSectionBox

	''' <summary>
	''' This handler never changes KaigoIdx. It ends the report only when KaigoIdx equals
	''' KaigoRecord.Length exactly. For example, with three records and KaigoIdx at 3, EOF is set
	''' and no more pages follow.
	''' </summary>
	Private Sub AReportChiikiSeikyu_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

		If KaigoIdx = KaigoRecord.Length Then
			eArgs.EOF = True
		Else
			' Each record still to be read gives one more detail pass, and PageNo counts those
			' passes.
			eArgs.EOF = False
			PageNo += 1
		End If

	End Sub

	''' <summary>
	''' This runs before the first FetchData, so the margin and the data are ready before any record
	''' is read.
	''' </summary>
	Private Sub AReportChiikiSeikyu_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
		Dim totalSpace As Double
		' The space left is the paper height minus the top margin and minus the heights of the
		' three sections together. For example, 11.69 - 0.5 - 10 gives 1.19.
		totalSpace = (Document.Printer.PaperHeight) - PageSettings.Margins.Top - (PageHeader.Height + Detail.Height + PageFooter.Height)
		' Subtracting 10 / 1000, which is 0.01, makes the bottom margin slightly smaller than the
		' space left. In the example above it becomes 1.18, so only one header, detail and footer
		' set fits on each page.
		PageSettings.Margins.Bottom = CSng(totalSpace - 10 / 1000)
		Call SeikyuKagamiDataRead(9, 0, 0, 0, 0)

	End Sub

	''' <summary>
	''' The header controls are filled again each time the page header is formatted, once per page.
	''' </summary>
	Private Sub PageHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageHeader.Format
		Call SeikyuPageHeaderFormat(Me)

	End Sub

End Class
