#Region "Usings"
Imports System.Drawing
Imports System.Windows.Forms
Imports DataDynamics.ActiveReports
Imports IxtaTix.YCM_Const
Imports DataDynamics.ActiveReports.Document
#End Region

Partial Public Class AReportJ0901_02
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "プロパティ"
    Private WithEvents fldDay As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldWDay As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSrvJyokyo As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldNyuinGh As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldNyuinSien As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSyhBrf As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSyhLnc As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSyhSpr As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKnsDay As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblConfSeal As DataDynamics.ActiveReports.Label
    Private WithEvents fldBikou As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDonichiSien As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label8 As DataDynamics.ActiveReports.Label
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The client number is spread over ten separate text boxes, suffixed _01 to _10, instead of
    ''' one field. Any code that fills it must set all ten, and keep the suffix order.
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
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJkyMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The provider number uses the same ten-box split as fldJkyNo_01 to _10. Both sets should be
    ''' changed together so the two numbers keep matching widths.
    ''' </summary>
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
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents fldHkfUmu As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label7 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Year and month are two separate fields, so each must be filled on its own.
    ''' </summary>
    Private WithEvents fldTopMonth As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTopYear As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label63 As DataDynamics.ActiveReports.Label
    Private WithEvents fldHkfDayTnk As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label64 As DataDynamics.ActiveReports.Label
    Private WithEvents Label65 As DataDynamics.ActiveReports.Label
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label66 As DataDynamics.ActiveReports.Label
    Private WithEvents Label9 As DataDynamics.ActiveReports.Label
    Private WithEvents Label10 As DataDynamics.ActiveReports.Label
    Private WithEvents Label13 As DataDynamics.ActiveReports.Label
    Private WithEvents Label12 As DataDynamics.ActiveReports.Label
    Private WithEvents Label67 As DataDynamics.ActiveReports.Label
    Private WithEvents Label68 As DataDynamics.ActiveReports.Label
    Private WithEvents Label70 As DataDynamics.ActiveReports.Label
    Private WithEvents Label71 As DataDynamics.ActiveReports.Label
    Private WithEvents Label72 As DataDynamics.ActiveReports.Label
    Private WithEvents Label73 As DataDynamics.ActiveReports.Label
    Private WithEvents Label74 As DataDynamics.ActiveReports.Label
    Private WithEvents Label75 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The meal unit prices are separate fields from the per-day meal fields fldSyhBrf, fldSyhLnc
    ''' and fldSyhSpr. A meal added to one group needs a matching field in the other.
    ''' </summary>
    Private WithEvents fldSyhBrfTnk As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSyhLncTnk As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSyhSprTnk As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSyhDayTnk As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label76 As DataDynamics.ActiveReports.Label
    Private WithEvents Label77 As DataDynamics.ActiveReports.Label
    Private WithEvents Label78 As DataDynamics.ActiveReports.Label
    Private WithEvents Label79 As DataDynamics.ActiveReports.Label
    Private WithEvents Label80 As DataDynamics.ActiveReports.Label
    Private WithEvents Label81 As DataDynamics.ActiveReports.Label
    Private WithEvents Label82 As DataDynamics.ActiveReports.Label
#End Region

End Class
