Partial Public Class AReportSJ131_03
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region " ActiveReport Designer generated code "

    Private WithEvents fldRcpTkbTsh01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh02_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTshSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTshSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTshSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTshSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTshSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTshSum_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label177 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJctJosRcp01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp02_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcpSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcpSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcpSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcpSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcpSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcpSum_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents Label20 As DataDynamics.ActiveReports.Label
    Private WithEvents Label21 As DataDynamics.ActiveReports.Label
    Private WithEvents Label24 As DataDynamics.ActiveReports.Label
    Private WithEvents Label26 As DataDynamics.ActiveReports.Label
    Private WithEvents Label60 As DataDynamics.ActiveReports.Label
    Private WithEvents Label61 As DataDynamics.ActiveReports.Label
    Private WithEvents fldScyCD_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label63 As DataDynamics.ActiveReports.Label
    Private WithEvents fldYear_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldYear_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label64 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonth_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldMonth_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label65 As DataDynamics.ActiveReports.Label
    Private WithEvents Label66 As DataDynamics.ActiveReports.Label
    Private WithEvents Label67 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJkyNo_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_08 As DataDynamics.ActiveReports.TextBox
#End Region

End Class
