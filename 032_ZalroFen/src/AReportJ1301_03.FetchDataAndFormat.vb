' Drives the report's event cycle so that every page holds exactly MAX_ROWS detail rows.
' ReportStart resets the shared counters PageNo, RowNo and DataNon and sizes the bottom margin.
' FetchData keeps supplying rows, and each Detail.Format advances RowNo before handing off to
' DetailFormat. Header and footer content is filled by PageHeaderFormat and PageFooterFormat. The
' report ends only when DataNon is True and RowNo is at MAX_ROWS, so the last page is filled out
' to a full set of rows.
Option Strict Off
Option Explicit On

Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportJ1301_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents fldSK30DtD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label113 As DataDynamics.ActiveReports.Label
    Private WithEvents Label114 As DataDynamics.ActiveReports.Label
    Private WithEvents Label115 As DataDynamics.ActiveReports.Label
    Private WithEvents Label116 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSKSanNissu As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label119 As DataDynamics.ActiveReports.Label
    Private WithEvents Label121 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSyokuTkSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label141 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPageCnt As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label61 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPageNo As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label62 As DataDynamics.ActiveReports.Label
    Private WithEvents Label143 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTusyoSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label144 As DataDynamics.ActiveReports.Label
    Private WithEvents Label145 As DataDynamics.ActiveReports.Label
    Private WithEvents Label146 As DataDynamics.ActiveReports.Label
    Private WithEvents Label92 As DataDynamics.ActiveReports.Label
    Private WithEvents fldHomon1USum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label147 As DataDynamics.ActiveReports.Label
    Private WithEvents Label148 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSogeiO As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSogeiH As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label11 As DataDynamics.ActiveReports.Label
    Private WithEvents Label14 As DataDynamics.ActiveReports.Label
    Private WithEvents Label15 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSogeiSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label16 As DataDynamics.ActiveReports.Label

    Private Sub AReportJ1301_03_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        ' EOF stays False even when no data is left, so detail rows keep coming until the page's
        ' row count reaches MAX_ROWS; only then can a True DataNon stop the report.
        If (DataNon = True And RowNo = MAX_ROWS) Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If
    End Sub

    Private Sub AReportJ1301_03_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' This is the height left after the top margin, header, MAX_ROWS rows and footer; e.g.
        ' paper 11, top 0.5, header 2, five rows of 1 and footer 1 give 2.5, so the margin becomes
        ' 2.49, leaving 0.01 of slack for the rows and footer.
        Dim pageBodyHeight As Double = Document.Printer.PaperHeight - PageSettings.Margins.Top - (PageHeader.Height + Detail.Height * CSng(MAX_ROWS) + PageFooter.Height)

        '改ページを行わないよう　ページ下部マージンを調整
        PageSettings.Margins.Bottom = CSng(pageBodyHeight - 0.01)

        ' These counters are shared with the formatting helpers; starting at 0 makes the first
        ' header page 1 and the first detail row 1.
        PageNo = 0
        RowNo = 0
        DataNon = False
    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' PageNo counts every page, but PageHeaderFormat runs on page 1 only.
        PageNo = PageNo + 1
        If PageNo = 1 Then
            PageHeaderFormat(Me)
        End If
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' RowNo cycles 1..MAX_ROWS (with 3: 1,2,3,1,2,3), giving the row's position on its page
        ' before DetailFormat reads it.
        If RowNo = MAX_ROWS Then
            RowNo = 1
        Else
            RowNo = RowNo + 1
        End If
        DetailFormat(Me)
    End Sub

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
        ' Footer content is delegated to PageFooterFormat on every page.
        PageFooterFormat(Me)
    End Sub

End Class
