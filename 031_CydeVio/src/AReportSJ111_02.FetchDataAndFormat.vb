' Runs a report through ActiveReports events. ReportStart sets the page layout and reads the data,
' and FetchData then keeps supplying records until all three record sets are used up. Each page
' header and detail Format event passes the report instance to a shared formatting routine. The
' shared state is the indexes KaigoIdx, KunrenIdx and SyoguIdx, their record arrays, and the page
' counter PageNo.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ111_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' These are the layout's controls, declared WithEvents so that handlers can attach to them;
    ''' this class never sets them directly but passes Me to the formatting routines.
    ''' </summary>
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
    Private WithEvents CrossSectionBox1 As DataDynamics.ActiveReports.CrossSectionBox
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

    Private Sub AReportSJ111_02_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData

        ' The report ends only when every index has reached its array's length. VB's And evaluates
        ' all three comparisons, so no array may be Nothing here.
        If KaigoIdx = KaigoRecord.Length And _
           KunrenIdx = KunrenRecord.Length And _
           SyoguIdx = SyoguRecord.Length Then

            eArgs.EOF = True
            Return
        Else
            ' Each fetched record makes one page, so PageNo rises by one per fetch from whatever
            ' value it held before the first call.
            eArgs.EOF = False
            '頁加算
            PageNo = PageNo + 1
        End If

    End Sub

    Private Sub AReportSJ111_02_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' The bottom margin takes the leftover paper height, leaving room for only one header,
        ' detail and footer per page, and the 0.01 keeps the total just under the paper. Example:
        ' a paper height of 11.69, a top margin of 0.5 and sections totalling 10.5 give 0.68.
        Me.PageSettings.Margins.Bottom = _
            Me.Document.Printer.PaperHeight - Me.PageSettings.Margins.Top - (Me.PageHeader.Height + Me.Detail.Height + Me.PageFooter.Height) - 0.01
        '差込項目ﾃﾞｰﾀ読込
        SeikyuKagamiDataRead(9, 4, 0, 4, 0)

    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' Me lets the shared routine reach this report's own controls.
        SeikyuPageHeaderFormat(Me)
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        SeikyuDetailFormat(Me)
    End Sub

End Class
