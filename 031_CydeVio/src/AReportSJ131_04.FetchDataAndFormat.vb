' Lays out and fills a fixed-layout ActiveReports form whose sizing, record loading and field
' filling are driven by report events. ReportStart runs first: it sets the bottom margin so that
' one page holds exactly the page header, one detail section and the page footer, and then loads
' records. FetchData keeps the report running until the Nissu, Meisai and Syukei indices each
' reach the length of their own array. The format handlers share the PageNo and DetailNo counters
' and the KihonRecord array. They fill header fields on the first page only and fill detail fields
' on every detail pass.
Option Strict Off
Option Explicit On

Partial Public Class AReportSJ131_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents fldRyoFtnJgn_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnJgn_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnJgn_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label73 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSyougaiKbn As DataDynamics.ActiveReports.TextBox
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
    Private WithEvents Label192 As DataDynamics.ActiveReports.Label
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTkfScySky_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfScySky_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfScySky_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfScySky_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfScySky_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTkfSgk_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfSgk_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfSgk_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfSgk_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfSgk_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    Private WithEvents CrossSectionBox1 As DataDynamics.ActiveReports.CrossSectionBox

    ''' <summary>
    ''' All three conditions are always evaluated, because And does not short-circuit. EOF is set
    ''' only when every index has reached its array's length, so one array that still has rows keeps
    ''' the report fetching.
    ''' </summary>
    Private Sub AReportSJ131_04_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

        If NissuIdx = NissuRecord.Length And MeisaiIdx = MeisaiRecord.Length And _
           SyukeiIdx = SyukeiRecord.Length Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If

    End Sub

    Private Sub AReportSJ131_04_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim KizaiHeight As Double '保険証枠

        ' This is the paper height left below the top margin and the three stacked sections. For
        ' example, 11.69 - 0.5 - (1.5 + 6 + 1) = 2.69.
        KizaiHeight = Document.Printer.PaperHeight - PageSettings.Margins.Top - _
            (PageHeader.Height + Detail.Height + PageFooter.Height)

        ' Subtracting 0.01 makes the printable height 0.01 larger than the sum of the sections. In
        ' the example, the bottom margin is 2.68, which leaves 8.51 against 8.5 needed, so the
        ' sections fit on one page.
        PageSettings.Margins.Bottom = KizaiHeight - 0.01

        'レコードを取得
        MeisaiDataRead(2, 10, 2, 0)

    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        ' PageNo is shared with the rest of the class. Only the pass where it becomes 1 fills the
        ' header fields.
        PageNo += 1
        If PageNo = 1 Then

            'ヘッダー部
            MeisaiPageHeaderFormat(Me)

            ' "99" leaves the field as it is. For any other code, the first character is dropped
            ' and the rest is shown in full-width form; for example, "03" becomes "３".
            If KihonRecord(15) <> "99" Then fldSyougaiKbn.Text = StrConv(Mid$(KihonRecord(15), 2), VbStrConv.Wide, 0)

        End If

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim ReportProc As YJComPreview.ClassAReportProc

        DetailNo += 1
        ' DetailNo is incremented before MeisaiDetailFormat runs, so the shared formatter sees the
        ' current pass's number.
        MeisaiDetailFormat(Me)

        ReportProc = New YJComPreview.ClassAReportProc
        ' KihonRecord(19) feeds both the ten fldNKJgyNo_ controls and the name lookup below.
        ReportProc.StringCutSetControl("fldNKJgyNo_", 10, KihonRecord(19), Detail.Controls)
        ReportProc.StringCutSetControl("fldNKNissuu_", 2, KihonRecord(20), Detail.Controls)
        fldNKJgyMei.Text = ComReport.OtherJigyoMei(KihonRecord(19))
        ' When TeikyoPrint is True, the five fldTkfScySky_ boxes are only greyed and
        ' KihonRecord(35) is not written to them. When it is False, they are filled from that
        ' value.
        If TeikyoPrint = True Then
            '提供してない場合は、背景：グレー,文字色　White
            TextBackColorGraySet("fldTkfScySky_", 5, Detail.Controls)
        Else
            ReportProc.StringCutSetControl("fldTkfScySky_", 5, KihonRecord(35), Detail.Controls)
        End If
        ' Unlike fldTkfScySky_, these five controls are filled from KihonRecord(36) whatever
        ' TeikyoPrint is.
        ReportProc.StringCutSetControl("fldTkfSgk_", 5, KihonRecord(36), Detail.Controls)

        ' A new ClassAReportProc is created on every detail pass and dropped at the end of the
        ' same pass.
        ReportProc = Nothing

    End Sub

End Class
