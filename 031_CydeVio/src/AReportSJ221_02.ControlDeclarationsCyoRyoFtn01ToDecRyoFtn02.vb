' Declares private text box fields for the report class, all of the ActiveReports TextBox type and
' grouped into three name families. Each family is a grid: a row number follows the prefix and a
' column number from 01 to 06 follows the underscore, so adding a row means adding all six columns
' to keep the grid complete. The fields are WithEvents, so other parts of this partial class can
' bind handlers to them with Handles clauses. Nothing here assigns them, so each reference stays
' Nothing until the class assigns an instance.
#Region "Usings"
Imports System.Drawing.Printing
Imports System.Data.SqlTypes
Imports YJComPreviewDll.PreviewDlg
#End Region

''' <summary>
''' 書類３情報編集帳票(特定診療費（算定）初診･電話等再診料・外来診療料を除く特定器材)クラス
''' </summary>
''' <remarks></remarks>
Partial Public Class AReportSJ221_02
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "Private Member"
    '特定診療費(特定保険医療材料・特定薬剤）（算定）にて請求項目の追加
    Private WithEvents fldCyoRyoFtn01_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Rows 02 to 04 of the CyoRyoFtn grid continue row 01, which begins just above. Each row holds
    ''' columns 01 to 06, so every row and column pair from 02_01 to 04_06 names exactly one field.
    ''' </summary>
    Private WithEvents fldCyoRyoFtn02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn02_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Because each field is WithEvents, Visual Basic wraps it in a property, and assigning a new
    ''' TextBox moves any Handles bindings from the old instance to the new one.
    ''' </summary>
    Private WithEvents fldCyoRyoFtn03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn03_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Row 04 is the last numbered row of this family; a new row needs its own six declarations to
    ''' keep the naming pattern intact.
    ''' </summary>
    Private WithEvents fldCyoRyoFtn04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtn04_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The Sum row uses the same six column suffixes as the numbered rows, so column n of the Sum
    ''' row lines up by name with column n of rows 01 to 04.
    ''' </summary>
    Private WithEvents fldCyoRyoFtnSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_06 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' The JgkRyoFtn family repeats the CyoRyoFtn layout in full: rows 01 to 04 plus a Sum row, six
    ''' columns each, for 30 fields from 01_01 through Sum_06.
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
    ''' As in the family above, these six fields share their column suffixes with the numbered rows,
    ''' so each Sum_n pairs with column n of rows 01 to 04.
    ''' </summary>
    Private WithEvents fldJgkRyoFtnSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_06 As DataDynamics.ActiveReports.TextBox

    '特定診療費(特定保険医療材料・特定薬剤）（単価）注）単価項目は10項目しかない為、
    '単価(5.10)に特定保険医療材料・特定薬剤）（薬価）を入れないで、
    '代わりに単価(5.7)の中に特定保険医療材料・特定薬剤）（薬価）を出力する
    Private WithEvents fldDecRyoFtn01_01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' These continue row 01 of the DecRyoFtn family, whose first column begins just above. The
    ''' family has only rows 01 and 02 and no Sum row.
    ''' </summary>
    Private WithEvents fldDecRyoFtn01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn01_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Row 02 is the last row of the DecRyoFtn family, so the family holds twelve fields, 01_01
    ''' through 02_06. Code written against the other two families cannot assume a row 03, a row 04
    ''' or a Sum row here.
    ''' </summary>
    Private WithEvents fldDecRyoFtn02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn02_06 As DataDynamics.ActiveReports.TextBox

#End Region

End Class
