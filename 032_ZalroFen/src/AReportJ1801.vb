' Lays out an ActiveReports report in pages of at most MAX_ROWS detail rows, filling the controls
' through the shared helpers PageHeaderFormat, DetailFormat and PageFooterFormat. ReportStart
' sizes the bottom margin so that a page holds exactly MAX_ROWS detail bands and resets the
' counters PageNo, RowNo and DataNon. Detail_Format then counts rows per page, and FetchData reads
' that count and DataNon to decide when the report ends.
Option Strict Off
Option Explicit On
Imports System
Imports System.ComponentModel
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports ZalroFen.ModuleZalroFen
Imports ZalroFen.ModuleJissekiReport

Public Class AReportJ1801

    ''' <summary>
    ''' Used both for the bottom-margin height and for the row cycle, so the two stay in step.
    ''' </summary>
    Const MAX_ROWS As Int64 = 31                          'ﾚﾎﾟｰﾄ1枚当りの最大明細行数（絶対に変えるな！）

#Region "ActiveReport デザイナで生成されたコード "
    Public Sub New()

        '    This call is required by the ActiveReport Designer.
        InitializeComponent()

    End Sub
#End Region


    '------------------------------------------------------------------------------
    '   レポートデータ取得
    '------------------------------------------------------------------------------
    Private Sub AReportJ1801_FetchData(ByVal sender As System.Object, ByVal eArgs As ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

        '　最終行に達したが、まだデータがある場合
        If (DataNon = True And RowNo = MAX_ROWS) Then

            ' The report ends only on a full page (RowNo 31) with DataNon set, so the last page is
            ' always padded out to 31 rows.
            eArgs.EOF = True

            '　それ以外の場合
        Else

            eArgs.EOF = False

        End If

    End Sub


    '------------------------------------------------------------------------------
    '   レポート開始時
    '------------------------------------------------------------------------------
    Private Sub AReportJ1801_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        Dim BottomMargin As Double

        ' ページフッタのボトムマージンを計算
        BottomMargin = Document.Printer.PaperHeight - PageSettings.Margins.Top _
                        - (PageHeader.Height + (Detail.Height * MAX_ROWS) + PageFooter.Height)

        ' The margin leaves room for exactly header + 31 details + footer; taking off 0.01 more
        ' adds a little slack.
        PageSettings.Margins.Bottom = BottomMargin - 0.01      'PageSettings.Marigins.Bottom設定


        '初期化
        PageNo = 0
        ' The counters are shared state, so they must be reset before the first page is formatted.
        RowNo = 0
        DataNon = False

    End Sub

    '------------------------------------------------------------------------------
    '   各ページ・ヘッダーフォーマット
    '------------------------------------------------------------------------------
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        PageNo = PageNo + 1
        ' Header controls are filled only on page one; later pages reuse what they already hold.
        If PageNo = 1 Then
            Call PageHeaderFormat(Me)
        End If

    End Sub

    '------------------------------------------------------------------------------
    '   明細部フォーマット
    '------------------------------------------------------------------------------
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' RowNo runs 1 to 31, then wraps to 1 for the first row of the next page.
        If RowNo = MAX_ROWS Then
            RowNo = 1
        Else
            RowNo = RowNo + 1
        End If

        Call DetailFormat(Me)

    End Sub

    '------------------------------------------------------------------------------
    '   各ページ・フッターフォーマット
    '------------------------------------------------------------------------------
    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format

        Call PageFooterFormat(Me)

    End Sub


End Class
