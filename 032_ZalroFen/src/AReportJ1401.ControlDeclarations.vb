' Declares the controls of an ActiveReports report as private fields of a partial class derived
' from ActiveReport: a Detail section, a PageHeader and a PageFooter, plus the text boxes, labels
' and a line that the report displays. There is no logic here, only declarations. The other parts
' of the partial class share these fields and use them to fill in and lay out the report. Each
' field is declared WithEvents, so its events can be bound with Handles clauses.
Imports IxtaTix.ClsTalralia
Imports YJComPreview.YJPsv_s
Imports DordaVo.YJProc
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportJ1401
    Inherits DataDynamics.ActiveReports.ActiveReport
#Region " Designer"
    ''' <summary>
    ''' An ActiveReports Detail section is rendered once for each record the report reads, so
    ''' controls inside it repeat per row. The Page sections below repeat per page instead.
    ''' </summary>
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    ''' <summary>
    ''' One statement declares two fields, and both get the same type and the WithEvents modifier.
    ''' </summary>
    Private WithEvents fldDay, fldWDay As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTeikyoKt As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJFrom As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJTo As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSyokuTk As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldBikou As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblConfSeal As DataDynamics.ActiveReports.Label
    Private WithEvents fldTnkStay As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Declaration order has no effect on layout. The section a control is placed in, and its
    ''' position, are set wherever the control is added to a section's Controls collection, not
    ''' here.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Label8 As DataDynamics.ActiveReports.Label
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Ten text boxes with numbered suffixes 01 to 10 are declared one by one rather than as an
    ''' array. Code that fills them must therefore address each field by name, for example through a
    ''' Select Case or ten separate assignments, not through an index.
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
    ''' A second run of ten numbered boxes follows the same pattern, so a change to the number of
    ''' boxes must be made in both the declarations and the code that fills them.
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
    ''' <summary>
    ''' The PageFooter section is printed at the bottom of every page.
    ''' </summary>
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents Label103 As DataDynamics.ActiveReports.Label
    Private WithEvents Label32 As DataDynamics.ActiveReports.Label
    Private WithEvents Label44 As DataDynamics.ActiveReports.Label
    Private WithEvents fldHomon1DSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label93 As DataDynamics.ActiveReports.Label
    Private WithEvents Line14 As DataDynamics.ActiveReports.Line
    Private WithEvents Label104 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The boxes ending in Y, M and D are separate controls, interleaved with labels, so a value
    ''' split across them must be assigned piece by piece.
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
    ''' <summary>
    ''' The same Y and M split repeats here with its own labels.
    ''' </summary>
    Private WithEvents fldSK30DtY As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label111 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSK30DtM As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Renaming or removing any field in this region breaks every reference to it by name,
    ''' including Handles clauses and designer initialization.
    ''' </summary>
    Private WithEvents Label112 As DataDynamics.ActiveReports.Label
#End Region

End Class
