' Fills the numbered text boxes of an ActiveReports page layout from shared record arrays and
' marks some of those boxes gray. ReportStart sizes the bottom margin, calls MeisaiDataRead and,
' when TeikyoPrint is set, grays the detail amount boxes. FetchData keeps the report fetching rows
' until the Nissu, Meisai and Syukei indices all reach the lengths of their record arrays. Each
' page header bumps PageNo and fills the header on page one only; each detail bumps DetailNo and
' calls MeisaiDetailFormat; each footer spreads KihonRecord values and the page numbers across
' numbered boxes.
Imports YJComPreview
Imports CydeVio.ModuleCydeVio
Partial Public Class AReportSJ121_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' Numbered fields such as fldTkfNgk_01 to _04 or fldPageNo_01 to _02 form groups that the
    ''' helpers reach by prefix plus a two-digit suffix, so renaming or removing one breaks that
    ''' lookup.
    ''' </summary>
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
    Private WithEvents Label179 As DataDynamics.ActiveReports.Label
    Private WithEvents Label180 As DataDynamics.ActiveReports.Label
    Private WithEvents Label181 As DataDynamics.ActiveReports.Label
    Private WithEvents Label182 As DataDynamics.ActiveReports.Label
    Private WithEvents Label183 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTkfNgk_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfNgk_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfNgk_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfNgk_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfNis_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfNis_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfScySky_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfScySky_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfScySky_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfScySky_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfScySky_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfSgk_01 As DataDynamics.ActiveReports.TextBox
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
    Private WithEvents Label155 As DataDynamics.ActiveReports.Label
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents CrossSectionBox1 As DataDynamics.ActiveReports.CrossSectionBox

    '印刷処理

    Private Sub AReportSJ121_04_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        ' EOF is set only when all three indices equal their array lengths; while any one of them
        ' differs, another row is fetched. These indices are not changed in this class.
        If NissuIdx = NissuRecord.Length And MeisaiIdx = MeisaiRecord.Length And SyukeiIdx = SyukeiRecord.Length Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If
    End Sub

    Private Sub AReportSJ121_04_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        'PageFooterサイズを使用して、PageMarginsBottomの大きさを決定する
        Dim topMargin As Double = Document.Printer.PaperHeight - PageSettings.Margins.Top - (PageHeader.Height + Detail.Height + PageFooter.Height)
        PageSettings.Margins.Bottom = CSng(topMargin - 1 * 0.01)


        '２号用レセプト印刷（給付関連）
        MeisaiDataRead(03, 13, 4, 0)

        '２号用レセプト印刷（給付関連）
        If TeikyoPrint = True Then
            ' The form title changes only when TeikyoPrint is set; otherwise the label keeps its
            ' design-time text.
            LabelYoshiki.Text = "(様式第八)"

            Dim seq As String

            For i As Integer = 1 To 4
                ' Format pads i to two digits, so the prefixes run from "fldDecRyoFtn01_" to
                ' "fldDecRyoFtn04_", and each prefix covers six boxes.
                seq = Format(i, "00")

                '内訳書に退職者該当者の金額を印刷する場合
                TextBackColorGraySet("fldDecRyoFtn" & seq & "_", 6, Detail.Controls)
                TextBackColorGraySet("fldRcpKigKyf" & seq & "_", 6, Detail.Controls)
                TextBackColorGraySet("fldJctJosRcp" & seq & "_", 6, Detail.Controls)
            Next

            '内訳書に退職者該当者の金額を印刷する場合
            TextBackColorGraySet("fldDecRyoFtnSum_", 6, Detail.Controls)
            TextBackColorGraySet("fldRcpKigKyfSum_", 6, Detail.Controls)
            TextBackColorGraySet("fldJctJosRcpSum_", 6, Detail.Controls)

        End If

    End Sub


    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As EventArgs) Handles PageHeader.Format
        ' PageNo counts pages across the whole run, and the footer prints it, so it is raised here
        ' before the footer of the same page runs.
        PageNo += 1

        ' The header fields are filled only on the first page. Later pages keep the values that
        ' were already set.
        If PageNo = 1 Then
            Call MeisaiPageHeaderFormat(Me)

            fldATypGenJ.Text = IIf(KihonRecord(12) = "2", "有", "無")
            fldATypGenR.Text = IIf(KihonRecord(14) = "2", "有", "無")
        End If
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        ' DetailNo is raised before MeisaiDetailFormat runs, so that routine sees the number of
        ' the current detail.
        DetailNo += 1

        Call MeisaiDetailFormat(Me)

    End Sub

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As EventArgs) Handles PageFooter.Format
        Dim TextBoxEditClass As New ClassAReportProc

        ' The counts passed here (4, 2, 5, 5, 2, 2) match the fields declared above, such as
        ' fldTkfNgk_01 to _04 and fldTkfNis_01 to _02.
        Call TextBoxEditClass.StringCutSetControl("fldTkfNgk_", 4, KihonRecord(33), PageFooter.Controls)
        Call TextBoxEditClass.StringCutSetControl("fldTkfNis_", 2, KihonRecord(34), PageFooter.Controls)

        ' When TeikyoPrint is set, the fldTkfScySky boxes are grayed and KihonRecord(35) is not
        ' written; the other footer groups are filled either way.
        If TeikyoPrint = True Then
            'テキスト項目をグレーに塗る
            Call TextBackColorGraySet("fldTkfScySky_", 5, PageFooter.Controls)
        Else
            Call TextBoxEditClass.StringCutSetControl("fldTkfScySky_", 5, KihonRecord(35), PageFooter.Controls)
        End If

        Call TextBoxEditClass.StringCutSetControl("fldTkfSgk_", 5, KihonRecord(36), PageFooter.Controls)

        ' PageMax and PageNo are turned into text so they fit into the two-box fldPageCnt and
        ' fldPageNo groups.
        Call TextBoxEditClass.StringCutSetControl("fldPageCnt_", 2, CStr(PageMax), PageFooter.Controls)
        Call TextBoxEditClass.StringCutSetControl("fldPageNo_", 2, CStr(PageNo), PageFooter.Controls)

        ' A new ClassAReportProc is made for each footer and the reference is dropped at the end.
        TextBoxEditClass = Nothing

    End Sub


End Class
