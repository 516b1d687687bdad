' Declares, as private fields of a partial ActiveReports report class, the text box and label
' controls for a block of numbered rows and for two groups after it. Each field is WithEvents, so
' any method of the class can handle a control's events with a Handles clause that names the
' field. Each field starts as Nothing and must be given a control instance before code reads or
' sets its properties. Option Strict Off lets code in this file use implicit narrowing conversions
' and late binding on these controls.
Option Strict Off
Option Explicit On

Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports DordaVo.clsCommonProcedure
Imports DordaVo.CommData

Partial Public Class AReportSJ121_03
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' Row 11's code fields continue here at _04 to _06. Rows 12 and 13 repeat the full set, so
    ''' adding a row means declaring six SvcCD, four Tns, two Cnt, five SvcTns and one Tekiyou
    ''' field, in that order.
    ''' </summary>
    Private WithEvents fldSvcCD11_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD11_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD11_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Each row has four Tns fields, _01 to _04, between its code fields and its Cnt pair.
    ''' </summary>
    Private WithEvents fldTns11_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns11_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns11_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns11_04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Each row has two Cnt fields, _01 and _02.
    ''' </summary>
    Private WithEvents fldCnt11_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt11_02 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' There are five SvcTns fields per row but four Tns fields, so a loop that covers both groups
    ''' needs a separate bound for each.
    ''' </summary>
    Private WithEvents fldSvcTns11_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns11_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns11_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns11_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns11_05 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Tekiyou is the last field of each row's set.
    ''' </summary>
    Private WithEvents fldTekiyou11 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Row 12 begins with a SvcNxMei field and then has the same suffixes, in the same order, as
    ''' row 11.
    ''' </summary>
    Private WithEvents fldSvcNxMei12 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD12_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD12_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD12_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD12_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD12_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD12_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns12_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns12_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns12_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns12_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt12_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt12_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns12_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns12_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns12_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns12_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns12_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTekiyou12 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Row 13 is the last numbered row declared here, and its fields match row 12 one for one.
    ''' </summary>
    Private WithEvents fldSvcNxMei13 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD13_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD13_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD13_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD13_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD13_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD13_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns13_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns13_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns13_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns13_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt13_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt13_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns13_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns13_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns13_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns13_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns13_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTekiyou13 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' These two fields are declared as Label, not TextBox, so code that treats the nearby fields
    ''' as TextBox cannot handle them the same way.
    ''' </summary>
    Private WithEvents Label123 As DataDynamics.ActiveReports.Label
    Private WithEvents Label124 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The SvcSyr group has four entries, 01 to 04. Each entry has three fields: CD_01, CD_02 and
    ''' Mei.
    ''' </summary>
    Private WithEvents fldSvcSyrCD01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcSyrCD01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcSyrMei01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcSyrCD02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcSyrCD02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcSyrMei02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcSyrCD03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcSyrCD03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcSyrMei03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcSyrCD04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcSyrCD04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcSyrMei04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label126 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' SvcNis entry 01 has two fields, _01 and _02, after Label126.
    ''' </summary>
    Private WithEvents fldSvcNis01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcNis01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label127 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Entry 02 has one field, _01, after its own Label127. It is the last control declared in this
    ''' part of the class.
    ''' </summary>
    Private WithEvents fldSvcNis02_01 As DataDynamics.ActiveReports.TextBox


#End Region

End Class
