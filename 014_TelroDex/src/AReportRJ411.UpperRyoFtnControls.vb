' Declares the text box and label controls of an ActiveReports report as private WithEvents
' fields, so that methods in the class can attach to their events through Handles clauses. Nothing
' here assigns them, so each field stays Nothing until an instance is set, and it must be set
' before any code reads, positions or fills it. Assigning a new instance to a WithEvents field
' moves its Handles bindings to that instance. Option Strict Off permits late binding and implicit
' narrowing conversions in this file, while Option Explicit On still requires every variable to be
' declared.
Option Strict Off
Option Explicit On

Partial Public Class AReportRJ411
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "使用するWITH変数用エリア"
    ''' <summary>
    ''' Only suffixes 05_04, 05_05 and 05_06 exist for the fldSvcGaku prefix. Code that builds or
    ''' indexes these names must stay within those three, unlike the full grids that follow.
    ''' </summary>
    Private WithEvents fldSvcGaku05_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku05_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcGaku05_06 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' fldRyoFtn fields carry a two-part suffix: a first number from 01 to 05 and a second from 01
    ''' to 06, which gives 30 fields. For example, first number 03 with second number 02 is
    ''' fldRyoFtn03_02. Every combination in that range is declared once, with no gaps and no
    ''' duplicates.
    ''' </summary>
    Private WithEvents fldRyoFtn01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn02_06 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' The blank line only separates first numbers 01–02 from 03–05. The suffix sequence continues
    ''' without a break, so code looping over 01 to 05 reaches each of these fields.
    ''' </summary>
    Private WithEvents fldRyoFtn03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn03_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn04_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn05_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn05_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn05_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn05_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn05_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn05_06 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' fldJgkRyoFtn repeats the same 5 by 6 suffix grid as fldRyoFtn. Each fldRyoFtn field
    ''' therefore has exactly one partner with the identical suffix, for example fldRyoFtn04_06 and
    ''' fldJgkRyoFtn04_06. Adding or removing a suffix in one block breaks that one-to-one pairing
    ''' unless the other block changes too.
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
    ''' As in the first block, the blank line leaves the suffix grid unbroken from 03_01 through
    ''' 05_06.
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
    Private WithEvents fldJgkRyoFtn05_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn05_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn05_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn05_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn05_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtn05_06 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' The seven labels are numbered consecutively from 199 to 205 instead of using the two-part
    ''' suffixes above. Their names therefore cannot be matched to a text box by suffix.
    ''' </summary>
    Private WithEvents Label199 As DataDynamics.ActiveReports.Label
    Private WithEvents Label200 As DataDynamics.ActiveReports.Label
    Private WithEvents Label201 As DataDynamics.ActiveReports.Label
    Private WithEvents Label202 As DataDynamics.ActiveReports.Label
    Private WithEvents Label203 As DataDynamics.ActiveReports.Label
    Private WithEvents Label204 As DataDynamics.ActiveReports.Label
    Private WithEvents Label205 As DataDynamics.ActiveReports.Label
#End Region

End Class
