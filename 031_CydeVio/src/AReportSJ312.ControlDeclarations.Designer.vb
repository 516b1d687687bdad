Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ312
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region " ActiveReports Designer generated code "

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
	Private WithEvents fldNo As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label34 As DataDynamics.ActiveReports.Label
	Private WithEvents Label35 As DataDynamics.ActiveReports.Label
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
	Private WithEvents Label36 As DataDynamics.ActiveReports.Label
	Private WithEvents fldYearD_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldYearD_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label37 As DataDynamics.ActiveReports.Label
	Private WithEvents fldMonthD_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldMonthD_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label38 As DataDynamics.ActiveReports.Label
	Private WithEvents fldDayD_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldDayD_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label39 As DataDynamics.ActiveReports.Label
	Private WithEvents Label40 As DataDynamics.ActiveReports.Label
	Private WithEvents Label41 As DataDynamics.ActiveReports.Label
	Private WithEvents fldJkyMeiKana As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJkyMei As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label42 As DataDynamics.ActiveReports.Label
	Private WithEvents Label43 As DataDynamics.ActiveReports.Label
	Private WithEvents fldSvcCD_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTanisuD_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTanisuD_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTanisuD_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTanisuD_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label191 As DataDynamics.ActiveReports.Label
	Private WithEvents fldRcpD_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldRcpD_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldRcpD_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldRcpD_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldRcpD_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label192 As DataDynamics.ActiveReports.Label
	Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
	Private WithEvents Label12 As DataDynamics.ActiveReports.Label
	Private WithEvents Label1 As DataDynamics.ActiveReports.Label
	Private WithEvents Label2 As DataDynamics.ActiveReports.Label
	Private WithEvents Label3 As DataDynamics.ActiveReports.Label
	Private WithEvents Label4 As DataDynamics.ActiveReports.Label
	Private WithEvents fldSeikyuSumH1_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label5 As DataDynamics.ActiveReports.Label
	Private WithEvents fldSeikyuSumH1_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label6 As DataDynamics.ActiveReports.Label
	Private WithEvents fldSeikyuSumH1_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label7 As DataDynamics.ActiveReports.Label
	Private WithEvents fldSeikyuSumH1_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label8 As DataDynamics.ActiveReports.Label
	Private WithEvents fldSeikyuSumH1_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label9 As DataDynamics.ActiveReports.Label
	Private WithEvents fldSeikyuSumH1_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label10 As DataDynamics.ActiveReports.Label
	Private WithEvents fldSeikyuSumH1_07 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label11 As DataDynamics.ActiveReports.Label
	Private WithEvents Label13 As DataDynamics.ActiveReports.Label
	Private WithEvents Label14 As DataDynamics.ActiveReports.Label
	Private WithEvents fldMeisaiCnt_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldMeisaiCnt_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldMeisaiCnt_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label17 As DataDynamics.ActiveReports.Label
	Private WithEvents fldYear2_01 As DataDynamics.ActiveReports.TextBox
#End Region
End Class
