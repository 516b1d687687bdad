' Declares, as private fields of the AReportSJ221 ActiveReports report, the labels, text boxes and
' lines for one area of its layout. The text boxes form two grids named by the pattern
' prefixRR_CC: a HyoTtl grid of four numbered rows plus a Sum row, and a KyfSky grid of four
' numbered rows, each row with columns 01 to 06. Every field is declared WithEvents, so a method
' of the class can handle a control's events through a Handles clause. Each field holds Nothing
' until a control object is assigned to it.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ221
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' These five labels are numbered 146 to 149 and then 154, so the numbers skip 150 to 153 and
    ''' are not a count of the labels.
    ''' </summary>
    Private WithEvents Label146 As DataDynamics.ActiveReports.Label
    Private WithEvents Label147 As DataDynamics.ActiveReports.Label
    Private WithEvents Label148 As DataDynamics.ActiveReports.Label
    Private WithEvents Label149 As DataDynamics.ActiveReports.Label
    Private WithEvents Label154 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The HyoTtl boxes have four rows of six columns, 24 in all; fldHyoTtl03_05 is row 03, column
    ''' 05. Adding or removing a column means changing every row, and the Sum row too, so that the
    ''' suffixes still line up.
    ''' </summary>
    Private WithEvents fldHyoTtl01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl02_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl03_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl04_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The Sum row reuses the column suffixes 01 to 06 of the numbered rows, so fldHyoTtlSum_03
    ''' matches fldHyoTtl01_03 through fldHyoTtl04_03 by name.
    ''' </summary>
    Private WithEvents fldHyoTtlSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtlSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtlSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtlSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtlSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtlSum_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label155 As DataDynamics.ActiveReports.Label
    Private WithEvents Label156 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The KyfSky grid has the same shape as the numbered HyoTtl rows, four rows by six columns (24
    ''' boxes), but no Sum row is declared for it.
    ''' </summary>
    Private WithEvents fldKyfSky01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky02_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky03_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky04_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Line18 to Line23 are six Line drawing controls; like every other field here they are
    ''' declared WithEvents.
    ''' </summary>
    Private WithEvents Line18 As DataDynamics.ActiveReports.Line
    Private WithEvents Line19 As DataDynamics.ActiveReports.Line
    Private WithEvents Line20 As DataDynamics.ActiveReports.Line
    Private WithEvents Line21 As DataDynamics.ActiveReports.Line
    Private WithEvents Line22 As DataDynamics.ActiveReports.Line
    Private WithEvents Line23 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' Label157 to Label162 are six labels, the same number as the columns in each grid row.
    ''' </summary>
    Private WithEvents Label157 As DataDynamics.ActiveReports.Label
    Private WithEvents Label158 As DataDynamics.ActiveReports.Label
    Private WithEvents Label159 As DataDynamics.ActiveReports.Label
    Private WithEvents Label160 As DataDynamics.ActiveReports.Label
    Private WithEvents Label161 As DataDynamics.ActiveReports.Label
    Private WithEvents Label162 As DataDynamics.ActiveReports.Label
End Class
