' Declares, as private fields of one partial piece of an ActiveReports report class, the text
' boxes and labels for a block of numbered field groups. The class inherits ActiveReport, so these
' controls belong to the report's layout. Each field is WithEvents, which lets any method in the
' class attach to a control's events with a Handles clause. The declarations assign nothing, so
' every field holds Nothing until code elsewhere in the class sets it. Any statement that reads
' one of these fields before then raises a NullReferenceException.
Partial Public Class AReportSJ121
	Inherits DataDynamics.ActiveReports.ActiveReport
    ''' <summary>
    ''' The group with suffix 11 starts here at fldSvcCD11_04 and runs to fldTekiyou11. It follows
    ''' the same order of prefixes as groups 12 and 13 below, so code that builds field names from a
    ''' group number and an index can match them.
    ''' </summary>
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
    ''' <summary>
    ''' Group 12 holds 19 text boxes. In order they are one SvcNxMei, SvcCD _01 to _06, Tns _01 to
    ''' _04, Cnt _01 to _02, SvcTns _01 to _05, and one Tekiyou. If you add or rename a member, make
    ''' the same change in groups 11 and 13 so the three groups keep the same shape.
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
    ''' Group 13 matches group 12 field for field and differs only in the two-digit suffix, so 12
    ''' becomes 13 in every name.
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
    ''' Label123 and Label124 are declared as Label, not TextBox. They end the numbered 11 to 13
    ''' groups and come before the SvcSyr groups.
    ''' </summary>
    Private WithEvents Label123 As DataDynamics.ActiveReports.Label
    Private WithEvents Label124 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Four SvcSyr groups follow, numbered 01 to 04. Each has two CD text boxes with suffixes _01
    ''' and _02 and one Mei text box. For example, group 03 is fldSvcSyrCD03_01, fldSvcSyrCD03_02
    ''' and fldSvcSyrMei03.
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
    ''' <summary>
    ''' Label126 sits between the SvcSyr groups and the SvcNis fields. Label127 below sits in the
    ''' same way between fldSvcNis01_02 and fldSvcNis02_01.
    ''' </summary>
    Private WithEvents Label126 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The SvcNis fields use a two-level suffix. The first number is the group and the second is
    ''' the index within it, so fldSvcNis01_02 is the second box of group 01.
    ''' </summary>
    Private WithEvents fldSvcNis01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcNis01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label127 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' This file declares only index _01 for group 02.
    ''' </summary>
    Private WithEvents fldSvcNis02_01 As DataDynamics.ActiveReports.TextBox
End Class
