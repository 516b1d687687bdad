' Declares part of a report class built on the ActiveReports ActiveReport base class, holding
' private references to its text boxes, a label and the page header and footer sections. The text
' box names follow a grid pattern: the RcpTkbTsh and JctJosRcp groups each have rows 01 to 04 plus
' a Sum row, with columns _01 to _06 in every row, and the RcpKigKyfSum row here has only columns
' _03 to _06. Each field is Nothing until code assigns it a control, so any access before then
' throws a NullReferenceException. Because every field is declared WithEvents, methods of this
' class can handle a control's events through a Handles clause, and assigning a new object to a
' field moves those handlers to it. Because the fields are private, only code in this class can
' reach the controls through them.
Partial Public Class AReportSJ121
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
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents Label20 As DataDynamics.ActiveReports.Label
End Class
