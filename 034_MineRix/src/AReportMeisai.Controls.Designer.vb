Imports DataDynamics.ActiveReports 
Imports DataDynamics.ActiveReports.Document 

Partial Public Class AReportMeisai
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
	Private WithEvents fldNo As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldDay As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcMei As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTanka As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSuuryou As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldHkfSyk As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldHkfKns As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldHkfKei As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldThyKgk As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldThyZei As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldThyKei As DataDynamics.ActiveReports.TextBox
	Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
	Private WithEvents lblJigyousyaZip As DataDynamics.ActiveReports.Label
	Private WithEvents lblJyukyuusyaNM As DataDynamics.ActiveReports.Label
	Private WithEvents lblRiyouKikan As DataDynamics.ActiveReports.Label
	Private WithEvents lblRiyouGakuKei1 As DataDynamics.ActiveReports.Label
	Private WithEvents lblTitle1 As DataDynamics.ActiveReports.Label
	Private WithEvents fldSeikyuubi As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyMei As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyAddress As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyTelephone As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJkyMei As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcDay As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldRyoSeikyuu1 As DataDynamics.ActiveReports.TextBox
	Private WithEvents lblNo As DataDynamics.ActiveReports.Label
	Private WithEvents lblRiyoubi As DataDynamics.ActiveReports.Label
	Private WithEvents lblRiyouNaiyou As DataDynamics.ActiveReports.Label
	Private WithEvents lblTanka As DataDynamics.ActiveReports.Label
	Private WithEvents lblShienhiTitle As DataDynamics.ActiveReports.Label
	Private WithEvents lblRiyouTitle As DataDynamics.ActiveReports.Label
	Private WithEvents lblJigyousyaTel As DataDynamics.ActiveReports.Label
	Private WithEvents fldJgyPostCD As DataDynamics.ActiveReports.TextBox
	Private WithEvents lblSuuryou As DataDynamics.ActiveReports.Label
	Private WithEvents lblRiyouGaku As DataDynamics.ActiveReports.Label
	Private WithEvents lblZei As DataDynamics.ActiveReports.Label
	Private WithEvents lblRiyouKei As DataDynamics.ActiveReports.Label
	Private WithEvents Label9 As DataDynamics.ActiveReports.Label
	Private WithEvents Label10 As DataDynamics.ActiveReports.Label
	Private WithEvents Label11 As DataDynamics.ActiveReports.Label
	Private WithEvents fldJgyKanriMei As DataDynamics.ActiveReports.TextBox
	Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
	Private WithEvents lblGoukei As DataDynamics.ActiveReports.Label
	Private WithEvents fldHkfSyhSum As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldHkfKnsSum As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldHkfKeiSum As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTkhKngSum As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTktZeiSum As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTkhKeiSm1 As DataDynamics.ActiveReports.TextBox
	Private WithEvents lblJikoHutanTotalNo As DataDynamics.ActiveReports.Label
	Private WithEvents fldPageCnt As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label8 As DataDynamics.ActiveReports.Label
	Private WithEvents fldPageNo As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label7 As DataDynamics.ActiveReports.Label
	Private WithEvents Label12 As DataDynamics.ActiveReports.Label
	Private WithEvents Label13 As DataDynamics.ActiveReports.Label
	Private WithEvents Label15 As DataDynamics.ActiveReports.Label
	Private WithEvents Label16 As DataDynamics.ActiveReports.Label
	Private WithEvents Label17 As DataDynamics.ActiveReports.Label
	Private WithEvents fldHkfKeiGak As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label18 As DataDynamics.ActiveReports.Label
	Private WithEvents fldHkfScsGk1 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label19 As DataDynamics.ActiveReports.Label
	Private WithEvents fldHkfRfnSum As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label20 As DataDynamics.ActiveReports.Label
	Private WithEvents fldTkhKeiSm2 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label26 As DataDynamics.ActiveReports.Label
	Private WithEvents fldRfnJgnGak As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label30 As DataDynamics.ActiveReports.Label
	Private WithEvents fldAllRfnSum As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label31 As DataDynamics.ActiveReports.Label
	Private WithEvents Label32 As DataDynamics.ActiveReports.Label
	Private WithEvents Label33 As DataDynamics.ActiveReports.Label
	Private WithEvents fldKfhKeiGk1 As DataDynamics.ActiveReports.TextBox

End Class
