' Declares the controls of an ActiveReports report as private WithEvents fields: three sections
' (detail, page header, page footer) and the text boxes, labels and one line that sit in them.
' Nothing here creates or positions a control, so each field holds Nothing until it is assigned.
' Because the declarations use WithEvents, any method in the class that names one of these fields
' in a Handles clause is wired to whatever object the field currently holds. Option Strict Off
' applies to this file only and allows late binding and implicit narrowing conversions in it.
Option Strict Off
Option Explicit On

Partial Public Class AReportJ1401_03
       Inherits DataDynamics.ActiveReports.ActiveReport
#Region " Windows Form デザイナによって生成されたコード "

       ''' <summary>
       ''' In ActiveReports the detail section repeats once per record. Any per-record handler
       ''' attached through WithEvents on this field runs for every record.
       ''' </summary>
       Private WithEvents Detail As DataDynamics.ActiveReports.Detail
       Private WithEvents fldDay As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldWDay As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldTeikyoKt As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJFrom As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJTo As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSyokuTk As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldBikou As DataDynamics.ActiveReports.TextBox
       Private WithEvents lblConfSeal As DataDynamics.ActiveReports.Label
       Private WithEvents fldTnkStay As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSrvJyokyo As DataDynamics.ActiveReports.TextBox
       ''' <summary>
       ''' A page header section prints at the top of every page. Values placed in its controls
       ''' therefore repeat on each page rather than changing per record.
       ''' </summary>
       Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
       Private WithEvents Label8 As DataDynamics.ActiveReports.Label
       Private WithEvents Label6 As DataDynamics.ActiveReports.Label
       Private WithEvents Label2 As DataDynamics.ActiveReports.Label
       ''' <summary>
       ''' These are ten separate boxes rather than one. Code that fills them must set each box on
       ''' its own. Their suffixes are zero-padded to two digits, so a name built from an index
       ''' needs that padding, for example "fldJkyNo_" &amp; i.ToString("00").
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
       ''' This second set of ten numbered boxes follows the same two-digit naming as fldJkyNo_01 to
       ''' fldJkyNo_10. Any loop that addresses one set by name can address this set the same way.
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
       Private WithEvents Label12 As DataDynamics.ActiveReports.Label
       Private WithEvents Label67 As DataDynamics.ActiveReports.Label
       Private WithEvents Label142 As DataDynamics.ActiveReports.Label
       Private WithEvents Label149 As DataDynamics.ActiveReports.Label
       Private WithEvents Label69 As DataDynamics.ActiveReports.Label
       Private WithEvents Label89 As DataDynamics.ActiveReports.Label
       Private WithEvents Label90 As DataDynamics.ActiveReports.Label
       Private WithEvents Label151 As DataDynamics.ActiveReports.Label
       ''' <summary>
       ''' A page footer section prints at the bottom of every page. A value set here appears once
       ''' per page.
       ''' </summary>
       Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
       Private WithEvents Label103 As DataDynamics.ActiveReports.Label
       Private WithEvents Label32 As DataDynamics.ActiveReports.Label
       Private WithEvents Label44 As DataDynamics.ActiveReports.Label
       Private WithEvents fldHomon1DSum As DataDynamics.ActiveReports.TextBox
       Private WithEvents Label93 As DataDynamics.ActiveReports.Label
       ''' <summary>
       ''' Line14 is the only Line control in this class. Reassigning it, like any WithEvents field,
       ''' detaches handlers from the old object and attaches them to the new one.
       ''' </summary>
       Private WithEvents Line14 As DataDynamics.ActiveReports.Line
       Private WithEvents Label104 As DataDynamics.ActiveReports.Label
       ''' <summary>
       ''' This value is split across three boxes with the suffixes Y, M and D, together with
       ''' fldSKKaisiM and fldSKKaisiD. Each box has to be set separately, and leaving one unset
       ''' prints a partial value.
       ''' </summary>
       Private WithEvents fldSKKaisiY As DataDynamics.ActiveReports.TextBox
       Private WithEvents Label105 As DataDynamics.ActiveReports.Label
       Private WithEvents fldSKKaisiM As DataDynamics.ActiveReports.TextBox
       Private WithEvents Label106 As DataDynamics.ActiveReports.Label
       Private WithEvents fldSKKaisiD As DataDynamics.ActiveReports.TextBox
       Private WithEvents Label107 As DataDynamics.ActiveReports.Label
       Private WithEvents Label108 As DataDynamics.ActiveReports.Label
       Private WithEvents Label109 As DataDynamics.ActiveReports.Label
       Private WithEvents Label110 As DataDynamics.ActiveReports.Label
       Private WithEvents fldSK30DtY As DataDynamics.ActiveReports.TextBox
       Private WithEvents Label111 As DataDynamics.ActiveReports.Label
#End Region
   End Class
