Option Strict Off
Option Explicit On

Partial Public Class AReportSJ131_02
    Inherits DataDynamics.ActiveReports.ActiveReport
#Region "Windows フォーム デザイナで生成されたコード"

    Private WithEvents fldJctNo_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label63 As DataDynamics.ActiveReports.Label
    Private WithEvents fldYear_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldYear_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label64 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonth_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldMonth_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label65 As DataDynamics.ActiveReports.Label
    Private WithEvents Label66 As DataDynamics.ActiveReports.Label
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
    Private WithEvents fldJgyNoS_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyMeiS As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label70 As DataDynamics.ActiveReports.Label
    Private WithEvents fldChiikiKbn As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label72 As DataDynamics.ActiveReports.Label
    Private WithEvents fldRyoFtnJgn_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnJgn_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnJgn_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnJgn_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnJgn_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label73 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSyougaiKbn As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label74 As DataDynamics.ActiveReports.Label
    Private WithEvents Label75 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyNoK_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label76 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKekka As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label77 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKekkaGaku_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKekkaGaku_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKekkaGaku_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKekkaGaku_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKekkaGaku_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label78 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyMeiK As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label192 As DataDynamics.ActiveReports.Label
    Private WithEvents CrossSectionBox1 As DataDynamics.ActiveReports.CrossSectionBox
    Private WithEvents Label196 As DataDynamics.ActiveReports.Label
#End Region
End Class
