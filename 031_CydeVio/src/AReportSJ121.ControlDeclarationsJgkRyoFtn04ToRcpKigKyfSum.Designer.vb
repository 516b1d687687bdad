Partial Public Class AReportSJ121
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents fldJgkRyoFtn04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn04_06 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldJgkRyoFtnSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_06 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldDecRyoFtn01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn01_06 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldDecRyoFtn02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn02_06 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldDecRyoFtn03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn03_06 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldDecRyoFtn04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn04_06 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldDecRyoFtnSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtnSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtnSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtnSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtnSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtnSum_06 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldRcpKigKyf01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf01_06 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldRcpKigKyf02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf02_06 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldRcpKigKyf03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf03_06 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldRcpKigKyf04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf04_06 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldRcpKigKyfSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyfSum_02 As DataDynamics.ActiveReports.TextBox

End Class
