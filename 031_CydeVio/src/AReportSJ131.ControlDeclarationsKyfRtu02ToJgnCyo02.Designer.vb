Partial Public Class AReportSJ131
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' WithEvents lets handlers in other parts of this partial class attach with Handles clauses,
    ''' so renaming a field here also means renaming it wherever those clauses or other code refer
    ''' to it. Until a control is assigned to one of these fields, the field holds Nothing.
    ''' </summary>
    Private WithEvents Line12 As DataDynamics.ActiveReports.Line
    Private WithEvents Line13 As DataDynamics.ActiveReports.Line
    Private WithEvents Line14 As DataDynamics.ActiveReports.Line
    Private WithEvents Line15 As DataDynamics.ActiveReports.Line
    Private WithEvents Line16 As DataDynamics.ActiveReports.Line
    Private WithEvents Line17 As DataDynamics.ActiveReports.Line
    Private WithEvents Label150 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKyfRtu02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRtu02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRtu02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label151 As DataDynamics.ActiveReports.Label
    Private WithEvents Label154 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The two numbers in each text field name give its place in the grid: the first is the row (01
    ''' or 02) and the second is the column (01 to 06). Keep this pattern when adding a column so
    ''' that code that builds these names in a loop still finds every field.
    ''' </summary>
    Private WithEvents fldHyoTtl01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl02_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label155 As DataDynamics.ActiveReports.Label
    Private WithEvents Label156 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' This group follows the same two-row, six-column layout as the table title fields above.
    ''' Every one of its twelve fields has to exist for a full row of figures to print.
    ''' </summary>
    Private WithEvents fldKyfSky01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky02_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line18 As DataDynamics.ActiveReports.Line
    Private WithEvents Line19 As DataDynamics.ActiveReports.Line
    Private WithEvents Line20 As DataDynamics.ActiveReports.Line
    Private WithEvents Line21 As DataDynamics.ActiveReports.Line
    Private WithEvents Line22 As DataDynamics.ActiveReports.Line
    Private WithEvents Line23 As DataDynamics.ActiveReports.Line
    Private WithEvents Label163 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' This group also uses the 01 and 02 row prefixes and six columns per row.
    ''' </summary>
    Private WithEvents fldKyfRyoFtn01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn02_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line24 As DataDynamics.ActiveReports.Line
    Private WithEvents Line25 As DataDynamics.ActiveReports.Line
    Private WithEvents Line26 As DataDynamics.ActiveReports.Line
    Private WithEvents Line27 As DataDynamics.ActiveReports.Line
    Private WithEvents Line28 As DataDynamics.ActiveReports.Line
    Private WithEvents Line29 As DataDynamics.ActiveReports.Line
    Private WithEvents Label170 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgnCyo01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo02_03 As DataDynamics.ActiveReports.TextBox

End Class
