' Lays out a report of fixed-height pages, each holding exactly MAX_ROWS detail rows between a
' page header and a page footer. ReportStart sizes the bottom margin to fit that many rows and
' resets the shared counters PageNo, RowNo and DataNon. The report engine then raises FetchData
' and the Format events row by row and page by page. Detail_Format keeps RowNo cycling through
' each page's rows, and FetchData ends the report only once DataNon is set and RowNo has reached
' the last row of a page. The per-section content is filled in by PageHeaderFormat, DetailFormat
' and PageFooterFormat.
Partial Public Class AReportJ1501_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents Label113 As DataDynamics.ActiveReports.Label
    Private WithEvents Label114 As DataDynamics.ActiveReports.Label
    Private WithEvents Label115 As DataDynamics.ActiveReports.Label
    Private WithEvents Label116 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSKSanNissu As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label119 As DataDynamics.ActiveReports.Label
    Private WithEvents Label121 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSyokuTkSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label141 As DataDynamics.ActiveReports.Label
    Private WithEvents fldNyuinSienSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKitakuSienSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldNtKaigoSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label146 As DataDynamics.ActiveReports.Label
    Private WithEvents Label147 As DataDynamics.ActiveReports.Label
    Private WithEvents Label148 As DataDynamics.ActiveReports.Label
    Private WithEvents Label149 As DataDynamics.ActiveReports.Label
    Private WithEvents Label150 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTINyuSanY As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label151 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTINyuSanM As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label152 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTINyuSanD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label153 As DataDynamics.ActiveReports.Label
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

    Private Sub AReportJ1501_02_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

        ' Rows are not read from a data source here, so each fetch simply yields another detail
        ' row. Stopping only when RowNo equals MAX_ROWS pads the last page out to a full set of
        ' rows, even after DataNon is set.
        If DataNon And RowNo = MAX_ROWS Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If

    End Sub

    Private Sub AReportJ1501_02_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim Size As Double '余白管理用


        'Detail行指定用
        Size = Document.Printer.PaperHeight - PageSettings.Margins.Top - (PageHeader.Height + (Detail.Height * MAX_ROWS) + PageFooter.Height)

        ' Taking 0.01 off the leftover space gives a small amount of slack, so all MAX_ROWS detail
        ' rows still fit before the page breaks.
        PageSettings.Margins.Bottom = Size - 0.01

        ' The counters are reset here so that running the report again starts from page 1 and row
        ' 0.
        PageNo = 0
        RowNo = 0
        DataNon = False


    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        ' PageNo counts every header formatted, but only the first page runs PageHeaderFormat.
        PageNo = PageNo + 1

        If PageNo = 1 Then
            PageHeaderFormat(Me)
        End If

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' RowNo runs 1 to MAX_ROWS and then wraps; with MAX_ROWS 10, the row after row 10 becomes
        ' row 1, the first row of the new page. FetchData reads this counter to decide where the
        ' report ends.
        If RowNo = MAX_ROWS Then
            RowNo = 1
        Else
            RowNo = RowNo + 1
        End If

        DetailFormat(Me)


    End Sub

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format


        ' The footer is formatted the same way on every page, with no page or row check.
        PageFooterFormat(Me)


    End Sub

End Class
