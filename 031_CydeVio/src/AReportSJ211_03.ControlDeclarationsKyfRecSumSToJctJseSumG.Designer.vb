Partial Public Class AReportSJ211_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents fldKyfRecSumS As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTbtRecSumS As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnSumS As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJseSumS As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line4 As DataDynamics.ActiveReports.Line
    Private WithEvents Line6 As DataDynamics.ActiveReports.Line
    Private WithEvents Line7 As DataDynamics.ActiveReports.Line
    Private WithEvents Line8 As DataDynamics.ActiveReports.Line
    
    Private WithEvents Line9 As DataDynamics.ActiveReports.Line
    Private WithEvents Line10 As DataDynamics.ActiveReports.Line
    Private WithEvents Line11 As DataDynamics.ActiveReports.Line
    Private WithEvents Line12 As DataDynamics.ActiveReports.Line
    Private WithEvents Line13 As DataDynamics.ActiveReports.Line
    Private WithEvents Line14 As DataDynamics.ActiveReports.Line
    Private WithEvents Line15 As DataDynamics.ActiveReports.Line
    Private WithEvents Line16 As DataDynamics.ActiveReports.Line
    Private WithEvents Line17 As DataDynamics.ActiveReports.Line
    Private WithEvents Line18 As DataDynamics.ActiveReports.Line
    Private WithEvents Line19 As DataDynamics.ActiveReports.Line
    Private WithEvents Line20 As DataDynamics.ActiveReports.Line
    Private WithEvents Line21 As DataDynamics.ActiveReports.Line
    Private WithEvents Line22 As DataDynamics.ActiveReports.Line
    Private WithEvents Line23 As DataDynamics.ActiveReports.Line
    Private WithEvents Line24 As DataDynamics.ActiveReports.Line
    Private WithEvents Line25 As DataDynamics.ActiveReports.Line
    Private WithEvents Line26 As DataDynamics.ActiveReports.Line
    Private WithEvents Line27 As DataDynamics.ActiveReports.Line
    Private WithEvents Line28 As DataDynamics.ActiveReports.Line
    Private WithEvents Line29 As DataDynamics.ActiveReports.Line
    Private WithEvents Label61 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSvcMeiSf_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntSf_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSgfKyfRec_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label73 As DataDynamics.ActiveReports.Label
    Private WithEvents Label77 As DataDynamics.ActiveReports.Label
    Private WithEvents Label81 As DataDynamics.ActiveReports.Label
    Private WithEvents Label85 As DataDynamics.ActiveReports.Label
    
    Private WithEvents Label89 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSvcMeiSf_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntSf_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSgfKyfRec_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label74 As DataDynamics.ActiveReports.Label
    Private WithEvents Label78 As DataDynamics.ActiveReports.Label
    Private WithEvents Label82 As DataDynamics.ActiveReports.Label
    Private WithEvents Label86 As DataDynamics.ActiveReports.Label
    Private WithEvents Label90 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSvcMeiSf_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntSf_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSgfKyfRec_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label75 As DataDynamics.ActiveReports.Label
    Private WithEvents Label79 As DataDynamics.ActiveReports.Label
    Private WithEvents Label83 As DataDynamics.ActiveReports.Label
    Private WithEvents Label87 As DataDynamics.ActiveReports.Label
    Private WithEvents Label91 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSvcMeiSf_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntSf_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSgfKyfRec_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label76 As DataDynamics.ActiveReports.Label
    Private WithEvents Label80 As DataDynamics.ActiveReports.Label
    Private WithEvents Label84 As DataDynamics.ActiveReports.Label
    Private WithEvents Label88 As DataDynamics.ActiveReports.Label
    Private WithEvents Label92 As DataDynamics.ActiveReports.Label
    Private WithEvents Label63 As DataDynamics.ActiveReports.Label
    Private WithEvents Label70 As DataDynamics.ActiveReports.Label
    Private WithEvents fldCntTkf As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label64 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKyfRecTkf As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label68 As DataDynamics.ActiveReports.Label
    
    Private WithEvents Label71 As DataDynamics.ActiveReports.Label
    
    Private WithEvents Label69 As DataDynamics.ActiveReports.Label
    Private WithEvents Label65 As DataDynamics.ActiveReports.Label
    Private WithEvents fldCntSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRecSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkbTshSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJseSumG As DataDynamics.ActiveReports.TextBox

End Class
