' Declares the controls of an ActiveReports report: one Detail section, nine labels and rows of
' text boxes whose names end in _01 to _08. Rows _01 to _07 each hold the same eight text boxes
' (SvcMeiKg, CntKg, TanisuKg, HiyouKg, KigKyfRec, KigTbtRec, KigRyoFtn, KigJctJse), while row _08
' declares only the first five. Because the class is Partial, every part of AReportSJ111 compiles
' into one type and shares these private fields. Nothing here creates or places a control, so each
' field is Nothing until it is assigned.
Partial Public Class AReportSJ111
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "宣言セクション"

    ''' <summary>
    ''' Declared WithEvents so that a method elsewhere in the class can attach to this section's
    ''' events with a Handles clause. That binding works only while the field refers to a live
    ''' Detail object, and assigning a new instance moves the handlers to it.
    ''' </summary>
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    ''' <summary>
    ''' The label numbers skip from 1 to 51 and from 57 to 60. Code must use each name exactly as
    ''' declared, and a renumbered label needs a new field declared under the new name.
    ''' </summary>
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents Label51 As DataDynamics.ActiveReports.Label
    Private WithEvents Label52 As DataDynamics.ActiveReports.Label
    Private WithEvents Label53 As DataDynamics.ActiveReports.Label
    Private WithEvents Label54 As DataDynamics.ActiveReports.Label
    Private WithEvents Label55 As DataDynamics.ActiveReports.Label
    Private WithEvents Label56 As DataDynamics.ActiveReports.Label
    Private WithEvents Label57 As DataDynamics.ActiveReports.Label
    Private WithEvents Label60 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The eight text boxes of each row differ only in their numeric suffix. A member added to one
    ''' row therefore needs a field with the same stem and the matching suffix in every other row.
    ''' </summary>
    Private WithEvents fldSvcMeiKg_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntKg_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuKg_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouKg_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigKyfRec_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigTbtRec_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigRyoFtn_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigJctJse_01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Row _02 repeats row _01's eight stems with the suffix changed. So does each later row
    ''' through _07.
    ''' </summary>
    Private WithEvents fldSvcMeiKg_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntKg_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuKg_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouKg_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigKyfRec_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigTbtRec_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigRyoFtn_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigJctJse_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcMeiKg_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntKg_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuKg_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouKg_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigKyfRec_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigTbtRec_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigRyoFtn_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigJctJse_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcMeiKg_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntKg_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuKg_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouKg_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigKyfRec_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigTbtRec_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigRyoFtn_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigJctJse_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcMeiKg_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntKg_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuKg_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouKg_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigKyfRec_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigTbtRec_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigRyoFtn_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigJctJse_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcMeiKg_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntKg_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuKg_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouKg_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigKyfRec_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigTbtRec_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigRyoFtn_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigJctJse_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcMeiKg_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntKg_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuKg_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouKg_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigKyfRec_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigTbtRec_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigRyoFtn_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigJctJse_07 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Row _08 stops at fldKigKyfRec_08. Any name such as fldKigTbtRec_08, fldKigRyoFtn_08 or
    ''' fldKigJctJse_08 does not exist as a field and will not compile.
    ''' </summary>
    Private WithEvents fldSvcMeiKg_08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntKg_08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuKg_08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouKg_08 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' This is the last declaration. Every field in this region is Private and WithEvents, so it
    ''' can be reached only from inside AReportSJ111, and it raises a NullReferenceException if used
    ''' before it is assigned.
    ''' </summary>
    Private WithEvents fldKigKyfRec_08 As DataDynamics.ActiveReports.TextBox

#End Region

End Class
