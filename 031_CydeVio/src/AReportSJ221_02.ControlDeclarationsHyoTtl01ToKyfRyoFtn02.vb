' Declares the header and detail controls of an ActiveReports report as private WithEvents fields,
' and holds no logic of its own. Each declaration only creates a typed field, and that field stays
' Nothing until a control instance is assigned to it. Any code that reads or positions these
' controls must therefore run after that assignment. Because the fields are WithEvents, methods in
' this class can attach to their events with Handles clauses, and assigning a new control to a
' field moves those handlers to it. Text box names follow a row-and-slot grid, with the number
' after the underscore running from 01 to 06.
Partial Public Class AReportSJ221_02
	Inherits DataDynamics.ActiveReports.ActiveReport

#Region "ヘッターオブジェクト"
	''' <summary>
	''' Row 01 of this header group starts here at slot 05. Its _05 and _06 suffixes belong to the
	''' same 01 to 06 slot numbering that rows 02, 03, 04 and Sum use.
	''' </summary>
	Private WithEvents fldHyoTtl01_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldHyoTtl01_06 As DataDynamics.ActiveReports.TextBox

	''' <summary>
	''' Row 02 declares all six slots in order. Adding or removing a WithEvents modifier on any of
	''' them decides whether a Handles clause naming that field still compiles.
	''' </summary>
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
	''' The Sum row mirrors the six suffixes of rows 01 to 04, so each numbered row has a matching
	''' Sum field with the same suffix.
	''' </summary>
	Private WithEvents fldHyoTtlSum_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldHyoTtlSum_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldHyoTtlSum_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldHyoTtlSum_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldHyoTtlSum_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldHyoTtlSum_06 As DataDynamics.ActiveReports.TextBox

	''' <summary>
	''' These two header labels are Label controls, not TextBox controls, so they expose the Label
	''' property set instead of the TextBox property set.
	''' </summary>
	Private WithEvents Label155 As DataDynamics.ActiveReports.Label
	Private WithEvents Label156 As DataDynamics.ActiveReports.Label

#End Region

#Region "明細オブジェクト"

	''' <summary>
	''' The detail group repeats the header layout: four numbered rows of six text boxes each, using
	''' the same 01 to 06 suffixes.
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

	Private WithEvents fldKyfSky03_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKyfSky03_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKyfSky03_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKyfSky03_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKyfSky03_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKyfSky03_06 As DataDynamics.ActiveReports.TextBox

	Private WithEvents fldKyfSky04_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKyfSky04_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKyfSky04_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKyfSky04_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKyfSky04_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKyfSky04_06 As DataDynamics.ActiveReports.TextBox

	''' <summary>
	''' Six Line controls, numbered 18 through 23, are declared together. Their count equals the six
	''' suffix slots of each text box row above.
	''' </summary>
	Private WithEvents Line18 As DataDynamics.ActiveReports.Line
	Private WithEvents Line19 As DataDynamics.ActiveReports.Line
	Private WithEvents Line20 As DataDynamics.ActiveReports.Line
	Private WithEvents Line21 As DataDynamics.ActiveReports.Line
	Private WithEvents Line22 As DataDynamics.ActiveReports.Line
	Private WithEvents Line23 As DataDynamics.ActiveReports.Line

	''' <summary>
	''' Seven consecutive Label fields, numbered 157 through 163, continue the numbering of the two
	''' header labels.
	''' </summary>
	Private WithEvents Label157 As DataDynamics.ActiveReports.Label
	Private WithEvents Label158 As DataDynamics.ActiveReports.Label
	Private WithEvents Label159 As DataDynamics.ActiveReports.Label
	Private WithEvents Label160 As DataDynamics.ActiveReports.Label
	Private WithEvents Label161 As DataDynamics.ActiveReports.Label
	Private WithEvents Label162 As DataDynamics.ActiveReports.Label
	Private WithEvents Label163 As DataDynamics.ActiveReports.Label

	''' <summary>
	''' Row 01 of this group has the full six slots, like the rows above it.
	''' </summary>
	Private WithEvents fldKyfRyoFtn01_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKyfRyoFtn01_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKyfRyoFtn01_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKyfRyoFtn01_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKyfRyoFtn01_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKyfRyoFtn01_06 As DataDynamics.ActiveReports.TextBox

	''' <summary>
	''' Row 02 of this group declares only slot _01 here, so it has fewer slots than the other
	''' numbered rows.
	''' </summary>
	Private WithEvents fldKyfRyoFtn02_01 As DataDynamics.ActiveReports.TextBox
#End Region

End Class
