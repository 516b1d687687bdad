' Drives an ActiveReports layout that prints a fixed number of detail rows, MAX_ROWS, on each
' page. ReportStart resets the shared counters PageNo, RowNo and DataNon and sizes the bottom
' margin so that only MAX_ROWS detail bands fit between the header and the footer. FetchData keeps
' supplying records until DataNon is True and RowNo has reached MAX_ROWS, so the last page runs to
' a full set of rows. Each Detail format advances RowNo cyclically before DetailFormat fills the
' band, and the page header and footer pass the report to PageHeaderFormat and PageFooterFormat.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Partial Public Class AReportJ1901
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents fldPageNo As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label62 As DataDynamics.ActiveReports.Label
    Private WithEvents Label34 As DataDynamics.ActiveReports.Label
    Private WithEvents Label35 As DataDynamics.ActiveReports.Label
    Private WithEvents Label36 As DataDynamics.ActiveReports.Label
    Private WithEvents Label37 As DataDynamics.ActiveReports.Label
    Private WithEvents Label38 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKTimeSum4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKTime100Sum2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKTime70Sum2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKTime100Sum4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label40 As DataDynamics.ActiveReports.Label
    Private WithEvents Label41 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJTimeSum2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJTimeSum4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label42 As DataDynamics.ActiveReports.Label
    Private WithEvents Label63 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKTime90Sum4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line5 As DataDynamics.ActiveReports.Line
    Private WithEvents Label55 As DataDynamics.ActiveReports.Label
    Private WithEvents Line1 As DataDynamics.ActiveReports.Line
    Private WithEvents Label17 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKTimeSum2 As DataDynamics.ActiveReports.TextBox

    Private Sub AReportJ1901_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

        ' EOF is raised only at a page boundary: once DataNon is True, fetching goes on until
        ' RowNo equals MAX_ROWS.
        If (DataNon = True) And (RowNo = MAX_ROWS) Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If

    End Sub


    Private Sub AReportJ1901_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        Dim nHeight As Double

        ' This is the space left over for the bottom margin. For example, paper 11, top 0.5,
        ' header 1, 20 rows of 0.3 and footer 1 give 11 - 0.5 - 8 = 2.5.
        nHeight = Document.Printer.PaperHeight - PageSettings.Margins.Top - _
            ( _
                PageHeader.Height + Detail.Height * MAX_ROWS + PageFooter.Height _
            )

        ' Taking off 0.01 makes the printable area slightly larger than the bands need.
        PageSettings.Margins.Bottom = CSng(nHeight - (0.01))

        PageNo = 0
        RowNo = 0
        DataNon = False

    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        PageNo = PageNo + 1
        ' PageHeaderFormat runs only for the first page.
        If PageNo = 1 Then
            PageHeaderFormat(Me)
        End If
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' RowNo cycles from 1 to MAX_ROWS. With MAX_ROWS 20, the twenty-first band sets it back to
        ' 1.
        If RowNo = MAX_ROWS Then
            RowNo = 1
        Else
            RowNo = RowNo + 1
        End If
        DetailFormat(Me)
    End Sub

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
        PageFooterFormat(Me)
    End Sub
End Class
