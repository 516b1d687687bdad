' Prints a report laid out as a fixed grid of MAX_ROWS detail rows per page. ReportStart sizes the
' bottom margin so the header, those rows and the footer exactly fill the paper, and resets the
' shared counters PageNo, RowNo and DataNon. FetchData keeps supplying rows until DataNon is True
' on a page's last row. Each section's Format event updates the counters, then calls
' PageHeaderFormat, DetailFormat or PageFooterFormat with this report.
Partial Public Class AReportJ1701
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents fldSK30DtM As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label112 As DataDynamics.ActiveReports.Label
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
    Private WithEvents Label149 As DataDynamics.ActiveReports.Label
    Private WithEvents Label150 As DataDynamics.ActiveReports.Label
    Private WithEvents Label151 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSisetuGaiR As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSisetuGaiT As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label153 As DataDynamics.ActiveReports.Label
    Private WithEvents Label152 As DataDynamics.ActiveReports.Label

    Private Sub AReportJ1701_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        ' EOF is set only when DataNon is True and the last row filled the page, so the final page
        ' keeps taking rows until all MAX_ROWS are printed.
        If DataNon And RowNo = MAX_ROWS Then
            eArgs.EOF = True
            Exit Sub
        End If

        eArgs.EOF = False

    End Sub

    Private Sub AReportJ1701_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim pageHei As Double

        ' Paper height not used by the top margin and the fixed sections becomes the bottom
        ' margin; e.g. 11.69 − 0.5 − (1 + 0.3×20 + 0.5) = 3.69.
        pageHei = Document.Printer.PaperHeight - _
        PageSettings.Margins.Top - _
        (PageHeader.Height + (Detail.Height * MAX_ROWS) + PageFooter.Height)

        ' The margin is 0.01 less than the exact fit, leaving that much extra printable height.
        PageSettings.Margins.Bottom = CType(pageHei - 0.01, Single)

        'ページカウンターの初期か
        PageNo = 0
        '行番号の初期化
        RowNo = 0
        'データ有りの設定
        DataNon = False
    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        'ページの加算
        PageNo += 1

        '表題の設定
        If PageNo = 1 Then
            PageHeaderFormat(Me)
        End If

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' RowNo runs 1 to MAX_ROWS and wraps back to 1 on the next page. It is updated before
        ' DetailFormat runs, so DetailFormat sees this row's position.
        If RowNo = MAX_ROWS Then
            RowNo = 1
        Else
            RowNo += 1
        End If

        ' 明細データ設定
        DetailFormat(Me)

    End Sub

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format

        ' ページデータ設定
        PageFooterFormat(Me)

    End Sub

End Class
