' Drives an ActiveReports layout whose events share the counters PageNo, RowNo and DataNon.
' ReportStart resets them and sets the bottom margin so a page fits the header, 31 detail rows and
' the footer. Each Detail format moves RowNo through a cycle from 1 to MAX_ROWS before calling
' DetailFormat. FetchData keeps supplying rows until DataNon is true at the end of a cycle, and
' only the first page's header goes through PageHeaderFormat.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportJ0901_02
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "帳票固有の定数・構造体定義"
#End Region

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents fldNS30DtY As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label153 As DataDynamics.ActiveReports.Label
    Private WithEvents fldNS30DtM As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label154 As DataDynamics.ActiveReports.Label
    Private WithEvents fldNS30DtD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label155 As DataDynamics.ActiveReports.Label
    Private WithEvents Label156 As DataDynamics.ActiveReports.Label
    Private WithEvents Label157 As DataDynamics.ActiveReports.Label
    Private WithEvents Label158 As DataDynamics.ActiveReports.Label
    Private WithEvents Label161 As DataDynamics.ActiveReports.Label
    Private WithEvents Label162 As DataDynamics.ActiveReports.Label
    Private WithEvents fldNSSanNissu As DataDynamics.ActiveReports.TextBox

#Region "データフェッチイベント"
    Private Sub AReportJ0901_02_FetchData(ByVal sender As Object, _
                    ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) _
                                          Handles Me.FetchData
        ' Because EOF also needs RowNo at MAX_ROWS, rows keep being fetched after DataNon turns
        ' true until the current cycle is complete.
        If DataNon = True And RowNo = MAX_ROWS Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If
    End Sub
#End Region

#Region "レポートスタートイベント"
    Private Sub AReportJ0901_02_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) _
                                            Handles Me.ReportStart
        Dim dPageHeight As Double

        ' Example: paper 11.69, top 0.5, header 1, detail 0.3 and footer 0.5 give 11.69 - 0.5 - (1
        ' + 9.3 + 0.5) - 0.01 = 0.38.
        dPageHeight = _
            Me.Document.Printer.PaperHeight - Me.PageSettings.Margins.Top - _
            (Me.PageHeader.Height + Me.Detail.Height * 31 + Me.PageFooter.Height) - 0.01

        Me.PageSettings.Margins.Bottom = dPageHeight

        PageNo = 0
        RowNo = 0
        DataNon = False

    End Sub
#End Region

#Region "ページヘッダーフォーマットイベント"
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) _
                                                Handles PageHeader.Format
        ' PageNo counts header formats, so it is 1 only on the first page.
        PageNo = PageNo + 1

        If PageNo = 1 Then
            PageHeaderFormat(Me)
        End If
    End Sub
#End Region

#Region "ディテールフォーマットイベント"
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) _
                                                Handles Detail.Format

        ' If MAX_ROWS were 5, RowNo would run 1 to 5 and then restart at 1 on the sixth row.
        If RowNo = MAX_ROWS Then
            RowNo = 1
        Else
            RowNo = RowNo + 1
        End If
        DetailFormat(Me)

    End Sub
#End Region

#Region "ページフッターフォーマットイベント"
    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) _
                                                    Handles PageFooter.Format

        PageFooterFormat(Me)

    End Sub
#End Region

End Class
