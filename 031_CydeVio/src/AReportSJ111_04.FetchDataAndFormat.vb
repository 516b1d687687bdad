' Lays out a billing summary in ActiveReports so that each fetched record gets a page of its own.
' ReportStart shrinks the bottom margin until the page header, detail and page footer exactly fill
' one page. It then calls SeikyuKagamiDataRead with fixed arguments. Each FetchData keeps the
' report running and bumps PageNo until KaigoIdx and KunrenIdx have both reached the lengths of
' their record arrays. The page header and detail Format events pass the whole report to the
' shared SeikyuPageHeaderFormat and SeikyuDetailFormat routines.
Partial Public Class AReportSJ111_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' Private layout controls. The shared format routines below receive the report only as a base
    ''' ActiveReport, never these typed fields.
    ''' </summary>
    Private WithEvents fldJgyMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label25 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyKanrisyaMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label17 As DataDynamics.ActiveReports.Label
    Private WithEvents fldYear2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldYear2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label18 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonth2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldMonth2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label19 As DataDynamics.ActiveReports.Label
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    Private WithEvents Label58 As DataDynamics.ActiveReports.Label
    Private WithEvents Label59 As DataDynamics.ActiveReports.Label
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    Private WithEvents Label7 As DataDynamics.ActiveReports.Label
    Private WithEvents Label8 As DataDynamics.ActiveReports.Label
    Private WithEvents Label9 As DataDynamics.ActiveReports.Label
    Private WithEvents Label10 As DataDynamics.ActiveReports.Label
    Private WithEvents Label11 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSeikyuSumH1_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSeikyuSumH1_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSeikyuSumH1_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSeikyuSumH1_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSeikyuSumH1_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSeikyuSumH1_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSeikyuSumH1_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSeikyuSumH1_08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSeikyuSumH1_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents Label12 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSvcMeiTs_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcMeiTs_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntTs_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuTs_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouTs_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTskKyfRec_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTskJctJse_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line2 As DataDynamics.ActiveReports.Line
    Private WithEvents fldCntTs_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuTs_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouTs_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTskKyfRec_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTskJctJse_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line5 As DataDynamics.ActiveReports.Line
    Private WithEvents Label135 As DataDynamics.ActiveReports.Label
    Private WithEvents Label13 As DataDynamics.ActiveReports.Label
    Private WithEvents CrossSectionBox1 As DataDynamics.ActiveReports.CrossSectionBox

    Private Sub AReportSJ111_04_FetchData(ByVal sender As System.Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

        '該当データがなくなったら終了
        If KaigoIdx = KaigoRecord.Length And KunrenIdx = KunrenRecord.Length Then
            eArgs.EOF = True
            Exit Sub
        End If

        ' Setting EOF to False asks ActiveReports for one more detail pass.
        eArgs.EOF = False
        ' Counts one per fetched row. ReportStart sizes one header, detail and footer to fill a
        ' page, so this also counts pages.
        PageNo = PageNo + 1

    End Sub

    Private Sub AReportSJ111_04_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' Space left below the sections. For example, paper 11.69, top margin 0.5 and sections 3 +
        ' 7 + 0.5 give 0.69.
        Dim PrnH As Double = Document.Printer.PaperHeight - PageSettings.Margins.Top - (PageHeader.Height + Detail.Height + PageFooter.Height)

        ' Using that leftover as the bottom margin, less 0.01 so the sections fit with a little to
        ' spare, leaves room for just one detail per page. CSng narrows the Double result to the
        ' Single that margins use.
        PageSettings.Margins.Bottom = CSng(PrnH - 0.01)
        ' ReportStart fires before the first FetchData, so this read finishes before any row is
        ' fetched. Its arguments are fixed for this report.
        Call SeikyuKagamiDataRead(7, 4, 0, 0, 2)

    End Sub

    Private Sub PageHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        ' Passes Me widened to the base ActiveReport type, since the shared routine takes that
        ' type rather than this class.
        Call SeikyuPageHeaderFormat(CType(Me, DataDynamics.ActiveReports.ActiveReport))

    End Sub

    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' Runs once per fetched row, after FetchData has returned EOF False.
        Call SeikyuDetailFormat(CType(Me, DataDynamics.ActiveReports.ActiveReport))

    End Sub

End Class
