' Declares the controls of an ActiveReports report as fields. These are a Detail section, caption
' labels, and text boxes laid out as seven numbered rows of eight fields each, followed by the
' start of a second row set with a Kn suffix. Option Strict Off allows implicit narrowing
' conversions and late binding when values are assigned to these controls, while Option Explicit
' On still requires every variable to be declared. Each control is a Private WithEvents field that
' stays Nothing until an instance is assigned to it, and only then can its events be handled.
Option Strict Off
Option Explicit On

Partial Public Class AReportSJ111_03
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "帳票オブジェクトの定義"

    ''' <summary>
    ''' In ActiveReports the Detail section is rendered once for each record of the data source, so
    ''' the text boxes below repeat per record rather than once per page.
    ''' </summary>
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    ''' <summary>
    ''' The labels are numbered unevenly (1, 51 to 57, 60, 61), so their numbers do not indicate
    ''' position or order on the report.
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
    ''' The two-digit suffix groups the eight text boxes of one row in a fixed column order from
    ''' fldSvcMeiKg through fldKigJctJse; for example, row 3 is fldSvcMeiKg_03 through
    ''' fldKigJctJse_03.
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
    ''' Row 02 repeats the eight-field pattern of row 01 exactly, differing only in the suffix.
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
    ''' Row 07 is the last Kg row, so the report can show at most seven of these rows per Detail
    ''' instance.
    ''' </summary>
    Private WithEvents fldSvcMeiKg_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntKg_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuKg_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouKg_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigKyfRec_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigTbtRec_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigRyoFtn_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigJctJse_07 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Label61 sits between the Kg rows and the Kn rows in the declaration order.
    ''' </summary>
    Private WithEvents Label61 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' A second row set begins here with the same first four column names but the Kn suffix in
    ''' place of Kg.
    ''' </summary>
    Private WithEvents fldSvcMeiKn_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntKn_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuKn_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouKn_01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Unlike the Kg rows, this row's fifth field is fldKrnKyfRec rather than fldKigKyfRec, so any
    ''' code that builds field names by pattern must use Krn for the Kn rows.
    ''' </summary>
    Private WithEvents fldKrnKyfRec_01 As DataDynamics.ActiveReports.TextBox
#End Region

End Class
