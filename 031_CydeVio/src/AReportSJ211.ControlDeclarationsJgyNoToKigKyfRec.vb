' Declares, as WithEvents fields of one ActiveReports report, the labels, text boxes and one
' cross-section box that the other parts of this partial class can fill, position and handle
' events for.
Partial Public Class AReportSJ211
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' Every field here starts as Nothing, so touching a member such as Text before the field is
    ''' assigned throws a NullReferenceException. Because the fields are declared WithEvents, any
    ''' Handles clause on them in another part of the class binds to whatever control the field
    ''' currently holds. Assigning a new control to a field detaches those handlers from the old
    ''' control and attaches them to the new one.
    ''' </summary>
    Private WithEvents Label20 As DataDynamics.ActiveReports.Label
    Private WithEvents Label21 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' fldJgyNo_01 to fldJgyNo_10 are ten separate TextBox fields, not an array, so code must reach
    ''' each one by name. The two-digit suffix keeps them in order when names are sorted as text: 01
    ''' … 10 stays in sequence, whereas 1 … 10 would put 10 right after 1.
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
    ''' <summary>
    ''' Labels on the report hold fixed text, while TextBox fields like this one can be given a
    ''' value at run time, either by code that sets Text or through a bound data field.
    ''' </summary>
    Private WithEvents fldJgyPostCD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label26 As DataDynamics.ActiveReports.Label
    Private WithEvents Label27 As DataDynamics.ActiveReports.Label
    Private WithEvents Label28 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The year, month and day are three independent text boxes, each followed by its own label, so
    ''' a date has to be split into its parts before it can be shown here.
    ''' </summary>
    Private WithEvents fldYear1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label29 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonth1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label30 As DataDynamics.ActiveReports.Label
    Private WithEvents fldDay1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label31 As DataDynamics.ActiveReports.Label
    Private WithEvents Label32 As DataDynamics.ActiveReports.Label
    Private WithEvents Label33 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSyucyouMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label50 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyAddress As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyTelephone As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label66 As DataDynamics.ActiveReports.Label
    Private WithEvents Label25 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyKanrisyaMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label17 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Year and month each take two text boxes, _01 and _02, so the two fields of each pair must be
    ''' set separately.
    ''' </summary>
    Private WithEvents fldYear2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldYear2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label18 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonth2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldMonth2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label19 As DataDynamics.ActiveReports.Label
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    Private WithEvents Label58 As DataDynamics.ActiveReports.Label
    Private WithEvents Label59 As DataDynamics.ActiveReports.Label
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    Private WithEvents Label7 As DataDynamics.ActiveReports.Label
    Private WithEvents Label8 As DataDynamics.ActiveReports.Label
    Private WithEvents Label9 As DataDynamics.ActiveReports.Label
    Private WithEvents Label10 As DataDynamics.ActiveReports.Label
    Private WithEvents Label11 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' fldSeikyuSumH1 uses nine numbered boxes, _01 to _09. Code that writes to them one by one
    ''' must keep to that count, because a tenth box does not exist.
    ''' </summary>
    Private WithEvents fldSeikyuSumH1_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSeikyuSumH1_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSeikyuSumH1_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSeikyuSumH1_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSeikyuSumH1_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSeikyuSumH1_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSeikyuSumH1_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSeikyuSumH1_08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSeikyuSumH1_09 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' An ActiveReports CrossSectionBox draws a single frame that begins in one report section and
    ''' ends in a matching section further down, so it can enclose content that spans several
    ''' sections.
    ''' </summary>
    Private WithEvents CrossSectionBox1 As DataDynamics.ActiveReports.CrossSectionBox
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
    ''' These five boxes share the suffix _01 and form one row of related values. Any further row
    ''' would need its own set of fields with a new suffix.
    ''' </summary>
    Private WithEvents fldSvcMeiKg_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntKg_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuKg_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouKg_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigKyfRec_01 As DataDynamics.ActiveReports.TextBox

End Class
