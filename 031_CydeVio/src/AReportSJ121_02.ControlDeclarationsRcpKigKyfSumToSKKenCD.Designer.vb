Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ121_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents fldRcpKigKyfSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyfSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyfSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyfSum_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh02_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh03_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh04_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTshSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTshSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTshSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTshSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTshSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTshSum_06 As DataDynamics.ActiveReports.TextBox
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
    Private WithEvents fldJctJosRcp03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp03_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp04_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcpSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcpSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcpSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcpSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcpSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcpSum_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label191 As DataDynamics.ActiveReports.Label
    Private WithEvents Label192 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSKKenCD_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKKenCD_02 As DataDynamics.ActiveReports.TextBox
End Class
