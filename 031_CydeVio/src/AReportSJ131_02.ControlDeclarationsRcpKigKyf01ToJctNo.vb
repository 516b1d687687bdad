' Declares, as one part of a partial report class that derives from the ActiveReports report base,
' the text-box, label and section fields the report layout uses. The fields follow a grid pattern:
' each named group has a row tag (01, 02 or Sum) and a column suffix from _01 to _06, so one
' logical value spread across six columns maps to six separate controls. Every field is declared
' WithEvents, so any method in the class can bind to a control's events with a Handles clause, and
' that binding follows whatever instance is later assigned to the field.
Partial Public Class AReportSJ131_02
    Inherits DataDynamics.ActiveReports.ActiveReport
    ''' <summary>
    ''' The remaining column text boxes of the first RcpKigKyf row. The column number is the
    ''' two-digit part after the underscore, so code that targets column n must use the field ending
    ''' in that number.
    ''' </summary>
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
    ''' <summary>
    ''' The Sum row repeats the same six-column layout as rows 01 and 02, so each column suffix is
    ''' shared by all three rows of that column.
    ''' </summary>
    Private WithEvents fldRcpKigKyfSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyfSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyfSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyfSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyfSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyfSum_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Labels are typed as ActiveReports Label, not TextBox. Their numeric names carry no layout
    ''' meaning and must be referenced exactly as they stand.
    ''' </summary>
    Private WithEvents Label195 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The RcpTkbTsh block mirrors the layout above: rows 01, 02 and Sum, each with columns _01 to
    ''' _06, for eighteen text boxes in all.
    ''' </summary>
    Private WithEvents fldRcpTkbTsh01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTsh02_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTshSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTshSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTshSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTshSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTshSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpTkbTshSum_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label177 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' JctJosRcp follows the same eighteen-field pattern. Changing the column count therefore means
    ''' adding or removing one field per row in each such block.
    ''' </summary>
    Private WithEvents fldJctJosRcp01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp02_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcpSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcpSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcpSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcpSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcpSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcpSum_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' These are section fields, not controls. Because they are declared WithEvents, handlers can
    ''' react to page header and footer section events through Handles clauses.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents Label20 As DataDynamics.ActiveReports.Label
    Private WithEvents Label21 As DataDynamics.ActiveReports.Label
    Private WithEvents Label24 As DataDynamics.ActiveReports.Label
    Private WithEvents Label26 As DataDynamics.ActiveReports.Label
    Private WithEvents Label60 As DataDynamics.ActiveReports.Label
    Private WithEvents Label61 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Six ScyCD text boxes, one per column suffix, without the row split used by the blocks above.
    ''' </summary>
    Private WithEvents fldScyCD_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The JctNo field uses the same _01 column-suffix convention as the column groups above.
    ''' </summary>
    Private WithEvents fldJctNo_01 As DataDynamics.ActiveReports.TextBox
End Class
