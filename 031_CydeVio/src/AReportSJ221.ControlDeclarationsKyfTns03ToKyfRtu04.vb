' Declares, for a report class built on the ActiveReports ActiveReport base, the text boxes,
' labels and lines that form a grid of report fields. Each control is held in a Private WithEvents
' field. Such a field stays Nothing until a control is assigned to it. Once assigned, any handler
' in this class that names the field in a Handles clause is wired to that control, and assigning a
' new control moves those handlers to it. Field names combine a prefix, a two-digit row number and
' an underscore column suffix.
Partial Public Class AReportSJ221
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' The KyfTns03 row declared here runs from _02 to _06, one column short of the KyfTns04 and
    ''' KyfTnsSum rows below, which each run from _01 to _06.
    ''' </summary>
    Private WithEvents fldKyfTns03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns03_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns04_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The six KyfTnsSum boxes reuse the column suffixes of the KyfTns03 and KyfTns04 rows, so any
    ''' change to those columns should keep all three rows' suffixes aligned.
    ''' </summary>
    Private WithEvents fldKyfTnsSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTnsSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTnsSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTnsSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTnsSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTnsSum_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Label132 through Label135 each come just before one four-box TanTnk row, 01 to 04.
    ''' Declaration order does not position a control, so this pairing is only a naming convention.
    ''' </summary>
    Private WithEvents Label132 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTanTnk01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label133 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTanTnk02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label134 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTanTnk03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label135 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTanTnk04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label136 As DataDynamics.ActiveReports.Label
    Private WithEvents Label137 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Line6 through Line11 alternate with Label137 through Label143. Line controls show no text,
    ''' so declaring them WithEvents matters only if a handler refers to them.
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
    ''' The KyfRtu rows 01 to 04 hold three boxes each, _01 to _03, which is fewer columns than the
    ''' KyfTns and TanTnk rows. Label150 through Label153 are interleaved with these rows.
    ''' </summary>
    Private WithEvents fldKyfRtu01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRtu01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRtu01_03 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Line12 through Line17 are declared as one block with no label between them, unlike Line6
    ''' through Line11 above.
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
    Private WithEvents fldKyfRtu03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRtu03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRtu03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label152 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKyfRtu04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRtu04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRtu04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label153 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Label144 and Label145 are declared after Label153, so a label's number does not follow
    ''' declaration order and cannot be used to find where the label sits among the other fields.
    ''' </summary>
    Private WithEvents Label144 As DataDynamics.ActiveReports.Label
    Private WithEvents Label145 As DataDynamics.ActiveReports.Label
End Class
