Partial Public Class AReportSJ131
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
		CType(Me.fldTanTnk02_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTanTnk02_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTanTnk02_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTanTnk02_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label134,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label137,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label138,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label139,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label140,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label141,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label142,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label143,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRtu01_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRtu01_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRtu01_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label150,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRtu02_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRtu02_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRtu02_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label151,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label154,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldHyoTtl01_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldHyoTtl01_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldHyoTtl01_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldHyoTtl01_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldHyoTtl01_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldHyoTtl01_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldHyoTtl02_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldHyoTtl02_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldHyoTtl02_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldHyoTtl02_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldHyoTtl02_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldHyoTtl02_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label155,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label156,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfSky01_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfSky01_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfSky01_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfSky01_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfSky01_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfSky01_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfSky02_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfSky02_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfSky02_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfSky02_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfSky02_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfSky02_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label163,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRyoFtn01_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRyoFtn01_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRyoFtn01_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRyoFtn01_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRyoFtn01_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRyoFtn01_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRyoFtn02_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRyoFtn02_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRyoFtn02_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRyoFtn02_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRyoFtn02_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRyoFtn02_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label170,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyo01_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyo01_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyo01_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyo01_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyo01_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyo01_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyo02_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyo02_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyo02_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyo02_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyo02_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyo02_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label173,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtn01_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtn01_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtn01_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtn01_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtn01_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtn01_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtn02_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtn02_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtn02_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtn02_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtn02_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtn02_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label175,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtn01_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtn01_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtn01_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtn01_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtn01_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtn01_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtn02_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtn02_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtn02_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtn02_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtn02_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtn02_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label186,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label187,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label188,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label189,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldNKJgyNo_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldNKJgyNo_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldNKJgyNo_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldNKJgyNo_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldNKJgyNo_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldNKJgyNo_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldNKJgyNo_07,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldNKJgyNo_08,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldNKJgyNo_09,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldNKJgyNo_10,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label190,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldNKNissuu_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldNKNissuu_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label191,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldNKJgyMei,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label144,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label145,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label146,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label147,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label148,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label149,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldHyoTtlSum_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldHyoTtlSum_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldHyoTtlSum_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldHyoTtlSum_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldHyoTtlSum_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldHyoTtlSum_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label157,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label158,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label159,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label160,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label161,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label162,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label164,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label165,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label166,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label167,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label168,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label169,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyoSum_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyoSum_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyoSum_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyoSum_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyoSum_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyoSum_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtnSum_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtnSum_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtnSum_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtnSum_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtnSum_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtnSum_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtnSum_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtnSum_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtnSum_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtnSum_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtnSum_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtnSum_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label193,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label194,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtn01_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtn01_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtn01_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtn01_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtn01_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtn01_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtn02_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtn02_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtn02_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtn02_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtn02_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtn02_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtnSum_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtnSum_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtnSum_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtnSum_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtnSum_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtnSum_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label176,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyf01_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyf01_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyf01_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyf01_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyf01_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyf01_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyf02_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyf02_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyf02_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyf02_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyf02_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyf02_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyfSum_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyfSum_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyfSum_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyfSum_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyfSum_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyfSum_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label195,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTsh01_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTsh01_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTsh01_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTsh01_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTsh01_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTsh01_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTsh02_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTsh02_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTsh02_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTsh02_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTsh02_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTsh02_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTshSum_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTshSum_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTshSum_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTshSum_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTshSum_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTshSum_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label177,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcp01_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcp01_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcp01_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcp01_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcp01_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcp01_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcp02_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcp02_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcp02_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcp02_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcp02_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcp02_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcpSum_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcpSum_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcpSum_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcpSum_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcpSum_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcpSum_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label79,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcSybCD1_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcSybCD1_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label80,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label81,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldYearS1_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldYearS1_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label82,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldMonthS1_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldMonthS1_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label83,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDayS1_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDayS1_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label84,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label85,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label86,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldYearE1_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldYearE1_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label87,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldMonthE1_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldMonthE1_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label88,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDayE1_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDayE1_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label89,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label90,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldNyuin1_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldNyuin1_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label91,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldGaihaku1_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldGaihaku1_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcSybCD2_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcSybCD2_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label92,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label93,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldYearS2_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldYearS2_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label94,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldMonthS2_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldMonthS2_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label95,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDayS2_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDayS2_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label96,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label97,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label98,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldYearE2_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldYearE2_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label99,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldMonthE2_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldMonthE2_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label100,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDayE2_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDayE2_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label101,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label102,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldNyuin2_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldNyuin2_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label103,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldGaihaku2_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldGaihaku2_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label116,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label117,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label118,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label119,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label120,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label121,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label122,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcNxMei01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD01_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD01_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD01_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD01_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD01_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD01_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns01_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns01_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns01_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns01_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCnt01_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCnt01_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns01_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns01_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns01_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns01_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns01_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTekiyou01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcNxMei02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD02_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD02_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD02_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD02_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD02_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD02_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns02_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns02_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns02_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns02_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCnt02_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCnt02_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns02_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns02_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns02_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns02_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns02_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTekiyou02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcNxMei03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD03_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD03_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD03_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD03_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD03_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD03_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns03_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns03_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns03_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns03_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCnt03_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCnt03_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns03_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns03_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns03_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns03_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns03_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTekiyou03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcNxMei04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD04_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD04_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD04_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD04_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD04_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD04_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns04_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns04_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns04_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns04_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCnt04_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCnt04_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns04_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns04_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns04_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns04_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns04_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTekiyou04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcNxMei05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD05_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD05_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD05_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD05_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD05_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD05_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns05_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns05_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns05_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns05_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCnt05_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCnt05_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns05_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns05_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns05_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns05_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns05_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTekiyou05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcNxMei06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD06_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD06_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD06_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD06_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD06_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD06_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns06_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns06_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns06_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns06_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCnt06_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCnt06_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns06_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns06_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns06_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns06_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns06_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTekiyou06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcNxMei07,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD07_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD07_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD07_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD07_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD07_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD07_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns07_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns07_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns07_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns07_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCnt07_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCnt07_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns07_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns07_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns07_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns07_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns07_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTekiyou07,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcNxMei08,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD08_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD08_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD08_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD08_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD08_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD08_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns08_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns08_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns08_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns08_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCnt08_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCnt08_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns08_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns08_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns08_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns08_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns08_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTekiyou08,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcNxMei09,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD09_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD09_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD09_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD09_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD09_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD09_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns09_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns09_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns09_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns09_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCnt09_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCnt09_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns09_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns09_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns09_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns09_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns09_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTekiyou09,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcNxMei10,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD10_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD10_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD10_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD10_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD10_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcCD10_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns10_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns10_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns10_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTns10_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCnt10_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCnt10_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns10_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns10_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns10_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns10_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldSvcTns10_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldTekiyou10,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
		'PageHeader
		Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label20, Me.Label21, Me.Label24, Me.Label26, Me.Label60, Me.Label61, Me.fldScyCD_01, Me.fldScyCD_02, Me.fldScyCD_03, Me.fldScyCD_04, Me.fldScyCD_05, Me.fldScyCD_06, Me.fldJctNo_01, Me.fldJctNo_02, Me.fldJctNo_03, Me.fldJctNo_04, Me.fldJctNo_05, Me.fldJctNo_06, Me.Label63, Me.fldYear_01, Me.fldYear_02, Me.Label64, Me.fldMonth_01, Me.fldMonth_02, Me.Label65, Me.Label66, Me.Label67, Me.fldJkyNo_01, Me.fldJkyNo_02, Me.fldJkyNo_03, Me.fldJkyNo_04, Me.fldJkyNo_05, Me.fldJkyNo_06, Me.fldJkyNo_07, Me.fldJkyNo_08, Me.fldJkyNo_09, Me.fldJkyNo_10, Me.Label68, Me.fldJkyMei, Me.Label69, Me.fldJidouMei, Me.fldJgyNoS_01, Me.fldJgyNoS_02, Me.fldJgyNoS_03, Me.fldJgyNoS_04, Me.fldJgyNoS_05, Me.fldJgyNoS_06, Me.fldJgyNoS_07, Me.fldJgyNoS_08, Me.fldJgyNoS_09, Me.fldJgyNoS_10, Me.fldJgyMeiS, Me.Label70, Me.fldChiikiKbn, Me.Label72, Me.fldRyoFtnJgn_01, Me.fldRyoFtnJgn_02, Me.fldRyoFtnJgn_03, Me.fldRyoFtnJgn_04, Me.fldRyoFtnJgn_05, Me.Label73, Me.fldSyougaiKbn, Me.Label74, Me.Label75, Me.fldJgyNoK_01, Me.fldJgyNoK_02, Me.fldJgyNoK_03, Me.fldJgyNoK_04, Me.fldJgyNoK_05, Me.fldJgyNoK_06, Me.fldJgyNoK_07, Me.fldJgyNoK_08, Me.fldJgyNoK_09, Me.fldJgyNoK_10, Me.Label76, Me.fldKekka, Me.Label77, Me.fldKekkaGaku_01, Me.fldKekkaGaku_02, Me.fldKekkaGaku_03, Me.fldKekkaGaku_04, Me.fldKekkaGaku_05, Me.Label78, Me.fldJgyMeiK, Me.Label192, Me.CrossSectionBox1})
		Me.PageHeader.Height = 3.838583!
		Me.PageHeader.Name = "PageHeader"
		'Label20
		Me.Label20.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label20.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label20.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label20.Height = 1.416667!
		Me.Label20.HyperLink = Nothing
		Me.Label20.Left = 3.176362!
		Me.Label20.Name = "Label20"
		Me.Label20.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
		Me.Label20.Text = "請"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"求"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"事"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"業"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"者"
		Me.Label20.Top = 1.28125!
		Me.Label20.Width = 0.1666667!
		'Label21
		Me.Label21.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.Label21.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label21.Height = 0.2916667!
		Me.Label21.HyperLink = Nothing
		Me.Label21.Left = 3.343028!
		Me.Label21.Name = "Label21"
		Me.Label21.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
		Me.Label21.Text = "指定事業所番号"
		Me.Label21.Top = 1.28125!
		Me.Label21.Width = 0.8125!
		'Label24
		Me.Label24.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label24.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.Label24.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.Label24.Height = 1.125!
		Me.Label24.HyperLink = Nothing
		Me.Label24.Left = 3.343028!
		Me.Label24.Name = "Label24"
		Me.Label24.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
		Me.Label24.Text = "事業者及び"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"その事業所"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"の名称"
		Me.Label24.Top = 1.572917!
		Me.Label24.Width = 0.8125!
		'Label26
		Me.Label26.Height = 0.2291667!
		Me.Label26.HyperLink = Nothing
		Me.Label26.Left = 2.103445!
		Me.Label26.Name = "Label26"
		Me.Label26.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: midd"& _ 
		"le; ddo-char-set: 1"
		Me.Label26.Text = "介護給付費・訓練等給付費等明細書"
		Me.Label26.Top = 0.25!
		Me.Label26.Width = 2.541667!
		'Label60
		Me.Label60.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label60.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label60.Height = 0.2083333!
		Me.Label60.HyperLink = Nothing
		Me.Label60.Left = 0.2076115!
		Me.Label60.Name = "Label60"
		Me.Label60.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
		Me.Label60.Text = "市町村番号"
		Me.Label60.Top = 0.8645833!
		Me.Label60.Width = 0.9583333!
		'Label61
		Me.Label61.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label61.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label61.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label61.Height = 0.2083333!
		Me.Label61.HyperLink = Nothing
		Me.Label61.Left = 0.2076115!
		Me.Label61.Name = "Label61"
		Me.Label61.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
		Me.Label61.Text = "助成自治体番号"
		Me.Label61.Top = 1.072917!
		Me.Label61.Width = 0.9583333!
		'fldScyCD_01
		Me.fldScyCD_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldScyCD_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldScyCD_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldScyCD_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldScyCD_01.CanGrow = false
		Me.fldScyCD_01.Height = 0.2083333!
		Me.fldScyCD_01.Left = 1.165945!
		Me.fldScyCD_01.MultiLine = false
		Me.fldScyCD_01.Name = "fldScyCD_01"
		Me.fldScyCD_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mi"& _ 
		"ddle; ddo-char-set: 1"
		Me.fldScyCD_01.Text = Nothing
		Me.fldScyCD_01.Top = 0.8645833!
		Me.fldScyCD_01.Width = 0.2604167!
		'fldScyCD_02
		Me.fldScyCD_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldScyCD_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldScyCD_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldScyCD_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldScyCD_02.CanGrow = false
		Me.fldScyCD_02.Height = 0.2083333!
		Me.fldScyCD_02.Left = 1.426362!
		Me.fldScyCD_02.MultiLine = false
		Me.fldScyCD_02.Name = "fldScyCD_02"
		Me.fldScyCD_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mi"& _ 
		"ddle; ddo-char-set: 1"
		Me.fldScyCD_02.Text = Nothing
		Me.fldScyCD_02.Top = 0.8645833!
		Me.fldScyCD_02.Width = 0.2604167!
		'fldScyCD_03
		Me.fldScyCD_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldScyCD_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldScyCD_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldScyCD_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldScyCD_03.CanGrow = false
		Me.fldScyCD_03.Height = 0.2083333!
		Me.fldScyCD_03.Left = 1.686778!
		Me.fldScyCD_03.MultiLine = false
		Me.fldScyCD_03.Name = "fldScyCD_03"
		Me.fldScyCD_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mi"& _ 
		"ddle; ddo-char-set: 1"
		Me.fldScyCD_03.Text = Nothing
		Me.fldScyCD_03.Top = 0.8645833!
		Me.fldScyCD_03.Width = 0.2604167!
		'fldScyCD_04
		Me.fldScyCD_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldScyCD_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldScyCD_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldScyCD_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldScyCD_04.CanGrow = false
	End Sub
	
End Class
