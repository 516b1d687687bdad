' Declares private TextBox controls for the partial report class AReportSJ121_03, which builds on
' the ActiveReports ActiveReport base. Each name joins a prefix, a row key (01 to 04 or Sum) and a
' column index 01 to 06, so the names read as a grid. Declaring a field creates no control, and
' each field holds Nothing until it is assigned. WithEvents lets methods in any part of this
' partial class handle the boxes' events through Handles clauses, so renaming a field means
' renaming it in those clauses too. The Imports statements apply only to this file.
Imports IxtaTix
Imports DordaVo

Partial Public Class AReportSJ121_03
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "フィールド"
    ''' <summary>
    ''' The CyoRyoFtn block continues here from row 02, column 03. Column indexes are two-digit, so
    ''' names sort in row-then-column order, and any lookup built from a name string must use the
    ''' same zero padding.
    ''' </summary>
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
    ''' The Sum row repeats the six-column layout, so Sum column n lines up by name with column n of
    ''' the numbered rows. For example, fldCyoRyoFtnSum_03 pairs with fldCyoRyoFtn02_03,
    ''' fldCyoRyoFtn03_03 and fldCyoRyoFtn04_03.
    ''' </summary>
    Private WithEvents fldCyoRyoFtnSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_06 As DataDynamics.ActiveReports.TextBox
    '事業勘定---->
    Private WithEvents fldJgkRyoFtn01_01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The JgkRyoFtn block copies the CyoRyoFtn layout exactly: four numbered rows and a Sum row of
    ''' six columns each, 30 fields in all. A change to the column count in one block should be
    ''' mirrored here to keep the names aligned.
    ''' </summary>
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
    ''' These are the Sum fields for JgkRyoFtn, using the same column numbering as the rows above.
    ''' </summary>
    Private WithEvents fldJgkRyoFtnSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_06 As DataDynamics.ActiveReports.TextBox
    '介護勘定---->
    Private WithEvents fldDecRyoFtn01_01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The DecRyoFtn block uses the same prefix, row and column naming, and in this file it runs
    ''' from row 01, column 01 through row 03, column 03.
    ''' </summary>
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
    Private WithEvents fldDecRyoFtn03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn03_03 As DataDynamics.ActiveReports.TextBox
#End Region

End Class
