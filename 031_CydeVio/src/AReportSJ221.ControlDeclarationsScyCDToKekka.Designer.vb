Imports System.Math
Imports System.Threading   'Thread^pΎÝiAnXbhpj
'================================================================================
'*
'*Ą~ę¼SJ221R.ŐđÎĆ·éêĚ`NXĹ·
'*
'================================================================================
Partial Public Class AReportSJ221
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "OFIuWFNgéé¾"
    ''' <summary>
    ''' WithEvents lets this partial class attach handlers to these controls with Handles clauses,
    ''' so renaming a field means renaming it in every such clause as well.
    ''' </summary>
    Private WithEvents Label67 As DataDynamics.ActiveReports.Label
    Private WithEvents Label20 As DataDynamics.ActiveReports.Label
    Private WithEvents Label21 As DataDynamics.ActiveReports.Label
    Private WithEvents Label24 As DataDynamics.ActiveReports.Label
    Private WithEvents Label26 As DataDynamics.ActiveReports.Label
    Private WithEvents Label60 As DataDynamics.ActiveReports.Label
    Private WithEvents Label61 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The _01 to _06 suffixes make one ordered series of six boxes. Code that fills the series box
    ''' by box depends on this count and on the two-digit, zero-padded suffix form.
    ''' </summary>
    Private WithEvents fldScyCD_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' This is a second six-box series with the same _01 to _06 numbering as fldScyCD.
    ''' </summary>
    Private WithEvents fldJctNo_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label63 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Year and month are each split across two boxes, _01 then _02.
    ''' </summary>
    Private WithEvents fldYear_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldYear_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label64 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonth_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldMonth_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label65 As DataDynamics.ActiveReports.Label
    Private WithEvents Label66 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' This is a ten-box series. fldJgyNoS and fldJgyNoK use the same _01 to _10 numbering, so one
    ''' loop bound can serve all three only while their lengths match.
    ''' </summary>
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
    ''' <summary>
    ''' This single box stands beside the fldJkyNo series, unlike the split boxes around it.
    ''' </summary>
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
    ''' <summary>
    ''' This is the only five-box series. Code that fills it must stop at _05, not at the six or ten
    ''' used elsewhere.
    ''' </summary>
    Private WithEvents fldRyoFtnJgn_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnJgn_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnJgn_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnJgn_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnJgn_05 As DataDynamics.ActiveReports.TextBox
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
    ''' <summary>
    ''' This is a single box with no numbered series.
    ''' </summary>
    Private WithEvents fldKekka As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label77 As DataDynamics.ActiveReports.Label
#End Region

End Class
