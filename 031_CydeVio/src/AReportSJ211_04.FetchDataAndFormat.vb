' Builds an ActiveReports report that prints one detail band per page. At report start it sets the
' bottom margin so only one page header, detail and page footer fit, then calls
' SeikyuKagamiDataRead once. Each FetchData call decides end of data from three index/length pairs
' and counts fetched records in PageNo. Formatting of the page header and the detail is handed to
' shared routines that receive this report instance.
Option Strict Off
Option Explicit On

Partial Public Class AReportSJ211_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' Controls placed on the report's sections; the TextBox fields numbered _01 to _04 form four
    ''' repeated sets with the same layout.
    ''' </summary>
    Private WithEvents Line14 As DataDynamics.ActiveReports.Line
    Private WithEvents Line15 As DataDynamics.ActiveReports.Line
    Private WithEvents Line16 As DataDynamics.ActiveReports.Line
    Private WithEvents Line17 As DataDynamics.ActiveReports.Line
    Private WithEvents Line22 As DataDynamics.ActiveReports.Line
    Private WithEvents Line23 As DataDynamics.ActiveReports.Line
    Private WithEvents Line24 As DataDynamics.ActiveReports.Line
    Private WithEvents Line25 As DataDynamics.ActiveReports.Line
    Private WithEvents Line26 As DataDynamics.ActiveReports.Line
    Private WithEvents Line27 As DataDynamics.ActiveReports.Line
    Private WithEvents Line28 As DataDynamics.ActiveReports.Line
    Private WithEvents Line29 As DataDynamics.ActiveReports.Line
    Private WithEvents Label61 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSvcMeiSf_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntSf_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSgfKyfRec_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label73 As DataDynamics.ActiveReports.Label
    Private WithEvents Label77 As DataDynamics.ActiveReports.Label
    Private WithEvents Label85 As DataDynamics.ActiveReports.Label
    Private WithEvents Label89 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSvcMeiSf_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntSf_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSgfKyfRec_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label74 As DataDynamics.ActiveReports.Label
    Private WithEvents Label78 As DataDynamics.ActiveReports.Label
    Private WithEvents Label86 As DataDynamics.ActiveReports.Label
    Private WithEvents Label90 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSvcMeiSf_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntSf_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSgfKyfRec_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label75 As DataDynamics.ActiveReports.Label
    Private WithEvents Label79 As DataDynamics.ActiveReports.Label
    Private WithEvents Label87 As DataDynamics.ActiveReports.Label
    Private WithEvents Label91 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSvcMeiSf_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntSf_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSgfKyfRec_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label76 As DataDynamics.ActiveReports.Label
    Private WithEvents Label80 As DataDynamics.ActiveReports.Label
    Private WithEvents Label88 As DataDynamics.ActiveReports.Label
    Private WithEvents Label92 As DataDynamics.ActiveReports.Label
    Private WithEvents Label63 As DataDynamics.ActiveReports.Label
    Private WithEvents fldCntTkf As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label64 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKyfRecTkf As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label68 As DataDynamics.ActiveReports.Label
    Private WithEvents Label71 As DataDynamics.ActiveReports.Label
    Private WithEvents Label69 As DataDynamics.ActiveReports.Label
    Private WithEvents Label65 As DataDynamics.ActiveReports.Label
    Private WithEvents fldCntSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRecSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJseSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents CrossSectionBox1 As DataDynamics.ActiveReports.CrossSectionBox

    '********************************************************************************
    Private Sub AReportSJ211_04_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

        ' Data ends only when all three indices have reached their array lengths, so while any
        ' index still lags another record is fetched. Plain And evaluates all three comparisons,
        ' which here only read values.
        If KaigoIdx = KaigoRecord.Length And
            KunrenIdx = KunrenRecord.Length And
            KogakuIdx = KogakuRecord.Length Then

            ' EOF True stops fetching, so the report ends after the last formatted page.
            eArgs.EOF = True

        Else

            eArgs.EOF = False

            ' PageNo is increased once per fetched record, and with one detail per page it also
            ' tracks the page being built.
            PageNo += 1

        End If

    End Sub
    '********************************************************************************
    Private Sub AReportSJ211_04_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        '********************************************************************************
        Dim prtWidth As Double
        Dim bmgnBottom As Double

        ' Despite its name, prtWidth is the vertical space left below the three sections on one
        ' page. Example: paper height 11.69, top margin 0.5 and sections totalling 10 give 1.19.
        prtWidth = Document.Printer.PaperHeight - PageSettings.Margins.Top -
            (PageHeader.Height + Detail.Height + PageFooter.Height)

        ' Subtracting 0.01 leaves a printable height equal to the sections plus 0.01, so a second
        ' detail cannot fit on the page. In the example the bottom margin becomes 1.18.
        bmgnBottom = prtWidth - 0.01

        PageSettings.Margins.Bottom = bmgnBottom

        ' Called once per run, after the margin is set and before the first FetchData.
        Call SeikyuKagamiDataRead(6, 3, 4, 0, 0)

    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        ' Passes this report so the shared routine formats its page header controls.
        Call SeikyuPageHeaderFormat(Me)

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' Passes this report so the shared routine formats the detail for the current record.
        Call SeikyuDetailFormat(Me)

    End Sub

End Class
