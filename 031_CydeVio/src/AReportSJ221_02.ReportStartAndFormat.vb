' Lays out an ActiveReports form with one page header, one detail band and one page footer. At
' report start it sets the bottom margin from those band heights, loads data through
' MeisaiDataRead and, when TeikyoPrint is true, hides LabelYoshiki and grays fixed sets of detail
' fields. The Format events share the PageNo and DetailNo counters, and the footer prints PageMax
' and PageNo.
Partial Public Class AReportSJ221_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private Sub AReportSJ221_02_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim PageBottom As Double

        ' With paper height 11.69, top margin 0.5 and bands totalling 10, PageBottom is 1.19 and
        ' the margin becomes 1.18. That leaves just 0.01 more than the three bands stacked once.
        PageBottom = Document.Printer.PaperHeight - PageSettings.Margins.Top _
                    - (PageHeader.Height + Detail.Height + PageFooter.Height)
        PageSettings.Margins.Bottom = PageBottom - 0.01

        '送付書と介護給付費請求明細書を読込
        Call MeisaiDataRead(2, 13, 4, 4)

        If TeikyoPrint = True Then      '提供＆公表が「有り」の時
            LabelYoshiki.Visible = False    '要式　非表示

            Dim i As Integer
            Dim VarI As String

            ' Format(i, "00") builds two-digit suffixes, giving names such as fldDecRyoFtn01_
            ' through fldDecRyoFtn04_.
            For i = 1 To 4
                VarI = Format(i, "00")
                Call TextBackColorGraySet("fldDecRyoFtn" & VarI & "_", 6, Detail.Controls)
                Call TextBackColorGraySet("fldRcpKigKyf" & VarI & "_", 6, Detail.Controls) 'ADD 2014/03/14
                Call TextBackColorGraySet("fldRcpKsfSvc" & VarI & "_", 6, Detail.Controls) 'ADD 2014/03/14
                Call TextBackColorGraySet("fldRcpTkbTsh" & VarI & "_", 6, Detail.Controls) 'ADD 2010/02/23
                Call TextBackColorGraySet("fldJctJosRcp" & VarI & "_", 6, Detail.Controls) 'ADD 2010/02/23
            Next

            Call TextBackColorGraySet("fldDecRyoFtnSum_", 6, Detail.Controls)
            Call TextBackColorGraySet("fldRcpKigKyfSum_", 6, Detail.Controls) 'ADD 2014/03/14
            Call TextBackColorGraySet("fldRcpKsfSvcSum_", 6, Detail.Controls) 'ADD 2014/03/14
            Call TextBackColorGraySet("fldRcpTkbTshSum_", 6, Detail.Controls) 'ADD 2010/02/23
            Call TextBackColorGraySet("fldJctJosRcpSum_", 6, Detail.Controls) 'ADD 2010/02/23
            Call TextBackColorGraySet("fldSKKenCD_", 6, Detail.Controls)
            For i = 1 To 4
                VarI = Format(i, "00")
                ' Service fields take 2 where the amount fields take 6, the same value as the
                ' other calls.
                Call TextBackColorGraySet("fldSKSvc" & VarI & "_", 2, Detail.Controls)
                Call TextBackColorGraySet("fldSKGaku" & VarI & "_", 6, Detail.Controls)
            Next
        End If
    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        ' PageNo grows on every header format, so only the header that brings it to 1 gets the
        ' title printing.
        PageNo = PageNo + 1
        If PageNo <> 1 Then Exit Sub

        '　様式名、番号、タイトル等印字
        Call MeisaiPageHeaderFormat(Me)

    End Sub

    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format

        DetailNo = DetailNo + 1

        '　明細行印字
        Call MeisaiDetailFormat(Me)

    End Sub

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
        ' A fresh ClassAReportProc is made for each footer and dropped afterwards.
        Dim cls As New YJComPreview.ClassAReportProc
        '総ページ数
        cls.StringCutSetControl("fldPageCnt_", 2, PageMax, PageFooter.Controls)
        'ページ番号(追加)
        cls.StringCutSetControl("fldPageNo_", 2, PageNo, PageFooter.Controls)
        cls = Nothing


    End Sub

End Class
