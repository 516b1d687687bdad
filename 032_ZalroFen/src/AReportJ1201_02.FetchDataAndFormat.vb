Option Strict Off
Option Explicit On

Partial Public Class AReportJ1201_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' The text boxes and labels below are the report's own controls; WithEvents lets handlers in
    ''' this class subscribe to their events, and the names ending in Y, M and D come in sets of
    ''' three.
    ''' </summary>
    Private WithEvents fldNS30DtY As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label111 As DataDynamics.ActiveReports.Label
    Private WithEvents fldNS30DtM As DataDynamics.ActiveReports.TextBox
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
    Private WithEvents Label143 As DataDynamics.ActiveReports.Label
    Private WithEvents Label144 As DataDynamics.ActiveReports.Label
    Private WithEvents Label145 As DataDynamics.ActiveReports.Label
    Private WithEvents Label146 As DataDynamics.ActiveReports.Label
    Private WithEvents Label103 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSisetuGaiR As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSisetuGaiT As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldPageCnt As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label61 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPageNo As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label62 As DataDynamics.ActiveReports.Label

    ''' <summary>
    ''' Setting EOF is all this handler does, so how many detail rows the report prints depends only
    ''' on DataNon and the RowNo counter that Detail_Format keeps.
    ''' </summary>
    Private Sub AReportJ1201_02_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

        ' Once DataNon is True, rows keep being fetched until the current page holds MAX_ROWS, so
        ' the last page is padded out to a full 25 rows.
        If DataNon = True And RowNo = MAX_ROWS Then
            ' FetchData runs before Detail_Format raises RowNo, so RowNo equal to MAX_ROWS here
            ' means the previous row filled the page, and the report stops at a page boundary,
            ' never mid-page.
            eArgs.EOF = True
        Else
            ' While DataNon is False, the report keeps asking for rows whatever RowNo is, and
            ' Detail_Format wraps the counter back to 1 when a new page begins.
            eArgs.EOF = False
        End If

    End Sub

    ''' <summary>
    ''' ReportStart runs once before any section is formatted, so the margin and counters are set
    ''' before the first FetchData and PageHeader_Format calls.
    ''' </summary>
    Private Sub AReportJ1201_02_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        'フッター「Bottom」の設定
        Dim wHeight As Double
        ' The space left after the header, 25 detail rows and the footer becomes the bottom
        ' margin, so exactly 25 rows fit per page. Example: 11.69 - 0.5 - (2 + 0.3*25 + 1) = 0.69.
        wHeight = Me.Document.Printer.PaperHeight - Me.PageSettings.Margins.Top - (Me.PageHeader.Height + Me.Detail.Height * 25 + Me.PageFooter.Height)
        ' The 0.01 slack keeps the 25th row from being pushed onto the next page.
        Me.PageSettings.Margins.Bottom = wHeight - 0.01

        'ナンバー初期化
        PageNo = 0
        ' RowNo starts at 0 so that the first Detail_Format call makes it 1.
        RowNo = 0
        ' With DataNon False, the first FetchData cannot end the report even though RowNo is 0;
        ' the report can stop only after DataNon becomes True.
        DataNon = False

    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        ' PageNo is raised before the check, so the first page sees 1; the reset to 0 in
        ' ReportStart is what makes a second run of the report start again at page 1.
        PageNo = PageNo + 1

        ' The shared header routine runs only for the first page; PageNo still counts every page.
        If PageNo = 1 Then
            ' PageHeaderFormat is passed the report itself, so it works on this instance's
            ' controls and counters.
            PageHeaderFormat(Me)
        End If

    End Sub

    ''' <summary>
    ''' Detail_Format runs after each FetchData that left EOF False, so RowNo counts the rows
    ''' formatted so far on the current page.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        '明細データカウント
        If RowNo = MAX_ROWS Then
            ' The counter wraps to 1, not 0, because this call already formats the first row of a
            ' new page. With a MAX_ROWS of 25, rows 1 to 25 fill page one and the 26th row resets
            ' RowNo to 1.
            RowNo = 1
        Else
            RowNo = RowNo + 1
        End If

        ' DetailFormat is called after the counter update, so it sees this row's position on its
        ' page, from 1 to MAX_ROWS.
        DetailFormat(Me)

    End Sub

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format

        ' The footer is handed to PageFooterFormat on every page, unlike the header, which is
        ' handed to PageHeaderFormat only on page one.
        PageFooterFormat(Me)

    End Sub

End Class
