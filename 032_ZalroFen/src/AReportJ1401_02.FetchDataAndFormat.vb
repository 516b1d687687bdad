' Prints an ActiveReports report as pages of exactly 25 detail rows each, handing the header, row
' and footer content to PageHeaderFormat, DetailFormat and PageFooterFormat, each of which
' receives this report. ReportStart sets the bottom margin so that exactly 25 rows fit on a page,
' and it resets the shared counters PageNo and RowNo and the DataNon flag. For example, with paper
' height 11, top margin 0.5, header 1, rows of 0.3 and footer 1, the bottom margin becomes 11 −
' 0.5 − (1 + 7.5 + 1) − 0.01 = 0.99. FetchData keeps requesting records until DataNon is set and
' the current page is full, so the last page is padded out to 25 rows.
Option Strict Off
Option Explicit On

Partial Public Class AReportJ1401_02
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "ActiveReports デザイナで生成されたコード"

    ''' <summary>
    ''' The layout controls are declared WithEvents, so Handles clauses can bind their events.
    ''' </summary>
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
#End Region

    ''' <summary>
    ''' 取得レコード数
    ''' </summary>
    ''' <remarks></remarks>
    Const MAX_ROWS As Long = 25
    '========================== データセットイベント ==============================
    Private Sub AReportJ1401_02_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        ' Both conditions must hold to end the report. If DataNon is true but RowNo is 10,
        ' fetching continues until RowNo reaches 25.
        If DataNon And RowNo = MAX_ROWS Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If
    End Sub
    '========================== レポートイベント ==============================
    '******************************************************************************
    '*　処理概要　：　レポート開始イベント。余白とカウントの初期化を行う
    '******************************************************************************
    'UPGRADE_WARNING: イベント AReportJ1401_02.ReportStart には新しい動作があります。 をクリックしてください。
    Private Sub AReportJ1401_02_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' 明細１行分のコントロールがない部分の長さを求める
        Dim 改行長さ As Double = Document.Printer.PaperHeight - PageSettings.Margins.Top - (PageHeader.Height + Detail.Height * MAX_ROWS + PageFooter.Height)

        ' フッタまで全て印刷すると改行されるので、改行しないように修正する
        PageSettings.Margins.Bottom = 改行長さ - 0.01R

        ' ページとレコードのカウントの初期化
        PageNo = 0
        ' Starting at 0 makes the first Detail_Format set RowNo to 1.
        RowNo = 0

        ' データフィールドをセット
        DataNon = False

    End Sub

    '******************************************************************************
    '*　処理概要　：　ページヘッダイベント。先頭ページのヘッダ編集を実行する
    '******************************************************************************
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' ページのカウント(行をリセット)
        PageNo = PageNo + 1
        ' 先頭ページの編集
        If PageNo = 1 Then
            ' Header editing runs only for the first page. PageNo counts from 1 because
            ' ReportStart set it to 0 and each header adds 1.
            Call PageHeaderFormat(Me)
        End If
    End Sub

    '******************************************************************************
    '*　処理概要　：　明細部イベント。レコード毎の編集を実行する
    '******************************************************************************
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' レコードのカウント
        If RowNo = MAX_ROWS Then
            ' The row after the 25th starts a new page, so it counts as 1 rather than 26. RowNo
            ' therefore equals MAX_ROWS exactly when a page is full, which is what FetchData
            ' tests.
            RowNo = 1
        Else
            RowNo = RowNo + 1
        End If
        ' レコード毎の編集
        Call DetailFormat(Me)
    End Sub

    '******************************************************************************
    ' 処理内容　：　ページフッダイベント。合計行の編集を実行する
    '******************************************************************************
    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
        ' PageFooterの編集
        Call PageFooterFormat(Me)

    End Sub
End Class
