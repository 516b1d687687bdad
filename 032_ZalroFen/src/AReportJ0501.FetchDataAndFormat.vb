' Prints a fixed number of detail rows per page and keeps the page footer at the same height on
' every page. ReportStart sets the bottom margin and resets the shared counters PageNo, RowNo and
' DataNon. Each section's Format event then advances those counters and passes the report to
' PageHeaderFormat, DetailFormat or PageFooterFormat. FetchData reads the same counters to decide
' when the report ends.
Partial Public Class AReportJ0501
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents Line14 As DataDynamics.ActiveReports.Line
    Private WithEvents fldPageCnt As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label61 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPageNo As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label62 As DataDynamics.ActiveReports.Label
    Private WithEvents Label63 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKSogeiSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label94 As DataDynamics.ActiveReports.Label
    Private WithEvents Label32 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKHomeRkSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label95 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKHomonSienSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label96 As DataDynamics.ActiveReports.Label
    Private WithEvents Label97 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJSogeiSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label98 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJHomeRkSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label99 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJHomonSienSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label100 As DataDynamics.ActiveReports.Label
    Private WithEvents Label101 As DataDynamics.ActiveReports.Label
    Private WithEvents Line15 As DataDynamics.ActiveReports.Line

    Private Sub AReportJ0501_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        ' The report ends only once DataNon is True and RowNo has reached MAX_ROWS, so detail rows
        ' keep being fetched until the last page holds MAX_ROWS rows.
        If DataNon = True And RowNo = MAX_ROWS Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If
    End Sub

    ''' <summary>
    ''' With a PaperHeight of 11, a top margin of 0.5 and a fixed area of 10, the bottom margin
    ''' becomes 11 - 0.5 - 10 - 0.01 = 0.49; the 0.01 keeps the fixed area just inside the printable
    ''' height.
    ''' </summary>
    Private Sub AReportJ0501_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        'ページフッタを固定するための処理
        Dim allH As Double             'コントロール以外の固定域の縦幅（レポート設計時でもわかるものは、計算の手間をなくすため定数にて対応）

        'まず、固定領域の縦幅を計算
        allH = Me.PageHeader.Height + Me.Detail.Height * MAX_ROWS + Me.PageFooter.Height
        '印字可能域(PaperHeightからMargins.Top/Bottom除く)から固定域を除外すると、空き域の高さが出る
        '空き域の高さが分かれば、下マージン＝空き域の高さとして設定すればよい
        Me.PageSettings.Margins.Bottom = CSng(Me.Document.Printer.PaperHeight - Me.PageSettings.Margins.Top - allH - 0.01)

        ' The Format handlers and FetchData depend on these starting values: page 0, row 0 and
        ' DataNon False.
        PageNo = 0
        RowNo = 0
        DataNon = False

    End Sub

    Private Sub PageHeader_Format(sender As System.Object, e As System.EventArgs) Handles PageHeader.Format
        ' PageNo counts every page, but header fields are filled in only on the first page.
        PageNo += 1
        If PageNo = 1 Then
            PageHeaderFormat(Me)
        End If

    End Sub

    Private Sub Detail_Format(sender As System.Object, e As System.EventArgs) Handles Detail.Format
        ' RowNo runs from 1 to MAX_ROWS on each page. Starting from 0, the first row is 1, and
        ' with a MAX_ROWS of 10 the eleventh row wraps back to 1.
        If RowNo = MAX_ROWS Then
            RowNo = 1
        Else
            RowNo += 1
        End If

        DetailFormat(Me)

    End Sub

    Private Sub PageFooter_Format(sender As System.Object, e As System.EventArgs) Handles PageFooter.Format
        PageFooterFormat(Me)
    End Sub
End Class
