Partial Public Class AReportSJ221_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' WithEvents lets handlers bind to these controls with Handles clauses; assigning a different
    ''' control to a field moves those handlers to the new instance.
    ''' </summary>
    Private WithEvents fldKyfRyoFtn02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn02_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Row 03 runs from column 01 to 06, so a loop or lookup that builds these names from row and
    ''' column numbers can cover the whole row.
    ''' </summary>
    Private WithEvents fldKyfRyoFtn03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn03_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Row 04 mirrors row 03 column for column; adding a column means declaring a new field in
    ''' every row that should have it.
    ''' </summary>
    Private WithEvents fldKyfRyoFtn04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn04_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The Line and Label fields have no row or column suffix in their names, so nothing in a name
    ''' ties one of them to a particular cell of a grid.
    ''' </summary>
    Private WithEvents Line24 As DataDynamics.ActiveReports.Line
    Private WithEvents Line25 As DataDynamics.ActiveReports.Line
    Private WithEvents Line26 As DataDynamics.ActiveReports.Line
    Private WithEvents Line27 As DataDynamics.ActiveReports.Line
    Private WithEvents Line28 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' An ActiveReports Label holds its own text and has no DataField, unlike the TextBox fields
    ''' here, so any text it shows must be set on the control itself.
    ''' </summary>
    Private WithEvents Label164 As DataDynamics.ActiveReports.Label
    Private WithEvents Label165 As DataDynamics.ActiveReports.Label
    Private WithEvents Label166 As DataDynamics.ActiveReports.Label
    Private WithEvents Label167 As DataDynamics.ActiveReports.Label
    Private WithEvents Label168 As DataDynamics.ActiveReports.Label
    Private WithEvents Label169 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The order of declarations has no effect on drawing; a field only holds a reference, which
    ''' stays Nothing until it is assigned, and using it before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Private WithEvents Line29 As DataDynamics.ActiveReports.Line
    Private WithEvents Label170 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The fldJgnCyo fields form a grid of rows 01 to 04, each with columns 01 to 06.
    ''' </summary>
    Private WithEvents fldJgnCyo01_01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Row 01 of the grid; the first number is the row and the second the column, so fldJgnCyo01_04
    ''' is row 01, column 04.
    ''' </summary>
    Private WithEvents fldJgnCyo01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo02_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Rows 02, 03 and 04 repeat this six-column pattern, giving 24 grid fields in all.
    ''' </summary>
    Private WithEvents fldJgnCyo03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo03_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo04_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The Sum fields reuse column suffixes 01 to 06, one per column of the fldJgnCyo rows above,
    ''' so a column added there needs a matching Sum field.
    ''' </summary>
    Private WithEvents fldJgnCyoSum_01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Each Sum field pairs with the column of the same suffix: fldJgnCyoSum_02 pairs with
    ''' fldJgnCyo01_02 through fldJgnCyo04_02.
    ''' </summary>
    Private WithEvents fldJgnCyoSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyoSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyoSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyoSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyoSum_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The Label numbers in these names are not in order and do not form a sequence that code can
    ''' rely on.
    ''' </summary>
    Private WithEvents Label173 As DataDynamics.ActiveReports.Label
    Private WithEvents Label174 As DataDynamics.ActiveReports.Label
    Private WithEvents Label186 As DataDynamics.ActiveReports.Label
    Private WithEvents Label189 As DataDynamics.ActiveReports.Label
    Private WithEvents Label175 As DataDynamics.ActiveReports.Label
    Private WithEvents Label176 As DataDynamics.ActiveReports.Label
    Private WithEvents Label177 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' fldCyoRyoFtn01 follows the row_column naming, here row 01 with columns 01 to 05.
    ''' </summary>
    Private WithEvents fldCyoRyoFtn01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn01_04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' These fields are Private, but every Partial part of AReportSJ221_02 compiles into one class,
    ''' so renaming a field means updating every Handles clause and every reference to it in all
    ''' parts of the class.
    ''' </summary>
    Private WithEvents fldCyoRyoFtn01_05 As DataDynamics.ActiveReports.TextBox
End Class
