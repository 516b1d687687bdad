' Lays out a fixed-size grid of MAX_ROWS detail rows per page and hands the filling of each band
' to PageHeaderFormat, DetailFormat and PageFooterFormat. ReportStart resets the shared counters
' PageNo, RowNo and DataNon. The band Format events then advance these counters, and FetchData
' reads them to decide when the report ends.
Imports DataDynamics.ActiveReports

Partial Public Class AReportJ0701
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "プロパティ"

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
#End Region

#Region "イベント"
    Private Sub AReportJ0701_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData
        ' Fetching continues until DataNon is True and the current page holds MAX_ROWS rows, so
        ' the report stops only at a full page.
        If DataNon = True And RowNo = MAX_ROWS Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If
    End Sub
    Private Sub AReportJ0701_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        Dim prn_OutYPosi As Double  '最終ページの明細行がセットされる場所
        ' Leaves exactly the room for header, MAX_ROWS details and footer. For example, paper
        ' 11.69, top margin 0.5, header 2, detail 0.3 with MAX_ROWS 20 and footer 1 gives 11.69 -
        ' 0.5 - 9 = 2.19.
        prn_OutYPosi = _
            Document.Printer.PaperHeight _
          - PageSettings.Margins.Top _
          - (PageHeader.Height _
          + (Detail.Height * MAX_ROWS) _
          + PageFooter.Height)
        ' The 0.01 reduction keeps the last detail row on the page.
        PageSettings.Margins.Bottom = prn_OutYPosi - 0.01
        PageNo = 0
        RowNo = 0
        DataNon = False
    End Sub
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        PageNo = PageNo + 1
        ' PageNo rises on every header, but PageHeaderFormat runs only for page 1.
        If PageNo = 1 Then
            PageHeaderFormat(Me)
        End If
    End Sub
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' RowNo cycles from 1 to MAX_ROWS, so with 20 rows the row after 20 becomes 1.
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
#End Region

End Class
