Option Strict Off
Option Explicit On

Partial Public Class AReportSJ131
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "コントロール定義 "

    ''' <summary>
    ''' Every control is declared WithEvents, so methods in this class can attach to its events
    ''' with a Handles clause. Renaming a field breaks any Handles clause that still uses the
    ''' old name.
    ''' </summary>
    Private WithEvents Label76 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Fields in a partial class are shared by every part of AReportSJ131, so these Private
    ''' controls can be reached from any other file of the class. Each one stays Nothing until a
    ''' control is assigned to it, and any read before that assignment throws a
    ''' NullReferenceException.
    ''' </summary>
    Private WithEvents fldKekka As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label77 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The suffixes _01 to _05 give this numbered set five TextBox fields, one fewer than each
    ''' fldKyfTns row further down. Code that builds these names from a running index has to stop at
    ''' _05.
    ''' </summary>
    Private WithEvents fldKekkaGaku_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKekkaGaku_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKekkaGaku_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKekkaGaku_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKekkaGaku_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label78 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The order in which fields are declared has no effect on the printed layout, and no field
    ''' here has an initializer. Moving a declaration inside this region changes nothing at run
    ''' time.
    ''' </summary>
    Private WithEvents fldJgyMeiK As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label192 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' In ActiveReports a CrossSectionBox starts in a header section and ends in the matching
    ''' footer. Its frame therefore stretches over however many detail rows print between the
    ''' two.
    ''' </summary>
    Private WithEvents CrossSectionBox1 As DataDynamics.ActiveReports.CrossSectionBox
    ''' <summary>
    ''' Assigning a new control to any WithEvents field makes Visual Basic detach the Handles
    ''' methods from the old instance and attach them to the new one. Replacing a control therefore
    ''' keeps its event handlers working.
    ''' </summary>
    Private WithEvents Label123 As DataDynamics.ActiveReports.Label
    Private WithEvents Label124 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Each fldSvcSyr row pairs two code TextBoxes, _01 and _02, with a single Mei TextBox. Row 01
    ''' and row 02 repeat this same three-field shape.
    ''' </summary>
    Private WithEvents fldSvcSyrCD01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcSyrCD01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcSyrMei01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcSyrCD02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcSyrCD02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcSyrMei02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label126 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Each fldSvcNis row holds exactly two TextBoxes, _01 and _02, and uses the same 01 and 02 row
    ''' numbering as the fldSvcSyr fields above.
    ''' </summary>
    Private WithEvents fldSvcNis01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcNis01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label127 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSvcNis02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcNis02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label128 As DataDynamics.ActiveReports.Label
    Private WithEvents Label125 As DataDynamics.ActiveReports.Label
    Private WithEvents Label131 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Rows 01 and 02 and the sum row below each declare the suffixes _01 to _06. Keep the
    ''' three sets the same size when a column is added or removed.
    ''' </summary>
    Private WithEvents fldKyfTns01_01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Each field name follows the pattern fldKyfTns, then the row, then the column. Row 01, column
    ''' 03, for example, is fldKyfTns01_03.
    ''' </summary>
    Private WithEvents fldKyfTns01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns02_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The Sum set repeats the column suffixes of rows 01 and 02. The three boxes of any one column
    ''' differ only in the row part of their names, as in fldKyfTns01_04, fldKyfTns02_04 and
    ''' fldKyfTnsSum_04.
    ''' </summary>
    Private WithEvents fldKyfTnsSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTnsSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTnsSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTnsSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTnsSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTnsSum_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label132 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Unit price fields run only from _01 to _04 per row, fewer than the six unit count
    ''' columns.
    ''' </summary>
    Private WithEvents fldTanTnk01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label133 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The second unit price row also stops at _04. Only Label133 is declared between it and row
    ''' 01.
    ''' </summary>
    Private WithEvents fldTanTnk02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label134 As DataDynamics.ActiveReports.Label
    Private WithEvents Label137 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Line6 to Line11 alternate with Label137 to Label142, giving six Line controls. Label143
    ''' closes the run with no Line after it.
    ''' </summary>
    Private WithEvents Line6 As DataDynamics.ActiveReports.Line
    Private WithEvents Label138 As DataDynamics.ActiveReports.Label
    Private WithEvents Line7 As DataDynamics.ActiveReports.Line
    Private WithEvents Label139 As DataDynamics.ActiveReports.Label
    Private WithEvents Line8 As DataDynamics.ActiveReports.Line
    Private WithEvents Label140 As DataDynamics.ActiveReports.Label
    Private WithEvents Line9 As DataDynamics.ActiveReports.Line
    Private WithEvents Label141 As DataDynamics.ActiveReports.Label
    Private WithEvents Line10 As DataDynamics.ActiveReports.Line
    Private WithEvents Label142 As DataDynamics.ActiveReports.Label
    Private WithEvents Line11 As DataDynamics.ActiveReports.Line
    Private WithEvents Label143 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Only _01 to _03 of fldKyfRtu01 are declared here, fewer columns than either the fldKyfTns
    ''' rows or the fldTanTnk rows above.
    ''' </summary>
    Private WithEvents fldKyfRtu01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRtu01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRtu01_03 As DataDynamics.ActiveReports.TextBox

#End Region

End Class
