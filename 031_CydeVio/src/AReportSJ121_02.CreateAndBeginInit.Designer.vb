Partial Public Class AReportSJ121_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.fldRcpKigKyf04_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpKigKyf04_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpKigKyf04_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpKigKyfSum_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpKigKyfSum_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpKigKyfSum_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpKigKyfSum_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpKigKyfSum_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpKigKyfSum_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTsh01_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTsh01_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTsh01_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTsh01_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTsh01_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTsh01_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTsh02_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTsh02_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTsh02_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTsh02_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTsh02_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTsh02_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTsh03_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTsh03_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTsh03_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTsh03_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTsh03_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTsh03_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTsh04_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTsh04_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTsh04_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTsh04_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTsh04_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTsh04_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTshSum_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTshSum_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTshSum_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTshSum_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTshSum_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpTkbTshSum_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp01_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp01_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp01_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp01_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp01_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp01_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp02_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp02_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp02_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp02_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp02_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp02_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp03_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp03_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp03_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp03_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp03_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp03_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp04_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp04_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp04_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp04_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp04_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp04_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcpSum_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcpSum_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcpSum_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcpSum_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcpSum_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcpSum_06 = New DataDynamics.ActiveReports.TextBox
        Me.Label191 = New DataDynamics.ActiveReports.Label
        Me.Label192 = New DataDynamics.ActiveReports.Label
        Me.fldSKKenCD_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKKenCD_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKKenCD_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKKenCD_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKKenCD_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKKenCD_06 = New DataDynamics.ActiveReports.TextBox
        Me.Label193 = New DataDynamics.ActiveReports.Label
        Me.fldSKSvc01_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKSvc01_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKSvc02_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKSvc02_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label194 = New DataDynamics.ActiveReports.Label
        Me.fldSKGaku01_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKGaku01_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKGaku01_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKGaku01_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKGaku01_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKGaku01_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKGaku02_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKGaku02_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKGaku02_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKGaku02_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKGaku02_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKGaku02_06 = New DataDynamics.ActiveReports.TextBox
        Me.Label195 = New DataDynamics.ActiveReports.Label
        Me.fldSKSvc03_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKSvc03_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKSvc04_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKSvc04_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label196 = New DataDynamics.ActiveReports.Label
        Me.fldSKGaku03_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKGaku03_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKGaku03_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKGaku03_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKGaku03_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKGaku03_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKGaku04_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKGaku04_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKGaku04_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKGaku04_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKGaku04_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSKGaku04_06 = New DataDynamics.ActiveReports.TextBox
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Label20 = New DataDynamics.ActiveReports.Label
        Me.Label21 = New DataDynamics.ActiveReports.Label
        Me.Label24 = New DataDynamics.ActiveReports.Label
        Me.Label26 = New DataDynamics.ActiveReports.Label
        Me.Label60 = New DataDynamics.ActiveReports.Label
        Me.Label61 = New DataDynamics.ActiveReports.Label
        Me.fldScyCD_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldScyCD_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldScyCD_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldScyCD_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldScyCD_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldScyCD_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctNo_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctNo_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctNo_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctNo_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctNo_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctNo_06 = New DataDynamics.ActiveReports.TextBox
        Me.Label63 = New DataDynamics.ActiveReports.Label
        Me.fldYear_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldYear_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label64 = New DataDynamics.ActiveReports.Label
        Me.fldMonth_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldMonth_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label65 = New DataDynamics.ActiveReports.Label
        Me.Label66 = New DataDynamics.ActiveReports.Label
        Me.Label67 = New DataDynamics.ActiveReports.Label
        Me.fldJkyNo_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_07 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_08 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_09 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_10 = New DataDynamics.ActiveReports.TextBox
        Me.Label68 = New DataDynamics.ActiveReports.Label
        Me.fldJkyMei = New DataDynamics.ActiveReports.TextBox
        Me.Label69 = New DataDynamics.ActiveReports.Label
        Me.fldJidouMei = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_07 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_08 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_09 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_10 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyMeiS = New DataDynamics.ActiveReports.TextBox
        Me.Label70 = New DataDynamics.ActiveReports.Label
        Me.fldChiikiKbn = New DataDynamics.ActiveReports.TextBox
        Me.Label71 = New DataDynamics.ActiveReports.Label
        Me.fldATypGenJ = New DataDynamics.ActiveReports.TextBox
        Me.Label72 = New DataDynamics.ActiveReports.Label
        Me.fldRyoFtnJgn_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtnJgn_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtnJgn_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtnJgn_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtnJgn_05 = New DataDynamics.ActiveReports.TextBox
        Me.Label73 = New DataDynamics.ActiveReports.Label
        Me.fldATypGenR = New DataDynamics.ActiveReports.TextBox
        Me.Label74 = New DataDynamics.ActiveReports.Label
        Me.Label75 = New DataDynamics.ActiveReports.Label
        Me.fldJgyNoK_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoK_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoK_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoK_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoK_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoK_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoK_07 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoK_08 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoK_09 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoK_10 = New DataDynamics.ActiveReports.TextBox
        Me.Label76 = New DataDynamics.ActiveReports.Label
        Me.fldKekka = New DataDynamics.ActiveReports.TextBox
        Me.Label77 = New DataDynamics.ActiveReports.Label
        Me.fldKekkaGaku_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldKekkaGaku_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldKekkaGaku_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldKekkaGaku_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldKekkaGaku_05 = New DataDynamics.ActiveReports.TextBox
        Me.Label78 = New DataDynamics.ActiveReports.Label
        Me.fldJgyMeiK = New DataDynamics.ActiveReports.TextBox
        Me.LabelYoshiki = New DataDynamics.ActiveReports.Label
        Me.CrossSectionBox1 = New DataDynamics.ActiveReports.CrossSectionBox
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.Label179 = New DataDynamics.ActiveReports.Label
        Me.Label180 = New DataDynamics.ActiveReports.Label
        Me.Label181 = New DataDynamics.ActiveReports.Label
        Me.Label182 = New DataDynamics.ActiveReports.Label
        Me.Label183 = New DataDynamics.ActiveReports.Label
        Me.fldTkfNgk_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldTkfNgk_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldTkfNgk_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldTkfNgk_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldTkfNis_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldTkfNis_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldTkfScySky_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldTkfScySky_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldTkfScySky_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldTkfScySky_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldTkfScySky_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldTkfSgk_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldTkfSgk_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldTkfSgk_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldTkfSgk_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldTkfSgk_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldPageCnt_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldPageCnt_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label184 = New DataDynamics.ActiveReports.Label
        Me.fldPageNo_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldPageNo_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label185 = New DataDynamics.ActiveReports.Label
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSybCD1_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSybCD1_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYearS1_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYearS1_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonthS1_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonthS1_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDayS1_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDayS1_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYearE1_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYearE1_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonthE1_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonthE1_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDayE1_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDayE1_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoCnt1_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoCnt1_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNyuin1_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNyuin1_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSybCD2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSybCD2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYearS2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYearS2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonthS2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonthS2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDayS2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDayS2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYearE2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYearE2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonthE2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonthE2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDayE2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDayE2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoCnt2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoCnt2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNyuin2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNyuin2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSybCD3_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSybCD3_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYearS3_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYearS3_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonthS3_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonthS3_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDayS3_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDayS3_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYearE3_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYearE3_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonthE3_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonthE3_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDayE3_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDayE3_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoCnt3_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoCnt3_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNyuin3_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNyuin3_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNxMei01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD01_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD01_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD01_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD01_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns01_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns01_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns01_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns01_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns01_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTekiyou01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNxMei02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD02_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD02_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD02_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD02_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns02_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns02_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns02_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns02_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns02_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTekiyou02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNxMei03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD03_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD03_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD03_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD03_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns03_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns03_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns03_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns03_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns03_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTekiyou03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNxMei04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD04_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD04_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD04_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD04_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns04_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns04_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns04_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns04_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns04_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTekiyou04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNxMei05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD05_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD05_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD05_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD05_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD05_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD05_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns05_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns05_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns05_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns05_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt05_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt05_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns05_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns05_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns05_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns05_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns05_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTekiyou05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNxMei06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD06_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD06_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD06_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD06_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD06_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD06_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns06_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns06_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns06_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns06_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt06_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt06_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns06_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns06_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns06_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns06_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns06_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTekiyou06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNxMei07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD07_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD07_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD07_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD07_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD07_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD07_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns07_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns07_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns07_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns07_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt07_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt07_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns07_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns07_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns07_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns07_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns07_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTekiyou07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNxMei08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD08_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD08_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD08_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD08_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD08_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD08_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns08_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns08_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns08_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns08_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt08_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt08_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns08_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns08_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns08_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns08_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns08_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTekiyou08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNxMei09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD09_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD09_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD09_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD09_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD09_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD09_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns09_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns09_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns09_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns09_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt09_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt09_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns09_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns09_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns09_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns09_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns09_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTekiyou09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNxMei10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD10_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD10_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD10_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD10_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD10_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD10_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns10_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns10_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns10_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns10_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt10_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt10_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns10_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns10_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns10_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns10_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns10_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTekiyou10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNxMei11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD11_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD11_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD11_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD11_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD11_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD11_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns11_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns11_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns11_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns11_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt11_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt11_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns11_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns11_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns11_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns11_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns11_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTekiyou11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNxMei12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD12_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD12_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD12_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD12_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD12_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD12_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns12_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns12_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns12_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns12_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt12_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt12_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns12_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns12_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns12_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns12_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns12_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTekiyou12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNxMei13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD13_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD13_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD13_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD13_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD13_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD13_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns13_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns13_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns13_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns13_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt13_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt13_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns13_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns13_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns13_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns13_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns13_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTekiyou13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyrCD01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyrCD01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyrMei01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyrCD02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyrCD02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyrMei02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyrCD03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyrCD03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyrMei03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyrCD04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyrCD04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyrMei04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNis01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNis01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNis02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNis02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNis03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNis03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNis04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNis04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns01_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns01_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns01_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns01_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns02_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns02_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns02_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns02_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns03_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns03_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns03_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns03_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns04_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns04_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns04_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns04_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTnsSum_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTnsSum_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTnsSum_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTnsSum_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTnsSum_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTnsSum_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk01_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk01_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk02_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk02_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk03_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk03_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk04_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk04_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRtu01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRtu01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRtu01_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRtu02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRtu02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRtu02_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRtu03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRtu03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRtu03_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRtu04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRtu04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRtu04_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl01_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl01_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl01_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl01_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl02_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl02_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl02_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl02_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl03_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl03_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl03_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl03_06, System.ComponentModel.ISupportInitialize).BeginInit()
    End Sub

End Class
