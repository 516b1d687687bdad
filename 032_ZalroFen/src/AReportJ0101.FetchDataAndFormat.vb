' Drives an ActiveReports report that prints a fixed number of detail rows per page and hands each
' section's formatting to the shared routines PageHeaderFormat, DetailFormat and PageFooterFormat,
' passing the report itself. ReportStart sizes the bottom margin so that exactly 28 detail bands
' fit on a page, and it resets the counters PageNo, RowNo and DataNon. The report engine then
' raises FetchData before each detail record, and the Format events for the page header, detail
' and page footer sections. The counters are shared with the imported modules: the Format handlers
' advance them, and FetchData reads them to decide when the report ends.
Option Strict Off
Option Explicit On

Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports DordaVo
Imports YJComWait
Imports IxtaTix
Imports YJComPreview

Imports ZalroFen.ModuleZalroFen
Imports ZalroFen.ModuleJissekiReport

Partial Public Class AReportJ0101
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' WithEvents lets this class handle events raised by these labels and lines; the handlers
    ''' below are attached only to the report and its sections, not to these controls.
    ''' </summary>
    Private WithEvents Label44 As DataDynamics.ActiveReports.Label
    Private WithEvents Label45 As DataDynamics.ActiveReports.Label
    Private WithEvents Label46 As DataDynamics.ActiveReports.Label
    Private WithEvents Label47 As DataDynamics.ActiveReports.Label
    Private WithEvents Label48 As DataDynamics.ActiveReports.Label
    Private WithEvents Line1 As DataDynamics.ActiveReports.Line
    Private WithEvents Line2 As DataDynamics.ActiveReports.Line
    Private WithEvents Line3 As DataDynamics.ActiveReports.Line
    Private WithEvents Line4 As DataDynamics.ActiveReports.Line
    Private WithEvents Line5 As DataDynamics.ActiveReports.Line
    Private WithEvents Line6 As DataDynamics.ActiveReports.Line
    Private WithEvents Line7 As DataDynamics.ActiveReports.Line
    Private WithEvents Line8 As DataDynamics.ActiveReports.Line
    Private WithEvents Line9 As DataDynamics.ActiveReports.Line
    Private WithEvents Line10 As DataDynamics.ActiveReports.Line
    Private WithEvents Line12 As DataDynamics.ActiveReports.Line
    Private WithEvents Line13 As DataDynamics.ActiveReports.Line
    Private WithEvents Line14 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' The page number and page count text boxes are declared here, but this file never writes to
    ''' them.
    ''' </summary>
    Private WithEvents fldPageCnt As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label61 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPageNo As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label62 As DataDynamics.ActiveReports.Label
    Private WithEvents Label34 As DataDynamics.ActiveReports.Label
    Private WithEvents Label35 As DataDynamics.ActiveReports.Label
    Private WithEvents Label36 As DataDynamics.ActiveReports.Label
    Private WithEvents Label37 As DataDynamics.ActiveReports.Label
    Private WithEvents Label38 As DataDynamics.ActiveReports.Label
    Private WithEvents Label39 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' These sum text boxes are declared here, but no handler in this file assigns their values.
    ''' </summary>
    Private WithEvents fldKTimeSum1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKTimeSum2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKTimeSum3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKTimeSum4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label49 As DataDynamics.ActiveReports.Label
    Private WithEvents Label50 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKJyokoSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKTime100Sum1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label51 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKTime70Sum1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKTimeJHSum1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKTime100Sum2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label52 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKTime70Sum2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKTimeJHSum2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKTime100Sum3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKTime90Sum3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label53 As DataDynamics.ActiveReports.Label
    Private WithEvents Label56 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKTime100Sum4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKTime90Sum4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label54 As DataDynamics.ActiveReports.Label
    Private WithEvents Label57 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKJyoko100Sum As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKJyoko90Sum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label55 As DataDynamics.ActiveReports.Label
    Private WithEvents Label58 As DataDynamics.ActiveReports.Label
    Private WithEvents Label41 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Like the fields above, this second group of sum boxes is not read or written by the handlers
    ''' in this file.
    ''' </summary>
    Private WithEvents fldJTimeSum1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJTimeSum2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJTimeSum3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJTimeSum4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label60 As DataDynamics.ActiveReports.Label
    Private WithEvents Label59 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJJyokoSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label42 As DataDynamics.ActiveReports.Label
    Private WithEvents Label63 As DataDynamics.ActiveReports.Label

    '---------------------------------------------------------------------------------------
    '   Report_FetchData
    '   機能：Fetchデータイベント
    '   備考：レコード無し設定
    '         全印字完了設定
    '---------------------------------------------------------------------------------------
    Private Sub AReportJ0101_FetchData(ByVal sender As System.Object, _
                               ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        ' The report ends only when DataNon is True while RowNo equals MAX_ROWS, so once the data
        ' runs out the remaining fetches keep producing rows until the page's last row is reached.
        If DataNon = True And RowNo = MAX_ROWS Then
            eArgs.EOF = True
            Exit Sub
        Else
            ' Any other state reports more data, so the engine fetches again and raises
            ' Detail_Format for another row.
            eArgs.EOF = False
            Exit Sub
        End If
    End Sub

    '---------------------------------------------------------------------------------------
    '   AReportJ0101_ReportStart
    '   機能：帳票開始
    '   備考：          -- 
    '---------------------------------------------------------------------------------------
    Private Sub AReportJ0101_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' The value is in inches, the unit the margin settings use.
        Dim mtop As Double

        '   基底クラス指定（余白：単位：インチ）
        mtop = _
        Me.Document.Printer.PaperHeight - _
        Me.PageSettings.Margins.Top - _
        (Me.PageHeader.Height + Me.Detail.Height * 28.0F + _
        Me.PageFooter.Height)
        ' The bottom margin is whatever paper height remains after the top margin, the header, 28
        ' detail bands and the footer. For example, with paper 11.69, top 0.5, header 2.0, detail
        ' 0.25 (7.0 for 28 rows) and footer 0.5, the result is 1.69, and the margin is set to
        ' 1.68. The 0.01 of slack lets the 28th row fit instead of spilling onto a new page.
        Me.PageSettings.Margins.Bottom = mtop - 0.01

        ' The counters are reset on every run, so running the report again starts again at page 1
        ' and row 1 with the data flag cleared.
        PageNo = 0
        RowNo = 0
        DataNon = False
    End Sub

    '---------------------------------------------------------------------------------------
    '   Page_Header_Format
    '   機能：ヘッダーページフォーマット
    '   備考：ページヘッダー毎に処理
    '---------------------------------------------------------------------------------------
    Private Sub PageHeader_Format(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) _
                               Handles PageHeader.Format
        ' PageNo counts pages by counting page header formats, starting from the 0 set in
        ' ReportStart.
        PageNo = PageNo + 1
        ' PageHeaderFormat is called only while formatting the first page header; later headers
        ' only increment the counter.
        If PageNo = 1 Then
            PageHeaderFormat(Me)
        End If
    End Sub

    '---------------------------------------------------------------------------------------
    '   Detail_Format
    '   機能：明細フォーマット
    '   備考：印字制御
    '---------------------------------------------------------------------------------------
    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                               Handles Detail.Format
        ' RowNo cycles through 1..MAX_ROWS. It starts from 0, so the first detail band is row 1;
        ' after row MAX_ROWS it wraps back to 1, which marks the first row of the next page.
        If RowNo = MAX_ROWS Then
            RowNo = 1
        Else
            RowNo = RowNo + 1
        End If
        ' RowNo is updated before DetailFormat is called, so the shared routine sees the row
        ' number of the band being formatted.
        DetailFormat(Me)
    End Sub

    '---------------------------------------------------------------------------------------
    '   PageFooter_Format
    '   機能：ページフッター・フォーマット
    '   備考：          -- 
    '---------------------------------------------------------------------------------------
    Private Sub PageFooter_Format(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) _
                               Handles PageFooter.Format
        ' Footer formatting is entirely delegated; this handler changes no counters.
        PageFooterFormat(Me)
    End Sub
End Class
