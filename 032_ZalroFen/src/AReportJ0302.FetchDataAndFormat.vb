' Runs the row and page flow of a fixed-layout ActiveReports report, while PageHeaderFormat,
' DetailFormat and PageFooterFormat fill the controls. ReportStart resets the shared counters
' PageNo, RowNo and DataNon, and sets the bottom margin so that one page holds the header, 31
' detail bands and the footer. Each record request in FetchData is followed by Detail_Format,
' which moves RowNo through a cycle and formats the row. The report ends only when DataNon is True
' and RowNo has just reached MAX_ROWS, so the last page runs on to a full MAX_ROWS rows.
Partial Public Class AReportJ0302

    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents Label101 As DataDynamics.ActiveReports.Label
    Private WithEvents Label102 As DataDynamics.ActiveReports.Label
    Private WithEvents Label103 As DataDynamics.ActiveReports.Label
    Private WithEvents Label104 As DataDynamics.ActiveReports.Label
    Private WithEvents Label105 As DataDynamics.ActiveReports.Label
    Private WithEvents Label106 As DataDynamics.ActiveReports.Label
    Private WithEvents Label26 As DataDynamics.ActiveReports.Label
    Private WithEvents Label27 As DataDynamics.ActiveReports.Label
    Private WithEvents Label28 As DataDynamics.ActiveReports.Label
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents Label32 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPageCnt As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label61 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPageNo As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label62 As DataDynamics.ActiveReports.Label
    Private WithEvents Label71 As DataDynamics.ActiveReports.Label
    Private WithEvents Line15 As DataDynamics.ActiveReports.Line
    Private WithEvents Label107 As DataDynamics.ActiveReports.Label
    Private WithEvents Label63 As DataDynamics.ActiveReports.Label
    Private WithEvents Label108 As DataDynamics.ActiveReports.Label
    Private WithEvents Label109 As DataDynamics.ActiveReports.Label
    Private WithEvents Label110 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The text boxes fld1 through fld6 each come as Nc, Sc, Yk and Sy variants, and DetailFormat
    ''' or the other helpers receive the report through Me to fill them.
    ''' </summary>
    Private WithEvents fld1Nc As DataDynamics.ActiveReports.TextBox
    Private WithEvents fld1Sc As DataDynamics.ActiveReports.TextBox
    Private WithEvents fld4Nc As DataDynamics.ActiveReports.TextBox
    Private WithEvents fld4Sc As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label111 As DataDynamics.ActiveReports.Label
    Private WithEvents Label112 As DataDynamics.ActiveReports.Label
    Private WithEvents Label113 As DataDynamics.ActiveReports.Label
    Private WithEvents Label114 As DataDynamics.ActiveReports.Label
    Private WithEvents fld1Yk As DataDynamics.ActiveReports.TextBox
    Private WithEvents fld1Sy As DataDynamics.ActiveReports.TextBox
    Private WithEvents fld4Yk As DataDynamics.ActiveReports.TextBox
    Private WithEvents fld4Sy As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label115 As DataDynamics.ActiveReports.Label
    Private WithEvents Label116 As DataDynamics.ActiveReports.Label
    Private WithEvents Label117 As DataDynamics.ActiveReports.Label
    Private WithEvents Label118 As DataDynamics.ActiveReports.Label
    Private WithEvents fld2Nc As DataDynamics.ActiveReports.TextBox
    Private WithEvents fld2Sc As DataDynamics.ActiveReports.TextBox
    Private WithEvents fld5Nc As DataDynamics.ActiveReports.TextBox
    Private WithEvents fld5Sc As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label119 As DataDynamics.ActiveReports.Label
    Private WithEvents Label120 As DataDynamics.ActiveReports.Label
    Private WithEvents Label121 As DataDynamics.ActiveReports.Label
    Private WithEvents Label122 As DataDynamics.ActiveReports.Label
    Private WithEvents fld2Yk As DataDynamics.ActiveReports.TextBox
    Private WithEvents fld2Sy As DataDynamics.ActiveReports.TextBox
    Private WithEvents fld5Yk As DataDynamics.ActiveReports.TextBox
    Private WithEvents fld5Sy As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label123 As DataDynamics.ActiveReports.Label
    Private WithEvents Label124 As DataDynamics.ActiveReports.Label
    Private WithEvents Label125 As DataDynamics.ActiveReports.Label
    Private WithEvents Label126 As DataDynamics.ActiveReports.Label
    Private WithEvents fld3Nc As DataDynamics.ActiveReports.TextBox
    Private WithEvents fld3Sc As DataDynamics.ActiveReports.TextBox
    Private WithEvents fld6Nc As DataDynamics.ActiveReports.TextBox
    Private WithEvents fld6Sc As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label127 As DataDynamics.ActiveReports.Label
    Private WithEvents Label128 As DataDynamics.ActiveReports.Label
    Private WithEvents Label129 As DataDynamics.ActiveReports.Label
    Private WithEvents Label130 As DataDynamics.ActiveReports.Label
    Private WithEvents fld3Yk As DataDynamics.ActiveReports.TextBox
    Private WithEvents fld3Sy As DataDynamics.ActiveReports.TextBox
    Private WithEvents fld6Yk As DataDynamics.ActiveReports.TextBox
    Private WithEvents fld6Sy As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJTimeSum1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJIdouSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label70 As DataDynamics.ActiveReports.Label

    '行数カウント
    Private Sub AReportJ0302_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        ' RowNo still holds the number of the last formatted row. Rows are still requested after
        ' the data runs out until that number reaches MAX_ROWS. For example, if MAX_ROWS were 5
        ' and the data ended at row 2, rows 3 to 5 would still be fetched before EOF.
        If DataNon And RowNo = MAX_ROWS Then eArgs.EOF = True : Exit Sub
        eArgs.EOF = False
    End Sub

    '改ページ処理
    Private Sub AReportJ0302_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        '明細行数測定

        Dim mh As Double

        ' The space left under 31 detail bands becomes the bottom margin. For example, paper
        ' 11.69, top 0.5, header 2, detail 0.25 and footer 1 give 11.69 - 0.5 - (2 + 7.75 + 1) =
        ' 0.44.
        mh = Me.Document.Printer.PaperHeight - Me.PageSettings.Margins.Top - (PageHeader.Height + Detail.Height * 31 + PageFooter.Height)
        ' The 0.01 of slack stops rounding from pushing the 31st detail band onto the next page.
        Me.PageSettings.Margins.Bottom = mh - 0.01
        ' The counters are shared with the format handlers, so they are cleared before the first
        ' band is formatted.
        PageNo = 0
        RowNo = 0
        DataNon = False
    End Sub

    'ヘッダー出力
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' PageNo counts every page header formatted, and only the first one runs the header
        ' helper.
        PageNo += 1
        If PageNo = 1 Then PageHeaderFormat(Me)
    End Sub

    '明細印字
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' RowNo wraps from MAX_ROWS back to 1, so it always shows the position on the current
        ' page. With MAX_ROWS 3 it runs 1, 2, 3, 1, 2.
        If RowNo = MAX_ROWS Then
            RowNo = 1
        Else
            RowNo += 1
        End If
        ' DetailFormat runs after RowNo has moved on, so it sees the number of the row it is
        ' formatting.
        DetailFormat(Me)
    End Sub

    'フッダー
    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
        ' The footer helper runs once for every page footer, with no check on the page number.
        PageFooterFormat(Me)
    End Sub

End Class
