Option Strict Off
Option Explicit On

Partial Public Class AReportSJ211_03
    Inherits DataDynamics.ActiveReports.ActiveReport
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AReportSJ211_03))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Label20 = New DataDynamics.ActiveReports.Label
        Me.Label21 = New DataDynamics.ActiveReports.Label
        Me.fldJgyNo_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNo_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNo_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNo_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNo_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNo_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNo_07 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNo_08 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNo_09 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNo_10 = New DataDynamics.ActiveReports.TextBox
        Me.Label22 = New DataDynamics.ActiveReports.Label
        Me.Label23 = New DataDynamics.ActiveReports.Label
        Me.Label24 = New DataDynamics.ActiveReports.Label
        Me.fldJgyPostCD = New DataDynamics.ActiveReports.TextBox
        Me.Label26 = New DataDynamics.ActiveReports.Label
        Me.Label27 = New DataDynamics.ActiveReports.Label
        Me.Label28 = New DataDynamics.ActiveReports.Label
        Me.fldYear1 = New DataDynamics.ActiveReports.TextBox
        Me.Label29 = New DataDynamics.ActiveReports.Label
        Me.fldMonth1 = New DataDynamics.ActiveReports.TextBox
        Me.Label30 = New DataDynamics.ActiveReports.Label
        Me.fldDay1 = New DataDynamics.ActiveReports.TextBox
        Me.Label31 = New DataDynamics.ActiveReports.Label
        Me.Label32 = New DataDynamics.ActiveReports.Label
        Me.Label33 = New DataDynamics.ActiveReports.Label
        Me.fldSyucyouMei = New DataDynamics.ActiveReports.TextBox
        Me.Label50 = New DataDynamics.ActiveReports.Label
        Me.fldJgyAddress = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyTelephone = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyMei = New DataDynamics.ActiveReports.TextBox
        Me.Label66 = New DataDynamics.ActiveReports.Label
        Me.Label25 = New DataDynamics.ActiveReports.Label
        Me.fldJgyKanrisyaMei = New DataDynamics.ActiveReports.TextBox
        Me.Label17 = New DataDynamics.ActiveReports.Label
        Me.fldYear2_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldYear2_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label18 = New DataDynamics.ActiveReports.Label
        Me.fldMonth2_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldMonth2_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label19 = New DataDynamics.ActiveReports.Label
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.Label58 = New DataDynamics.ActiveReports.Label
        Me.Label59 = New DataDynamics.ActiveReports.Label
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.Label8 = New DataDynamics.ActiveReports.Label
        Me.Label9 = New DataDynamics.ActiveReports.Label
        Me.Label10 = New DataDynamics.ActiveReports.Label
        Me.Label11 = New DataDynamics.ActiveReports.Label
        Me.fldSeikyuSumH1_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSeikyuSumH1_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSeikyuSumH1_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSeikyuSumH1_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSeikyuSumH1_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSeikyuSumH1_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldSeikyuSumH1_07 = New DataDynamics.ActiveReports.TextBox
        Me.fldSeikyuSumH1_08 = New DataDynamics.ActiveReports.TextBox
        Me.fldSeikyuSumH1_09 = New DataDynamics.ActiveReports.TextBox
        Me.CrossSectionBox1 = New DataDynamics.ActiveReports.CrossSectionBox
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.Label73 = New DataDynamics.ActiveReports.Label
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.Label51 = New DataDynamics.ActiveReports.Label
        Me.Label52 = New DataDynamics.ActiveReports.Label
        Me.Label53 = New DataDynamics.ActiveReports.Label
        Me.Label54 = New DataDynamics.ActiveReports.Label
        Me.Label55 = New DataDynamics.ActiveReports.Label
        Me.Label56 = New DataDynamics.ActiveReports.Label
        Me.Label57 = New DataDynamics.ActiveReports.Label
        Me.Label60 = New DataDynamics.ActiveReports.Label
        Me.fldSvcMeiKg_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldCntKg_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldTanisuKg_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldHiyouKg_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldKigKyfRec_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldKigTbtRec_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldKigRyoFtn_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldKigJctJse_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcMeiKg_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldCntKg_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldTanisuKg_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldHiyouKg_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldKigKyfRec_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldKigTbtRec_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldKigRyoFtn_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldKigJctJse_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcMeiKg_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldCntKg_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldTanisuKg_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldHiyouKg_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldKigKyfRec_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldKigTbtRec_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldKigRyoFtn_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldKigJctJse_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcMeiKg_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldCntKg_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldTanisuKg_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldHiyouKg_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldKigKyfRec_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldKigTbtRec_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldKigRyoFtn_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldKigJctJse_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcMeiKg_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldCntKg_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldTanisuKg_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldHiyouKg_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldKigKyfRec_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldKigTbtRec_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldKigRyoFtn_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldKigJctJse_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcMeiKg_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldCntKg_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldTanisuKg_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldHiyouKg_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldKigKyfRec_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldKigTbtRec_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldKigRyoFtn_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldKigJctJse_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcMeiKn_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldCntKn_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldTanisuKn_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldHiyouKn_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldKrnKyfRec_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldKrnTbtRec_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldKrnRyoFtn_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldKrnJctJse_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcMeiKn_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldCntKn_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldTanisuKn_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldHiyouKn_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldKrnKyfRec_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldKrnTbtRec_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldKrnRyoFtn_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldKrnJctJse_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcMeiKn_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldCntKn_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldTanisuKn_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldHiyouKn_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldKrnKyfRec_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldKrnTbtRec_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldKrnRyoFtn_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldKrnJctJse_03 = New DataDynamics.ActiveReports.TextBox
        Me.Label67 = New DataDynamics.ActiveReports.Label
        Me.Label72 = New DataDynamics.ActiveReports.Label
        Me.fldCntSumS = New DataDynamics.ActiveReports.TextBox
        Me.fldTanisuSumS = New DataDynamics.ActiveReports.TextBox
        Me.fldHiyouSumS = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfRecSumS = New DataDynamics.ActiveReports.TextBox
        Me.fldTbtRecSumS = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtnSumS = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJseSumS = New DataDynamics.ActiveReports.TextBox
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.Line7 = New DataDynamics.ActiveReports.Line
        Me.Line8 = New DataDynamics.ActiveReports.Line
        Me.Line9 = New DataDynamics.ActiveReports.Line
        Me.Line10 = New DataDynamics.ActiveReports.Line
        Me.Line11 = New DataDynamics.ActiveReports.Line
        Me.Line12 = New DataDynamics.ActiveReports.Line
        Me.Line13 = New DataDynamics.ActiveReports.Line
        Me.Line14 = New DataDynamics.ActiveReports.Line
        Me.Line15 = New DataDynamics.ActiveReports.Line
        Me.Line16 = New DataDynamics.ActiveReports.Line
        Me.Line17 = New DataDynamics.ActiveReports.Line
        Me.Line18 = New DataDynamics.ActiveReports.Line
        Me.Line19 = New DataDynamics.ActiveReports.Line
        Me.Line20 = New DataDynamics.ActiveReports.Line
        Me.Line21 = New DataDynamics.ActiveReports.Line
        Me.Line22 = New DataDynamics.ActiveReports.Line
        Me.Line23 = New DataDynamics.ActiveReports.Line
        Me.Line24 = New DataDynamics.ActiveReports.Line
        Me.Line25 = New DataDynamics.ActiveReports.Line
        Me.Line26 = New DataDynamics.ActiveReports.Line
        Me.Line27 = New DataDynamics.ActiveReports.Line
        Me.Line28 = New DataDynamics.ActiveReports.Line
        Me.Line29 = New DataDynamics.ActiveReports.Line
        Me.Label61 = New DataDynamics.ActiveReports.Label
        Me.fldSvcMeiSf_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldCntSf_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSgfKyfRec_01 = New DataDynamics.ActiveReports.TextBox
        Me.Label77 = New DataDynamics.ActiveReports.Label
        Me.Label81 = New DataDynamics.ActiveReports.Label
        Me.Label85 = New DataDynamics.ActiveReports.Label
        Me.Label89 = New DataDynamics.ActiveReports.Label
        Me.fldSvcMeiSf_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldCntSf_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSgfKyfRec_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label74 = New DataDynamics.ActiveReports.Label
        Me.Label78 = New DataDynamics.ActiveReports.Label
        Me.Label82 = New DataDynamics.ActiveReports.Label
        Me.Label86 = New DataDynamics.ActiveReports.Label
        Me.Label90 = New DataDynamics.ActiveReports.Label
        Me.fldSvcMeiSf_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldCntSf_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSgfKyfRec_03 = New DataDynamics.ActiveReports.TextBox
        Me.Label75 = New DataDynamics.ActiveReports.Label
        Me.Label79 = New DataDynamics.ActiveReports.Label
        Me.Label83 = New DataDynamics.ActiveReports.Label
        Me.Label87 = New DataDynamics.ActiveReports.Label
        Me.Label91 = New DataDynamics.ActiveReports.Label
        Me.fldSvcMeiSf_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldCntSf_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSgfKyfRec_04 = New DataDynamics.ActiveReports.TextBox
        Me.Label76 = New DataDynamics.ActiveReports.Label
        Me.Label80 = New DataDynamics.ActiveReports.Label
        Me.Label84 = New DataDynamics.ActiveReports.Label
        Me.Label88 = New DataDynamics.ActiveReports.Label
        Me.Label92 = New DataDynamics.ActiveReports.Label
        Me.Label63 = New DataDynamics.ActiveReports.Label
        Me.Label70 = New DataDynamics.ActiveReports.Label
        Me.fldCntTkf = New DataDynamics.ActiveReports.TextBox
        Me.Label64 = New DataDynamics.ActiveReports.Label
        Me.fldKyfRecTkf = New DataDynamics.ActiveReports.TextBox
        Me.Label68 = New DataDynamics.ActiveReports.Label
        Me.Label71 = New DataDynamics.ActiveReports.Label
        Me.Label69 = New DataDynamics.ActiveReports.Label
        Me.Label65 = New DataDynamics.ActiveReports.Label
        Me.fldCntSumG = New DataDynamics.ActiveReports.TextBox
        Me.fldTanisuSumG = New DataDynamics.ActiveReports.TextBox
        Me.fldHiyouSumG = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfRecSumG = New DataDynamics.ActiveReports.TextBox
        Me.fldTkbTshSumG = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtnSumG = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJseSumG = New DataDynamics.ActiveReports.TextBox
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNo_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNo_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNo_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNo_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNo_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNo_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNo_07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNo_08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNo_09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNo_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyPostCD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYear1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonth1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSyucyouMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyTelephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyKanrisyaMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYear2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYear2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonth2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonth2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSeikyuSumH1_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSeikyuSumH1_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSeikyuSumH1_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSeikyuSumH1_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSeikyuSumH1_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSeikyuSumH1_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSeikyuSumH1_07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSeikyuSumH1_08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSeikyuSumH1_09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMeiKg_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCntKg_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanisuKg_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHiyouKg_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKigKyfRec_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKigTbtRec_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKigRyoFtn_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKigJctJse_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMeiKg_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCntKg_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanisuKg_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHiyouKg_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKigKyfRec_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKigTbtRec_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKigRyoFtn_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKigJctJse_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMeiKg_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCntKg_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanisuKg_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHiyouKg_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKigKyfRec_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKigTbtRec_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKigRyoFtn_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKigJctJse_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMeiKg_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCntKg_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanisuKg_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHiyouKg_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKigKyfRec_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKigTbtRec_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKigRyoFtn_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKigJctJse_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMeiKg_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCntKg_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanisuKg_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHiyouKg_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKigKyfRec_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKigTbtRec_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKigRyoFtn_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKigJctJse_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMeiKg_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCntKg_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanisuKg_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHiyouKg_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKigKyfRec_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKigTbtRec_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKigRyoFtn_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKigJctJse_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMeiKn_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCntKn_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanisuKn_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHiyouKn_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKrnKyfRec_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKrnTbtRec_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKrnRyoFtn_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKrnJctJse_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMeiKn_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCntKn_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanisuKn_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHiyouKn_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKrnKyfRec_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKrnTbtRec_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKrnRyoFtn_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKrnJctJse_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMeiKn_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCntKn_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanisuKn_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHiyouKn_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKrnKyfRec_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKrnTbtRec_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKrnRyoFtn_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKrnJctJse_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCntSumS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanisuSumS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHiyouSumS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRecSumS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTbtRecSumS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtnSumS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJseSumS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMeiSf_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCntSf_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSgfKyfRec_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMeiSf_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCntSf_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSgfKyfRec_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMeiSf_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCntSf_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSgfKyfRec_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMeiSf_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCntSf_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSgfKyfRec_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCntTkf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRecTkf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCntSumG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanisuSumG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHiyouSumG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRecSumG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTkbTshSumG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtnSumG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJseSumG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label20, Me.Label21, Me.fldJgyNo_01, Me.fldJgyNo_02, Me.fldJgyNo_03, Me.fldJgyNo_04, Me.fldJgyNo_05, Me.fldJgyNo_06, Me.fldJgyNo_07, Me.fldJgyNo_08, Me.fldJgyNo_09, Me.fldJgyNo_10, Me.Label22, Me.Label23, Me.Label24, Me.fldJgyPostCD, Me.Label26, Me.Label27, Me.Label28, Me.fldYear1, Me.Label29, Me.fldMonth1, Me.Label30, Me.fldDay1, Me.Label31, Me.Label32, Me.Label33, Me.fldSyucyouMei, Me.Label50, Me.fldJgyAddress, Me.fldJgyTelephone, Me.fldJgyMei, Me.Label66, Me.Label25, Me.fldJgyKanrisyaMei, Me.Label17, Me.fldYear2_01, Me.fldYear2_02, Me.Label18, Me.fldMonth2_01, Me.fldMonth2_02, Me.Label19, Me.Label4, Me.Label58, Me.Label59, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.fldSeikyuSumH1_01, Me.fldSeikyuSumH1_02, Me.fldSeikyuSumH1_03, Me.fldSeikyuSumH1_04, Me.fldSeikyuSumH1_05, Me.fldSeikyuSumH1_06, Me.fldSeikyuSumH1_07, Me.fldSeikyuSumH1_08, Me.fldSeikyuSumH1_09, Me.CrossSectionBox1})
        Me.PageHeader.Height = 4.909449!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label20
        '
        Me.Label20.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label20.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label20.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label20.Height = 2.510417!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 3.176378!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middl" & _
            "e"
        Me.Label20.Text = "請" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "求" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "業" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "者"
        Me.Label20.Top = 1.239764!
        Me.Label20.Width = 0.28125!
        '
        'Label21
        '
        Me.Label21.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label21.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label21.Height = 0.2291667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 3.457628!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label21.Text = "登録事業所番号"
        Me.Label21.Top = 1.239764!
        Me.Label21.Width = 0.8541667!
        '
        'fldJgyNo_01
        '
        Me.fldJgyNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo_01.CanGrow = False
        Me.fldJgyNo_01.Height = 0.2291667!
        Me.fldJgyNo_01.Left = 4.311795!
        Me.fldJgyNo_01.MultiLine = False
        Me.fldJgyNo_01.Name = "fldJgyNo_01"
        Me.fldJgyNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldJgyNo_01.Text = "9"
        Me.fldJgyNo_01.Top = 1.239764!
        Me.fldJgyNo_01.Width = 0.2811182!
        '
        'fldJgyNo_02
        '
        Me.fldJgyNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo_02.CanGrow = False
        Me.fldJgyNo_02.Height = 0.2291667!
        Me.fldJgyNo_02.Left = 4.592914!
        Me.fldJgyNo_02.MultiLine = False
        Me.fldJgyNo_02.Name = "fldJgyNo_02"
        Me.fldJgyNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJgyNo_02.Text = "9"
        Me.fldJgyNo_02.Top = 1.239764!
        Me.fldJgyNo_02.Width = 0.2708333!
        '
        'fldJgyNo_03
        '
        Me.fldJgyNo_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo_03.CanGrow = False
        Me.fldJgyNo_03.Height = 0.2291667!
        Me.fldJgyNo_03.Left = 4.863747!
        Me.fldJgyNo_03.MultiLine = False
        Me.fldJgyNo_03.Name = "fldJgyNo_03"
        Me.fldJgyNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJgyNo_03.Text = "9"
        Me.fldJgyNo_03.Top = 1.239764!
        Me.fldJgyNo_03.Width = 0.2708333!
        '
        'fldJgyNo_04
        '
        Me.fldJgyNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo_04.CanGrow = False
        Me.fldJgyNo_04.Height = 0.2291667!
        Me.fldJgyNo_04.Left = 5.13458!
        Me.fldJgyNo_04.MultiLine = False
        Me.fldJgyNo_04.Name = "fldJgyNo_04"
        Me.fldJgyNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJgyNo_04.Text = "9"
        Me.fldJgyNo_04.Top = 1.239764!
        Me.fldJgyNo_04.Width = 0.2708333!
        '
        'fldJgyNo_05
        '
        Me.fldJgyNo_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo_05.CanGrow = False
        Me.fldJgyNo_05.Height = 0.2291667!
        Me.fldJgyNo_05.Left = 5.405414!
        Me.fldJgyNo_05.MultiLine = False
        Me.fldJgyNo_05.Name = "fldJgyNo_05"
        Me.fldJgyNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJgyNo_05.Text = "9"
        Me.fldJgyNo_05.Top = 1.239764!
        Me.fldJgyNo_05.Width = 0.2708333!
        '
        'fldJgyNo_06
        '
        Me.fldJgyNo_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo_06.CanGrow = False
        Me.fldJgyNo_06.Height = 0.2291667!
        Me.fldJgyNo_06.Left = 5.676247!
        Me.fldJgyNo_06.MultiLine = False
        Me.fldJgyNo_06.Name = "fldJgyNo_06"
        Me.fldJgyNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJgyNo_06.Text = "9"
        Me.fldJgyNo_06.Top = 1.239764!
        Me.fldJgyNo_06.Width = 0.2708333!
        '
        'fldJgyNo_07
        '
        Me.fldJgyNo_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo_07.CanGrow = False
        Me.fldJgyNo_07.Height = 0.2291667!
        Me.fldJgyNo_07.Left = 5.94708!
        Me.fldJgyNo_07.MultiLine = False
        Me.fldJgyNo_07.Name = "fldJgyNo_07"
        Me.fldJgyNo_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJgyNo_07.Text = "9"
        Me.fldJgyNo_07.Top = 1.239764!
        Me.fldJgyNo_07.Width = 0.2708333!
        '
        'fldJgyNo_08
        '
        Me.fldJgyNo_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo_08.CanGrow = False
        Me.fldJgyNo_08.Height = 0.2291667!
        Me.fldJgyNo_08.Left = 6.217914!
        Me.fldJgyNo_08.MultiLine = False
        Me.fldJgyNo_08.Name = "fldJgyNo_08"
        Me.fldJgyNo_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJgyNo_08.Text = "9"
        Me.fldJgyNo_08.Top = 1.239764!
        Me.fldJgyNo_08.Width = 0.2708333!
        '
        'fldJgyNo_09
        '
        Me.fldJgyNo_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo_09.CanGrow = False
        Me.fldJgyNo_09.Height = 0.2291667!
        Me.fldJgyNo_09.Left = 6.488747!
        Me.fldJgyNo_09.MultiLine = False
        Me.fldJgyNo_09.Name = "fldJgyNo_09"
        Me.fldJgyNo_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJgyNo_09.Text = "9"
        Me.fldJgyNo_09.Top = 1.239764!
        Me.fldJgyNo_09.Width = 0.2708333!
        '
        'fldJgyNo_10
        '
        Me.fldJgyNo_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_10.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo_10.CanGrow = False
        Me.fldJgyNo_10.Height = 0.2291667!
        Me.fldJgyNo_10.Left = 6.75958!
        Me.fldJgyNo_10.MultiLine = False
        Me.fldJgyNo_10.Name = "fldJgyNo_10"
        Me.fldJgyNo_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJgyNo_10.Text = "9"
        Me.fldJgyNo_10.Top = 1.239764!
        Me.fldJgyNo_10.Width = 0.2813652!
        '
        'Label22
        '
        Me.Label22.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label22.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label22.Height = 0.90625!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 3.457628!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label22.Text = "住　所" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（所在地）"
        Me.Label22.Top = 1.46893!
        Me.Label22.Width = 0.8541667!
        '
        'Label23
        '
        Me.Label23.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label23.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label23.Height = 0.2291667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 3.457628!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label23.Text = "電話番号"
        Me.Label23.Top = 2.37518!
        Me.Label23.Width = 0.8541667!
        '
        'Label24
        '
        Me.Label24.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label24.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label24.Height = 0.6979167!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 3.457628!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label24.Text = "名　称"
        Me.Label24.Top = 2.604347!
        Me.Label24.Width = 0.8541667!
        '
        'fldJgyPostCD
        '
        Me.fldJgyPostCD.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyPostCD.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyPostCD.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyPostCD.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyPostCD.CanGrow = False
        Me.fldJgyPostCD.Height = 0.1770833!
        Me.fldJgyPostCD.Left = 4.520129!
        Me.fldJgyPostCD.MultiLine = False
        Me.fldJgyPostCD.Name = "fldJgyPostCD"
        Me.fldJgyPostCD.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: top; ddo-char-set: 1"
        Me.fldJgyPostCD.Text = "１２３４５６７８９●１２３４５６"
        Me.fldJgyPostCD.Top = 1.46893!
        Me.fldJgyPostCD.Width = 2.520817!
        '
        'Label26
        '
        Me.Label26.Height = 0.2500492!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 1.197195!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 16pt; font-weight: bold; text-align: center; v" & _
            "ertical-align: middle; ddo-char-set: 1"
        Me.Label26.Text = "特例介護給付費・特例訓練等給付費等請求書"
        Me.Label26.Top = 0.40625!
        Me.Label26.Width = 4.979167!
        '
        'Label27
        '
        Me.Label27.Height = 0.2395833!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 5.707874!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-family: 'ＭＳ 明朝'; font-size: 11pt; text-align: center; vertical-align: middle; " & _
            "ddo-char-set: 1"
        Me.Label27.Text = "年"
        Me.Label27.Top = 0.7917323!
        Me.Label27.Width = 0.1875!
        '
        'Label28
        '
        Me.Label28.Height = 0.2395833!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 4.957874!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-family: 'ＭＳ 明朝'; font-size: 11pt; text-align: center; vertical-align: middle; " & _
            "ddo-char-set: 1"
        Me.Label28.Text = "平成"
        Me.Label28.Top = 0.7917323!
        Me.Label28.Width = 0.375!
        '
        'fldYear1
        '
        Me.fldYear1.CanGrow = False
        Me.fldYear1.Height = 0.2395833!
        Me.fldYear1.Left = 5.332874!
        Me.fldYear1.MultiLine = False
        Me.fldYear1.Name = "fldYear1"
        Me.fldYear1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
        Me.fldYear1.Text = "８８"
        Me.fldYear1.Top = 0.7917323!
        Me.fldYear1.Width = 0.375!
        '
        'Label29
        '
        Me.Label29.Height = 0.2395833!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 6.270374!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-family: 'ＭＳ 明朝'; font-size: 11pt; text-align: center; vertical-align: middle; " & _
            "ddo-char-set: 1"
        Me.Label29.Text = "月"
        Me.Label29.Top = 0.7917323!
        Me.Label29.Width = 0.1875!
        '
        'fldMonth1
        '
        Me.fldMonth1.CanGrow = False
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub
End Class
