Partial Public Class AReportSJ131_04
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region " ActiveReport Designer generated code "

    Private WithEvents Line28 As DataDynamics.ActiveReports.Line
    Private WithEvents Line29 As DataDynamics.ActiveReports.Line
    Private WithEvents Label170 As DataDynamics.ActiveReports.Label
	Private WithEvents fldJgnCyo01_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyo01_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyo01_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyo01_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyo01_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyo01_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyo02_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyo02_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyo02_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyo02_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyo02_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyo02_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label173 As DataDynamics.ActiveReports.Label
	Private WithEvents fldCyoRyoFtn01_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtn01_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtn01_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtn01_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtn01_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtn01_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtn02_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtn02_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtn02_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtn02_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtn02_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtn02_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label175 As DataDynamics.ActiveReports.Label
	Private WithEvents fldJgkRyoFtn01_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgkRyoFtn01_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgkRyoFtn01_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgkRyoFtn01_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgkRyoFtn01_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgkRyoFtn01_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgkRyoFtn02_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgkRyoFtn02_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgkRyoFtn02_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgkRyoFtn02_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgkRyoFtn02_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgkRyoFtn02_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label186 As DataDynamics.ActiveReports.Label
	Private WithEvents Label187 As DataDynamics.ActiveReports.Label
	Private WithEvents Label188 As DataDynamics.ActiveReports.Label
	Private WithEvents Label189 As DataDynamics.ActiveReports.Label
	Private WithEvents fldNKJgyNo_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldNKJgyNo_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldNKJgyNo_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldNKJgyNo_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldNKJgyNo_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldNKJgyNo_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldNKJgyNo_07 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldNKJgyNo_08 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldNKJgyNo_09 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldNKJgyNo_10 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label190 As DataDynamics.ActiveReports.Label
	Private WithEvents fldNKNissuu_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldNKNissuu_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label191 As DataDynamics.ActiveReports.Label
	Private WithEvents Line30 As DataDynamics.ActiveReports.Line
	Private WithEvents fldNKJgyMei As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldHyoTtlSum_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldHyoTtlSum_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldHyoTtlSum_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldHyoTtlSum_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldHyoTtlSum_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldHyoTtlSum_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label157 As DataDynamics.ActiveReports.Label
	Private WithEvents Label158 As DataDynamics.ActiveReports.Label
	Private WithEvents Label159 As DataDynamics.ActiveReports.Label
	Private WithEvents Label160 As DataDynamics.ActiveReports.Label
#End Region

End Class
