Partial Public Class AReportSJ221
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "ActiveReports デザイナで生成されたコード "

	Private WithEvents fldSvcNxMei05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD05_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD05_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD05_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD05_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD05_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD05_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTns05_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTns05_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTns05_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTns05_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCnt05_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCnt05_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns05_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns05_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns05_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns05_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns05_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTekiyou05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcNxMei06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD06_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD06_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD06_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD06_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD06_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD06_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTns06_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTns06_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTns06_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTns06_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCnt06_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCnt06_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns06_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns06_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns06_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns06_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcTns06_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTekiyou06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcNxMei07 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD07_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD07_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD07_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD07_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD07_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcCD07_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTns07_01 As DataDynamics.ActiveReports.TextBox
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
#End Region

End Class
