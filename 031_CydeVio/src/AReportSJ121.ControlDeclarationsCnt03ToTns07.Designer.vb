Imports System.Windows.Forms
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ121
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents fldCnt03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTekiyou03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcNxMei04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTekiyou04 As DataDynamics.ActiveReports.TextBox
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
End Class
