' Runs an unbound ActiveReports report: ReportStart sets the bottom margin and reads the data,
' FetchData stops once all three record indexes reach their array lengths, and the Format events
' hand the report to shared formatters.
Option Strict Off
Option Explicit On

Partial Public Class AReportSJ211
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents Line29 As DataDynamics.ActiveReports.Line
    Private WithEvents Line5 As DataDynamics.ActiveReports.Line

    Private Sub AReportSJ211_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

        ' EOF needs all three indexes to equal their lengths, so while any set has rows left,
        ' another row is fetched and PageNo counts it.
        If KaigoIdx = KaigoRecord.Length And KunrenIdx = KunrenRecord.Length And KogakuIdx = KogakuRecord.Length Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
            PageNo += 1
        End If

    End Sub

    Private Sub AReportSJ211_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim ItemHeight As Double
        ' The bottom margin leaves room for the three sections plus 0.01: paper 11.69, top 0.5 and
        ' sections 10 give a bottom margin of 1.18.
        ItemHeight = Me.Document.Printer.PaperHeight - Me.PageSettings.Margins.Top - (Me.PageHeader.Height + Me.Detail.Height + Me.PageFooter.Height)

        Me.PageSettings.Margins.Bottom = (ItemHeight - 0.01)
        SeikyuKagamiDataRead(6, 3, 4, 0, 0)
    End Sub

    Private Sub PageHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        SeikyuPageHeaderFormat(Me)
    End Sub

    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        SeikyuDetailFormat(Me)
    End Sub
End Class
