' Declares the detail section of an ActiveReports report, along with the labels and text boxes
' placed on it, as private WithEvents fields. The text boxes form numbered rows. One group has
' seven rows, _01 to _07, each with seven Kg/Kig fields. A second group uses Kn/Krn names: its row
' _01 has seven fields and its row _02 has five. Because the class is Partial, these fields merge
' with every other part of AReportSJ111_04, so code in any part can set or read them by name.
Partial Public Class AReportSJ111_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' Detail is the band that ActiveReports repeats for each record. WithEvents lets a method
    ''' anywhere in the class attach to its events, such as Format, through a Handles clause, and
    ''' the binding moves automatically if a new instance is assigned to the field.
    ''' </summary>
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    ''' <summary>
    ''' Label numbers skip values (1, 51 to 54, 56, 57, 60, 61), so they imply no order or position.
    ''' Code must use each label's exact name.
    ''' </summary>
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents Label51 As DataDynamics.ActiveReports.Label
    Private WithEvents Label52 As DataDynamics.ActiveReports.Label
    Private WithEvents Label53 As DataDynamics.ActiveReports.Label
    Private WithEvents Label54 As DataDynamics.ActiveReports.Label
    Private WithEvents Label56 As DataDynamics.ActiveReports.Label
    Private WithEvents Label57 As DataDynamics.ActiveReports.Label
    Private WithEvents Label60 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Every row repeats the same seven prefixes and differs only by its two-digit suffix. For
    ''' example, fldSvcMeiKg_03 through fldKigJctJse_03 make up row 03. Renaming one field breaks
    ''' the pattern for its row alone.
    ''' </summary>
    Private WithEvents fldSvcMeiKg_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntKg_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuKg_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouKg_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigKyfRec_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigRyoFtn_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigJctJse_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcMeiKg_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntKg_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuKg_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouKg_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigKyfRec_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigRyoFtn_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigJctJse_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcMeiKg_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntKg_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuKg_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouKg_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigKyfRec_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigRyoFtn_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigJctJse_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcMeiKg_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntKg_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuKg_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouKg_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigKyfRec_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigRyoFtn_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigJctJse_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcMeiKg_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntKg_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuKg_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouKg_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigKyfRec_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigRyoFtn_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigJctJse_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcMeiKg_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntKg_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuKg_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouKg_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigKyfRec_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigRyoFtn_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigJctJse_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Row 07 is the last row of the Kg/Kig group. A row 08 would need all seven names added with
    ''' the _08 suffix.
    ''' </summary>
    Private WithEvents fldSvcMeiKg_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntKg_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuKg_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouKg_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigKyfRec_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigRyoFtn_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigJctJse_07 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Field order here has no effect at runtime, because each control is reached by its name.
    ''' Where the controls print comes from their own settings, not from where they are declared.
    ''' </summary>
    Private WithEvents Label61 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' This group replaces Kg with Kn in the first four prefixes and Kig with Krn in the last
    ''' three. Its row _01 has all seven fields.
    ''' </summary>
    Private WithEvents fldSvcMeiKn_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntKn_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuKn_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouKn_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKrnKyfRec_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKrnRyoFtn_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKrnJctJse_01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Row _02 of this group is declared here with five fields, ending at fldKrnKyfRec_02.
    ''' </summary>
    Private WithEvents fldSvcMeiKn_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntKn_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuKn_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouKn_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKrnKyfRec_02 As DataDynamics.ActiveReports.TextBox

End Class
