' Declares, as private WithEvents fields, the sections and controls of an ActiveReports report:
' one Detail, one PageHeader and one PageFooter section, plus text boxes, labels and one line.
' Because the class is Partial, every other declaration of AReportJ0701_03 shares these fields,
' and WithEvents lets methods there handle their events with Handles clauses. Nothing here creates
' the controls, so each field stays Nothing until other code assigns it, and any use before then
' fails. Two sets of ten numbered text boxes, fldJkyNo_01 to _10 and fldJgyNo_01 to _10, are
' separate controls that must each be filled, so renaming or removing one means changing every
' place that sets them.
Partial Public Class AReportJ0701_03
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region " ActiveReports フィールドデザイナで作成されたコード "
	Private WithEvents Detail As DataDynamics.ActiveReports.Detail
	Private WithEvents fldDay As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldWDay As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSrvJyokyo As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJFrom As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJTo As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJHomonSien As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSyokuTk As DataDynamics.ActiveReports.TextBox
	Private WithEvents lblConfSeal As DataDynamics.ActiveReports.Label
	Private WithEvents fldBikou As DataDynamics.ActiveReports.TextBox
	Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
	Private WithEvents Label8 As DataDynamics.ActiveReports.Label
	Private WithEvents Label6 As DataDynamics.ActiveReports.Label
	Private WithEvents Label2 As DataDynamics.ActiveReports.Label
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
    Private WithEvents Label148 As DataDynamics.ActiveReports.Label
	Private WithEvents Label12 As DataDynamics.ActiveReports.Label
	Private WithEvents Label67 As DataDynamics.ActiveReports.Label
    Private WithEvents Label68 As DataDynamics.ActiveReports.Label
    Private WithEvents Label147 As DataDynamics.ActiveReports.Label
    Private WithEvents Label69 As DataDynamics.ActiveReports.Label
	Private WithEvents Label89 As DataDynamics.ActiveReports.Label
	Private WithEvents Label90 As DataDynamics.ActiveReports.Label
	Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
	Private WithEvents Label103 As DataDynamics.ActiveReports.Label
	Private WithEvents Label32 As DataDynamics.ActiveReports.Label
	Private WithEvents Label44 As DataDynamics.ActiveReports.Label
	Private WithEvents fldJHomonSienSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label92 As DataDynamics.ActiveReports.Label
	Private WithEvents Label93 As DataDynamics.ActiveReports.Label
    Private WithEvents Line14 As DataDynamics.ActiveReports.Line
    Private WithEvents Label104 As DataDynamics.ActiveReports.Label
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
