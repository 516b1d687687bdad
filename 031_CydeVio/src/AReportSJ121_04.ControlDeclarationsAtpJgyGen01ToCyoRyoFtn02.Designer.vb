Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ121_04
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "ActiveReport Designer generated code"

    Private WithEvents fldAtpJgyGen01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGen01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGen01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGen01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGen02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGen02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGen02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGen02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGen02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGen02_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGen03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGen03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGen03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGen03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGen03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGen03_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGen04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGen04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGen04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGen04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGen04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGen04_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGenSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGenSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGenSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGenSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGenSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpJgyGenSum_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtn01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtn01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtn01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtn01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtn01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtn01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtn02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtn02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtn02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtn02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtn02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtn02_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtn03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtn03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtn03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtn03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtn03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtn03_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtn04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtn04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtn04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtn04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtn04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtn04_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtnSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtnSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtnSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtnSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtnSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpRyoFtnSum_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn02_03 As DataDynamics.ActiveReports.TextBox

#End Region

End Class
