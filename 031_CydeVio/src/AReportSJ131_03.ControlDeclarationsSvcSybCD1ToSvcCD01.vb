' Declares the controls of the AReportSJ131_03 ActiveReports report as private WithEvents fields:
' one Detail section, numbered Labels and named TextBoxes. The TextBoxes form two blocks of
' identical shape, suffixed 1 and 2. Each block holds fldSvcSybCD, start and end year, month and
' day, fldNyuin and fldGaihaku, each declared as an _01/_02 pair. These are followed by the single
' fldSvcNxMei01 and five fldSvcCD01 boxes. Because the class is Partial and the fields are
' Private, only the parts of this one class can reach these controls, and they do so through these
' exact names.
Imports System.Drawing
Imports System.Drawing.Printing

Partial Public Class AReportSJ131_03
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' WithEvents lets methods in any part of the class bind to this section's events through
    ''' Handles clauses. Assigning a new object to the field moves those bindings to it, and while
    ''' the field is Nothing no handler runs.
    ''' </summary>
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    ''' <summary>
    ''' Labels are numbered rather than named, so their number is the only link between a field and
    ''' the caption it carries.
    ''' </summary>
    Private WithEvents Label79 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Each block-1 value is declared as two TextBoxes, _01 and _02. Keeping this pairing intact
    ''' matters because block 2 repeats it with the same suffixes.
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
    ''' The end-date fields marked E1 repeat the S1 start-date layout exactly: year, month and day
    ''' pairs with a Label between each pair.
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
    Private WithEvents fldNyuin1_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldNyuin1_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label91 As DataDynamics.ActiveReports.Label
    Private WithEvents fldGaihaku1_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldGaihaku1_02 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Block 2 starts here and mirrors block 1 field for field, in the same order, with 2 in place
    ''' of 1. A change to one block's controls normally needs the matching change in the other.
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
    Private WithEvents fldNyuin2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldNyuin2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label103 As DataDynamics.ActiveReports.Label
    Private WithEvents fldGaihaku2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldGaihaku2_02 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Labels 116 to 122 are declared as one run, with no TextBox between them, unlike the
    ''' interleaved Labels in the two blocks.
    ''' </summary>
    Private WithEvents Label116 As DataDynamics.ActiveReports.Label
    Private WithEvents Label117 As DataDynamics.ActiveReports.Label
    Private WithEvents Label118 As DataDynamics.ActiveReports.Label
    Private WithEvents Label119 As DataDynamics.ActiveReports.Label
    Private WithEvents Label120 As DataDynamics.ActiveReports.Label
    Private WithEvents Label121 As DataDynamics.ActiveReports.Label
    Private WithEvents Label122 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' fldSvcNxMei01 is the only single TextBox here, with no _01/_02 twin, and it shares the 01
    ''' suffix with the boxes that follow.
    ''' </summary>
    Private WithEvents fldSvcNxMei01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' fldSvcCD01 is spread over five TextBoxes, _01 through _05, where every other value above
    ''' uses a pair.
    ''' </summary>
    Private WithEvents fldSvcCD01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD01_05 As DataDynamics.ActiveReports.TextBox

#End Region

End Class
