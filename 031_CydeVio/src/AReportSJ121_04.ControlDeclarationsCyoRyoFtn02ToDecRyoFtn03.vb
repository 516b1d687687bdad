' Declares a grid of private text box controls for a partial report class derived from the
' ActiveReports ActiveReport base, grouped by prefix and group number, with each group numbered by
' column suffixes _01 through _06. Every field is declared WithEvents, so a method in the class
' can attach to a control's events with a Handles clause, and assigning a new TextBox to a field
' moves those handlers to the new instance. Each field holds Nothing until a TextBox is assigned
' to it, so using one before then raises a NullReferenceException.
Partial Public Class AReportSJ121_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' The CyoRyoFtn02 fields here cover only columns _04 to _06, while the groups after them each
    ''' hold all six columns.
    ''' </summary>
    Private WithEvents fldCyoRyoFtn02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn02_06 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' CyoRyoFtn03 and CyoRyoFtn04 each declare the full set of six columns, _01 to _06, with the
    ''' same suffixes as every other group.
    ''' </summary>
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
    ''' The Sum group reuses the six column suffixes of the numbered Cyo groups, so a given column
    ''' number, e.g. _03, appears exactly once in CyoRyoFtn03, CyoRyoFtn04 and CyoRyoFtnSum.
    ''' </summary>
    Private WithEvents fldCyoRyoFtnSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_06 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' The Jgk fields repeat the Cyo layout in full: numbered groups 01 to 04, then a Sum group,
    ''' each with six columns.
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

    ''' <summary>
    ''' JgkRyoFtn03 keeps the same six-column shape as its neighbours.
    ''' </summary>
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
    ''' This is the Sum group for the Jgk prefix, with six columns matching CyoRyoFtnSum column for
    ''' column.
    ''' </summary>
    Private WithEvents fldJgkRyoFtnSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_06 As DataDynamics.ActiveReports.TextBox


    ''' <summary>
    ''' The Dec fields have no Sum group; groups 01 and 02 each hold the usual six columns.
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
    ''' DecRyoFtn03 declares only four fields, _01 to _04, so columns 05 and 06 have no field in
    ''' this group, unlike DecRyoFtn01 and DecRyoFtn02.
    ''' </summary>
    Private WithEvents fldDecRyoFtn03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn03_04 As DataDynamics.ActiveReports.TextBox

End Class
