Partial Public Class AReportK26
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents Label23 As DataDynamics.ActiveReports.Label
    Private WithEvents Label24 As DataDynamics.ActiveReports.Label
    Private WithEvents Label25 As DataDynamics.ActiveReports.Label
    Private WithEvents Label26 As DataDynamics.ActiveReports.Label
    Private WithEvents Label27 As DataDynamics.ActiveReports.Label
    Private WithEvents Label29 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Each provision row is a set of fields sharing one suffix (_01 to _04): a number, a date, an
    ''' amount and two reason checkboxes. The report has room for four provision rows only. Adding a
    ''' row means declaring every field of the set with the next suffix.
    ''' </summary>
    Private WithEvents fldTNo_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTNo_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTNo_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTNo_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTToDay_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTToDay_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTToDay_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTToDay_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTKiTeikyouRyou_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTKiTeikyouRyou_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTKiTeikyouRyou_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTKiTeikyouRyou_04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Each provision row has two reason checkboxes, Riyuu1 and Riyuu2, with the row suffix after
    ''' the number.
    ''' </summary>
    Private WithEvents chkTRiyuu1_01 As DataDynamics.ActiveReports.CheckBox
    Private WithEvents chkTRiyuu2_01 As DataDynamics.ActiveReports.CheckBox
    Private WithEvents chkTRiyuu1_02 As DataDynamics.ActiveReports.CheckBox
    Private WithEvents chkTRiyuu2_02 As DataDynamics.ActiveReports.CheckBox
    Private WithEvents chkTRiyuu1_03 As DataDynamics.ActiveReports.CheckBox
    Private WithEvents chkTRiyuu2_03 As DataDynamics.ActiveReports.CheckBox
    Private WithEvents chkTRiyuu1_04 As DataDynamics.ActiveReports.CheckBox
    Private WithEvents chkTRiyuu2_04 As DataDynamics.ActiveReports.CheckBox
    Private WithEvents Label48 As DataDynamics.ActiveReports.Label
    Private WithEvents Label49 As DataDynamics.ActiveReports.Label
    Private WithEvents Label50 As DataDynamics.ActiveReports.Label
    Private WithEvents Label51 As DataDynamics.ActiveReports.Label
    Private WithEvents Label52 As DataDynamics.ActiveReports.Label
    Private WithEvents Label53 As DataDynamics.ActiveReports.Label
    Private WithEvents Label54 As DataDynamics.ActiveReports.Label
    Private WithEvents Label55 As DataDynamics.ActiveReports.Label
    Private WithEvents Label8 As DataDynamics.ActiveReports.Label
    Private WithEvents Label9 As DataDynamics.ActiveReports.Label
    Private WithEvents Label10 As DataDynamics.ActiveReports.Label
    Private WithEvents Label14 As DataDynamics.ActiveReports.Label
    Private WithEvents Label22 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The certificate number is spread over ten boxes, _01 to _10. Changing the box count changes
    ''' how the number must be split when the report is filled.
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
    Private WithEvents Label12 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJkyMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJidouMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label17 As DataDynamics.ActiveReports.Label
    Private WithEvents Label18 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Each contracted-service row is a set of fields sharing one suffix (_01 to _04): a number, a
    ''' service name and an amount. The start dates further down also belong to this set, so they
    ''' must keep matching suffixes.
    ''' </summary>
    Private WithEvents fldFNo_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldFNo_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldFNo_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldFNo_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldFSvcMei_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldFSvcMei_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldFSvcMei_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldFSvcMei_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldFKeiyakuRyou_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldFKeiyakuRyou_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldFKeiyakuRyou_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldFKeiyakuRyou_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label19 As DataDynamics.ActiveReports.Label
    Private WithEvents Label20 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The start date with suffix _01 belongs to the same service row as fldFNo_01 and
    ''' fldFSvcMei_01.
    ''' </summary>
    Private WithEvents fldFFromDay_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldFFromDay_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldFFromDay_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldFFromDay_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label21 As DataDynamics.ActiveReports.Label
    Private WithEvents Label40 As DataDynamics.ActiveReports.Label
    Private WithEvents Label41 As DataDynamics.ActiveReports.Label
End Class
