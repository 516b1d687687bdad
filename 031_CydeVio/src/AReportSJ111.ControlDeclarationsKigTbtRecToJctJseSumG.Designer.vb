Option Strict Off
Option Explicit On

Partial Public Class AReportSJ111
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents fldKigTbtRec_08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigRyoFtn_08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigJctJse_08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcMeiKg_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntKg_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuKg_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouKg_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigKyfRec_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigTbtRec_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigRyoFtn_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigJctJse_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label61 As DataDynamics.ActiveReports.Label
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
    Private WithEvents fldSvcMeiKn_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntKn_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuKn_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouKn_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKrnKyfRec_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKrnTbtRec_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKrnRyoFtn_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKrnJctJse_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label62 As DataDynamics.ActiveReports.Label
    Private WithEvents fldCntSumS As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuSumS As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouSumS As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRecSumS As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTbtRecSumS As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnSumS As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJseSumS As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label63 As DataDynamics.ActiveReports.Label
    Private WithEvents fldCntTkf As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label64 As DataDynamics.ActiveReports.Label
    Private WithEvents fldHiyouTkf As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRecTkf As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRiyouFtnTkf As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSyafukuTkf As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJseTkf As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label65 As DataDynamics.ActiveReports.Label
    Private WithEvents fldCntSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRecSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkbTshSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJseSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line4 As DataDynamics.ActiveReports.Line
    Private WithEvents Line6 As DataDynamics.ActiveReports.Line
    Private WithEvents Line7 As DataDynamics.ActiveReports.Line
End Class
