' Fills an ActiveReports report whose pages each hold exactly MAX_ROWS detail rows, tracked
' through shared counters in ModuleZalroFen (PageNo, RowNo, DataNon). ReportStart sizes the bottom
' margin to fit that fixed layout and resets the counters. Each Detail format advances RowNo and
' passes filling to DetailFormat. PageHeader format counts pages, and FetchData keeps producing
' rows until DataNon is set and a page is full.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportJ1701_02
    Inherits DataDynamics.ActiveReports.ActiveReport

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

    '取得データがEOFに達したならば、イベントパラメータのEOFをTrueにセットします。
    'これにより、レポートの終了が容易になります。
    Private Sub AReportJ1701_02_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        ' Both conditions must hold, so the report ends only on a page's last row; if DataNon
        ' becomes True at RowNo 7 with MAX_ROWS 10, rows keep coming until RowNo reaches 10.
        If DataNon And RowNo = MAX_ROWS Then
            eArgs.EOF = True
            Exit Sub
        End If

        eArgs.EOF = False
    End Sub

    '（2014/1/20の大阪処理会で判明）
    'レポートスタート時のマージンが何故か「0.1」と故障し印刷開始が０．１下がって合計が２Ｐになっていた。（PageHeader_Formatでの調整では間に合わず）
    'レポートイベントはPageHeaderイベントForomatより先に発生する
    Private Sub AReportJ1701_02_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim footerH As Double

        '--------------------------------------------------------------------------------
        '   下マージン設定（マージン＝用紙高－ページヘッダ－(明細高さ*行数）－フッダ）
        '--------------------------------------------------------------------------------
        footerH = Me.Document.Printer.PaperHeight - Me.PageSettings.Margins.Top - (PageHeader.Height + Detail.Height * MAX_ROWS + PageFooter.Height)
        ' Subtracting 0.01 leaves a little slack so the last row and footer still fit on the page.
        Me.PageSettings.Margins.Bottom = CType(footerH - 0.01, System.Single)

        ' The counters live in a shared module, so they must be reset here or a second run would
        ' continue the previous counts.
        ModuleZalroFen.PageNo = 0
        ModuleZalroFen.RowNo = 0
        ModuleZalroFen.DataNon = False

    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' Incremented before the test, so the first page is numbered 1 and only it gets the header
        ' fill.
        ModuleZalroFen.PageNo += 1
        If ModuleZalroFen.PageNo = 1 Then
            Call PageHeaderFormat(Me)
        End If

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' Wraps RowNo back to 1 after a full page, so it always runs from 1 to MAX_ROWS within
        ' each page.
        If ModuleZalroFen.RowNo = MAX_ROWS Then
            ModuleZalroFen.RowNo = 1
        Else
            ModuleZalroFen.RowNo += 1
        End If

        Call DetailFormat(Me)

    End Sub

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format

        ' Runs on every page, unlike the header fill.
        Call PageFooterFormat(Me)

    End Sub

End Class
