' Lays out a fixed grid of rows per page with ActiveReports. ReportStart sets the bottom margin so
' that each page holds exactly the page header, MAX_ROWS detail rows and the page footer, and it
' resets the shared counters PageNo, RowNo and DataNon before any band formats. After that,
' FetchData keeps asking for detail records, and Detail_Format numbers each one from 1 to MAX_ROWS
' within its page. FetchData ends the report only when DataNon is true and the current page is
' full. PageHeaderFormat, DetailFormat and PageFooterFormat receive this report and fill in the
' band contents.
Option Strict Off
Option Explicit On

Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportJ1401_03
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
    Private WithEvents Label143 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTusyoSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label144 As DataDynamics.ActiveReports.Label
    Private WithEvents Label145 As DataDynamics.ActiveReports.Label
    Private WithEvents Label146 As DataDynamics.ActiveReports.Label
    Private WithEvents Label92 As DataDynamics.ActiveReports.Label
    Private WithEvents fldHomon1USum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label147 As DataDynamics.ActiveReports.Label
    Private WithEvents Label148 As DataDynamics.ActiveReports.Label
    Private WithEvents Label150 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTnkStaySum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label14 As DataDynamics.ActiveReports.Label
    Private WithEvents Label11 As DataDynamics.ActiveReports.Label
    Private WithEvents Label15 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSogeiO As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSogeiH As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label16 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSogeiSum As DataDynamics.ActiveReports.TextBox

    Private Sub AReportJ1401_03_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

        ' The report ends only when RowNo equals MAX_ROWS. Once DataNon is true, the final page is
        ' therefore still completed to a full set of rows. While DataNon is false, this check
        ' never stops the report.
        If DataNon And RowNo = MAX_ROWS Then
            eArgs.EOF = True
            Exit Sub
        End If

        ' Any other case requests one more detail record, which leads to another Detail_Format
        ' call.
        eArgs.EOF = False

    End Sub

    '------------------------------------------------------------------------------------------------------------------
    '　機能：レポート開始処理、ページ下マージンの印刷終端設定
    '　引数：なし
    '　戻値：なし
    Private Sub AReportJ1401_03_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        '　ページ下マージンの印刷終端設定　
        Dim bandHeight As Double

        ' This is the space left below the bands. For example, with paper height 11.69, top margin
        ' 0.5, header 1, detail 0.3 with MAX_ROWS = 20, and footer 1, the result is 11.69 - 0.5 -
        ' (1 + 6 + 1) = 3.19.
        bandHeight = Me.Document.Printer.PaperHeight _
                     - Me.PageSettings.Margins.Top - (Me.PageHeader.Height + Me.Detail.Height * MAX_ROWS + Me.PageFooter.Height)

        ' Taking off 0.01 makes the margin slightly smaller, which leaves the bands a little more
        ' room than their exact total. In the example above, the margin becomes 3.18.
        Me.PageSettings.Margins.Bottom = CSng(bandHeight - 0.01)

        '帳票作成に必要な変数の初期化
        PageNo = 0
        ' RowNo starts at 0, so the first Detail_Format call makes it 1.
        RowNo = 0
        DataNon = False

    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        PageNo = PageNo + 1
        ' Only the first page's header is passed to PageHeaderFormat. On later pages this handler
        ' only advances PageNo.
        If PageNo = 1 Then
            PageHeaderFormat(Me)
        End If

    End Sub

    '-------------------------------------------------------
    '　機能：明細行印刷時の処理
    '　引数：なし
    '　戻値：なし
    '--------------------------------------------------------
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' 行番号のカウントアップ
        If RowNo = MAX_ROWS Then
            ' The count wraps after a full page. For example, with MAX_ROWS = 20, the 21st detail
            ' record gets RowNo 1, which is the first row of the second page.
            RowNo = 1
        Else
            RowNo = RowNo + 1
        End If

        '   データ列
        DetailFormat(Me)

    End Sub

    '-------------------------------------------------------
    '　機能：ページフッダー印刷時の処理
    '　引数：なし
    '　戻値：なし
    '--------------------------------------------------------
    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format

        ' This runs once per page, after that page's detail rows.
        PageFooterFormat(Me)

    End Sub

End Class
