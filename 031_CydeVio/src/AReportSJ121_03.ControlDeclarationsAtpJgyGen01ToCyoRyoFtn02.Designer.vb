Partial Public Class AReportSJ121_03
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "プロパティー"

    ''' <summary>
    ''' Declared WithEvents so methods in this class can attach to these text boxes with Handles
    ''' clauses. Renaming a field means renaming it in every such clause.
    ''' </summary>
    Private WithEvents fldAtpJgyGen01_02 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpJgyGen01_03 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpJgyGen01_04 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpJgyGen01_05 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpJgyGen01_06 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' Each name is a prefix, a two-digit group number and a two-digit column number. For example,
    ''' fldAtpJgyGen02_03 is group 02, column 03, and each group runs from column 01 to 06.
    ''' </summary>
    Private WithEvents fldAtpJgyGen02_01 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpJgyGen02_02 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpJgyGen02_03 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpJgyGen02_04 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpJgyGen02_05 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpJgyGen02_06 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpJgyGen03_01 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpJgyGen03_02 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpJgyGen03_03 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpJgyGen03_04 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpJgyGen03_05 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpJgyGen03_06 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpJgyGen04_01 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpJgyGen04_02 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpJgyGen04_03 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpJgyGen04_04 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpJgyGen04_05 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpJgyGen04_06 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' The Sum fields are the totals row for the fldAtpJgyGen groups. They reuse the column numbers
    ''' 01 to 06, so column n of the totals lines up with column n of each group. Keep the suffixes
    ''' aligned when changing columns.
    ''' </summary>
    Private WithEvents fldAtpJgyGenSum_01 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpJgyGenSum_02 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpJgyGenSum_03 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpJgyGenSum_04 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpJgyGenSum_05 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpJgyGenSum_06 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' The fldAtpRyoFtn block repeats the same layout of numbered groups of six columns, followed
    ''' by its own Sum row.
    ''' </summary>
    Private WithEvents fldAtpRyoFtn01_01 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtn01_02 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtn01_03 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtn01_04 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtn01_05 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtn01_06 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtn02_01 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtn02_02 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtn02_03 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtn02_04 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtn02_05 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtn02_06 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtn03_01 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtn03_02 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtn03_03 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtn03_04 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtn03_05 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtn03_06 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtn04_01 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtn04_02 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtn04_03 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtn04_04 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtn04_05 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtn04_06 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' This is the totals row for the fldAtpRyoFtn groups, numbered by column like the group rows
    ''' above.
    ''' </summary>
    Private WithEvents fldAtpRyoFtnSum_01 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtnSum_02 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtnSum_03 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtnSum_04 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtnSum_05 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldAtpRyoFtnSum_06 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' The fldCyoRyoFtn block uses the same group and column numbering as the blocks above.
    ''' </summary>
    Private WithEvents fldCyoRyoFtn01_01 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldCyoRyoFtn01_02 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldCyoRyoFtn01_03 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldCyoRyoFtn01_04 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldCyoRyoFtn01_05 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldCyoRyoFtn01_06 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldCyoRyoFtn02_01 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldCyoRyoFtn02_02 As DataDynamics.ActiveReports.TextBox

#End Region

End Class
