' Fills a paged report from the KaigoRecord and KunrenRecord arrays using the ActiveReports event
' cycle. ReportStart runs once before any fetch: it sizes the bottom margin and calls
' SeikyuKagamiDataRead. FetchData is then raised repeatedly, and each call that sets EOF to False
' is followed by a Detail format. The header and detail formatting go to shared routines that
' receive this report instance. KaigoIdx, KunrenIdx and PageNo are state shared with those
' routines; this class only reads the two indexes and increments PageNo.
Partial Public Class AReportSJ111_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' Layout controls for the report. The fld-prefixed text boxes sit beside the fixed Label and
    ''' Line controls.
    ''' </summary>
    Private WithEvents fldJgyPostCD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label27 As DataDynamics.ActiveReports.Label
    Private WithEvents Label28 As DataDynamics.ActiveReports.Label
    Private WithEvents fldYear1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label29 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonth1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label30 As DataDynamics.ActiveReports.Label
    Private WithEvents fldDay1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label31 As DataDynamics.ActiveReports.Label
    Private WithEvents Label32 As DataDynamics.ActiveReports.Label
    Private WithEvents Label33 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSyucyouMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label50 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyAddress As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyTelephone As DataDynamics.ActiveReports.TextBox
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
    Private WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line1 As DataDynamics.ActiveReports.Line
    Private WithEvents Line2 As DataDynamics.ActiveReports.Line
    Private WithEvents fldCntTs_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuTs_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouTs_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTskKyfRec_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTskJctJse_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line3 As DataDynamics.ActiveReports.Line
    Private WithEvents Line5 As DataDynamics.ActiveReports.Line
    Private WithEvents Label135 As DataDynamics.ActiveReports.Label
    Private WithEvents Label13 As DataDynamics.ActiveReports.Label
    Private WithEvents CrossSectionBox1 As DataDynamics.ActiveReports.CrossSectionBox

    ''' <summary>
    ''' Ends the report only when both indexes have reached the lengths of their arrays. If either
    ''' source still has records, EOF stays False and one more detail is formatted. For example,
    ''' KaigoIdx 3 of KaigoRecord.Length 3 with KunrenIdx 1 of KunrenRecord.Length 2 gives EOF
    ''' False. Both arrays must be assigned before the first fetch, because reading Length on
    ''' Nothing throws.
    ''' </summary>
    Private Sub AReportSJ111_03_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

        ' And rather than AndAlso evaluates both comparisons, so both arrays are touched on every
        ' call.
        If KaigoIdx = KaigoRecord.Length And _
           KunrenIdx = KunrenRecord.Length Then
            eArgs.EOF = True
            Exit Sub
        Else
            eArgs.EOF = False
        End If

        ' This point is reached only when EOF is False, so PageNo rises once for each record that
        ' will be formatted.
        PageNo += 1

    End Sub

    ''' <summary>
    ''' Sets the bottom margin so the printable height equals the three section heights plus 0.01.
    ''' With a paper height of 11.69, a top margin of 0.5 and sections totalling 10.5, the result is
    ''' 0.69 - 0.01 = 0.68. It then loads the data that the header and detail routines use.
    ''' </summary>
    Private Sub AReportSJ111_03_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ''マージンの設定
        Dim bottomMargin As Double = Document.Printer.PaperHeight - PageSettings.Margins.Top - (PageHeader.Height + Detail.Height + PageFooter.Height)

        ' Subtracting 0.01 leaves a little slack so the sections are not pushed past the printable
        ' area by rounding. CSng narrows the value to the margin's Single type.
        Me.PageSettings.Margins.Bottom = CSng(bottomMargin - 0.01)

        '印刷年月日・公費負担者数の出力有・無の判定と受給者数の取得
        '帳票タイトル・振替・種別・取扱い年月
        Call SeikyuKagamiDataRead(7, 4, 0, 0, 2)

    End Sub

    ''' <summary>
    ''' Runs on each page header format. SeikyuPageHeaderFormat receives Me so it can work on this
    ''' report's controls.
    ''' </summary>
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        Call SeikyuPageHeaderFormat(Me)

    End Sub

    ''' <summary>
    ''' Runs after each FetchData that left EOF False. SeikyuDetailFormat receives Me and, with it,
    ''' the current KaigoIdx and KunrenIdx state.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        Call SeikyuDetailFormat(Me)

    End Sub

End Class
