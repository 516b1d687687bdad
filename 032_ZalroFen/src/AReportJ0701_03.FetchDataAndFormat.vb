' Lays out a fixed-height ActiveReports page and drives an unbound row loop for it. ReportStart
' sizes the bottom margin from the section heights and resets the shared counters PageNo, RowNo
' and DataNon. Each Detail format advances RowNo and passes the report to DetailFormat, while
' FetchData decides end of data from DataNon and RowNo. PageNo rises on every page header, but
' PageHeaderFormat runs only for the first page.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportJ0701_03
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
    Private WithEvents Label11 As DataDynamics.ActiveReports.Label
    Private WithEvents Label14 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSogeiO As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSogeiH As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label15 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSogeiSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label16 As DataDynamics.ActiveReports.Label

    Private Sub AReportJ0701_03_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        ' Both conditions are needed: once DataNon turns True, rows are still requested until
        ' RowNo reaches MAX_ROWS.
        If DataNon = True And RowNo = MAX_ROWS Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If

    End Sub

    Private Sub AReportJ0701_03_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        Dim DtlHeight As Single     '詳細行高さ
        Dim HdrHeight As Single     '合計レポートヘッダー高さ
        Dim Footer_Before As Double     'フッター印刷開始位置
        Dim LineCount As Single     '１行あたりの印刷が必要な行数

        '余白設定
        HdrHeight = PageHeader.Height

        DtlHeight = Detail.Height
        LineCount = 25  '＝１ページに印刷する行数

        ' This is the space left below the footer when exactly LineCount detail rows fit. For
        ' example, paper 11.69, top 0.5, header 2, detail 0.3 and footer 1 give
        ' 11.69-0.5-(2+7.5+1)=0.69.
        Footer_Before = Document.Printer.PaperHeight - PageSettings.Margins.Top - (HdrHeight + DtlHeight * LineCount + PageFooter.Height)

        ' The 0.01 trim makes the margin slightly smaller than the gap, giving the body a little
        ' room; in the example the margin becomes 0.68.
        PageSettings.Margins.Bottom = CType(Footer_Before - 0.01, Single)

        ' The handlers share these counters, so they restart before the first section is
        ' formatted.
        PageNo = 0
        RowNo = 0
        DataNon = False

    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        PageNo = PageNo + 1
        '一行目の時
        If PageNo = 1 Then
            PageHeaderFormat(Me)
        End If

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' RowNo runs 1 to MAX_ROWS and then wraps to 1, which is the count FetchData compares
        ' against MAX_ROWS.
        If RowNo = MAX_ROWS Then
            RowNo = 1
        Else
            RowNo = RowNo + 1

        End If

        DetailFormat(Me)

    End Sub


    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format

        PageFooterFormat(Me)

    End Sub


End Class
