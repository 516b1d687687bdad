' Declares the text box and label controls of an ActiveReports report layout as private WithEvents
' fields. The text boxes form numbered rows of eight, each row repeating the same set of field
' kinds, in two groups told apart by the Kg and Kn name parts. After the rows come two labels and
' two SumS text boxes. Because the fields are WithEvents, a handler in the class that names one of
' them in a Handles clause is attached when a control is assigned to the field and detached when
' the field is reassigned. Every field holds Nothing until a control is assigned to it, so code
' that reads these fields must run after that assignment or it throws NullReferenceException.
Partial Public Class AReportSJ211_02
    Inherits DataDynamics.ActiveReports.ActiveReport


    ''' <summary>
    ''' The Kg _01 row is declared here only through its TbtRec, RyoFtn and JctJse boxes. From _02
    ''' onward, each row lists all eight boxes in the order SvcMei, Cnt, Tanisu, Hiyou, KyfRec,
    ''' TbtRec, RyoFtn, JctJse.
    ''' </summary>
    Private WithEvents fldKigTbtRec_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigRyoFtn_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigJctJse_01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Kg rows _02 to _06 follow one after another. The row suffix is always two zero-padded
    ''' digits, so any lookup of a control by name must write row 2 as 02 to match.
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
    ''' <summary>
    ''' The Kn group starts here and has three rows, _01 to _03, each with all eight boxes in the
    ''' same order as the Kg rows. In the last four names of each row, Krn takes the place of Kig.
    ''' </summary>
    Private WithEvents fldSvcMeiKn_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntKn_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuKn_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouKn_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKrnKyfRec_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKrnTbtRec_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKrnRyoFtn_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKrnJctJse_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcMeiKn_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntKn_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuKn_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouKn_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKrnKyfRec_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKrnTbtRec_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKrnRyoFtn_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKrnJctJse_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcMeiKn_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntKn_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuKn_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouKn_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKrnKyfRec_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKrnTbtRec_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKrnRyoFtn_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKrnJctJse_03 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' These two are typed as Label rather than TextBox, so code working with them gets the Label
    ''' control's members, not the TextBox ones.
    ''' </summary>
    Private WithEvents Label67 As DataDynamics.ActiveReports.Label
    Private WithEvents Label72 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The two SumS boxes carry no row suffix and are declared once, apart from the numbered rows.
    ''' Their names reuse the Cnt and Tanisu parts that appear in every row.
    ''' </summary>
    Private WithEvents fldCntSumS As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuSumS As DataDynamics.ActiveReports.TextBox
End Class
