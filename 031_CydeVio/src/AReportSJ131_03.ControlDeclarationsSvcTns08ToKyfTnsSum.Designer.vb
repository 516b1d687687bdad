Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ131_03
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "デザイナーで設定したコントロール"
    ''' <summary>
    ''' WithEvents lets this class bind handlers with Handles clauses, and assigning a new control
    ''' to the field moves those handlers to it. Removing WithEvents stops any such clause from
    ''' compiling.
    ''' </summary>
    Private WithEvents fldSvcTns08_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTekiyou08 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Rows 09 and 10 each hold the same set: one fldSvcNxMei, six fldSvcCD, four fldTns, two
    ''' fldCnt, five fldSvcTns and one fldTekiyou. Row 08 ends with the same last two kinds, so a
    ''' change to one row's shape leaves the rows unequal unless every row gets it.
    ''' </summary>
    Private WithEvents fldSvcNxMei09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD09_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD09_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD09_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD09_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD09_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD09_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns09_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns09_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns09_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns09_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt09_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt09_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns09_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns09_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns09_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns09_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns09_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTekiyou09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcNxMei10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD10_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD10_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD10_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD10_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD10_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD10_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns10_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns10_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns10_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns10_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt10_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt10_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns10_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns10_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns10_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns10_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns10_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTekiyou10 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The Label numbers do not follow declaration order, as Label125 comes after Label128.
    ''' </summary>
    Private WithEvents Label123 As DataDynamics.ActiveReports.Label
    Private WithEvents Label124 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' There are two slots, 01 and 02, and each has two fldSvcSyrCD parts and one fldSvcSyrMei.
    ''' </summary>
    Private WithEvents fldSvcSyrCD01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcSyrCD01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcSyrMei01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcSyrCD02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcSyrCD02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcSyrMei02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label126 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' fldSvcNis uses the same 01 and 02 slot numbers as fldSvcSyrCD, with two parts for each slot.
    ''' </summary>
    Private WithEvents fldSvcNis01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcNis01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label127 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSvcNis02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcNis02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label128 As DataDynamics.ActiveReports.Label
    Private WithEvents Label125 As DataDynamics.ActiveReports.Label
    Private WithEvents Label131 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' fldKyfTns01 and fldKyfTns02 have six parts each, but fldKyfTnsSum has only three, so the sum
    ''' does not match the slot width one part for one part.
    ''' </summary>
    Private WithEvents fldKyfTns01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns02_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTnsSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTnsSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTnsSum_03 As DataDynamics.ActiveReports.TextBox
#End Region
End Class
