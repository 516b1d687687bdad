' Declares one part of a partial ActiveReports report class: the TextBox and Label controls that
' the class's other members can reach by name. Each is a Private WithEvents field, so any part of
' this class may attach event handlers to it with Handles clauses. Each field holds Nothing until
' something assigns it, so reading it earlier fails. Names follow a pattern of a kind, a two-digit
' group number and often an underscore with a per-box index. The index ranges differ by kind. No
' logic runs here; the declarations only fix each control's name and type for the rest of the
' class.
Partial Public Class AReportSJ221_03
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "フィールド"

    Private WithEvents fldSvcTns12_05 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldTekiyou12 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcNxMei13 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Each kind of 13-numbered box has its own index range: six for fldSvcCD13, four for fldTns13,
    ''' two for fldCnt13 and five for fldSvcTns13. A loop over one kind therefore cannot reuse
    ''' another kind's upper bound without going past the declared fields.
    ''' </summary>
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
    ''' Label123 and Label124 are typed as Label rather than TextBox, and their numbers do not line
    ''' up with the group numbers of the TextBox fields around them.
    ''' </summary>
    Private WithEvents Label123 As DataDynamics.ActiveReports.Label
    Private WithEvents Label124 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' There are four fldSvcSyr groups, 01 to 04. Each pairs two code boxes, _01 and _02, with one
    ''' fldSvcSyrMei box, so each group has three controls.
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
    ''' Each of the four fldSvcNis groups has two boxes, _01 and _02. Label126 to Label129 are
    ''' declared ahead of groups 01 to 04 in order, and Label130 follows group 04.
    ''' </summary>
    Private WithEvents fldSvcNis01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcNis01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label127 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSvcNis02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcNis02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label128 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSvcNis03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcNis03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label129 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSvcNis04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcNis04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label130 As DataDynamics.ActiveReports.Label
    Private WithEvents Label125 As DataDynamics.ActiveReports.Label
    Private WithEvents Label131 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' fldKyfTns groups 01 to 03 each run from _01 to _06, giving eighteen boxes. Group 04 is
    ''' declared only up to _04, so code indexing that group past _04 has no field to reach.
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
    Private WithEvents fldKyfTns03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns03_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns04_04 As DataDynamics.ActiveReports.TextBox

#End Region

End Class
