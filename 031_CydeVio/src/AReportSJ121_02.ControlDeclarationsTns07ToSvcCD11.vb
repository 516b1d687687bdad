' Declares ActiveReports TextBox controls for the AReportSJ121_02 report, arranged in repeating
' groups that share a two-digit suffix from 07 through 11. Each full group here (08, 09 and 10)
' has the same order: one fldSvcNxMei box, six fldSvcCD boxes, four fldTns boxes, two fldCnt
' boxes, five fldSvcTns boxes and one fldTekiyou box. Because the class is Partial, these fields
' belong to the same report object as members declared in its other partial declarations, and code
' there reaches them by name. Nothing here assigns them, so each stays Nothing until something
' creates it.
Partial Public Class AReportSJ121_02
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "帳票内で使用する変数の定義"
    ''' <summary>
    ''' The first two digits of the suffix pick the group and the last two give the position within
    ''' that group's run of boxes of the same kind.
    ''' </summary>
    Private WithEvents fldTns07_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns07_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns07_04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Each group has two fldCnt boxes, indexed 01 and 02.
    ''' </summary>
    Private WithEvents fldCnt07_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt07_02 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Each group has five fldSvcTns boxes. Every field here is declared WithEvents, so assigning a
    ''' new TextBox detaches any Handles-clause handlers from the old instance and attaches them to
    ''' the new one.
    ''' </summary>
    Private WithEvents fldSvcTns07_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns07_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns07_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns07_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns07_05 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' A single fldTekiyou box closes each group, directly before the next group's fldSvcNxMei box.
    ''' </summary>
    Private WithEvents fldTekiyou07 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Group 08 starts here and matches 09 and 10 member for member. Adding or removing a box in
    ''' one group breaks that shared suffix pattern unless the other groups get the same change.
    ''' </summary>
    Private WithEvents fldSvcNxMei08 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The six fldSvcCD boxes, 01 to 06, are the longest run in each group.
    ''' </summary>
    Private WithEvents fldSvcCD08_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD08_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD08_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD08_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD08_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD08_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns08_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns08_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns08_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns08_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt08_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt08_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns08_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns08_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns08_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns08_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns08_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTekiyou08 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Reading a property such as Text on any of these fields before it is assigned throws a
    ''' NullReferenceException, because an unassigned WithEvents field is Nothing.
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
    ''' <summary>
    ''' Group 10 repeats the same order of boxes as groups 08 and 09.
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
    ''' <summary>
    ''' Group 11 begins here with the same fldSvcNxMei-then-fldSvcCD order as the earlier groups.
    ''' </summary>
    Private WithEvents fldSvcNxMei11 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD11_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD11_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD11_03 As DataDynamics.ActiveReports.TextBox
#End Region

End Class
