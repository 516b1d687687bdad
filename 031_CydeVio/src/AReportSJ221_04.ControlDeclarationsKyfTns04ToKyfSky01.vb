' Declares the private WithEvents fields of the ActiveReports report class AReportSJ221_04: a run
' of text boxes, labels and drawn lines. Nothing here creates, places or fills them, so each field
' holds Nothing until other code of the class assigns it. Because the class is Partial, these
' fields join its other declarations in one type, and WithEvents lets any method of that type
' handle their events through a Handles clause. Option Strict Off applies to this file only and
' permits implicit narrowing conversions and late binding in it.
Option Strict Off
Option Explicit On

Partial Public Class AReportSJ221_04
    Inherits DataDynamics.ActiveReports.ActiveReport
    ''' <summary>
    ''' The KyfTns04 row declares only its fifth and sixth boxes in this file; the trailing number
    ''' picks the column, following the same _01 to _06 suffixes used by the Sum and HyoTtl rows
    ''' below.
    ''' </summary>
    Private WithEvents fldKyfTns04_05 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one of them detaches any
    ''' Handles-bound handlers from the old control and attaches them to the new one.
    ''' </summary>
    Private WithEvents fldKyfTns04_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Six Sum boxes share the _01 to _06 column suffixes. Declaring them computes nothing, so
    ''' whatever they show depends entirely on what other code writes to them.
    ''' </summary>
    Private WithEvents fldKyfTnsSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTnsSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTnsSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTnsSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTnsSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTnsSum_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Each TanTnk row, 01 to 04, has four boxes with suffixes _01 to _04, and each row follows its
    ''' own numbered Label, Label132 to Label135.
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
    ''' <summary>
    ''' From here Label and Line fields alternate: six labels, Label137 to Label142, paired with six
    ''' lines, Line6 to Line11. A Line is a drawn shape rather than a text control.
    ''' </summary>
    Private WithEvents Label137 As DataDynamics.ActiveReports.Label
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
    Private WithEvents Label154 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' HyoTtl rows 01 to 04 each declare six boxes, _01 to _06. With the six-box Sum row after
    ''' them, this gives a four-by-six grid plus one total row of the same width.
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
    ''' The HyoTtlSum boxes reuse the six column suffixes of the grid above, so code that loops over
    ''' suffixes 01 to 06 can address the grid and this row alike.
    ''' </summary>
    Private WithEvents fldHyoTtlSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtlSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtlSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtlSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtlSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtlSum_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Only the first box of the KyfSky01 group is declared in this file.
    ''' </summary>
    Private WithEvents fldKyfSky01_01 As DataDynamics.ActiveReports.TextBox
End Class
