''' <summary>
''' Prints pages that always hold exactly MAX_ROWS detail rows, padding the last page with blank
''' rows. ReportStart sizes the bottom margin to fit one header, 31 rows and one footer, and resets
''' the shared PageNo, RowNo and DataNon counters. Detail_Format counts rows per page, and FetchData
''' stops only once DataNon is set and a page is full.
''' </summary>
Public Class AReportJ1801_03
    Private Const MAX_ROWS As Long = 31

    Private Sub AReportJ1801_03_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        ' Stopping only on a full page makes the last page fill out to 31 rows.
        If (DataNon = True) And (RowNo = MAX_ROWS) Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If
    End Sub

    Private Sub AReportJ1801_03_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim sglMargin As Single
        Dim sglPageHeader As Single
        Dim sglDetail As Single
        Dim sglPageFooter As Single

        sglMargin = Me.Document.Printer.PaperHeight - Me.PageSettings.Margins.Top
        sglPageHeader = PageHeader.Height
        sglDetail = Detail.Height * MAX_ROWS
        sglPageFooter = PageFooter.Height

        ' Example: a paper height of 11.69, a top margin of 0.5, a 1.0 header, 31 rows of 0.25
        ' (7.75) and a 0.5 footer give a bottom margin of 1.93.
        Me.PageSettings.Margins.Bottom = sglMargin - (sglPageHeader + sglDetail + sglPageFooter) - 0.01
        PageNo = 0
        RowNo = 0
        DataNon = False
    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        PageNo = PageNo + 1
        ' Only the first page's header gets PageHeaderFormat.
        If PageNo = 1 Then
            PageHeaderFormat(Me)
        End If
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' Wrapping back to 1 keeps RowNo counting within the current page.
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
