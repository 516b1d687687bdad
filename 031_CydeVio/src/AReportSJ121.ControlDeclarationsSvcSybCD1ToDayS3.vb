' Declares the report's detail section and its labels and text boxes as private WithEvents fields
' of a partial class derived from ActiveReports' ActiveReport. The text boxes fall into numbered
' groups 1, 2 and 3, and every value in a group is a pair of fields ending in _01 and _02, with
' Label fields placed between the pairs. Because each field is WithEvents, any method of this
' class with a Handles clause naming one of them receives that control's events. Option Strict Off
' lets code in this file use implicit narrowing conversions and late binding.
Option Strict Off
Option Explicit On

Partial Public Class AReportSJ121
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "フィールド定義"

    ''' <summary>
    ''' Detail is the section type; declaring it WithEvents lets a Handles clause on this field hook
    ''' the section's events, such as per-record formatting, without an AddHandler call.
    ''' </summary>
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    ''' <summary>
    ''' Every field here is Nothing until an instance is assigned to it, so any code touching a
    ''' control must run after that assignment or it raises a NullReferenceException.
    ''' </summary>
    Private WithEvents Label79 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Group 1 starts with this SvcSybCD1 pair; the same sequence of names, with the digit changed,
    ''' repeats for groups 2 and 3.
    ''' </summary>
    Private WithEvents fldSvcSybCD1_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcSybCD1_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label80 As DataDynamics.ActiveReports.Label
    Private WithEvents Label81 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The YearS1, MonthS1 and DayS1 pairs sit between labels, so renaming or removing one pair
    ''' must keep its matching label fields in step.
    ''' </summary>
    Private WithEvents fldYearS1_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldYearS1_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label82 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonthS1_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldMonthS1_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label83 As DataDynamics.ActiveReports.Label
    Private WithEvents fldDayS1_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDayS1_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label84 As DataDynamics.ActiveReports.Label
    Private WithEvents Label85 As DataDynamics.ActiveReports.Label
    Private WithEvents Label86 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The E1 pairs mirror the S1 pairs field for field, so any change to one set is normally made
    ''' to the other too.
    ''' </summary>
    Private WithEvents fldYearE1_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldYearE1_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label87 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonthE1_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldMonthE1_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label88 As DataDynamics.ActiveReports.Label
    Private WithEvents fldDayE1_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDayE1_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label89 As DataDynamics.ActiveReports.Label
    Private WithEvents Label90 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' RyoCnt1 and Nyuin1 close group 1; the next group starts again with its SvcSybCD pair.
    ''' </summary>
    Private WithEvents fldRyoCnt1_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoCnt1_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label91 As DataDynamics.ActiveReports.Label
    Private WithEvents fldNyuin1_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldNyuin1_02 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Group 2 repeats group 1's layout exactly, with Label92 to Label103 taking the places of
    ''' Label80 to Label91.
    ''' </summary>
    Private WithEvents fldSvcSybCD2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcSybCD2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label92 As DataDynamics.ActiveReports.Label
    Private WithEvents Label93 As DataDynamics.ActiveReports.Label
    Private WithEvents fldYearS2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldYearS2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label94 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonthS2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldMonthS2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label95 As DataDynamics.ActiveReports.Label
    Private WithEvents fldDayS2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDayS2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label96 As DataDynamics.ActiveReports.Label
    Private WithEvents Label97 As DataDynamics.ActiveReports.Label
    Private WithEvents Label98 As DataDynamics.ActiveReports.Label
    Private WithEvents fldYearE2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldYearE2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label99 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonthE2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldMonthE2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label100 As DataDynamics.ActiveReports.Label
    Private WithEvents fldDayE2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDayE2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label101 As DataDynamics.ActiveReports.Label
    Private WithEvents Label102 As DataDynamics.ActiveReports.Label
    Private WithEvents fldRyoCnt2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoCnt2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label103 As DataDynamics.ActiveReports.Label
    Private WithEvents fldNyuin2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldNyuin2_02 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' In this file, group 3 holds only the SvcSybCD3, YearS3, MonthS3 and DayS3 pairs.
    ''' </summary>
    Private WithEvents fldSvcSybCD3_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcSybCD3_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label104 As DataDynamics.ActiveReports.Label
    Private WithEvents Label105 As DataDynamics.ActiveReports.Label
    Private WithEvents fldYearS3_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldYearS3_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label106 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonthS3_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldMonthS3_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label107 As DataDynamics.ActiveReports.Label
    Private WithEvents fldDayS3_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDayS3_02 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Label108 ends the numbered labels, which run without a gap from Label79.
    ''' </summary>
    Private WithEvents Label108 As DataDynamics.ActiveReports.Label
#End Region

End Class
