' Declares the ActiveReports controls for the AReportSJ221 report: text boxes, labels and one
' cross-section box. Each is a Private WithEvents field, so only code inside AReportSJ221 can
' reach it, and other parts of the partial class can attach handlers with Handles clauses. None of
' the fields has an initializer, so each holds Nothing until it is assigned, and any code that
' reads a control must run after that assignment. Most text boxes share a stem and end in _01 or
' _02, and two blocks, suffixed 1 and 2, repeat the same sequence of stems.
Partial Public Class AReportSJ221
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' These five text boxes share one stem and differ only by a numeric suffix from _01 to _05,
    ''' unlike the two-part pairs used elsewhere in this class.
    ''' </summary>
    Private WithEvents fldKekkaGaku_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKekkaGaku_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKekkaGaku_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKekkaGaku_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKekkaGaku_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label78 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyMeiK As DataDynamics.ActiveReports.TextBox
    Private WithEvents LabelYoshiki As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' An ActiveReports CrossSectionBox draws a box that starts in one section and ends in another,
    ''' so its placement depends on the sections it spans as well as on its own coordinates.
    ''' </summary>
    Private WithEvents CrossSectionBox1 As DataDynamics.ActiveReports.CrossSectionBox
    Private WithEvents Label79 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The first block starts here. Each value in it is held by a pair of text boxes ending in _01
    ''' and _02, with labels placed between the pairs.
    ''' </summary>
    Private WithEvents fldSvcSybCD1_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcSybCD1_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label80 As DataDynamics.ActiveReports.Label
    Private WithEvents Label81 As DataDynamics.ActiveReports.Label
    Private WithEvents fldYearS1_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldYearS1_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label82 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonthS1_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldMonthS1_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label83 As DataDynamics.ActiveReports.Label
    Private WithEvents fldDayS1_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDayS1_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label84 As DataDynamics.ActiveReports.Label
    Private WithEvents Label85 As DataDynamics.ActiveReports.Label
    Private WithEvents Label86 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The E1 stems (year, month, day) follow the same two-box pattern as the S1 stems above them,
    ''' so the two groups have matching shapes.
    ''' </summary>
    Private WithEvents fldYearE1_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldYearE1_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label87 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonthE1_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldMonthE1_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label88 As DataDynamics.ActiveReports.Label
    Private WithEvents fldDayE1_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDayE1_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label89 As DataDynamics.ActiveReports.Label
    Private WithEvents Label90 As DataDynamics.ActiveReports.Label
    Private WithEvents fldRyoCnt1_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoCnt1_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label91 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The second block starts here. It repeats the stems of the first block with 2 in place of 1:
    ''' SvcSybCD, YearS, MonthS, DayS, YearE, MonthE, DayE and RyoCnt, each split into _01 and _02.
    ''' </summary>
    Private WithEvents fldSvcSybCD2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcSybCD2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label92 As DataDynamics.ActiveReports.Label
    Private WithEvents Label93 As DataDynamics.ActiveReports.Label
    Private WithEvents fldYearS2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldYearS2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label94 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonthS2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldMonthS2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label95 As DataDynamics.ActiveReports.Label
    Private WithEvents fldDayS2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDayS2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label96 As DataDynamics.ActiveReports.Label
    Private WithEvents Label97 As DataDynamics.ActiveReports.Label
    Private WithEvents Label98 As DataDynamics.ActiveReports.Label
    Private WithEvents fldYearE2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldYearE2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label99 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonthE2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldMonthE2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label100 As DataDynamics.ActiveReports.Label
    Private WithEvents fldDayE2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDayE2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label101 As DataDynamics.ActiveReports.Label
    Private WithEvents Label102 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' RyoCnt2 closes the second block, just as RyoCnt1 closes the first.
    ''' </summary>
    Private WithEvents fldRyoCnt2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoCnt2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label103 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Labels 116 to 122 are declared in a row, with no text boxes between them.
    ''' </summary>
    Private WithEvents Label116 As DataDynamics.ActiveReports.Label
    Private WithEvents Label117 As DataDynamics.ActiveReports.Label
    Private WithEvents Label118 As DataDynamics.ActiveReports.Label
    Private WithEvents Label119 As DataDynamics.ActiveReports.Label
    Private WithEvents Label120 As DataDynamics.ActiveReports.Label
    Private WithEvents Label121 As DataDynamics.ActiveReports.Label
    Private WithEvents Label122 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' fldSvcNxMei01 is a single text box with no _01/_02 partner, unlike the paired fields.
    ''' </summary>
    Private WithEvents fldSvcNxMei01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' fldSvcCD01_01 and fldSvcCD01_02 follow the pair pattern, and their stem itself also ends in
    ''' 01.
    ''' </summary>
    Private WithEvents fldSvcCD01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD01_02 As DataDynamics.ActiveReports.TextBox
End Class
