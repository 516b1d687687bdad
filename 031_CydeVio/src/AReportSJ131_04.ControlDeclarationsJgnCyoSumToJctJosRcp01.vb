' Declares, as one part of the ActiveReports report class, the Label and TextBox controls that its
' layout uses, each held in a private WithEvents field. The fields are only declared here, so each
' one stays Nothing until other code in the class creates and assigns it. Because the class is
' Partial, every part of it shares these same fields. WithEvents lets any method of the class
' handle a control's events through a Handles clause that names the field.
Partial Public Class AReportSJ131_04
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "デザイナで使用するコントロールの宣言"

    ''' <summary>
    ''' The Label fields carry only designer numbers, and those numbers have gaps. What each label
    ''' shows depends on how the control is configured, not on its declaration.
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
    ''' Fields in a group share a stem and differ only by the _01 to _06 suffix. Renaming a field
    ''' means changing every reference to it, including any Handles clause, because WithEvents
    ''' binding is by field name.
    ''' </summary>
    Private WithEvents fldJgnCyoSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyoSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyoSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyoSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyoSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyoSum_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' This group follows the same six-suffix pattern as the group above, so the same suffix across
    ''' groups is the only link visible between them.
    ''' </summary>
    Private WithEvents fldCyoRyoFtnSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label193 As DataDynamics.ActiveReports.Label
    Private WithEvents Label194 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Two numbered rows, 01 and 02, are declared before their Sum row. The RcpKigKyf fields
    ''' further down repeat the same 01, 02, Sum layout.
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
    ''' This Sum row comes after the 01 and 02 rows in declaration order, and it has the same six
    ''' suffixes.
    ''' </summary>
    Private WithEvents fldDecRyoFtnSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtnSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtnSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtnSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtnSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtnSum_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label176 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The RcpKigKyf fields mirror the DecRyoFtn layout above: two numbered rows and then a Sum
    ''' row, each with suffixes _01 to _06.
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
    Private WithEvents Label177 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Only suffixes _01 to _04 are declared for this stem, so code that touches the fldJctJosRcp01
    ''' fields must not assume the six used by the groups above.
    ''' </summary>
    Private WithEvents fldJctJosRcp01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosRcp01_04 As DataDynamics.ActiveReports.TextBox
#End Region

End Class
