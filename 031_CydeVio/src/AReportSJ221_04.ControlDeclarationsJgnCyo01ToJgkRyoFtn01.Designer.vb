Partial Public Class AReportSJ221_04
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region " Windows フォーム デザイナで生成されたコード "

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
	Private WithEvents fldJgnCyo03_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyo03_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyo03_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyo03_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyo03_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyo03_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyo04_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyo04_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyo04_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyo04_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyo04_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyo04_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyoSum_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyoSum_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyoSum_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyoSum_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyoSum_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgnCyoSum_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label173 As DataDynamics.ActiveReports.Label
	Private WithEvents Label174 As DataDynamics.ActiveReports.Label
	Private WithEvents Label186 As DataDynamics.ActiveReports.Label
	Private WithEvents Label189 As DataDynamics.ActiveReports.Label
	Private WithEvents Label175 As DataDynamics.ActiveReports.Label
	Private WithEvents Label177 As DataDynamics.ActiveReports.Label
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
	Private WithEvents fldCyoRyoFtn03_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtn03_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtn03_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtn03_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtn03_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtn03_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtn04_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtn04_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtn04_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtn04_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtn04_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtn04_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtnSum_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtnSum_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtnSum_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtnSum_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtnSum_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCyoRyoFtnSum_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgkRyoFtn01_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgkRyoFtn01_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgkRyoFtn01_03 As DataDynamics.ActiveReports.TextBox
#End Region 

End Class
