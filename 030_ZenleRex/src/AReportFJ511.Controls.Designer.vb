Partial Public Class AReportFJ511
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region " ActiveReport Designer generated code "

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Label26 As DataDynamics.ActiveReports.Label
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents fldYearH2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldYearH2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label18 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonthH2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldMonthH2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label19 As DataDynamics.ActiveReports.Label
    Private WithEvents Label27 As DataDynamics.ActiveReports.Label
    Private WithEvents fldYearH1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label29 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonthH1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label30 As DataDynamics.ActiveReports.Label
    Private WithEvents fldDayH1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label31 As DataDynamics.ActiveReports.Label
    Private WithEvents Label32 As DataDynamics.ActiveReports.Label
    Private WithEvents Label33 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyMeiTo As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label188 As DataDynamics.ActiveReports.Label
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents fldPageCnt As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label48 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPageNo As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label49 As DataDynamics.ActiveReports.Label
    Private WithEvents CrossSectionBox1 As DataDynamics.ActiveReports.CrossSectionBox
    Private WithEvents Label20 As DataDynamics.ActiveReports.Label
    Private WithEvents Label21 As DataDynamics.ActiveReports.Label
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
    Private WithEvents Label22 As DataDynamics.ActiveReports.Label
    Private WithEvents Label23 As DataDynamics.ActiveReports.Label
    Private WithEvents Label24 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyPostCD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label50 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyAddress As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyTelephone As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldNo As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label34 As DataDynamics.ActiveReports.Label
    Private WithEvents fldCityCD_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCityCD_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCityCD_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCityCD_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCityCD_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCityCD_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label189 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJkyNo_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label190 As DataDynamics.ActiveReports.Label
    Private WithEvents Label191 As DataDynamics.ActiveReports.Label
    Private WithEvents Label192 As DataDynamics.ActiveReports.Label
    Private WithEvents Label193 As DataDynamics.ActiveReports.Label
    Private WithEvents Line9 As DataDynamics.ActiveReports.Line
    Private WithEvents Line10 As DataDynamics.ActiveReports.Line
    Private WithEvents Line11 As DataDynamics.ActiveReports.Line
    Private WithEvents Line12 As DataDynamics.ActiveReports.Line
    Private WithEvents fldJkyNo_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_10 As DataDynamics.ActiveReports.TextBox
#End Region

End Class
