' Prints detail rows in fixed blocks of MAX_ROWS per page. ReportStart sizes the bottom margin and
' resets the shared counters. Each detail advances RowNo through 1..MAX_ROWS before DetailFormat
' fills it, and FetchData keeps requesting rows until DataNon is set and RowNo is on a block's
' last slot. The header is filled only on the first page, the footer on every page.
Partial Public Class AReportJ1801_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents Label154 As DataDynamics.ActiveReports.Label
    Private WithEvents Label155 As DataDynamics.ActiveReports.Label
    Private WithEvents Label156 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTITaiY As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label157 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTITaiM As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label158 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTITaiD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label159 As DataDynamics.ActiveReports.Label
    Private WithEvents Label160 As DataDynamics.ActiveReports.Label
    Private WithEvents Label161 As DataDynamics.ActiveReports.Label
    Private WithEvents Label162 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTITaiSanD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label163 As DataDynamics.ActiveReports.Label
    Private WithEvents Label164 As DataDynamics.ActiveReports.Label
    Private WithEvents Label165 As DataDynamics.ActiveReports.Label
    Private WithEvents Label166 As DataDynamics.ActiveReports.Label
    Private WithEvents Label167 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTITaiSanY As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTITaiSanM As DataDynamics.ActiveReports.TextBox

    'Description：必須をつけて発行
    'Name       ：AReportJ1801_04_FetchData
    'Parameters ：ByVal sender As System.Object
    '           ：ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs
    'Returns    ：
    'Date       ：Create 2012/04/16
    Private Sub AReportJ1801_04_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        ' Both conditions must hold, so once DataNon is true rows are still fetched until the
        ' block is full; with RowNo 3 of 5, two more rows follow.
        If DataNon = True And RowNo = MAX_ROWS Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If
    End Sub

    'Description：必須をつけて発行
    'Name       ：AReportJ1801_04_ReportStart
    'Parameters ：ByVal sender As Object
    '           ：ByVal e As System.EventArgs
    'Returns    ：
    'Date       ：Create 2012/04/16
    Private Sub AReportJ1801_04_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim BottomPrm As Double

        '１明細書の印字サイズ
        BottomPrm = Document.Printer.PaperHeight - Me.PageSettings.Margins.Top _
            - (PageHeader.Height + Detail.Height * MAX_ROWS + PageFooter.Height)
        ' Trimming 0.01 leaves slack so a full block plus its footer still fits on one page.
        Me.PageSettings.Margins.Bottom = CSng(BottomPrm - 0.01)

        ' These counters are shared with FetchData and the format handlers, so they are reset
        ' before any section formats.
        PageNo = 0      'ページNO
        RowNo = 0       'クリーニング
        DataNon = False '印刷データ無し
    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        PageNo = PageNo + 1
        ' PageNo counts header formats, so PageHeaderFormat runs once.
        If PageNo = 1 Then Call PageHeaderFormat(Me)
    End Sub

    'Description：必須をつけて発行
    'Name       ：Detail_Format
    'Parameters ：ByVal sender As Object
    '           ：ByVal e As System.EventArgs
    'Returns    ：
    'Date       ：Create 2012/04/16
    '               Update 2012/05/09 　分割項目
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' RowNo wraps instead of growing, tracking the slot within the current block; with
        ' MAX_ROWS 5 it runs 4, 5, 1, 2.
        If RowNo = MAX_ROWS Then
            RowNo = 1
        Else
            RowNo = RowNo + 1
        End If

        ' RowNo is updated first, so DetailFormat sees the slot being formatted.
        Call DetailFormat(Me)
    End Sub

    'Description：必須をつけて発行
    'Name       ：PageFooter_Format
    'Parameters ：ByVal sender As Object
    '           ：ByVal e As System.EventArgs
    'Returns    ：
    'Date       ：Create 2012/04/16
    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
        ' Footer filling is delegated for every page.
        Call PageFooterFormat(Me)
    End Sub
End Class
