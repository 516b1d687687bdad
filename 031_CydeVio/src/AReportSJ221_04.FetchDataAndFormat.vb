' Lays out one report page by page: ReportStart fixes the bottom margin so the footer sits just
' after the detail band, loads data through MeisaiDataRead, and, when TeikyoPrint is True, hides
' LabelYoshiki and applies TextBackColorGraySet to groups of detail boxes. FetchData keeps rows
' coming until three shared index counters reach their record array lengths. The header, detail
' and footer Format handlers share the PageNo and DetailNo counters with helper routines, and the
' footer reads the PageNo value that the header has already advanced.
Imports System.Drawing.Printing

Imports YJComPreview

Partial Public Class AReportSJ221_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' The numbered suffixes let helpers address a set of boxes by prefix and count, as the footer
    ''' does with fldPageCnt_ and fldPageNo_ and a count of 2.
    ''' </summary>
    Private WithEvents fldChiikiKbn As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label72 As DataDynamics.ActiveReports.Label
    Private WithEvents fldRyoFtnJgn_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnJgn_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnJgn_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnJgn_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnJgn_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label74 As DataDynamics.ActiveReports.Label
    Private WithEvents Label75 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyNoK_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label76 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKekka As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label77 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKekkaGaku_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKekkaGaku_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKekkaGaku_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKekkaGaku_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKekkaGaku_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label78 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyMeiK As DataDynamics.ActiveReports.TextBox
    Private WithEvents LabelYoshiki As DataDynamics.ActiveReports.Label
    Private WithEvents fldPageCnt_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldPageCnt_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label184 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPageNo_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldPageNo_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label185 As DataDynamics.ActiveReports.Label
    Private WithEvents Label156 As DataDynamics.ActiveReports.Label
    Private WithEvents CrossSectionBox1 As DataDynamics.ActiveReports.CrossSectionBox


    Private Sub AReportSJ221_04_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        ' EOF becomes True only when all three indexes equal their array lengths; if NissuIdx is 3
        ' of 3 but MeisaiIdx is 1 of 2, another row is fetched. Nothing in this handler changes
        ' the indexes, so they must advance during formatting or EOF stays False.
        If NissuIdx = NissuRecord.Length And MeisaiIdx = MeisaiRecord.Length And SyukeiIdx = SyukeiRecord.Length Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If
    End Sub

    Private Sub AReportSJ221_04_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        'ページフッタを除いた部分の長さを計算
        Dim vPageMargin As Double
        ' For example, paper height 11.69, top margin 0.5 and sections 1.0 + 8.0 + 0.8 leave 1.39,
        ' so the bottom margin becomes 1.38.
        vPageMargin = Document.Printer.PaperHeight - Me.PageSettings.Margins.Top - (PageHeader.Height + Detail.Height + PageFooter.Height)

        '計算した印字可能領域をフッタのマージンに設定
        Me.PageSettings.Margins.Bottom = vPageMargin - 0.01

        ' Runs once per report, after the margin is set and before any section is formatted.
        MeisaiDataRead(2, 13, 4, 0)

        If TeikyoPrint = True Then
            LabelYoshiki.Visible = False
            'データが設定されていない枠の背景をグレーにする

            Dim strIndexNo As String
            ' Format gives "01" to "04", so prefixes such as "fldDecRyoFtn01_" are built, each
            ' passed with a count of 6; the Sum_ prefixes after the loop cover the totals.
            For p As Integer = 1 To 4
                strIndexNo = Format(p, "00")
                TextBackColorGraySet("fldDecRyoFtn" & strIndexNo & "_", 6, Detail.Controls)
                TextBackColorGraySet("fldRcpKigKyf" & strIndexNo & "_", 6, Detail.Controls)
                TextBackColorGraySet("fldRcpKsfSvc" & strIndexNo & "_", 6, Detail.Controls)
                TextBackColorGraySet("fldJctJosRcp" & strIndexNo & "_", 6, Detail.Controls)
            Next p
            TextBackColorGraySet("fldDecRyoFtnSum_", 6, Detail.Controls)
            TextBackColorGraySet("fldRcpKigKyfSum_", 6, Detail.Controls)
            TextBackColorGraySet("fldRcpKsfSvcSum_", 6, Detail.Controls)
            TextBackColorGraySet("fldJctJosRcpSum_", 6, Detail.Controls)
        End If
    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        ' PageNo is not reset here, so the first header gets 1 only if the counter starts at 0;
        ' MeisaiPageHeaderFormat then runs on that first page alone.
        PageNo += 1
        If PageNo = 1 Then
            MeisaiPageHeaderFormat(Me)
        End If

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        '明細数をカウント
        DetailNo += 1

        ' Receives the whole report, so the helper can reach its controls and the counters updated
        ' above.
        MeisaiDetailFormat(Me)
    End Sub

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
        Dim cAryp As New ClassAReportProc()
        ' PageMax fills the two fldPageCnt_ boxes and PageNo the two fldPageNo_ boxes; because the
        ' header of the same page has already run, PageNo is the current page.
        cAryp.StringCutSetControl("fldPageCnt_", 2, PageMax, PageFooter.Controls)
        cAryp.StringCutSetControl("fldPageNo_", 2, PageNo, PageFooter.Controls)
        cAryp = Nothing
    End Sub


End Class
