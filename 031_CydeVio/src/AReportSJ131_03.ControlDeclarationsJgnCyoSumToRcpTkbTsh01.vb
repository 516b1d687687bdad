' Declares, in one part of the partial class AReportSJ131_03 derived from the ActiveReports
' ActiveReport type, the labels and text boxes the report holds as private WithEvents fields.
' Every part of the partial class shares these fields, so any of them can read or set a control,
' while code outside the class cannot. Each field starts as Nothing and must be given a control
' instance before its properties are read, or a NullReferenceException follows.
Partial Public Class AReportSJ131_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' WithEvents turns each field into a property, so a method declared with Handles on one of
    ''' these controls follows whatever instance is currently assigned. Assigning a new control
    ''' moves those handlers from the old instance to the new one.
    ''' </summary>
    Private WithEvents Label161 As DataDynamics.ActiveReports.Label
    Private WithEvents Label162 As DataDynamics.ActiveReports.Label
    Private WithEvents Label164 As DataDynamics.ActiveReports.Label
    Private WithEvents Label165 As DataDynamics.ActiveReports.Label
    Private WithEvents Label166 As DataDynamics.ActiveReports.Label
    Private WithEvents Label167 As DataDynamics.ActiveReports.Label
    Private WithEvents Label168 As DataDynamics.ActiveReports.Label
    Private WithEvents Label169 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Each fld series here is named with suffixes _01 through _06, so it holds six text boxes.
    ''' Because these names bind at compile time, renaming one breaks every reference that still
    ''' uses the old name.
    ''' </summary>
    Private WithEvents fldJgnCyoSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyoSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyoSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyoSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyoSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyoSum_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' fldCyoRyoFtnSum repeats the six-suffix layout of fldJgnCyoSum as its own separate set of
    ''' fields.
    ''' </summary>
    Private WithEvents fldCyoRyoFtnSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' fldJgkRyoFtnSum completes a run of three six-member series declared back to back.
    ''' </summary>
    Private WithEvents fldJgkRyoFtnSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label193 As DataDynamics.ActiveReports.Label
    Private WithEvents Label194 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' fldDecRyoFtn01 and fldDecRyoFtn02 add a group number before the suffix. For example,
    ''' fldDecRyoFtn02_04 is the fourth member of the second group.
    ''' </summary>
    Private WithEvents fldDecRyoFtn01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn02_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' fldDecRyoFtnSum uses the same _01 to _06 suffixes as the two numbered groups above it, so a
    ''' matching suffix can be found in all three series.
    ''' </summary>
    Private WithEvents fldDecRyoFtnSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtnSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtnSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtnSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtnSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtnSum_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label176 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' fldRcpKigKyf repeats the two-groups-then-Sum layout: 01_01 to 01_06, 02_01 to 02_06, then
    ''' Sum_01 to Sum_06, eighteen text boxes in all.
    ''' </summary>
    Private WithEvents fldRcpKigKyf01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf02_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyfSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyfSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyfSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyfSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyfSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyfSum_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label195 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Unlike the six-member series above, fldRcpTkbTsh01 has only suffixes _01 to _03 in this
    ''' declaration list.
    ''' </summary>
    Private WithEvents fldRcpTkbTsh01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh01_03 As DataDynamics.ActiveReports.TextBox

End Class
