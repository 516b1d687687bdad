' Declares the text boxes, labels and page header and footer sections of an ActiveReports report
' as private WithEvents fields of this partial class. None of them is created or positioned here,
' so each field holds Nothing until other members of the class assign it. Because every field is
' WithEvents, any method of the class can bind to a control's events with a Handles clause.
' Reassigning a field moves those bindings to the new object. Private scope still lets every
' partial file of the class reach these fields.
Option Strict Off
Option Explicit On

Partial Public Class AReportSJ221_04
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' Numbered suffixes form fixed-size sets. The 04 and Sum groups run from _01 to _06, while the
    ''' 03 group appears here only as its _06 member. Code that loops over a set by building the
    ''' name from an index must stay within these counts.
    ''' </summary>
    Private WithEvents fldRcpKsfSvc03_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKsfSvc04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKsfSvc04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKsfSvc04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKsfSvc04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKsfSvc04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKsfSvc04_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKsfSvcSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKsfSvcSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKsfSvcSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKsfSvcSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKsfSvcSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKsfSvcSum_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' These labels are declared out of numeric order, with 194 before 193. Only the assigned
    ''' properties of each label matter, so reordering the declarations changes nothing.
    ''' </summary>
    Private WithEvents Label191 As DataDynamics.ActiveReports.Label
    Private WithEvents Label192 As DataDynamics.ActiveReports.Label
    Private WithEvents Label194 As DataDynamics.ActiveReports.Label
    Private WithEvents Label193 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' These fields share their names with their section types. The fully qualified type in each As
    ''' clause keeps the reference unambiguous, so the qualification must stay if the fields keep
    ''' these names.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents Label67 As DataDynamics.ActiveReports.Label
    Private WithEvents Label20 As DataDynamics.ActiveReports.Label
    Private WithEvents Label21 As DataDynamics.ActiveReports.Label
    Private WithEvents Label24 As DataDynamics.ActiveReports.Label
    Private WithEvents Label26 As DataDynamics.ActiveReports.Label
    Private WithEvents Label60 As DataDynamics.ActiveReports.Label
    Private WithEvents Label61 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Two six-member sets follow, _01 to _06 for ScyCD and then for JctNo.
    ''' </summary>
    Private WithEvents fldScyCD_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label63 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Year and Month each have exactly two boxes, _01 and _02, with a label declared beside each
    ''' pair.
    ''' </summary>
    Private WithEvents fldYear_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldYear_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label64 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonth_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldMonth_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label65 As DataDynamics.ActiveReports.Label
    Private WithEvents Label66 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' This is a ten-member set, _01 to _10, paired with the single fldJkyMei box declared after
    ''' Label68.
    ''' </summary>
    Private WithEvents fldJkyNo_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label68 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJkyMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label69 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJidouMei As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' This is another ten-member set, _01 to _10, matching the JkyNo set in size and followed by
    ''' the single fldJgyMeiS box.
    ''' </summary>
    Private WithEvents fldJgyNoS_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyMeiS As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' This is the last declared control. A new control needs its own field here before any Handles
    ''' clause can refer to it.
    ''' </summary>
    Private WithEvents Label70 As DataDynamics.ActiveReports.Label
#End Region
End Class
