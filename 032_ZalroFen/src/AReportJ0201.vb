' Lays out a report of fixed 31-row pages. ReportStart sizes the bottom margin and resets the
' shared PageNo, RowNo and DataNon values. FetchData decides when the data ends, and each format
' event updates those counters before handing the report to a shared formatting routine.
Option Explicit On

Public Class AReportJ0201

#Region "定数宣言"

  ''' <summary>
  ''' Detail rows per page, used for the margin, the end-of-data check and the row wrap.
  ''' </summary>
  Const MAX_ROWS As Long = 31

#End Region

#Region "ReportEvents"

  '++++++++++++++++++++++++++++++++++++++
  '
  'レポート処理
  '
  '++++++++++++++++++++++++++++++++++++++
  Private Sub AReportJ0201_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

    ' Data ends only when DataNon is True on row 31, so the last page is filled out to all 31
    ' rows.
    If (DataNon = True) And (RowNo = MAX_ROWS) Then
      eArgs.EOF = True          'データの終わり
    Else
      eArgs.EOF = False         'データ処理実行
    End If
  End Sub

  '++++++++++++++++++++++++++++++++++++++
  '
  'レポート初期処理
  '
  '++++++++++++++++++++++++++++++++++++++
  Private Sub AReportJ0201_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

    Dim T As Double
    Dim NowMargin As Double

    '// 下のマージンの調整
    T = Document.Printer.PaperHeight - _
      Me.PageSettings.Margins.Top - _
      (PageHeader.Height + (Detail.Height * MAX_ROWS) + PageFooter.Height)

    ' The bottom margin leaves room for the header, 31 detail rows and the footer, then is shrunk
    ' slightly.
    NowMargin = T + (-0.01)                         '補正
    Me.PageSettings.Margins.Bottom = NowMargin      '下マージン

    '＠ヘッダーカウンター/ROWカウンタを初期化

    PageNo = 0
    RowNo = 0
    DataNon = False

  End Sub

  '++++++++++++++++++++++++++++++++++++++
  '
  'ページヘッダ処理
  '
  '++++++++++++++++++++++++++++++++++++++
  Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

    '//ページ設定
    PageNo = PageNo + 1 'ページNoカウントアップ

    ' Only the first page gets PageHeaderFormat.
    If (PageNo = 1) Then
      PageHeaderFormat(Me)
    End If

  End Sub

  '++++++++++++++++++++++++++++++++++++++
  '
  'ディテール処理
  '
  '++++++++++++++++++++++++++++++++++++++
  Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

    ' After row 31 the counter restarts, so the 32nd detail is row 1 of page two.
    If (RowNo = MAX_ROWS) Then
      RowNo = 1
    Else
      RowNo = RowNo + 1 'RowNoカウントアップ
    End If

    '//詳細印字
    DetailFormat(Me)

  End Sub

  '++++++++++++++++++++++++++++++++++++++
  '
  'ページフッタ処理
  '
  '++++++++++++++++++++++++++++++++++++++
  Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
    '//前頁繰越データ処理

    PageFooterFormat(Me)

  End Sub

#End Region

End Class
