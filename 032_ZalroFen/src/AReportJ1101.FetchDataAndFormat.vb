' Pages an ActiveReports report so that each page holds exactly MAX_ROWS detail rows. ReportStart
' resets the shared counters PageNo, RowNo and DataNon and sizes the bottom margin so only that
' many rows fit on a page. Each Detail format advances RowNo in a cycle and passes the report to
' DetailFormat. FetchData keeps asking for records until DataNon is True and the page's last row
' has been printed, so the final page is filled out to a full grid. PageHeaderFormat runs only on
' the first page, while PageFooterFormat runs on every page.
Imports ZalroFen.ModuleZalroFen    '日報定数＆変数モジュール   Add 2011/10/18
Imports ZalroFen.ModuleJissekiReport

Partial Public Class AReportJ1101
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' Layout controls are declared WithEvents on the report; the fld text boxes hold values and
    ''' the Label controls hold captions.
    ''' </summary>
    Private WithEvents Label112 As DataDynamics.ActiveReports.Label
    Private WithEvents fldNS30DtD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label113 As DataDynamics.ActiveReports.Label
    Private WithEvents Label114 As DataDynamics.ActiveReports.Label
    Private WithEvents Label115 As DataDynamics.ActiveReports.Label
    Private WithEvents Label116 As DataDynamics.ActiveReports.Label
    Private WithEvents fldNSSanNissu As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label119 As DataDynamics.ActiveReports.Label
    Private WithEvents Label121 As DataDynamics.ActiveReports.Label
    Private WithEvents Label122 As DataDynamics.ActiveReports.Label
    Private WithEvents Label123 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTSNyuSanY As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label124 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTSNyuSanM As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label125 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTSNyuSanD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label126 As DataDynamics.ActiveReports.Label
    Private WithEvents Label127 As DataDynamics.ActiveReports.Label
    Private WithEvents Label128 As DataDynamics.ActiveReports.Label
    Private WithEvents Label129 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTSTaiY As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label130 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTSTaiM As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label131 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTSTaiD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label132 As DataDynamics.ActiveReports.Label
    Private WithEvents Label133 As DataDynamics.ActiveReports.Label
    Private WithEvents Label134 As DataDynamics.ActiveReports.Label
    Private WithEvents Label135 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTSTaiSanY As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label136 As DataDynamics.ActiveReports.Label
    Private WithEvents Label137 As DataDynamics.ActiveReports.Label
    Private WithEvents Label138 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTSTaiSanM As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label139 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTSTaiSanD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label140 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSyokuTkSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label141 As DataDynamics.ActiveReports.Label

    '----------------------------------------------------------
    '   ＤＡＴＡ最終読み込み
    '----------------------------------------------------------
    Private Sub AReportJ1101_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        ' DataNon being True is not enough to end the report: rows keep being requested until
        ' RowNo reaches MAX_ROWS, so the last page is still completed to its full row count.
        If DataNon = True And RowNo = MAX_ROWS Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If
    End Sub
    '----------------------------------------------------------
    '   レポート開始
    '----------------------------------------------------------
    Private Sub AReportJ1101_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' The margin leaves room for exactly one header, MAX_ROWS details and one footer; for
        ' example, with paper 11.69, top margin 0.5, header 1.0, details 0.3 × 20 and footer 0.5,
        ' it comes to 11.69 − 0.5 − 7.5 = 3.69.
        Dim lngBottomMargin As Double

        '最終ページ判断用の用紙下限位置取得
        lngBottomMargin = Document.Printer.PaperHeight - Me.PageSettings.Margins.Top _
            - (Me.PageHeader.Height + (Me.Detail.Height * MAX_ROWS) + Me.PageFooter.Height)
        ' Taking off 0.01 gives the body slightly more height than the rows need, so the last row
        ' is not pushed onto a new page.
        Me.PageSettings.Margins.Bottom = lngBottomMargin - 0.01

        ' The counters are reset so that each run starts at page 1 with no rows counted and data
        ' not yet exhausted.
        PageNo = 0
        RowNo = 0
        DataNon = False
    End Sub
    '----------------------------------------------------------
    '   ページヘッダー
    '----------------------------------------------------------
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' PageNo is counted on every header but tested only against 1, so header content is
        ' formatted once.
        PageNo = PageNo + 1
        If PageNo = 1 Then
            Call PageHeaderFormat(Me)
        End If
    End Sub
    '----------------------------------------------------------
    '   明細部
    '----------------------------------------------------------
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        '行ｶｳﾝﾀ
        If RowNo = MAX_ROWS Then
            ' RowNo wraps back to 1 after MAX_ROWS; with MAX_ROWS of 20 it runs 1 to 20, then 1
            ' again on the next page, which matches the test in FetchData.
            RowNo = 1
        Else
            RowNo = RowNo + 1
        End If

        ' DetailFormat is called after RowNo is updated, so it sees the current row's position on
        ' the page.
        Call DetailFormat(Me)

    End Sub
    '----------------------------------------------------------
    '   ページフッター
    '----------------------------------------------------------
    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
        ' Unlike the header, the footer is formatted on every page.
        Call PageFooterFormat(Me)
    End Sub
End Class
