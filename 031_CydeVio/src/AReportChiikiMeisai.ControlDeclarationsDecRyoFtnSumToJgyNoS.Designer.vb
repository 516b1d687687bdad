Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportChiikiMeisai
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents fldDecRyoFtnSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtnSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtnSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtnSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtnSum_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label175 As DataDynamics.ActiveReports.Label
    Private WithEvents fldRcpCsKyf01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyf01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyf01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyf01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyf01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyf01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyf02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyf02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyf02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyf02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyf02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyf02_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyf03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyf03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyf03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyf03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyf03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyf03_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyf04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyf04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyf04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyf04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyf04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyf04_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyfSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyfSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyfSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyfSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyfSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpCsKyfSum_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Label60 As DataDynamics.ActiveReports.Label
    Private WithEvents Label20 As DataDynamics.ActiveReports.Label
    Private WithEvents Label21 As DataDynamics.ActiveReports.Label
    Private WithEvents Label24 As DataDynamics.ActiveReports.Label
    Private WithEvents Label26 As DataDynamics.ActiveReports.Label
    Private WithEvents fldScyCD_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label63 As DataDynamics.ActiveReports.Label
    Private WithEvents fldYear_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldYear_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label64 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonth_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldMonth_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label65 As DataDynamics.ActiveReports.Label
    Private WithEvents Label67 As DataDynamics.ActiveReports.Label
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
    Private WithEvents Label68 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJkyMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label69 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJidouMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_01 As DataDynamics.ActiveReports.TextBox

End Class
