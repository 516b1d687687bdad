' Builds a report from three record arrays and renders it through event handlers. FetchData keeps
' supplying rows until the indexes for all three arrays reach their array lengths. ReportStart
' sizes the bottom margin and calls MeisaiDataRead before any row is fetched. When TeikyoPrint is
' set, ReportStart also hides LabelYoshiki and passes field-name prefixes to TextBackColorGraySet.
' The header and detail handlers increment the shared PageNo and DetailNo counters before
' delegating, and the footer writes the page count and page number.
Partial Public Class AReportSJ221
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "ActiveReport Designer generated code"
    Private WithEvents fldRcpKsfSvc04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKsfSvc04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKsfSvc04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKsfSvc04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKsfSvc04_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKsfSvcSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKsfSvcSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKsfSvcSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKsfSvcSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKsfSvcSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKsfSvcSum_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldPageCnt_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldPageCnt_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label184 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPageNo_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldPageNo_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label185 As DataDynamics.ActiveReports.Label
#End Region

#Region "SJ221レポートイベント"

    ''' <summary>
    ''' EOF becomes True only when all three indexes equal their lengths at once. If any array still
    ''' has records, fetching continues. This handler reads the indexes but never changes them.
    ''' </summary>
    Private Sub AReportSJ221_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

        '明細データが終わりならば、
        If _
        NissuIdx = NissuRecord.Length And _
        MeisaiIdx = MeisaiRecord.Length And _
        SyukeiIdx = SyukeiRecord.Length _
        Then

            'データ無し
            eArgs.EOF = True

        Else

            'データ有り
            eArgs.EOF = False

        End If

    End Sub

    Private Sub AReportSJ221_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        '帳票出力時の処理

        Dim FtrHeight As Double

        Dim strGyo As String
        Dim intGyo As Integer


        'フッタ位置の再設定処理
        FtrHeight = Me.Document.Printer.PaperHeight - Me.PageSettings.Margins.Top - (PageHeader.Height + Detail.Height + PageFooter.Height)
        Me.PageSettings.Margins.Bottom = CSng(FtrHeight - 0.01)

        MeisaiDataRead(2, 13, 4, 0)

        If TeikyoPrint = True Then

            '各締日を白にする場合
            LabelYoshiki.Visible = False             '公費計を書かない

            For intGyo = 1 To 4 Step 1

                ' Gives "01" to "04", so the prefixes become names such as fldRcpKsfSvc01_.
                strGyo = Format(intGyo, "00")

                ' Each prefix is passed with 6, which matches field suffixes _01 to _06 like those
                ' declared for fldRcpKsfSvcSum_.
                Call TextBackColorGraySet("fldDecRyoFtn" & strGyo & "_", 6, Detail.Controls)
                Call TextBackColorGraySet("fldRcpKigKyf" & strGyo & "_", 6, Detail.Controls)
                Call TextBackColorGraySet("fldRcpKsfSvc" & strGyo & "_", 6, Detail.Controls)
                Call TextBackColorGraySet("fldRcpTkbTsh" & strGyo & "_", 6, Detail.Controls)
                Call TextBackColorGraySet("fldJctJosRcp" & strGyo & "_", 6, Detail.Controls)

            Next

            Call TextBackColorGraySet("fldDecRyoFtnSum_", 6, Detail.Controls)
            Call TextBackColorGraySet("fldRcpKigKyfSum_", 6, Detail.Controls)
            Call TextBackColorGraySet("fldRcpKsfSvcSum_", 6, Detail.Controls)
            Call TextBackColorGraySet("fldRcpTkbTshSum_", 6, Detail.Controls)
            Call TextBackColorGraySet("fldJctJosRcpSum_", 6, Detail.Controls)
        End If

    End Sub

    Private Sub PageHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        '改頁項目の入力
        PageNo = PageNo + 1

        ' The counter is incremented first, so this call runs only when it reaches 1.
        If PageNo = 1 Then

            Call MeisaiPageHeaderFormat(Me)

        End If

    End Sub

    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format

        'ページ内行カウンタ設定
        DetailNo = DetailNo + 1

        Call MeisaiDetailFormat(Me)

    End Sub

    Private Sub PageFooter_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageFooter.Format

        Dim clsReportProc As YJComPreview.ClassAReportProc = New YJComPreview.ClassAReportProc

        'ページ番号の書き込み
        Call clsReportProc.StringCutSetControl("fldPageCnt_", 2, CStr(ModuleSeikyuReport.PageMax), PageFooter.Controls)
        Call clsReportProc.StringCutSetControl("fldPageNo_", 2, CStr(PageNo), PageFooter.Controls)

        clsReportProc = Nothing

    End Sub

#End Region

End Class
