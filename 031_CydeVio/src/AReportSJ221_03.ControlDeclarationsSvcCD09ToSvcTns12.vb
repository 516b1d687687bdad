' Declares text box fields for the ActiveReports report AReportSJ221_03, arranged as repeating
' rows whose names carry a two-digit row number from 09 to 12 and a column suffix. Rows 10 and 11
' each hold a SvcNxMei box, six SvcCD boxes, four Tns, two Cnt and five SvcTns boxes, and end with
' a Tekiyou box. Row 09 starts at SvcCD09_02, and row 12 stops at SvcTns12_04. The fields are
' declared WithEvents, so event handlers can be bound to them with Handles clauses, and assigning
' a new control to a field moves those bindings onto it. The file only declares the fields; each
' one is Nothing until a control is assigned to it.
Partial Public Class AReportSJ221_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' Row 09 begins here with its SvcCD boxes _02 to _06, following the same suffix order that
    ''' rows 10 to 12 use with _01 to _06.
    ''' </summary>
    Private WithEvents fldSvcCD09_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD09_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD09_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD09_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD09_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The Tns boxes for row 09 are numbered _01 to _04, matching the four Tns boxes in each later
    ''' row.
    ''' </summary>
    Private WithEvents fldTns09_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns09_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns09_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns09_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt09_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt09_02 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Row 09 has five SvcTns boxes, _01 to _05, as row 10 and row 11 do.
    ''' </summary>
    Private WithEvents fldSvcTns09_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns09_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns09_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns09_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns09_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTekiyou09 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Each row from 10 on starts with a SvcNxMei box, then the SvcCD boxes. When adding a row,
    ''' copy this order so that the names and suffixes of each group stay the same.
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
    ''' Row 11 repeats row 10 field for field; only the row number in each name changes.
    ''' </summary>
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
    ''' <summary>
    ''' Row 12 follows the same layout, ending here at SvcTns12_04.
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
    ''' <summary>
    ''' Because this field is WithEvents, replacing its control at run time moves any Handles-bound
    ''' handlers onto the new instance.
    ''' </summary>
    Private WithEvents fldSvcTns12_04 As DataDynamics.ActiveReports.TextBox
End Class
