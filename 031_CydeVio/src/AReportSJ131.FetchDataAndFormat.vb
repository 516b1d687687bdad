' Drives one page layout of a report built on ActiveReports, with the shared record arrays,
' indices and counters in ModuleSeikyuReport and ModuleCydeVio. ReportStart sizes the bottom
' margin and loads the detail data before any page is laid out. FetchData then keeps returning
' more rows until three module indices reach the ends of their arrays. Each page header bumps the
' shared page counter and fills header fields on the first page only, while each detail pass bumps
' the detail counter and fills detail controls from the shared records.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document


Partial Public Class AReportSJ131
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' Text boxes for detail groups numbered 07 to 10; each group has the same set of name, code,
    ''' Tns, Cnt, SvcTns and Tekiyou boxes, so code that fills controls by name prefix and number
    ''' can reach them.
    ''' </summary>
    Private WithEvents fldTns07_04 As TextBox
    Private WithEvents fldCnt07_01 As TextBox
    Private WithEvents fldCnt07_02 As TextBox
    Private WithEvents fldSvcTns07_01 As TextBox
    Private WithEvents fldSvcTns07_02 As TextBox
    Private WithEvents fldSvcTns07_03 As TextBox
    Private WithEvents fldSvcTns07_04 As TextBox
    Private WithEvents fldSvcTns07_05 As TextBox
    Private WithEvents fldTekiyou07 As TextBox
    Private WithEvents fldSvcNxMei08 As TextBox
    Private WithEvents fldSvcCD08_01 As TextBox
    Private WithEvents fldSvcCD08_02 As TextBox
    Private WithEvents fldSvcCD08_03 As TextBox
    Private WithEvents fldSvcCD08_04 As TextBox
    Private WithEvents fldSvcCD08_05 As TextBox
    Private WithEvents fldSvcCD08_06 As TextBox
    Private WithEvents fldTns08_01 As TextBox
    Private WithEvents fldTns08_02 As TextBox
    Private WithEvents fldTns08_03 As TextBox
    Private WithEvents fldTns08_04 As TextBox
    Private WithEvents fldCnt08_01 As TextBox
    Private WithEvents fldCnt08_02 As TextBox
    Private WithEvents fldSvcTns08_01 As TextBox
    Private WithEvents fldSvcTns08_02 As TextBox
    Private WithEvents fldSvcTns08_03 As TextBox
    Private WithEvents fldSvcTns08_04 As TextBox
    Private WithEvents fldSvcTns08_05 As TextBox
    Private WithEvents fldTekiyou08 As TextBox
    Private WithEvents fldSvcNxMei09 As TextBox
    Private WithEvents fldSvcCD09_01 As TextBox
    Private WithEvents fldSvcCD09_02 As TextBox
    Private WithEvents fldSvcCD09_03 As TextBox
    Private WithEvents fldSvcCD09_04 As TextBox
    Private WithEvents fldSvcCD09_05 As TextBox
    Private WithEvents fldSvcCD09_06 As TextBox
    Private WithEvents fldTns09_01 As TextBox
    Private WithEvents fldTns09_02 As TextBox
    Private WithEvents fldTns09_03 As TextBox
    Private WithEvents fldTns09_04 As TextBox
    Private WithEvents fldCnt09_01 As TextBox
    Private WithEvents fldCnt09_02 As TextBox
    Private WithEvents fldSvcTns09_01 As TextBox
    Private WithEvents fldSvcTns09_02 As TextBox
    Private WithEvents fldSvcTns09_03 As TextBox
    Private WithEvents fldSvcTns09_04 As TextBox
    Private WithEvents fldSvcTns09_05 As TextBox
    Private WithEvents fldTekiyou09 As TextBox
    Private WithEvents fldSvcNxMei10 As TextBox
    Private WithEvents fldSvcCD10_01 As TextBox
    Private WithEvents fldSvcCD10_02 As TextBox
    Private WithEvents fldSvcCD10_03 As TextBox
    Private WithEvents fldSvcCD10_04 As TextBox
    Private WithEvents fldSvcCD10_05 As TextBox
    Private WithEvents fldSvcCD10_06 As TextBox
    Private WithEvents fldTns10_01 As TextBox
    Private WithEvents fldTns10_02 As TextBox
    Private WithEvents fldTns10_03 As TextBox
    Private WithEvents fldTns10_04 As TextBox
    Private WithEvents fldCnt10_01 As TextBox
    Private WithEvents fldCnt10_02 As TextBox
    Private WithEvents fldSvcTns10_01 As TextBox
    Private WithEvents fldSvcTns10_02 As TextBox
    Private WithEvents fldSvcTns10_03 As TextBox
    Private WithEvents fldSvcTns10_04 As TextBox
    Private WithEvents fldSvcTns10_05 As TextBox
    Private WithEvents fldTekiyou10 As TextBox

    Private Sub AReportSJ131_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        ' Uses And rather than AndAlso, so all three comparisons are evaluated; EOF stays False,
        ' and another detail is formatted, while any one index is still short of its array's
        ' Length.
        If ModuleSeikyuReport.NissuIdx = ModuleSeikyuReport.NissuRecord.Length And ModuleSeikyuReport.MeisaiIdx = ModuleSeikyuReport.MeisaiRecord.Length And ModuleSeikyuReport.SyukeiIdx = ModuleSeikyuReport.SyukeiRecord.Length Then
            eArgs.EOF = True
            Exit Sub
        End If
        eArgs.EOF = False
    End Sub

    Private Sub AReportSJ131_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Makes the printable height equal the three section heights, so only one detail fits per
        ' page; e.g. paper 11.69, top 0.5 and sections 10.5 give 0.69, then 0.68 after the 0.01
        ' slack below.
        Dim dblBottom As Double = Document.Printer.PaperHeight - PageSettings.Margins.Top - (PageHeader.Height + Detail.Height + PageFooter.Height)
        PageSettings.Margins.Bottom = CSng(dblBottom - 0.01)
        ' Must run before the first FetchData, because the EOF test reads the record arrays and
        ' indices this call prepares.
        ModuleSeikyuReport.MeisaiDataRead(2, 10, 2, 0)
    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' The shared counter is incremented before the test, so the first header sees 1 and later
        ' headers skip the first-page formatting.
        ModuleSeikyuReport.PageNo += 1
        If ModuleSeikyuReport.PageNo = 1 Then
            ModuleSeikyuReport.MeisaiPageHeaderFormat(Me)
            ' Mid drops the first character and StrConv turns the rest into full-width text, e.g.
            ' "12" shows as a full-width "2".
            If ModuleCydeVio.KihonRecord(15) <> "99" Then
                fldSyougaiKbn.Text = StrConv(Mid(ModuleCydeVio.KihonRecord(15), 2), VbStrConv.Wide, 0)
            End If
        End If
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ModuleSeikyuReport.DetailNo += 1
        Dim clsProc As YJComPreview.ClassAReportProc
        ModuleSeikyuReport.MeisaiDetailFormat(Me)
        clsProc = New YJComPreview.ClassAReportProc()
        ' Splits KihonRecord(19) over ten numbered controls in Detail.Controls, and
        ' KihonRecord(20) over two, by the given name prefixes.
        clsProc.StringCutSetControl("fldNKJgyNo_", 10, ModuleCydeVio.KihonRecord(19), Detail.Controls)
        clsProc.StringCutSetControl("fldNKNissuu_", 2, ModuleCydeVio.KihonRecord(20), Detail.Controls)
        ' Looks up the shown name from the same KihonRecord(19) value that fills the numbered
        ' controls above.
        fldNKJgyMei.Text = ModuleCydeVio.ComReport.OtherJigyoMei(ModuleCydeVio.KihonRecord(19))
        clsProc = Nothing
    End Sub
End Class
