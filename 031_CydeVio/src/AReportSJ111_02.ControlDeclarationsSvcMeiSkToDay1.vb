' Declares the typed fields that hold the text boxes, labels, lines and page sections of a report
' class built on the ActiveReports engine. Every field is Private and WithEvents, so only members
' of AReportSJ111_02, in any of its partial declarations, can reach these controls, and those
' members can attach event handlers to them with Handles clauses. Each field starts as Nothing and
' must be assigned before it is read. Option Strict Off lets this file use late binding and
' implicit narrowing conversions.
Option Strict Off
Option Explicit On

Partial Public Class AReportSJ111_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' Four text boxes share the suffix _03 and four more share _04; the suffix ties each set
    ''' together by name only, and nothing here links them otherwise.
    ''' </summary>
    Private WithEvents fldSvcMeiSk_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntSk_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouSk_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSkKyfRec_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcMeiSk_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntSk_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouSk_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSkKyfRec_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label65 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The fields ending in SumG form another related set of text boxes, again linked only by their
    ''' shared suffix.
    ''' </summary>
    Private WithEvents fldCntSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRecSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label68 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The numbered Line and Label fields are declared as separate fields, one per drawn element,
    ''' rather than as an array, so code must address each one by its own name.
    ''' </summary>
    Private WithEvents Line8 As DataDynamics.ActiveReports.Line
    Private WithEvents Label69 As DataDynamics.ActiveReports.Label
    Private WithEvents Line9 As DataDynamics.ActiveReports.Line
    Private WithEvents Label70 As DataDynamics.ActiveReports.Label
    Private WithEvents Line10 As DataDynamics.ActiveReports.Line
    Private WithEvents Label71 As DataDynamics.ActiveReports.Label
    Private WithEvents Line11 As DataDynamics.ActiveReports.Line
    Private WithEvents Label72 As DataDynamics.ActiveReports.Label
    Private WithEvents Label73 As DataDynamics.ActiveReports.Label
    Private WithEvents Label74 As DataDynamics.ActiveReports.Label
    Private WithEvents Label75 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTkbTshSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line12 As DataDynamics.ActiveReports.Line
    Private WithEvents Line13 As DataDynamics.ActiveReports.Line
    Private WithEvents Line14 As DataDynamics.ActiveReports.Line
    Private WithEvents Line15 As DataDynamics.ActiveReports.Line
    Private WithEvents Label76 As DataDynamics.ActiveReports.Label
    Private WithEvents Label77 As DataDynamics.ActiveReports.Label
    Private WithEvents Label78 As DataDynamics.ActiveReports.Label
    Private WithEvents Label79 As DataDynamics.ActiveReports.Label
    Private WithEvents fldRyoFtnSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line16 As DataDynamics.ActiveReports.Line
    Private WithEvents Line17 As DataDynamics.ActiveReports.Line
    Private WithEvents Line18 As DataDynamics.ActiveReports.Line
    Private WithEvents Line19 As DataDynamics.ActiveReports.Line
    Private WithEvents Label80 As DataDynamics.ActiveReports.Label
    Private WithEvents Label81 As DataDynamics.ActiveReports.Label
    Private WithEvents Label82 As DataDynamics.ActiveReports.Label
    Private WithEvents Label83 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJctJseSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line20 As DataDynamics.ActiveReports.Line
    Private WithEvents Line21 As DataDynamics.ActiveReports.Line
    Private WithEvents Line22 As DataDynamics.ActiveReports.Line
    Private WithEvents Line23 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' PageHeader and PageFooter are section objects rather than controls, and being WithEvents
    ''' lets the class handle events raised for each page section.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Label26 As DataDynamics.ActiveReports.Label
    Private WithEvents Label66 As DataDynamics.ActiveReports.Label
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents Label20 As DataDynamics.ActiveReports.Label
    Private WithEvents Label21 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The ten fldJgyNo text boxes are numbered _01 to _10 as separate fields, so filling them one
    ''' after another means naming each field in turn.
    ''' </summary>
    Private WithEvents fldJgyNo_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label22 As DataDynamics.ActiveReports.Label
    Private WithEvents Label23 As DataDynamics.ActiveReports.Label
    Private WithEvents Label24 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyPostCD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label27 As DataDynamics.ActiveReports.Label
    Private WithEvents Label28 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' fldYear1, fldMonth1 and fldDay1 alternate with labels in this list, so each value has its
    ''' own text box.
    ''' </summary>
    Private WithEvents fldYear1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label29 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonth1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label30 As DataDynamics.ActiveReports.Label
    Private WithEvents fldDay1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label31 As DataDynamics.ActiveReports.Label
    Private WithEvents Label32 As DataDynamics.ActiveReports.Label
End Class
