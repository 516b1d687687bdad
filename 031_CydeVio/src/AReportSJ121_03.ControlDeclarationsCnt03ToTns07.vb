' Declares TextBox controls as private fields of the ActiveReports report class AReportSJ121_03,
' grouped by a two-digit number in each name, with each group repeating one fixed set of fields.
' Because the class is Partial, these fields join every other Partial declaration of
' AReportSJ121_03 into a single type, so code in any part can read or assign them. Each field is
' declared WithEvents, so methods of the class can handle a control's events with a Handles clause
' that names the field. Option Strict Off applies only to this file and permits implicit narrowing
' conversions and late binding within it.
Option Strict Off
Option Explicit On


Partial Public Class AReportSJ121_03
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "テキストボックス"
    ''' <summary>
    ''' The 03 fields here follow the same order as the end of each later group: Cnt, then SvcTns 01
    ''' to 05, then Tekiyou.
    ''' </summary>
    Private WithEvents fldCnt03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTekiyou03 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Group 04 shows the full set of 19 fields per group: one SvcNxMei, SvcCD 01 to 06, Tns 01 to
    ''' 04, Cnt 01 to 02, SvcTns 01 to 05 and one Tekiyou. The first two digits of each suffix give
    ''' the group and the last two give the position within that kind. The counts differ by kind,
    ''' six SvcCD against five SvcTns and four Tns, so code that loops over a kind cannot assume one
    ''' shared count.
    ''' </summary>
    Private WithEvents fldSvcNxMei04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTekiyou04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Group 05 repeats the 04 layout field for field, with 05 in place of 04 in every name.
    ''' </summary>
    Private WithEvents fldSvcNxMei05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD05_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD05_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD05_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD05_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD05_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD05_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns05_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns05_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns05_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns05_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt05_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt05_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns05_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns05_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns05_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns05_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns05_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTekiyou05 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Group 06 repeats the same 19-field layout again, with suffix 06.
    ''' </summary>
    Private WithEvents fldSvcNxMei06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD06_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD06_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD06_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD06_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD06_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD06_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns06_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns06_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns06_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns06_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt06_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt06_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns06_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns06_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns06_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns06_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns06_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTekiyou06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Group 07 opens in the same order: SvcNxMei, then six SvcCD fields, then the Tns fields.
    ''' </summary>
    Private WithEvents fldSvcNxMei07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD07_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD07_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD07_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD07_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD07_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD07_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Each field holds Nothing until a TextBox instance is assigned to it, so reading a property
    ''' through it before that assignment raises a NullReferenceException.
    ''' </summary>
    Private WithEvents fldTns07_01 As DataDynamics.ActiveReports.TextBox
#End Region

End Class
