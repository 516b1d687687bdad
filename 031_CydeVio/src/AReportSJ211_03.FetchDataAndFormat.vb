' Sets up the report's margin and calls a data read at start, ends the fetch loop once three
' record indexes reach their array lengths, and passes the report to shared header and detail
' formatting routines.
Imports Microsoft.VisualBasic
Partial Public Class AReportSJ211_03
	Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
	Private WithEvents CrossSectionBox1 As DataDynamics.ActiveReports.CrossSectionBox

	Private Sub AReportSJ211_03_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

		'印刷ファイル終了まで
        If (KaigoIdx = KaigoRecord.Length) And (KunrenIdx = KunrenRecord.Length) And (KogakuIdx = KogakuRecord.Length) Then
            eArgs.EOF = True
            Exit Sub
        Else
            eArgs.EOF = False
            ' PageNo rises once per fetched record.
            PageNo += 1
        End If
	End Sub
	'ページのサイズを指定

	Private Sub AReportSJ211_03_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

		'マージンを設定する。第２引数はprnドライバにあったページ印刷高にすればよい　2017/02/28
        Dim d As Double = Document.Printer.PaperHeight - PageSettings.Margins.Top - (PageHeader.Height + Detail.Height + PageFooter.Height)
		' The bottom margin takes the height left after the top margin and the three sections,
		' minus 0.01; e.g. paper 11.69, top 0.5, sections 10 gives 1.18.
		PageSettings.Margins.Bottom = d - 0.01
		'見出し設定
        Call SeikyuKagamiDataRead(6, 3, 4, 0, 0)
	End Sub
	'見出し設定

	Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
		Call SeikyuPageHeaderFormat(Me)
	End Sub
	
	Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
		Call SeikyuDetailFormat(Me)
	End Sub
	
End Class
