Partial Public Class AReportJ1601_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' The report's text boxes and labels are declared WithEvents, so any of their events can be
    ''' handled in this class with a Handles clause, as the section handlers below are.
    ''' </summary>
    Private WithEvents fldSK30DtY As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label111 As DataDynamics.ActiveReports.Label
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
    Private WithEvents Label14 As DataDynamics.ActiveReports.Label
    Private WithEvents Label15 As DataDynamics.ActiveReports.Label
    Private WithEvents Label11 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSogeiO As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSogeiH As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSogeiSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label16 As DataDynamics.ActiveReports.Label

    'ラインカウント

    'イベントハンドラ
    Private Sub AReportJ1601_03_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

        ' Ending only when DataNon is set and the page holds exactly MAX_ROWS rows keeps fetching
        ' after the data runs out, so the last page is filled to 25 rows.
        If DataNon = True And RowNo = MAX_ROWS Then
            ' Ending the report here is the only exit. It needs both conditions: the data has been
            ' marked as used up, and the current page has just filled its last detail slot.
            eArgs.EOF = True
        Else
            ' Each False return produces one more Detail pass, even with no data left. For
            ' example, with MAX_ROWS of 25 and data ending on row 7, rows 8 through 25 are still
            ' formatted. The next fetch then sees RowNo equal to 25 and stops.
            eArgs.EOF = False
        End If

    End Sub

    'ReportStart
    Private Sub AReportJ1601_03_ReportStart(ByVal sender As Object, _
                                     ByVal e As System.EventArgs) Handles Me.ReportStart

        ' This is the space left below the header, MAX_ROWS detail rows and the footer. For
        ' example, paper 11.69, top margin 0.5, header 2, detail 0.3 × 25 and footer 1 leave 0.69.
        ' Using that leftover as the bottom margin pins the footer to the page bottom, and the
        ' 0.01 trim keeps the full block from spilling over.
        Dim gGghPrintHeight As Double

        'Detailの印刷域を求める
        gGghPrintHeight = _
            Document.Printer.PaperHeight - _
            PageSettings.Margins.Top - _
            (PageHeader.Height + ((Detail.Height * MAX_ROWS) + PageFooter.Height))

        'Footerセクションをページ下部へ配置する
        PageSettings.Margins.Bottom = gGghPrintHeight - 0.01

        'ページカウントの初期化
        PageNo = 0
        ' RowNo must start at 0 so the first detail row becomes 1.
        RowNo = 0
        ' DataNon is reset so FetchData keeps returning rows again when the report runs another
        ' time.
        DataNon = False

    End Sub

    'PageHeader.Format
    Private Sub PageHeader_Format(ByVal sender As Object, _
                                     ByVal e As System.EventArgs) Handles PageHeader.Format

        ' The page header is formatted once per page, so this counter tracks the current page
        ' number.
        PageNo += 1

        ' PageHeaderFormat runs only once, for the first page.
        If PageNo = 1 Then
            Call PageHeaderFormat(Me)
        End If

    End Sub

    'Detail.Format
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' RowNo wraps to 1 after 25, so it stays within 1 to MAX_ROWS on every page.
        If RowNo = MAX_ROWS Then
            ' With MAX_ROWS of 25, the row after 25 counts as 1. The margin set in ReportStart
            ' fits exactly MAX_ROWS rows, so that row opens the next page.
            RowNo = 1
        Else
            RowNo += 1
        End If
        ' Runs after RowNo is updated, so DetailFormat sees this row's number.
        Call DetailFormat(Me)

    End Sub

    'PageFooter.Format
    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format

        ' Unlike PageHeaderFormat, this runs for every page.
        Call PageFooterFormat(Me)

    End Sub
End Class
