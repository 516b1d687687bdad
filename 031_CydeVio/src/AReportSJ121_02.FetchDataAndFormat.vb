' Builds the pages of a billing detail report from arrays held in ModuleSeikyuReport. ReportStart
' loads those arrays and sizes the bottom margin. FetchData keeps the report running until the
' module's four read indices have all reached the ends of their arrays. Each page then runs
' PageHeader_Format, Detail_Format and PageFooter_Format, which share the module counters PageNo
' and DetailNo. When TeikyoPrint is set, fields that must be left blank are grayed out rather than
' filled.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ121_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' Footer text boxes whose names use the fldTkfSgk_, fldPageCnt_ and fldPageNo_ prefixes that
    ''' PageFooter_Format passes to StringCutSetControl.
    ''' </summary>
    Private WithEvents fldTkfSgk_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfSgk_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfSgk_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfSgk_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldPageCnt_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldPageCnt_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label184 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPageNo_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldPageNo_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label185 As DataDynamics.ActiveReports.Label

    '---------------------------------------------------------------------------------------
    ' Procedure : AReportSJ121_02_FetchData
    ' Summary   : レポートの終端を制御
    '---------------------------------------------------------------------------------------
    Private Sub AReportSJ121_02_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        ' VB's And does not short-circuit, so all four comparisons run. If NissuIdx is 3 of 3 but
        ' MeisaiIdx is 2 of 5, the result is False and another record is fetched.
        If ModuleSeikyuReport.NissuIdx = ModuleSeikyuReport.NissuRecord.Length And
           ModuleSeikyuReport.MeisaiIdx = ModuleSeikyuReport.MeisaiRecord.Length And
           ModuleSeikyuReport.SyukeiIdx = ModuleSeikyuReport.SyukeiRecord.Length And
           ModuleSeikyuReport.SyoguKaizenIdx = ModuleSeikyuReport.SyoguKaizenRecord.Length Then
            ' The report ends only once every array has been fully read.
            eArgs.EOF = True
            Exit Sub
        End If

        ' EOF is set explicitly so a record is supplied whenever any array still has unread rows.
        eArgs.EOF = False
    End Sub

    '---------------------------------------------------------------------------------------
    ' Procedure : AReportSJ121_02_ReportStart
    ' Summary   : 項目設定と印刷処理に使用するモジュールの初期処理の呼び出し
    '---------------------------------------------------------------------------------------
    Private Sub AReportSJ121_02_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Dim DtlHight As Double

        ' The space left below the header, detail and footer bands is worked out here. For
        ' example, a paper height of 11.69, a top margin of 0.5 and bands of 2, 6 and 2 give 1.19.
        DtlHight = Document.Printer.PaperHeight - PageSettings.Margins.Top -
            (PageHeader.Height + Detail.Height + PageFooter.Height)

        ' Trimming 0.01 from that space lets exactly the three bands fit on a page with a little
        ' slack. In the example above, the bottom margin becomes 1.18.
        PageSettings.Margins.Bottom = CType(DtlHight - 0.01, Single)

        ModuleSeikyuReport.MeisaiDataRead(3, 13, 4, 4)

        ' When TeikyoPrint is true, the form label is changed and the fields left unfilled on that
        ' form are grayed in the detail band.
        If TeikyoPrint = True Then
            LabelYoshiki.Text = "(様式第八)"

            Dim Isyu As String

            For i = 1 To 4
                ' Format(i, "00") yields "01" to "04", giving names such as "fldDecRyoFtn01_".
                Isyu = Format(i, "00")
                Call TextBackColorGraySet("fldDecRyoFtn" & Isyu & "_", 6, Detail.Controls)
                Call TextBackColorGraySet("fldRcpKigKyf" & Isyu & "_", 6, Detail.Controls)
                Call TextBackColorGraySet("fldRcpTkbTsh" & Isyu & "_", 6, Detail.Controls)
                Call TextBackColorGraySet("fldJctJosRcp" & Isyu & "_", 6, Detail.Controls)
            Next
            Call TextBackColorGraySet("fldDecRyoFtnSum_", 6, Detail.Controls)
            Call TextBackColorGraySet("fldRcpKigKyfSum_", 6, Detail.Controls)
            Call TextBackColorGraySet("fldRcpTkbTshSum_", 6, Detail.Controls)
            Call TextBackColorGraySet("fldJctJosRcpSum_", 6, Detail.Controls)

            Call TextBackColorGraySet("fldSKKenCD_", 6, Detail.Controls)
            For i = 1 To 4
                Isyu = Format(i, "00")
                Call TextBackColorGraySet("fldSKSvc" & Isyu & "_", 2, Detail.Controls)
                Call TextBackColorGraySet("fldSKGaku" & Isyu & "_", 6, Detail.Controls)
            Next
        End If
    End Sub

    Private Sub PageHeader_Format(sender As Object, e As EventArgs) Handles PageHeader.Format
        ' PageNo goes up on every page, but only page 1 gets the header values.
        PageNo += 1
        If PageNo = 1 Then
            '全頁共通ヘッダセット
            Call MeisaiPageHeaderFormat(Me)

            '１ページ目ヘッダセット
            fldATypGenJ.Text = IIf(KihonRecord(12) = "2", "有", "無")
            ' Only a value of "2" shows "有". Any other value, including an empty one, shows "無".
            fldATypGenR.Text = IIf(KihonRecord(14) = "2", "有", "無")
        End If
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' DetailNo is raised before MeisaiDetailFormat runs, so it is 1 for the first detail.
        DetailNo += 1

        Call MeisaiDetailFormat(Me)

    End Sub

    Private Sub PageFooter_Format(sender As Object, e As EventArgs) Handles PageFooter.Format
        ' フッタセット
        Dim mCls As New YJComPreview.ClassAReportProc

        ' 給付額計
        Call mCls.StringCutSetControl("fldTkfNgk_", 4, KihonRecord(33), PageFooter.Controls)

        ' 日数計
        Call mCls.StringCutSetControl("fldTkfNis_", 2, KihonRecord(34), PageFooter.Controls)

        ' 記載しないものへの設定
        If TeikyoPrint = True Then
            ' On the TeikyoPrint form this total is grayed instead of being written from
            ' KihonRecord(35).
            Call TextBackColorGraySet("fldTkfScySky_", 5, PageFooter.Controls)
        Else
            Call mCls.StringCutSetControl("fldTkfScySky_", 5, KihonRecord(35), PageFooter.Controls)
        End If

        ' 請求額計
        Call mCls.StringCutSetControl("fldTkfSgk_", 5, KihonRecord(36), PageFooter.Controls)

        ' 総ページ数
        Call mCls.StringCutSetControl("fldPageCnt_", 2, PageMax, PageFooter.Controls)

        ' ページ数
        Call mCls.StringCutSetControl("fldPageNo_", 2, PageNo, PageFooter.Controls)
        ' Releases the helper object created at the start of this handler.
        mCls = Nothing
    End Sub

End Class
