Partial Public Class AReportSJ211
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' WithEvents lets any method of this report handle these boxes' events through a Handles
    ''' clause. Assigning a new box to one of these fields moves such handlers to the new box.
    ''' </summary>
    Private WithEvents fldKigTbtRec_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigRyoFtn_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKigJctJse_01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' From here on each numbered row repeats the same eight boxes in the same order. Kg rows run
    ''' from _02 to _06. Keep the two-digit suffix and this order when adding a row so that every
    ''' row stays parallel.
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
    ''' The Kn rows use the same eight-box layout but stop at _03. This group can therefore show at
    ''' most three service lines, against six in the Kg group.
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
    Private WithEvents Label67 As DataDynamics.ActiveReports.Label
    Private WithEvents Label72 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Only count and units get a total box here. No total is declared for cost, benefit, share or
    ''' own-pay amounts, so those sums cannot be printed from this part without new boxes.
    ''' </summary>
    Private WithEvents fldCntSumS As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuSumS As DataDynamics.ActiveReports.TextBox
End Class
