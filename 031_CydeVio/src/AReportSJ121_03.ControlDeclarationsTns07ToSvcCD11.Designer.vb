Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ121_03
    Inherits DataDynamics.ActiveReports.ActiveReport
#Region "Active Reports デザイナで生成されたコード"
	Private WithEvents fldTns07_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTns07_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTns07_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCnt07_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCnt07_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns07_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns07_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns07_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns07_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns07_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTekiyou07 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcNxMei08 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD08_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD08_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD08_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD08_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD08_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD08_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTns08_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTns08_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTns08_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTns08_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCnt08_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCnt08_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns08_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns08_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns08_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns08_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns08_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTekiyou08 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcNxMei09 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD09_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD09_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD09_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD09_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD09_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD09_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTns09_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTns09_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTns09_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTns09_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCnt09_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCnt09_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns09_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns09_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns09_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns09_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns09_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTekiyou09 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcNxMei10 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD10_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD10_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD10_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD10_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD10_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD10_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTns10_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTns10_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTns10_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTns10_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCnt10_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCnt10_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns10_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns10_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns10_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns10_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns10_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTekiyou10 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcNxMei11 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD11_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD11_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD11_03 As DataDynamics.ActiveReports.TextBox
#End Region
End Class
