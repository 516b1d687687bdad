Partial Public Class AReportSJ221_04
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "フィールド定義"

    Private WithEvents fldKyfSky01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky02_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky03_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky04_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line18 As DataDynamics.ActiveReports.Line
    Private WithEvents Line19 As DataDynamics.ActiveReports.Line
    Private WithEvents Line20 As DataDynamics.ActiveReports.Line
    Private WithEvents Line21 As DataDynamics.ActiveReports.Line
    Private WithEvents Line22 As DataDynamics.ActiveReports.Line
    Private WithEvents Line23 As DataDynamics.ActiveReports.Line
    Private WithEvents Label157 As DataDynamics.ActiveReports.Label
    Private WithEvents Label158 As DataDynamics.ActiveReports.Label
    Private WithEvents Label159 As DataDynamics.ActiveReports.Label
    Private WithEvents Label160 As DataDynamics.ActiveReports.Label
    Private WithEvents Label161 As DataDynamics.ActiveReports.Label
    Private WithEvents Label162 As DataDynamics.ActiveReports.Label
    Private WithEvents Label163 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKyfRyoFtn01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn02_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn03_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn04_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line24 As DataDynamics.ActiveReports.Line
    Private WithEvents Line25 As DataDynamics.ActiveReports.Line
    Private WithEvents Line26 As DataDynamics.ActiveReports.Line
    Private WithEvents Line27 As DataDynamics.ActiveReports.Line
    Private WithEvents Line28 As DataDynamics.ActiveReports.Line
    Private WithEvents Label164 As DataDynamics.ActiveReports.Label
    Private WithEvents Label165 As DataDynamics.ActiveReports.Label
    Private WithEvents Label166 As DataDynamics.ActiveReports.Label
    Private WithEvents Label167 As DataDynamics.ActiveReports.Label
    Private WithEvents Label168 As DataDynamics.ActiveReports.Label
    Private WithEvents Label169 As DataDynamics.ActiveReports.Label
    Private WithEvents Line29 As DataDynamics.ActiveReports.Line
    Private WithEvents Label170 As DataDynamics.ActiveReports.Label
#End Region

End Class
