' Declares, as one part of a partial class derived from the ActiveReports ActiveReport base, the
' label and text box fields that this report uses for three families of values. Each family is
' laid out by name as a grid: the number after the family prefix picks a group, the two-digit
' suffix picks a position within that group, and a group named Sum repeats the same suffixes.
' Because every field is declared WithEvents, a method in the class can handle its events through
' a Handles clause, and each field stays Nothing until some code assigns a control to it.
Partial Public Class AReportSJ221
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' The four labels use standalone numbers that do not follow the text box naming scheme, so
    ''' their names give no link to any particular family or group below.
    ''' </summary>
    Private WithEvents Label189 As DataDynamics.ActiveReports.Label
    Private WithEvents Label175 As DataDynamics.ActiveReports.Label
    Private WithEvents Label176 As DataDynamics.ActiveReports.Label
    Private WithEvents Label177 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' First family: groups 01 to 04, each with suffixes _01 through _06, which gives 24 boxes
    ''' before its Sum group. When adding a position, extend every group, Sum included, so that all
    ''' groups keep the same set of suffixes.
    ''' </summary>
    Private WithEvents fldCyoRyoFtn01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn02_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn03_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn04_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The Sum group of the first family uses the same six suffixes as groups 01 to 04, so suffix
    ''' _03 here lines up by name with fldCyoRyoFtn01_03 through fldCyoRyoFtn04_03.
    ''' </summary>
    Private WithEvents fldCyoRyoFtnSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Second family mirrors the first exactly: four numbered groups of six plus a Sum group, 30
    ''' text boxes in all. Code that builds names for one family can reach the matching fields here
    ''' by swapping the prefix.
    ''' </summary>
    Private WithEvents fldJgkRyoFtn01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn02_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn03_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn04_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Sum group of the second family, again suffixes _01 to _06, matching the first family's Sum
    ''' group one to one.
    ''' </summary>
    Private WithEvents fldJgkRyoFtnSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Third family has only group 01 and only suffixes _01 through _04; it declares no _05, _06 or
    ''' Sum fields, so names built from the pattern of the other two families do not all exist here.
    ''' </summary>
    Private WithEvents fldDecRyoFtn01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn01_04 As DataDynamics.ActiveReports.TextBox

End Class
