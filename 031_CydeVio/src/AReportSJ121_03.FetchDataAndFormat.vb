' Lays out one ActiveReports page form: ReportStart sizes the bottom margin to fit the header,
' detail and footer bands, loads record data and, for the TeikyoPrint layout, greys chosen fields.
' FetchData keeps requesting rows until three index counters all match their record array lengths.
' The band Format handlers advance the shared PageNo and DetailNo counters and pass formatting to
' shared helpers. The footer spreads totals and page numbers across numbered text boxes.
Option Strict Off
Option Explicit On

Partial Public Class AReportSJ121_03
    Inherits DataDynamics.ActiveReports.ActiveReport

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

    Private Sub AReportSJ121_03_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

        ' EOF is set only when all three indices equal their lengths; if any one is short, another
        ' detail row is fetched. Nothing here advances them, so if they never reach the lengths
        ' the report keeps fetching.
        If NissuIdx = NissuRecord.Length And _
                MeisaiIdx = MeisaiRecord.Length And _
                SyukeiIdx = SyukeiRecord.Length Then
            eArgs.EOF = True
        Else
            eArgs.EOF() = False
        End If

    End Sub

    Private Sub AReportSJ121_03_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        '1ページの印字行数と印刷行数から用紙マージンを計算する
        Dim bmgn As Double

        ' Worked example: paper 11.69, top 0.5 and bands 1.0 + 9.0 + 1.0 give bmgn 0.19, so the
        ' bottom margin becomes 0.18.
        bmgn = Me.Document.Printer.PaperHeight - PageSettings.Margins.Top - _
               (PageHeader.Height + Detail.Height + PageFooter.Height)

        ' Taking off 0.01 leaves the printable height slightly larger than the three bands
        ' together, so one header, one detail and one footer fit on each sheet.
        PageSettings.Margins.Bottom = bmgn - 0.01

        MeisaiDataRead(3, 13, 4, 0)

        'レイアウト帳票Ｐ２使用時
        If TeikyoPrint = True Then

            '（様式第八）項目名を設定します。
            LabelYoshiki.Text = "(様式第八)"

            'Detail：背景色を掛け合わせる項目
            Dim i As Integer
            ' Format(i, "00") pads the number, giving names such as "fldDecRyoFtn01_" through
            ' "fldDecRyoFtn04_".
            For i = 1 To 4
                Dim cono As String
                cono = Format(i, "00")
                ' The 6 is passed through unchanged to TextBackColorGraySet along with the name
                ' prefix.
                TextBackColorGraySet("fldDecRyoFtn" & cono & "_", 6, Detail.Controls)
                TextBackColorGraySet("fldRcpKigKyf" & cono & "_", 6, Detail.Controls)
                TextBackColorGraySet("fldRcpTkbTsh" & cono & "_", 6, Detail.Controls)
                TextBackColorGraySet("fldJctJosRcp" & cono & "_", 6, Detail.Controls)
            Next

            '小計レコード
            TextBackColorGraySet("fldDecRyoFtnSum_", 6, Detail.Controls)
            TextBackColorGraySet("fldRcpKigKyfSum_", 6, Detail.Controls)
            TextBackColorGraySet("fldRcpTkbTshSum_", 6, Detail.Controls)
            TextBackColorGraySet("fldJctJosRcpSum_", 6, Detail.Controls)

        End If

    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        'ヘッダーの出力が２回以上の場合は表示しない
        PageNo = PageNo + 1

        '１ページのみ印刷する情報を設定
        If PageNo = 1 Then

            ' This runs only when the count is 1, so these header fields are filled once.
            MeisaiPageHeaderFormat(Me)
            ' Only the value "2" shows 有; any other value shows 無.
            fldATypGenJ.Text = IIf(KihonRecord(12) = "2", "有", "無")
            fldATypGenR.Text = IIf(KihonRecord(14) = "2", "有", "無")

        End If

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        '１ページの行数を設定
        DetailNo = DetailNo + 1

        MeisaiDetailFormat(Me)

    End Sub

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format

        '項目Classの設定
        Dim cls As YJComPreview.ClassAReportProc
        ' A new helper instance is created for each footer and released at the end of the handler.
        cls = New YJComPreview.ClassAReportProc

        '合計金額、合計点数、資格者証の文字数にあわせて表示する
        cls.StringCutSetControl("fldTkfNgk_", 4, KihonRecord(33), PageFooter.Controls)
        cls.StringCutSetControl("fldTkfNis_", 2, KihonRecord(34), PageFooter.Controls)
        ' On the TeikyoPrint layout, the fldTkfScySky_ boxes are greyed rather than filled from
        ' KihonRecord(35).
        If TeikyoPrint = True Then
            TextBackColorGraySet("fldTkfScySky_", 5, PageFooter.Controls)
        Else
            cls.StringCutSetControl("fldTkfScySky_", 5, KihonRecord(35), PageFooter.Controls)
        End If
        cls.StringCutSetControl("fldTkfSgk_", 5, KihonRecord(36), PageFooter.Controls)

        ' PageMax and PageNo go into two-box fields, the same way as the amounts above.
        cls.StringCutSetControl("fldPageCnt_", 2, PageMax, PageFooter.Controls)
        cls.StringCutSetControl("fldPageNo_", 2, PageNo, PageFooter.Controls)

        cls = Nothing

    End Sub

End Class
