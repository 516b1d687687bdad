' Supplies the data loop and section formatting for a fixed-row paged report that holds exactly
' MAX_ROWS detail rows per page. ReportStart sizes the bottom margin and resets the shared
' counters PageNo, RowNo and DataNon. Each Format event updates those counters and hands off to
' PageHeaderFormat, DetailFormat or PageFooterFormat. FetchData keeps yielding records until
' DataNon is true and RowNo sits at MAX_ROWS, so output stops only at the end of a full page.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportJ1701_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' Section controls, declared WithEvents so that handlers can be attached to their events.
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
    Private WithEvents Label16 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSogeiSum As DataDynamics.ActiveReports.TextBox

    '物ヘッダーフッター設定呼び出し
    Private Sub PageHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' PageNo counts pages from 1, so the header helper runs only on the first page.
        PageNo += 1
        If PageNo = 1 Then Call PageHeaderFormat(Me)
    End Sub

    '物明細設定呼び出し
    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' RowNo cycles 1 to MAX_ROWS, giving the position on the current page; if MAX_ROWS were
        ' 10, the 11th row gets RowNo 1 again.
        If RowNo = MAX_ROWS Then
            RowNo = 1
        Else
            RowNo += 1
        End If
        Call DetailFormat(Me)
    End Sub

    '物フッター設定呼び出し
    Private Sub PageFooter_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageFooter.Format
        Call PageFooterFormat(Me)
    End Sub

    ' レポート開始時
    Private Sub AReportJ1701_03_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim myBottomMargin As Double
        ' The bottom margin is whatever the paper height leaves after the top margin, header,
        ' MAX_ROWS details and footer. For example, 11.69 - 0.5 - (1 + 0.3 * 20 + 1) = 3.19.
        myBottomMargin = Document.Printer.PaperHeight - Me.PageSettings.Margins.Top - _
                         (Me.PageHeader.Height + Me.Detail.Height * MAX_ROWS + Me.PageFooter.Height)
        ' The 0.01 slack keeps the last detail row from spilling onto a new page through rounding.
        Me.PageSettings.Margins.Bottom = CSng(myBottomMargin - 0.01)
        ' Counters are reset so that each run starts at page 0, row 0.
        PageNo = 0
        RowNo = 0
        DataNon = False
    End Sub

    '物データ取得
    Private Sub AReportJ1701_03_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        ' Ending here requires both conditions, so a partly filled last page keeps fetching rows
        ' until RowNo reaches MAX_ROWS.
        If DataNon And RowNo = MAX_ROWS Then
            eArgs.EOF = True
            Return
        Else
            eArgs.EOF = False
        End If
    End Sub

End Class
