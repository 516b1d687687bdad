' Prepares the report before it runs and fills each section as it formats. ReportStart sizes the
' bottom margin, loads the detail data through MeisaiDataRead and, when TeikyoPrint is set, hides
' LabelYoshiki and greys the deduction and summary fields. The header and detail handlers advance
' the shared PageNo and DetailNo counters before calling the shared formatting routines. The
' footer then writes PageMax and PageNo into its page-number fields.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ221_03
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "ActiveReport_ReportStart"
    '
    ' ActiveReport_ReportStart
    '
    Private Sub AReportSJ221_03_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' 改ページ設定
        Dim intPositionPageFooter As Double = Document.Printer.PaperHeight _
                                               - Me.PageSettings.Margins.Top _
                                               - (Me.PageHeader.Height _
                                                  + Me.Detail.Height _
                                                  + Me.PageFooter.Height)


        ' The margin leaves room for exactly one header, detail and footer, less 0.01, so each
        ' detail lands on its own page. For example, paper 11 with top 0.5 and sections totalling
        ' 9.5 gives a margin of 0.99.
        Me.PageSettings.Margins.Bottom = CSng(intPositionPageFooter - 0.01)

        Call MeisaiDataRead(2, 13, 4, 0)
        If TeikyoPrint Then
            Me.LabelYoshiki.Visible = False

            Dim strIdx As String
            Dim intIdx As Integer

            ' 控除額(１回目)～(４回目)
            For intIdx = 1 To 4 Step 1
                ' Two-digit index, so the prefixes become names such as fldDecRyoFtn01_ through
                ' fldJctJosRcp04_.
                strIdx = Format(intIdx, "00")

                Call TextBackColorGraySet("fldDecRyoFtn" & strIdx & "_", 6, Me.Detail.Controls)
                Call TextBackColorGraySet("fldRcpKigKyf" & strIdx & "_", 6, Me.Detail.Controls)
                Call TextBackColorGraySet("fldRcpKsfSvc" & strIdx & "_", 6, Me.Detail.Controls)
                Call TextBackColorGraySet("fldRcpTkbTsh" & strIdx & "_", 6, Me.Detail.Controls)
                Call TextBackColorGraySet("fldJctJosRcp" & strIdx & "_", 6, Me.Detail.Controls)

            Next intIdx

            ' 総括
            Call TextBackColorGraySet("fldDecRyoFtnSum_", 6, Me.Detail.Controls)
            Call TextBackColorGraySet("fldRcpKigKyfSum_", 6, Me.Detail.Controls)
            Call TextBackColorGraySet("fldRcpKsfSvcSum_", 6, Me.Detail.Controls)
            Call TextBackColorGraySet("fldRcpTkbTshSum_", 6, Me.Detail.Controls)
            Call TextBackColorGraySet("fldJctJosRcpSum_", 6, Me.Detail.Controls)

        End If

    End Sub

#End Region

#Region "PageHeaderFormat"
    '
    ' 帳票ヘッダーフォーマット処理
    '
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        PageNo += 1

        ' PageNo is raised before this test, so shared header formatting runs on the first page
        ' only if the counter starts at zero.
        If PageNo = 1 Then

            Call MeisaiPageHeaderFormat(Me)

        End If

    End Sub

#End Region

#Region "Detail_Format"
    '
    '   明細フォーマット処理
    '
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' The counter is raised first, so MeisaiDetailFormat sees the number of the detail being
        ' formatted.
        DetailNo += 1

        Call MeisaiDetailFormat(Me)

    End Sub

#End Region

#Region "PageFooter_Format"
    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format

        ' A new helper is created for each footer and released after both page fields are set.
        Dim clsReport As New YJComPreview.ClassAReportProc

        ' ページ数(Max)
        Call clsReport.StringCutSetControl("fldPageCnt_", 2, CStr(PageMax), Me.PageFooter.Controls)

        ' ページ数(連番)
        Call clsReport.StringCutSetControl("fldPageNo_", 2, CStr(PageNo), Me.PageFooter.Controls)

        clsReport = Nothing

    End Sub

#End Region

End Class
