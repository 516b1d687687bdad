' Declares the TextBox controls of the AReportSJ221_02 ActiveReports report for numbered groups 09
' through 12, as one part of a partial class whose other parts share these same fields. Each
' declaration only creates a reference, which holds Nothing until other code assigns a control to
' it, so reading a field before that assignment raises a NullReferenceException. Because every
' field is WithEvents, a method in any part of the class can attach to its events with a Handles
' clause, and assigning a new control to a field moves those handlers from the old control to the
' new one.
Partial Public Class AReportSJ221_02
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "フィールド定義"
    ''' <summary>
    ''' In each field name, the two-digit number after the prefix picks the group, 09 to 12, and the
    ''' trailing number picks the position within that group's set of fields. Group 09's SvcCD
    ''' fields start here at _02, while groups 10 to 12 run from _01 to _06.
    ''' </summary>
    Private WithEvents fldSvcCD09_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD09_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD09_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD09_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD09_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Each group from 09 to 12 has four Tns fields, _01 to _04, and they come right after that
    ''' group's SvcCD fields.
    ''' </summary>
    Private WithEvents fldTns09_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns09_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns09_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns09_04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Each group from 09 to 12 has exactly one pair of Cnt fields, _01 and _02, and the pair sits
    ''' between the Tns and SvcTns fields.
    ''' </summary>
    Private WithEvents fldCnt09_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt09_02 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' SvcTns fields are separate controls from the Tns fields of the same group, so SvcTns09_01
    ''' and Tns09_01 hold their values independently.
    ''' </summary>
    Private WithEvents fldSvcTns09_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns09_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns09_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns09_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns09_05 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' fldTekiyou09 has no trailing index because groups 09, 10 and 11 each have a single Tekiyou
    ''' field, which follows that group's SvcTns fields.
    ''' </summary>
    Private WithEvents fldTekiyou09 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' A group's SvcNxMei field comes before its SvcCD fields, so this field opens group 10, and
    ''' groups 11 and 12 open the same way.
    ''' </summary>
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
    Private WithEvents fldSvcNxMei11 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD11_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD11_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD11_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD11_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD11_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD11_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns11_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns11_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns11_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns11_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt11_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt11_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns11_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns11_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns11_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns11_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns11_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTekiyou11 As DataDynamics.ActiveReports.TextBox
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
    ''' <summary>
    ''' Group 12's SvcTns fields go up to _04, while groups 09 to 11 go up to _05.
    ''' </summary>
    Private WithEvents fldSvcTns12_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns12_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns12_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns12_04 As DataDynamics.ActiveReports.TextBox
#End Region

End Class
