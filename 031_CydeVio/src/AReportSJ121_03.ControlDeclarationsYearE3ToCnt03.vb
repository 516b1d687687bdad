' Declares the label and text box controls for the AReportSJ121_03 ActiveReports report. They
' cover a date block of paired year, month and day boxes, paired RyoCnt3 and Nyuin3 boxes, and
' service rows numbered 01 to 03. Every field is Private and WithEvents, so only code in this
' partial class can reach them. Any handler bound with a Handles clause follows whatever control
' instance is assigned to the field. Nothing is assigned here, so each field stays Nothing until
' it is set.
Partial Public Class AReportSJ121_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' These labels carry only a running number, so their role on the page must be read from their
    ''' placement and text, not from the name.
    ''' </summary>
    Private WithEvents Label109 As DataDynamics.ActiveReports.Label
    Private WithEvents Label110 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Year, month and day each have exactly two boxes, suffixed _01 and _02. Code that reaches
    ''' them by name must use these suffixes, and a third box for any part would need a new field.
    ''' </summary>
    Private WithEvents fldYearE3_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldYearE3_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label111 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonthE3_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldMonthE3_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label112 As DataDynamics.ActiveReports.Label
    Private WithEvents fldDayE3_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDayE3_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label113 As DataDynamics.ActiveReports.Label
    Private WithEvents Label114 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The RyoCnt3 and Nyuin3 pairs follow the same two-box, _01/_02 pattern as the date fields.
    ''' </summary>
    Private WithEvents fldRyoCnt3_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoCnt3_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label115 As DataDynamics.ActiveReports.Label
    Private WithEvents fldNyuin3_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldNyuin3_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label116 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Label116 to Label122 are seven labels declared together with no text box between them.
    ''' </summary>
    Private WithEvents Label117 As DataDynamics.ActiveReports.Label
    Private WithEvents Label118 As DataDynamics.ActiveReports.Label
    Private WithEvents Label119 As DataDynamics.ActiveReports.Label
    Private WithEvents Label120 As DataDynamics.ActiveReports.Label
    Private WithEvents Label121 As DataDynamics.ActiveReports.Label
    Private WithEvents Label122 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Each service row repeats one layout: a SvcNxMei box, six SvcCD boxes, four Tns boxes, two
    ''' Cnt boxes, five SvcTns boxes and one Tekiyou box. In fldSvcCD01_03, for example, 01 is the
    ''' row and 03 is the position within the group.
    ''' </summary>
    Private WithEvents fldSvcNxMei01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns01_04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The Cnt group has only two boxes per row, against four Tns and five SvcTns, so an index
    ''' valid in one group may have no matching field in another.
    ''' </summary>
    Private WithEvents fldCnt01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns01_05 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Tekiyou has no position suffix because each row has just one of these boxes.
    ''' </summary>
    Private WithEvents fldTekiyou01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Row 02 mirrors row 01 field for field. Code that builds a field name from a row number and a
    ''' position relies on that symmetry.
    ''' </summary>
    Private WithEvents fldSvcNxMei02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD02_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTekiyou02 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Row 03 starts the same layout, beginning with its SvcNxMei box and six SvcCD boxes.
    ''' </summary>
    Private WithEvents fldSvcNxMei03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD03_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns03_04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' As in rows 01 and 02, the Cnt group of row 03 starts at position _01.
    ''' </summary>
    Private WithEvents fldCnt03_01 As DataDynamics.ActiveReports.TextBox
End Class
