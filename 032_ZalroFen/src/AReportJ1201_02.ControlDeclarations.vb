' Declares, as one part of the partial ActiveReports class AReportJ1201_02, the private fields for
' its report sections and the text boxes, labels and line placed on them, so every other part of
' the class reads and sets the same objects. Each field is declared WithEvents, which lets methods
' elsewhere in the class attach to that control's events with Handles clauses. These declarations
' create nothing, so each field is Nothing until it is assigned. Option Strict Off lets the file
' use late binding and implicit narrowing conversions; Option Explicit On still requires every
' variable to be declared.
Option Strict Off
Option Explicit On

Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportJ1201_02
	Inherits DataDynamics.ActiveReports.ActiveReport

#Region "デザイナで設定されたコントロール"
	''' <summary>
	''' The Detail section is printed once per record in the report's data source, so fields read
	''' here change from row to row, while the page header and footer are printed once per page.
	''' </summary>
	Private WithEvents Detail As DataDynamics.ActiveReports.Detail
	Private WithEvents fldDay As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldWDay As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJTo As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJHomonSien As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSyokuTk As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldBikou As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSisetuGai As DataDynamics.ActiveReports.TextBox
	''' <summary>
	''' Only Label-typed controls and the single Line can't be bound to a data field the way a
	''' TextBox can, so text shown by any label must be set directly in code or fixed in the layout.
	''' </summary>
	Private WithEvents lblConfSeal As DataDynamics.ActiveReports.Label
	Private WithEvents fldSrvJyokyo As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJFrom As DataDynamics.ActiveReports.TextBox
	''' <summary>
	''' Controls here are rendered again at the top of every page, so values set on them before the
	''' page prints repeat on each page.
	''' </summary>
	Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
	Private WithEvents Label8 As DataDynamics.ActiveReports.Label
	Private WithEvents Label6 As DataDynamics.ActiveReports.Label
	Private WithEvents Label2 As DataDynamics.ActiveReports.Label
	''' <summary>
	''' Ten separate text boxes suffixed _01 through _10 instead of an array, so code that fills
	''' them must name each field, and changing the count means touching every reference.
	''' </summary>
	Private WithEvents fldJkyNo_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJkyNo_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJkyNo_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJkyNo_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJkyNo_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJkyNo_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJkyNo_07 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJkyNo_08 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJkyNo_09 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJkyNo_10 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label3 As DataDynamics.ActiveReports.Label
	Private WithEvents fldJkyMei As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label4 As DataDynamics.ActiveReports.Label
	''' <summary>
	''' A second run of ten numbered text boxes, _01 through _10, with the same by-name access as
	''' the run above.
	''' </summary>
	Private WithEvents fldJgyNo_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNo_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNo_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNo_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNo_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNo_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNo_07 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNo_08 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNo_09 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNo_10 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label1 As DataDynamics.ActiveReports.Label
	Private WithEvents fldKeiyakuRyou As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label7 As DataDynamics.ActiveReports.Label
	Private WithEvents fldTopMonth As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTopYear As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label5 As DataDynamics.ActiveReports.Label
	Private WithEvents fldJgyMei As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label9 As DataDynamics.ActiveReports.Label
	Private WithEvents Label10 As DataDynamics.ActiveReports.Label
	Private WithEvents Label13 As DataDynamics.ActiveReports.Label
	Private WithEvents Label67 As DataDynamics.ActiveReports.Label
	Private WithEvents Label68 As DataDynamics.ActiveReports.Label
	Private WithEvents Label69 As DataDynamics.ActiveReports.Label
	Private WithEvents Label142 As DataDynamics.ActiveReports.Label
	Private WithEvents Label89 As DataDynamics.ActiveReports.Label
	Private WithEvents Label90 As DataDynamics.ActiveReports.Label
	Private WithEvents Label147 As DataDynamics.ActiveReports.Label
	Private WithEvents Label148 As DataDynamics.ActiveReports.Label
	Private WithEvents Label12 As DataDynamics.ActiveReports.Label
	''' <summary>
	''' Controls here are rendered at the bottom of every page, after that page's detail rows have
	''' been laid out.
	''' </summary>
	Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
	Private WithEvents Label32 As DataDynamics.ActiveReports.Label
	Private WithEvents Label44 As DataDynamics.ActiveReports.Label
	Private WithEvents Label91 As DataDynamics.ActiveReports.Label
	Private WithEvents fldJHomonSienSum As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label92 As DataDynamics.ActiveReports.Label
	Private WithEvents Label93 As DataDynamics.ActiveReports.Label
	''' <summary>
	''' The only Line control declared; it has no text or value, only position and stroke.
	''' </summary>
	Private WithEvents Line14 As DataDynamics.ActiveReports.Line
	Private WithEvents Label104 As DataDynamics.ActiveReports.Label
	''' <summary>
	''' These three text boxes are suffixed Y, M and D and are separate controls, so each part is
	''' set on its own rather than as one formatted value.
	''' </summary>
	Private WithEvents fldNSKaisiY As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label105 As DataDynamics.ActiveReports.Label
	Private WithEvents fldNSKaisiM As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label106 As DataDynamics.ActiveReports.Label
	Private WithEvents fldNSKaisiD As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label107 As DataDynamics.ActiveReports.Label
	Private WithEvents Label108 As DataDynamics.ActiveReports.Label
	Private WithEvents Label109 As DataDynamics.ActiveReports.Label
	Private WithEvents Label110 As DataDynamics.ActiveReports.Label
#End Region
End Class
