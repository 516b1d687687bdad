Imports System.ComponentModel
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportRJ411
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "Windows Form Designer generated code"
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents Label188 As DataDynamics.ActiveReports.Label
    Private WithEvents Label193 As DataDynamics.ActiveReports.Label
    Private WithEvents Label26 As DataDynamics.ActiveReports.Label
    Private WithEvents Line1 As DataDynamics.ActiveReports.Line
    Private WithEvents Line2 As DataDynamics.ActiveReports.Line
    Private WithEvents Line3 As DataDynamics.ActiveReports.Line
    Private WithEvents Line5 As DataDynamics.ActiveReports.Line
    Private WithEvents fldYear_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldYear_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label64 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonth_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldMonth_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label65 As DataDynamics.ActiveReports.Label
    Private WithEvents Label72 As DataDynamics.ActiveReports.Label
    Private WithEvents fldRyoFtnJgn_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnJgn_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnJgn_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnJgn_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnJgn_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label123 As DataDynamics.ActiveReports.Label
    Private WithEvents Label124 As DataDynamics.ActiveReports.Label
    Private WithEvents Label126 As DataDynamics.ActiveReports.Label
    Private WithEvents Label131 As DataDynamics.ActiveReports.Label
    Private WithEvents Label132 As DataDynamics.ActiveReports.Label
    Private WithEvents Label143 As DataDynamics.ActiveReports.Label
    Private WithEvents Label172 As DataDynamics.ActiveReports.Label
    Private WithEvents Label191 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgkRet As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label192 As DataDynamics.ActiveReports.Label
    Private WithEvents Label194 As DataDynamics.ActiveReports.Label
    Private WithEvents Label195 As DataDynamics.ActiveReports.Label
    Private WithEvents fldNo01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldNo02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldNo03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldNo04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldNo05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyMei01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyMei02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyMei03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyMei04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyMei05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku02_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku03_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku04_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku05_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku05_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku05_03 As DataDynamics.ActiveReports.TextBox
#End Region
End Class
