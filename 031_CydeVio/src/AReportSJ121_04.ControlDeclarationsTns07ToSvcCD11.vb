' Declares the TextBox controls of an ActiveReports report as private fields of a partial class,
' grouped by a two-digit row index from 07 to 11. Each row repeats one naming pattern: a SvcNxMei
' cell, six SvcCD cells, four Tns cells, two Cnt cells, five SvcTns cells and one Tekiyou cell.
' Every field is declared WithEvents, so methods of this class can bind to a control's events with
' a Handles clause. None of the fields has an initializer, so each holds Nothing until code
' assigns a control to it.
Partial Public Class AReportSJ121_04
    Inherits DataDynamics.ActiveReports.ActiveReport
#Region "変数宣言"
    ''' <summary>
    ''' Tns cells are named by row index, then cell index from 01 to 04. The SvcCD, Cnt and SvcTns
    ''' groups use the same two-part naming with their own cell counts.
    ''' </summary>
    Private WithEvents fldTns07_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns07_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns07_04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Cnt cells come in a pair, _01 and _02, for each row.
    ''' </summary>
    Private WithEvents fldCnt07_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt07_02 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Each row has five SvcTns cells, _01 to _05, and only four Tns cells. The two groups
    ''' therefore cannot be matched index for index.
    ''' </summary>
    Private WithEvents fldSvcTns07_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns07_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns07_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns07_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns07_05 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Tekiyou is the only cell in a row without a cell index suffix, and it is the last
    ''' declaration in each row group.
    ''' </summary>
    Private WithEvents fldTekiyou07 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' From row 08 onward, each row group opens with its SvcNxMei cell, declared ahead of the row's
    ''' SvcCD cells.
    ''' </summary>
    Private WithEvents fldSvcNxMei08 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' SvcCD cells run from _01 to _06 for each row, which makes them the largest group in a row.
    ''' </summary>
    Private WithEvents fldSvcCD08_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD08_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD08_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD08_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD08_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD08_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Row 08 keeps the same order as row 07. A complete row has 19 controls: 1 + 6 + 4 + 2 + 5 +
    ''' 1.
    ''' </summary>
    Private WithEvents fldTns08_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns08_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns08_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns08_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt08_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt08_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns08_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns08_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns08_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns08_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns08_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTekiyou08 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Row 09 follows the same 19-control layout. For example, fldSvcCD09_04 is row 09, SvcCD cell
    ''' 4, so code that picks a cell by name must keep both two-digit parts.
    ''' </summary>
    Private WithEvents fldSvcNxMei09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD09_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD09_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD09_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD09_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD09_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD09_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns09_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns09_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns09_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns09_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt09_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt09_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns09_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns09_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns09_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns09_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns09_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTekiyou09 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Row 10 repeats the full layout, ending with fldTekiyou10.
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
    ''' Row 11 holds its SvcNxMei cell and SvcCD cells _01 to _03, and its fields are declared
    ''' WithEvents like every other field.
    ''' </summary>
    Private WithEvents fldSvcNxMei11 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD11_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD11_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD11_03 As DataDynamics.ActiveReports.TextBox
#End Region
End Class
