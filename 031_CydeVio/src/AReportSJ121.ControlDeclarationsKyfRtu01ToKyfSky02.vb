' Declares the text boxes, labels and lines of an ActiveReports report as private WithEvents
' fields, so any Handles clause in the class can bind to their events. The text boxes are named by
' block and column: fldKyfRtu01 to 04 have three columns each, while fldHyoTtl01 to 04,
' fldHyoTtlSum and fldKyfSky01 and 02 have six. Each field holds Nothing until a control instance
' is assigned to it, so code that reads these members must run after that assignment.
Partial Public Class AReportSJ121
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' The suffixes _01 to _03 give the column within the block. Because these are WithEvents
    ''' fields, assigning a new control to one moves any Handles-clause handler onto the new
    ''' instance and detaches it from the old one.
    ''' </summary>
    Private WithEvents fldKyfRtu01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRtu01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRtu01_03 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Line12 to Line17 are the only six Line fields here. A new line control should use the same
    ''' WithEvents form so that handlers can bind to it.
    ''' </summary>
    Private WithEvents Line12 As DataDynamics.ActiveReports.Line
    Private WithEvents Line13 As DataDynamics.ActiveReports.Line
    Private WithEvents Line14 As DataDynamics.ActiveReports.Line
    Private WithEvents Line15 As DataDynamics.ActiveReports.Line
    Private WithEvents Line16 As DataDynamics.ActiveReports.Line
    Private WithEvents Line17 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' Label150 to Label153 each follow one fldKyfRtu block, 01 to 04 in order, so each
    ''' three-column block has one label after it.
    ''' </summary>
    Private WithEvents Label150 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKyfRtu02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRtu02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRtu02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label151 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKyfRtu03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRtu03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRtu03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label152 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKyfRtu04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRtu04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRtu04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label153 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Label144 to Label149 and Label154 are declared as one group ahead of the six-column blocks.
    ''' Their numbers do not continue the sequence of the labels above.
    ''' </summary>
    Private WithEvents Label144 As DataDynamics.ActiveReports.Label
    Private WithEvents Label145 As DataDynamics.ActiveReports.Label
    Private WithEvents Label146 As DataDynamics.ActiveReports.Label
    Private WithEvents Label147 As DataDynamics.ActiveReports.Label
    Private WithEvents Label148 As DataDynamics.ActiveReports.Label
    Private WithEvents Label149 As DataDynamics.ActiveReports.Label
    Private WithEvents Label154 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Four blocks with six columns each make 24 text boxes, and fldHyoTtlSum follows with the same
    ''' six columns, so column c lines up by its suffix _0c across every row.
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
    Private WithEvents fldHyoTtl03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl03_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl04_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Sum takes the place of a block number here, so code that builds names from the numbers 01 to
    ''' 04 will not reach this row.
    ''' </summary>
    Private WithEvents fldHyoTtlSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtlSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtlSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtlSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtlSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtlSum_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label155 As DataDynamics.ActiveReports.Label
    Private WithEvents Label156 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Two more six-column blocks, 12 text boxes in all, follow Label155 and Label156. The shared
    ''' _01 to _06 suffix lets a column be matched between fldHyoTtl and fldKyfSky.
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
End Class
