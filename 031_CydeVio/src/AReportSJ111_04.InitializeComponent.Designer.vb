Partial Public Class AReportSJ111_04
	Inherits DataDynamics.ActiveReports.ActiveReport

	'メモ: 以下のプロシージャは Active Report デザイナで必要です。
	'Active Report デザイナを使用して変更できます。
	'コード エディタを使用して変更しないで下さい。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AReportSJ111_04))
		Me.Detail = New DataDynamics.ActiveReports.Detail
		Me.Label1 = New DataDynamics.ActiveReports.Label
		Me.Label51 = New DataDynamics.ActiveReports.Label
		Me.Label52 = New DataDynamics.ActiveReports.Label
		Me.Label53 = New DataDynamics.ActiveReports.Label
		Me.Label54 = New DataDynamics.ActiveReports.Label
		Me.Label56 = New DataDynamics.ActiveReports.Label
		Me.Label57 = New DataDynamics.ActiveReports.Label
		Me.Label60 = New DataDynamics.ActiveReports.Label
		Me.fldSvcMeiKg_01 = New DataDynamics.ActiveReports.TextBox
		Me.fldCntKg_01 = New DataDynamics.ActiveReports.TextBox
		Me.fldTanisuKg_01 = New DataDynamics.ActiveReports.TextBox
		Me.fldHiyouKg_01 = New DataDynamics.ActiveReports.TextBox
		Me.fldKigKyfRec_01 = New DataDynamics.ActiveReports.TextBox
		Me.fldKigRyoFtn_01 = New DataDynamics.ActiveReports.TextBox
		Me.fldKigJctJse_01 = New DataDynamics.ActiveReports.TextBox
		Me.fldSvcMeiKg_02 = New DataDynamics.ActiveReports.TextBox
		Me.fldCntKg_02 = New DataDynamics.ActiveReports.TextBox
		Me.fldTanisuKg_02 = New DataDynamics.ActiveReports.TextBox
		Me.fldHiyouKg_02 = New DataDynamics.ActiveReports.TextBox
		Me.fldKigKyfRec_02 = New DataDynamics.ActiveReports.TextBox
		Me.fldKigRyoFtn_02 = New DataDynamics.ActiveReports.TextBox
		Me.fldKigJctJse_02 = New DataDynamics.ActiveReports.TextBox
		Me.fldSvcMeiKg_03 = New DataDynamics.ActiveReports.TextBox
		Me.fldCntKg_03 = New DataDynamics.ActiveReports.TextBox
		Me.fldTanisuKg_03 = New DataDynamics.ActiveReports.TextBox
		Me.fldHiyouKg_03 = New DataDynamics.ActiveReports.TextBox
		Me.fldKigKyfRec_03 = New DataDynamics.ActiveReports.TextBox
		Me.fldKigRyoFtn_03 = New DataDynamics.ActiveReports.TextBox
		Me.fldKigJctJse_03 = New DataDynamics.ActiveReports.TextBox
		Me.fldSvcMeiKg_04 = New DataDynamics.ActiveReports.TextBox
		Me.fldCntKg_04 = New DataDynamics.ActiveReports.TextBox
		Me.fldTanisuKg_04 = New DataDynamics.ActiveReports.TextBox
		Me.fldHiyouKg_04 = New DataDynamics.ActiveReports.TextBox
		Me.fldKigKyfRec_04 = New DataDynamics.ActiveReports.TextBox
		Me.fldKigRyoFtn_04 = New DataDynamics.ActiveReports.TextBox
		Me.fldKigJctJse_04 = New DataDynamics.ActiveReports.TextBox
		Me.fldSvcMeiKg_05 = New DataDynamics.ActiveReports.TextBox
		Me.fldCntKg_05 = New DataDynamics.ActiveReports.TextBox
		Me.fldTanisuKg_05 = New DataDynamics.ActiveReports.TextBox
		Me.fldHiyouKg_05 = New DataDynamics.ActiveReports.TextBox
		Me.fldKigKyfRec_05 = New DataDynamics.ActiveReports.TextBox
		Me.fldKigRyoFtn_05 = New DataDynamics.ActiveReports.TextBox
		Me.fldKigJctJse_05 = New DataDynamics.ActiveReports.TextBox
		Me.fldSvcMeiKg_06 = New DataDynamics.ActiveReports.TextBox
		Me.fldCntKg_06 = New DataDynamics.ActiveReports.TextBox
		Me.fldTanisuKg_06 = New DataDynamics.ActiveReports.TextBox
		Me.fldHiyouKg_06 = New DataDynamics.ActiveReports.TextBox
		Me.fldKigKyfRec_06 = New DataDynamics.ActiveReports.TextBox
		Me.fldKigRyoFtn_06 = New DataDynamics.ActiveReports.TextBox
		Me.fldKigJctJse_06 = New DataDynamics.ActiveReports.TextBox
		Me.fldSvcMeiKg_07 = New DataDynamics.ActiveReports.TextBox
		Me.fldCntKg_07 = New DataDynamics.ActiveReports.TextBox
		Me.fldTanisuKg_07 = New DataDynamics.ActiveReports.TextBox
		Me.fldHiyouKg_07 = New DataDynamics.ActiveReports.TextBox
		Me.fldKigKyfRec_07 = New DataDynamics.ActiveReports.TextBox
		Me.fldKigRyoFtn_07 = New DataDynamics.ActiveReports.TextBox
		Me.fldKigJctJse_07 = New DataDynamics.ActiveReports.TextBox
		Me.Label61 = New DataDynamics.ActiveReports.Label
		Me.fldSvcMeiKn_01 = New DataDynamics.ActiveReports.TextBox
		Me.fldCntKn_01 = New DataDynamics.ActiveReports.TextBox
		Me.fldTanisuKn_01 = New DataDynamics.ActiveReports.TextBox
		Me.fldHiyouKn_01 = New DataDynamics.ActiveReports.TextBox
		Me.fldKrnKyfRec_01 = New DataDynamics.ActiveReports.TextBox
		Me.fldKrnRyoFtn_01 = New DataDynamics.ActiveReports.TextBox
		Me.fldKrnJctJse_01 = New DataDynamics.ActiveReports.TextBox
		Me.fldSvcMeiKn_02 = New DataDynamics.ActiveReports.TextBox
		Me.fldCntKn_02 = New DataDynamics.ActiveReports.TextBox
		Me.fldTanisuKn_02 = New DataDynamics.ActiveReports.TextBox
		Me.fldHiyouKn_02 = New DataDynamics.ActiveReports.TextBox
		Me.fldKrnKyfRec_02 = New DataDynamics.ActiveReports.TextBox
		Me.fldKrnRyoFtn_02 = New DataDynamics.ActiveReports.TextBox
		Me.fldKrnJctJse_02 = New DataDynamics.ActiveReports.TextBox
		Me.fldSvcMeiKn_03 = New DataDynamics.ActiveReports.TextBox
		Me.fldCntKn_03 = New DataDynamics.ActiveReports.TextBox
		Me.fldTanisuKn_03 = New DataDynamics.ActiveReports.TextBox
		Me.fldHiyouKn_03 = New DataDynamics.ActiveReports.TextBox
		Me.fldKrnKyfRec_03 = New DataDynamics.ActiveReports.TextBox
		Me.fldKrnRyoFtn_03 = New DataDynamics.ActiveReports.TextBox
		Me.fldKrnJctJse_03 = New DataDynamics.ActiveReports.TextBox
		Me.fldSvcMeiKn_04 = New DataDynamics.ActiveReports.TextBox
		Me.fldCntKn_04 = New DataDynamics.ActiveReports.TextBox
		Me.fldTanisuKn_04 = New DataDynamics.ActiveReports.TextBox
		Me.fldHiyouKn_04 = New DataDynamics.ActiveReports.TextBox
		Me.fldKrnKyfRec_04 = New DataDynamics.ActiveReports.TextBox
		Me.fldKrnRyoFtn_04 = New DataDynamics.ActiveReports.TextBox
		Me.fldKrnJctJse_04 = New DataDynamics.ActiveReports.TextBox
		Me.Label2 = New DataDynamics.ActiveReports.Label
		Me.Label3 = New DataDynamics.ActiveReports.Label
		Me.Label12 = New DataDynamics.ActiveReports.Label
		Me.fldSvcMeiTs_02 = New DataDynamics.ActiveReports.TextBox
		Me.fldSvcMeiTs_01 = New DataDynamics.ActiveReports.TextBox
		Me.fldCntTs_01 = New DataDynamics.ActiveReports.TextBox
		Me.fldTanisuTs_01 = New DataDynamics.ActiveReports.TextBox
		Me.fldHiyouTs_01 = New DataDynamics.ActiveReports.TextBox
		Me.fldTskKyfRec_01 = New DataDynamics.ActiveReports.TextBox
		Me.fldCntTs_02 = New DataDynamics.ActiveReports.TextBox
		Me.fldTanisuTs_02 = New DataDynamics.ActiveReports.TextBox
		Me.fldHiyouTs_02 = New DataDynamics.ActiveReports.TextBox
		Me.fldTskKyfRec_02 = New DataDynamics.ActiveReports.TextBox
		Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
		Me.fldTskJctJse_01 = New DataDynamics.ActiveReports.TextBox
		Me.Label135 = New DataDynamics.ActiveReports.Label
		Me.Label13 = New DataDynamics.ActiveReports.Label
		Me.fldTskJctJse_02 = New DataDynamics.ActiveReports.TextBox
		Me.Label62 = New DataDynamics.ActiveReports.Label
		Me.fldCntSumS = New DataDynamics.ActiveReports.TextBox
		Me.fldTanisuSumS = New DataDynamics.ActiveReports.TextBox
		Me.fldHiyouSumS = New DataDynamics.ActiveReports.TextBox
		Me.fldKyfRecSumS = New DataDynamics.ActiveReports.TextBox
		Me.fldRyoFtnSumS = New DataDynamics.ActiveReports.TextBox
		Me.fldJctJseSumS = New DataDynamics.ActiveReports.TextBox
		Me.Label63 = New DataDynamics.ActiveReports.Label
		Me.fldCntTkf = New DataDynamics.ActiveReports.TextBox
		Me.Label64 = New DataDynamics.ActiveReports.Label
		Me.fldHiyouTkf = New DataDynamics.ActiveReports.TextBox
		Me.fldKyfRecTkf = New DataDynamics.ActiveReports.TextBox
		Me.fldRiyouFtnTkf = New DataDynamics.ActiveReports.TextBox
		Me.fldSyafukuTkf = New DataDynamics.ActiveReports.TextBox
		Me.fldJctJseTkf = New DataDynamics.ActiveReports.TextBox
		Me.Label65 = New DataDynamics.ActiveReports.Label
		Me.fldCntSumG = New DataDynamics.ActiveReports.TextBox
		Me.fldTanisuSumG = New DataDynamics.ActiveReports.TextBox
		Me.fldHiyouSumG = New DataDynamics.ActiveReports.TextBox
		Me.fldKyfRecSumG = New DataDynamics.ActiveReports.TextBox
		Me.fldRyoFtnSumG = New DataDynamics.ActiveReports.TextBox
		Me.fldJctJseSumG = New DataDynamics.ActiveReports.TextBox
		Me.Line2 = New DataDynamics.ActiveReports.Line
		Me.Line5 = New DataDynamics.ActiveReports.Line
		Me.Line4 = New DataDynamics.ActiveReports.Line
		Me.Line7 = New DataDynamics.ActiveReports.Line
		Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
		Me.Label26 = New DataDynamics.ActiveReports.Label
		Me.Label66 = New DataDynamics.ActiveReports.Label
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
		Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldSvcMeiKg_01, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldCntKg_01, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldTanisuKg_01, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldHiyouKg_01, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKigKyfRec_01, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKigRyoFtn_01, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKigJctJse_01, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldSvcMeiKg_02, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldCntKg_02, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldTanisuKg_02, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldHiyouKg_02, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKigKyfRec_02, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKigRyoFtn_02, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKigJctJse_02, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldSvcMeiKg_03, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldCntKg_03, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldTanisuKg_03, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldHiyouKg_03, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKigKyfRec_03, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKigRyoFtn_03, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKigJctJse_03, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldSvcMeiKg_04, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldCntKg_04, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldTanisuKg_04, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldHiyouKg_04, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKigKyfRec_04, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKigRyoFtn_04, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKigJctJse_04, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldSvcMeiKg_05, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldCntKg_05, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldTanisuKg_05, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldHiyouKg_05, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKigKyfRec_05, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKigRyoFtn_05, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKigJctJse_05, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldSvcMeiKg_06, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldCntKg_06, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldTanisuKg_06, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldHiyouKg_06, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKigKyfRec_06, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKigRyoFtn_06, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKigJctJse_06, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldSvcMeiKg_07, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldCntKg_07, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldTanisuKg_07, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldHiyouKg_07, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKigKyfRec_07, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKigRyoFtn_07, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKigJctJse_07, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldSvcMeiKn_01, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldCntKn_01, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldTanisuKn_01, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldHiyouKn_01, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKrnKyfRec_01, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKrnRyoFtn_01, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKrnJctJse_01, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldSvcMeiKn_02, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldCntKn_02, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldTanisuKn_02, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldHiyouKn_02, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKrnKyfRec_02, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKrnRyoFtn_02, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKrnJctJse_02, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldSvcMeiKn_03, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldCntKn_03, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldTanisuKn_03, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldHiyouKn_03, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKrnKyfRec_03, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKrnRyoFtn_03, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKrnJctJse_03, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldSvcMeiKn_04, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldCntKn_04, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldTanisuKn_04, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldHiyouKn_04, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKrnKyfRec_04, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKrnRyoFtn_04, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKrnJctJse_04, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldSvcMeiTs_02, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldSvcMeiTs_01, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldCntTs_01, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldTanisuTs_01, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldHiyouTs_01, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldTskKyfRec_01, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldCntTs_02, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldTanisuTs_02, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldHiyouTs_02, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldTskKyfRec_02, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldTskJctJse_01, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label135, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldTskJctJse_02, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldCntSumS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldTanisuSumS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldHiyouSumS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKyfRecSumS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldRyoFtnSumS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldJctJseSumS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldCntTkf, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldHiyouTkf, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKyfRecTkf, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldRiyouFtnTkf, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldSyafukuTkf, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldJctJseTkf, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldCntSumG, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldTanisuSumG, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldHiyouSumG, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldKyfRecSumG, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldRyoFtnSumG, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fldJctJseSumG, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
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
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'Detail
		'
		Me.Detail.CanGrow = False
		Me.Detail.ColumnSpacing = 0.0!
		Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label1, Me.Label51, Me.Label52, Me.Label53, Me.Label54, Me.Label56, Me.Label57, Me.Label60, Me.fldSvcMeiKg_01, Me.fldCntKg_01, Me.fldTanisuKg_01, Me.fldHiyouKg_01, Me.fldKigKyfRec_01, Me.fldKigRyoFtn_01, Me.fldKigJctJse_01, Me.fldSvcMeiKg_02, Me.fldCntKg_02, Me.fldTanisuKg_02, Me.fldHiyouKg_02, Me.fldKigKyfRec_02, Me.fldKigRyoFtn_02, Me.fldKigJctJse_02, Me.fldSvcMeiKg_03, Me.fldCntKg_03, Me.fldTanisuKg_03, Me.fldHiyouKg_03, Me.fldKigKyfRec_03, Me.fldKigRyoFtn_03, Me.fldKigJctJse_03, Me.fldSvcMeiKg_04, Me.fldCntKg_04, Me.fldTanisuKg_04, Me.fldHiyouKg_04, Me.fldKigKyfRec_04, Me.fldKigRyoFtn_04, Me.fldKigJctJse_04, Me.fldSvcMeiKg_05, Me.fldCntKg_05, Me.fldTanisuKg_05, Me.fldHiyouKg_05, Me.fldKigKyfRec_05, Me.fldKigRyoFtn_05, Me.fldKigJctJse_05, Me.fldSvcMeiKg_06, Me.fldCntKg_06, Me.fldTanisuKg_06, Me.fldHiyouKg_06, Me.fldKigKyfRec_06, Me.fldKigRyoFtn_06, Me.fldKigJctJse_06, Me.fldSvcMeiKg_07, Me.fldCntKg_07, Me.fldTanisuKg_07, Me.fldHiyouKg_07, Me.fldKigKyfRec_07, Me.fldKigRyoFtn_07, Me.fldKigJctJse_07, Me.Label61, Me.fldSvcMeiKn_01, Me.fldCntKn_01, Me.fldTanisuKn_01, Me.fldHiyouKn_01, Me.fldKrnKyfRec_01, Me.fldKrnRyoFtn_01, Me.fldKrnJctJse_01, Me.fldSvcMeiKn_02, Me.fldCntKn_02, Me.fldTanisuKn_02, Me.fldHiyouKn_02, Me.fldKrnKyfRec_02, Me.fldKrnRyoFtn_02, Me.fldKrnJctJse_02, Me.fldSvcMeiKn_03, Me.fldCntKn_03, Me.fldTanisuKn_03, Me.fldHiyouKn_03, Me.fldKrnKyfRec_03, Me.fldKrnRyoFtn_03, Me.fldKrnJctJse_03, Me.fldSvcMeiKn_04, Me.fldCntKn_04, Me.fldTanisuKn_04, Me.fldHiyouKn_04, Me.fldKrnKyfRec_04, Me.fldKrnRyoFtn_04, Me.fldKrnJctJse_04, Me.Label2, Me.Label3, Me.Label12, Me.fldSvcMeiTs_02, Me.fldSvcMeiTs_01, Me.fldCntTs_01, Me.fldTanisuTs_01, Me.fldHiyouTs_01, Me.fldTskKyfRec_01, Me.fldCntTs_02, Me.fldTanisuTs_02, Me.fldHiyouTs_02, Me.fldTskKyfRec_02, Me.TextBox2, Me.fldTskJctJse_01, Me.Label135, Me.Label13, Me.fldTskJctJse_02, Me.Label62, Me.fldCntSumS, Me.fldTanisuSumS, Me.fldHiyouSumS, Me.fldKyfRecSumS, Me.fldRyoFtnSumS, Me.fldJctJseSumS, Me.Label63, Me.fldCntTkf, Me.Label64, Me.fldHiyouTkf, Me.fldKyfRecTkf, Me.fldRiyouFtnTkf, Me.fldSyafukuTkf, Me.fldJctJseTkf, Me.Label65, Me.fldCntSumG, Me.fldTanisuSumG, Me.fldHiyouSumG, Me.fldKyfRecSumG, Me.fldRyoFtnSumG, Me.fldJctJseSumG, Me.Line2, Me.Line5, Me.Line4, Me.Line7})
		Me.Detail.Height = 4.80758!
		Me.Detail.KeepTogether = True
		Me.Detail.Name = "Detail"
		'
		'Label1
		'
		Me.Label1.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
		Me.Label1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
		Me.Label1.Height = 0.3228346!
		Me.Label1.HyperLink = Nothing
		Me.Label1.Left = 0.4059055!
		Me.Label1.Name = "Label1"
		Me.Label1.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
		Me.Label1.Text = "区　　　分"
		Me.Label1.Top = 0.05275591!
		Me.Label1.Width = 2.438095!
		'
		'Label51
		'
		Me.Label51.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
		Me.Label51.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
		Me.Label51.Height = 0.3229167!
		Me.Label51.HyperLink = Nothing
		Me.Label51.Left = 2.844!
		Me.Label51.Name = "Label51"
		Me.Label51.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
		Me.Label51.Text = "件数"
		Me.Label51.Top = 0.053!
		Me.Label51.Width = 0.7395833!
		'
		'Label52
		'
		Me.Label52.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.Label52.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
		Me.Label52.Height = 0.3229167!
		Me.Label52.HyperLink = Nothing
		Me.Label52.Left = 3.584!
		Me.Label52.Name = "Label52"
		Me.Label52.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
		Me.Label52.Text = "単位数"
		Me.Label52.Top = 0.053!
		Me.Label52.Width = 0.7395833!
		'
		'Label53
		'
		Me.Label53.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.Label53.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
		Me.Label53.Height = 0.3229167!
		Me.Label53.HyperLink = Nothing
		Me.Label53.Left = 4.324!
		Me.Label53.Name = "Label53"
		Me.Label53.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
		Me.Label53.Text = "費用合計"
		Me.Label53.Top = 0.053!
		Me.Label53.Width = 0.7395833!
		'
		'Label54
		'
		Me.Label54.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.Label54.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
		Me.Label54.Height = 0.3229167!
		Me.Label54.HyperLink = Nothing
		Me.Label54.Left = 5.064!
		Me.Label54.Name = "Label54"
		Me.Label54.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
		Me.Label54.Text = "給付費" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "請求額"
		Me.Label54.Top = 0.053!
		Me.Label54.Width = 0.7395833!
		'
		'Label56
		'
		Me.Label56.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.Label56.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
		Me.Label56.Height = 0.3229167!
		Me.Label56.HyperLink = Nothing
		Me.Label56.Left = 5.801739!
		Me.Label56.Name = "Label56"
		Me.Label56.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
		Me.Label56.Text = "利用者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "負担額"
		Me.Label56.Top = 0.05275591!
		Me.Label56.Width = 0.7395833!
		'
		'Label57
		'
		Me.Label57.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.Label57.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
		Me.Label57.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
		Me.Label57.Height = 0.3229167!
		Me.Label57.HyperLink = Nothing
		Me.Label57.Left = 6.541322!
		Me.Label57.Name = "Label57"
		Me.Label57.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
		Me.Label57.Text = "自治体" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "助成額"
		Me.Label57.Top = 0.05275591!
		Me.Label57.Width = 0.6458333!
		'
		'Label60
		'
		Me.Label60.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
		Me.Label60.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
		Me.Label60.Height = 1.895669!
		Me.Label60.HyperLink = Nothing
		Me.Label60.Left = 0.4059055!
		Me.Label60.Name = "Label60"
		Me.Label60.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
		Me.Label60.Text = "介 護 給 付 費"
		Me.Label60.Top = 0.3755906!
		Me.Label60.Width = 0.2291667!
		'
		'fldSvcMeiKg_01
		'
		Me.fldSvcMeiKg_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldSvcMeiKg_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldSvcMeiKg_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldSvcMeiKg_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
		Me.fldSvcMeiKg_01.CanGrow = False
		Me.fldSvcMeiKg_01.Height = 0.2814961!
		Me.fldSvcMeiKg_01.Left = 0.6350394!
		Me.fldSvcMeiKg_01.Name = "fldSvcMeiKg_01"
		Me.fldSvcMeiKg_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9.75pt; vertical-align: middle"
		Me.fldSvcMeiKg_01.Text = "１２３４５６７８９●１２３４５６７８９●"
		Me.fldSvcMeiKg_01.Top = 0.3755906!
		Me.fldSvcMeiKg_01.Width = 2.208961!
		'
		'fldCntKg_01
		'
		Me.fldCntKg_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldCntKg_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
		Me.fldCntKg_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldCntKg_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
		Me.fldCntKg_01.CanGrow = False
		Me.fldCntKg_01.Height = 0.2708333!
		Me.fldCntKg_01.Left = 2.844!
		Me.fldCntKg_01.MultiLine = False
		Me.fldCntKg_01.Name = "fldCntKg_01"
		Me.fldCntKg_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; " & _
				"ddo-char-set: 1"
		Me.fldCntKg_01.Text = "999"
		Me.fldCntKg_01.Top = 0.376!
		Me.fldCntKg_01.Width = 0.7395833!
		'
		'fldTanisuKg_01
		'
		Me.fldTanisuKg_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTanisuKg_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTanisuKg_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTanisuKg_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
		Me.fldTanisuKg_01.CanGrow = False
		Me.fldTanisuKg_01.Height = 0.2708333!
		Me.fldTanisuKg_01.Left = 3.584!
		Me.fldTanisuKg_01.MultiLine = False
		Me.fldTanisuKg_01.Name = "fldTanisuKg_01"
		Me.fldTanisuKg_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; " & _
				"ddo-char-set: 1"
		Me.fldTanisuKg_01.Text = "999,999,999"
		Me.fldTanisuKg_01.Top = 0.376!
		Me.fldTanisuKg_01.Width = 0.7395833!
		'
		'fldHiyouKg_01
		'
		Me.fldHiyouKg_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldHiyouKg_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldHiyouKg_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldHiyouKg_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
		Me.fldHiyouKg_01.CanGrow = False
		Me.fldHiyouKg_01.Height = 0.2708333!
		Me.fldHiyouKg_01.Left = 4.324!
		Me.fldHiyouKg_01.MultiLine = False
		Me.fldHiyouKg_01.Name = "fldHiyouKg_01"
		Me.fldHiyouKg_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; " & _
				"ddo-char-set: 1"
		Me.fldHiyouKg_01.Text = "999,999,999"
		Me.fldHiyouKg_01.Top = 0.376!
		Me.fldHiyouKg_01.Width = 0.7395833!
		'
		'fldKigKyfRec_01
		'
		Me.fldKigKyfRec_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldKigKyfRec_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldKigKyfRec_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldKigKyfRec_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
		Me.fldKigKyfRec_01.CanGrow = False
		Me.fldKigKyfRec_01.Height = 0.2708333!
		Me.fldKigKyfRec_01.Left = 5.062!
		Me.fldKigKyfRec_01.MultiLine = False
		Me.fldKigKyfRec_01.Name = "fldKigKyfRec_01"
		Me.fldKigKyfRec_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; " & _
				"ddo-char-set: 1"
		Me.fldKigKyfRec_01.Text = "999,999,999"
		Me.fldKigKyfRec_01.Top = 0.376!
		Me.fldKigKyfRec_01.Width = 0.7395833!
		'
		'fldKigRyoFtn_01
		'
		Me.fldKigRyoFtn_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldKigRyoFtn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldKigRyoFtn_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldKigRyoFtn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
		Me.fldKigRyoFtn_01.CanGrow = False
		Me.fldKigRyoFtn_01.Height = 0.2708333!
		Me.fldKigRyoFtn_01.Left = 5.801739!
		Me.fldKigRyoFtn_01.MultiLine = False
		Me.fldKigRyoFtn_01.Name = "fldKigRyoFtn_01"
		Me.fldKigRyoFtn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; " & _
				"ddo-char-set: 1"
		Me.fldKigRyoFtn_01.Text = "999,999,999"
		Me.fldKigRyoFtn_01.Top = 0.3755906!
		Me.fldKigRyoFtn_01.Width = 0.7395833!
		'
		'fldKigJctJse_01
		'
		Me.fldKigJctJse_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldKigJctJse_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldKigJctJse_01.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldKigJctJse_01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
		Me.fldKigJctJse_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldKigJctJse_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
		Me.fldKigJctJse_01.CanGrow = False
		Me.fldKigJctJse_01.Height = 0.2708333!
		Me.fldKigJctJse_01.Left = 6.541322!
		Me.fldKigJctJse_01.MultiLine = False
		Me.fldKigJctJse_01.Name = "fldKigJctJse_01"
		Me.fldKigJctJse_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; " & _
				"ddo-char-set: 1"
		Me.fldKigJctJse_01.Text = "9,999,999"
		Me.fldKigJctJse_01.Top = 0.3755906!
		Me.fldKigJctJse_01.Width = 0.6458333!
		'
		'fldSvcMeiKg_02
		'
		Me.fldSvcMeiKg_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldSvcMeiKg_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldSvcMeiKg_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldSvcMeiKg_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldSvcMeiKg_02.CanGrow = False
		Me.fldSvcMeiKg_02.Height = 0.2813815!
		Me.fldSvcMeiKg_02.Left = 0.6350722!
		Me.fldSvcMeiKg_02.Name = "fldSvcMeiKg_02"
		Me.fldSvcMeiKg_02.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
		Me.fldSvcMeiKg_02.Text = "１２３４５６７８９●１２３４５６７８９●"
		Me.fldSvcMeiKg_02.Top = 0.6464236!
		Me.fldSvcMeiKg_02.Width = 2.208928!
		'
		'fldCntKg_02
		'
		Me.fldCntKg_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldCntKg_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
		Me.fldCntKg_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldCntKg_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldCntKg_02.CanGrow = False
		Me.fldCntKg_02.Height = 0.2708333!
		Me.fldCntKg_02.Left = 2.844!
		Me.fldCntKg_02.MultiLine = False
		Me.fldCntKg_02.Name = "fldCntKg_02"
		Me.fldCntKg_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; " & _
				"ddo-char-set: 1"
		Me.fldCntKg_02.Text = "999"
		Me.fldCntKg_02.Top = 0.646!
		Me.fldCntKg_02.Width = 0.7395833!
		'
		'fldTanisuKg_02
		'
		Me.fldTanisuKg_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTanisuKg_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTanisuKg_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTanisuKg_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTanisuKg_02.CanGrow = False
		Me.fldTanisuKg_02.Height = 0.2708333!
		Me.fldTanisuKg_02.Left = 3.584!
		Me.fldTanisuKg_02.MultiLine = False
		Me.fldTanisuKg_02.Name = "fldTanisuKg_02"
		Me.fldTanisuKg_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; " & _
				"ddo-char-set: 1"
		Me.fldTanisuKg_02.Text = "999,999,999"
		Me.fldTanisuKg_02.Top = 0.646!
		Me.fldTanisuKg_02.Width = 0.7395833!
		'
		'fldHiyouKg_02
		'
		Me.fldHiyouKg_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldHiyouKg_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldHiyouKg_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldHiyouKg_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldHiyouKg_02.CanGrow = False
		Me.InitializeComponentPart2()
		Me.InitializeComponentPart3()
		Me.InitializeComponentPart4()
		Me.InitializeComponentPart5()
	End Sub

End Class
