Imports System.ComponentModel
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ221
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
		CType(Me.fldKyfRyoFtn03_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRyoFtn03_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRyoFtn03_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRyoFtn03_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRyoFtn03_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRyoFtn03_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRyoFtn04_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRyoFtn04_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRyoFtn04_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRyoFtn04_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRyoFtn04_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldKyfRyoFtn04_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label164,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label165,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label166,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label167,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label168,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label169,System.ComponentModel.ISupportInitialize).BeginInit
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
		CType(Me.fldJgnCyo03_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyo03_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyo03_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyo03_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyo03_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyo03_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyo04_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyo04_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyo04_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyo04_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyo04_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyo04_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyoSum_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyoSum_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyoSum_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyoSum_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyoSum_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgnCyoSum_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label173,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label174,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label186,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label189,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label175,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label176,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label177,System.ComponentModel.ISupportInitialize).BeginInit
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
		CType(Me.fldCyoRyoFtn03_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtn03_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtn03_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtn03_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtn03_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtn03_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtn04_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtn04_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtn04_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtn04_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtn04_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtn04_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtnSum_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtnSum_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtnSum_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtnSum_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtnSum_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldCyoRyoFtnSum_06,System.ComponentModel.ISupportInitialize).BeginInit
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
		CType(Me.fldJgkRyoFtn03_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtn03_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtn03_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtn03_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtn03_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtn03_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtn04_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtn04_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtn04_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtn04_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtn04_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtn04_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtnSum_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtnSum_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtnSum_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtnSum_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtnSum_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJgkRyoFtnSum_06,System.ComponentModel.ISupportInitialize).BeginInit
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
		CType(Me.fldDecRyoFtn03_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtn03_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtn03_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtn03_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtn03_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtn03_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtn04_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtn04_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtn04_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtn04_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtn04_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtn04_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtnSum_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtnSum_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtnSum_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtnSum_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtnSum_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldDecRyoFtnSum_06,System.ComponentModel.ISupportInitialize).BeginInit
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
		CType(Me.fldRcpKigKyf03_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyf03_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyf03_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyf03_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyf03_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyf03_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyf04_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyf04_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyf04_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyf04_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyf04_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyf04_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyfSum_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyfSum_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyfSum_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyfSum_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyfSum_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKigKyfSum_06,System.ComponentModel.ISupportInitialize).BeginInit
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
		CType(Me.fldRcpTkbTsh03_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTsh03_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTsh03_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTsh03_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTsh03_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTsh03_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTsh04_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTsh04_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTsh04_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTsh04_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTsh04_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTsh04_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTshSum_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTshSum_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTshSum_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTshSum_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTshSum_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpTkbTshSum_06,System.ComponentModel.ISupportInitialize).BeginInit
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
		CType(Me.fldJctJosRcp03_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcp03_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcp03_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcp03_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcp03_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcp03_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcp04_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcp04_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcp04_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcp04_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcp04_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcp04_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcpSum_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcpSum_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcpSum_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcpSum_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcpSum_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldJctJosRcpSum_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label190,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvc01_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvc01_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvc01_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvc01_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvc01_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvc01_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvc02_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvc02_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvc02_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvc02_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvc02_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvc02_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvc03_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvc03_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvc03_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvc03_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvc03_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvc03_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvc04_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvc04_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvc04_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvc04_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvc04_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvc04_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvcSum_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvcSum_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvcSum_03,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvcSum_04,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvcSum_05,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldRcpKsfSvcSum_06,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldPageCnt_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldPageCnt_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label184,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldPageNo_01,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.fldPageNo_02,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label185,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
		Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label67, Me.Label20, Me.Label21, Me.Label24, Me.Label26, Me.Label60, Me.Label61, Me.fldScyCD_01, Me.fldScyCD_02, Me.fldScyCD_03, Me.fldScyCD_04, Me.fldScyCD_05, Me.fldScyCD_06, Me.fldJctNo_01, Me.fldJctNo_02, Me.fldJctNo_03, Me.fldJctNo_04, Me.fldJctNo_05, Me.fldJctNo_06, Me.Label63, Me.fldYear_01, Me.fldYear_02, Me.Label64, Me.fldMonth_01, Me.fldMonth_02, Me.Label65, Me.Label66, Me.fldJkyNo_01, Me.fldJkyNo_02, Me.fldJkyNo_03, Me.fldJkyNo_04, Me.fldJkyNo_05, Me.fldJkyNo_06, Me.fldJkyNo_07, Me.fldJkyNo_08, Me.fldJkyNo_09, Me.fldJkyNo_10, Me.Label68, Me.fldJkyMei, Me.Label69, Me.fldJidouMei, Me.fldJgyNoS_01, Me.fldJgyNoS_02, Me.fldJgyNoS_03, Me.fldJgyNoS_04, Me.fldJgyNoS_05, Me.fldJgyNoS_06, Me.fldJgyNoS_07, Me.fldJgyNoS_08, Me.fldJgyNoS_09, _
            Me.fldJgyNoS_10, Me.fldJgyMeiS, Me.Label70, Me.fldChiikiKbn, Me.Label72, Me.fldRyoFtnJgn_01, Me.fldRyoFtnJgn_02, Me.fldRyoFtnJgn_03, Me.fldRyoFtnJgn_04, Me.fldRyoFtnJgn_05, Me.Label74, Me.Label75, Me.fldJgyNoK_01, Me.fldJgyNoK_02, Me.fldJgyNoK_03, Me.fldJgyNoK_04, Me.fldJgyNoK_05, Me.fldJgyNoK_06, Me.fldJgyNoK_07, Me.fldJgyNoK_08, Me.fldJgyNoK_09, Me.fldJgyNoK_10, Me.Label76, Me.fldKekka, Me.Label77, Me.fldKekkaGaku_01, Me.fldKekkaGaku_02, Me.fldKekkaGaku_03, Me.fldKekkaGaku_04, Me.fldKekkaGaku_05, Me.Label78, Me.fldJgyMeiK, Me.LabelYoshiki, Me.CrossSectionBox1})
		Me.PageHeader.Height = 3.559055!
		Me.PageHeader.Name = "PageHeader"
		Me.Label67.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label67.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label67.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label67.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label67.Height = 0.375!
		Me.Label67.HyperLink = Nothing
		Me.Label67.Left = 0.207874!
		Me.Label67.Name = "Label67"
		Me.Label67.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"& _ 
    ""
		Me.Label67.Text = "受 給 者 証 番 号"
		Me.Label67.Top = 1.572917!
		Me.Label67.Width = 1.104167!
		Me.Label20.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label20.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label20.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label20.Height = 1.416667!
		Me.Label20.HyperLink = Nothing
		Me.Label20.Left = 3.176624!
		Me.Label20.Name = "Label20"
		Me.Label20.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
		Me.Label20.Text = "請"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"求"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"事"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"業"&Global.Microsoft.VisualBasic.ChrW(13 _
    )&Global.Microsoft.VisualBasic.ChrW(10)&"者"
		Me.Label20.Top = 1.28125!
		Me.Label20.Width = 0.1666667!
		Me.Label21.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.Label21.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label21.Height = 0.2916667!
		Me.Label21.HyperLink = Nothing
		Me.Label21.Left = 3.343291!
		Me.Label21.Name = "Label21"
		Me.Label21.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"& _ 
    ""
		Me.Label21.Text = "登録事業所番号"
		Me.Label21.Top = 1.28125!
		Me.Label21.Width = 0.8125!
		Me.Label24.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label24.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.Label24.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.Label24.Height = 1.125!
		Me.Label24.HyperLink = Nothing
		Me.Label24.Left = 3.343291!
		Me.Label24.Name = "Label24"
		Me.Label24.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
		Me.Label24.Text = "事業者及び"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"その事業所"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"の名称"
		Me.Label24.Top = 1.572917!
		Me.Label24.Width = 0.8125!
		Me.Label26.Height = 0.2291667!
		Me.Label26.HyperLink = Nothing
		Me.Label26.Left = 1.916208!
		Me.Label26.Name = "Label26"
		Me.Label26.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: mid"& _ 
    "dle; ddo-char-set: 1"
		Me.Label26.Text = "特例介護給付費・特例訓練等給付費明細書"
		Me.Label26.Top = 0.25!
		Me.Label26.Width = 3.166667!
		Me.Label60.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label60.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label60.Height = 0.2083333!
		Me.Label60.HyperLink = Nothing
		Me.Label60.Left = 0.207874!
		Me.Label60.Name = "Label60"
		Me.Label60.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: mid"& _ 
    "dle"
		Me.Label60.Text = "市町村番号"
		Me.Label60.Top = 0.8645833!
		Me.Label60.Width = 0.9583333!
		Me.Label61.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label61.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label61.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label61.Height = 0.2083333!
		Me.Label61.HyperLink = Nothing
		Me.Label61.Left = 0.207874!
		Me.Label61.Name = "Label61"
		Me.Label61.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: mid"& _ 
    "dle"
		Me.Label61.Text = "助成自治体番号"
		Me.Label61.Top = 1.072917!
		Me.Label61.Width = 0.9583333!
		Me.fldScyCD_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldScyCD_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldScyCD_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldScyCD_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldScyCD_01.CanGrow = false
		Me.fldScyCD_01.Height = 0.2083333!
		Me.fldScyCD_01.Left = 1.166208!
		Me.fldScyCD_01.MultiLine = false
		Me.fldScyCD_01.Name = "fldScyCD_01"
		Me.fldScyCD_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid"& _ 
    "dle; ddo-char-set: 1"
		Me.fldScyCD_01.Text = "9"
		Me.fldScyCD_01.Top = 0.8645833!
		Me.fldScyCD_01.Width = 0.2604167!
		Me.fldScyCD_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldScyCD_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldScyCD_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldScyCD_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldScyCD_02.CanGrow = false
		Me.fldScyCD_02.Height = 0.2083333!
		Me.fldScyCD_02.Left = 1.426624!
		Me.fldScyCD_02.MultiLine = false
		Me.fldScyCD_02.Name = "fldScyCD_02"
		Me.fldScyCD_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid"& _ 
    "dle; ddo-char-set: 1"
		Me.fldScyCD_02.Text = Nothing
		Me.fldScyCD_02.Top = 0.8645833!
		Me.fldScyCD_02.Width = 0.2604167!
		Me.fldScyCD_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldScyCD_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldScyCD_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldScyCD_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldScyCD_03.CanGrow = false
		Me.fldScyCD_03.Height = 0.2083333!
		Me.fldScyCD_03.Left = 1.687041!
		Me.fldScyCD_03.MultiLine = false
		Me.fldScyCD_03.Name = "fldScyCD_03"
		Me.fldScyCD_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid"& _ 
    "dle; ddo-char-set: 1"
		Me.fldScyCD_03.Text = Nothing
		Me.fldScyCD_03.Top = 0.8645833!
		Me.fldScyCD_03.Width = 0.2604167!
		Me.fldScyCD_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldScyCD_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldScyCD_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldScyCD_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldScyCD_04.CanGrow = false
		Me.fldScyCD_04.Height = 0.2083333!
		Me.fldScyCD_04.Left = 1.947458!
		Me.fldScyCD_04.MultiLine = false
		Me.fldScyCD_04.Name = "fldScyCD_04"
		Me.fldScyCD_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid"& _ 
    "dle; ddo-char-set: 1"
		Me.fldScyCD_04.Text = Nothing
		Me.fldScyCD_04.Top = 0.8645833!
		Me.fldScyCD_04.Width = 0.2604167!
		Me.fldScyCD_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldScyCD_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldScyCD_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldScyCD_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldScyCD_05.CanGrow = false
		Me.fldScyCD_05.Height = 0.2083333!
		Me.fldScyCD_05.Left = 2.207874!
		Me.fldScyCD_05.MultiLine = false
		Me.fldScyCD_05.Name = "fldScyCD_05"
		Me.fldScyCD_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid"& _ 
    "dle; ddo-char-set: 1"
		Me.fldScyCD_05.Text = Nothing
		Me.fldScyCD_05.Top = 0.8645833!
		Me.fldScyCD_05.Width = 0.2604167!
		Me.fldScyCD_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldScyCD_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldScyCD_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldScyCD_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldScyCD_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldScyCD_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldScyCD_06.CanGrow = false
		Me.fldScyCD_06.Height = 0.2083333!
		Me.fldScyCD_06.Left = 2.468291!
		Me.fldScyCD_06.MultiLine = false
		Me.fldScyCD_06.Name = "fldScyCD_06"
		Me.fldScyCD_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid"& _ 
    "dle; ddo-char-set: 1"
		Me.fldScyCD_06.Text = Nothing
		Me.fldScyCD_06.Top = 0.8645833!
		Me.fldScyCD_06.Width = 0.2604167!
		Me.fldJctNo_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctNo_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldJctNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldJctNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldJctNo_01.CanGrow = false
		Me.fldJctNo_01.Height = 0.2083333!
		Me.fldJctNo_01.Left = 1.166208!
		Me.fldJctNo_01.MultiLine = false
		Me.fldJctNo_01.Name = "fldJctNo_01"
		Me.fldJctNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid"& _ 
    "dle; ddo-char-set: 1"
		Me.fldJctNo_01.Text = "9"
		Me.fldJctNo_01.Top = 1.072917!
		Me.fldJctNo_01.Width = 0.2604167!
		Me.fldJctNo_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctNo_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldJctNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldJctNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldJctNo_02.CanGrow = false
		Me.fldJctNo_02.Height = 0.2083333!
		Me.fldJctNo_02.Left = 1.426624!
		Me.fldJctNo_02.MultiLine = false
		Me.fldJctNo_02.Name = "fldJctNo_02"
		Me.fldJctNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid"& _ 
    "dle; ddo-char-set: 1"
		Me.fldJctNo_02.Text = Nothing
		Me.fldJctNo_02.Top = 1.072917!
		Me.fldJctNo_02.Width = 0.2604167!
		Me.fldJctNo_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctNo_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldJctNo_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldJctNo_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldJctNo_03.CanGrow = false
		Me.fldJctNo_03.Height = 0.2083333!
		Me.fldJctNo_03.Left = 1.687041!
		Me.fldJctNo_03.MultiLine = false
		Me.fldJctNo_03.Name = "fldJctNo_03"
		Me.fldJctNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid"& _ 
    "dle; ddo-char-set: 1"
		Me.fldJctNo_03.Text = Nothing
		Me.fldJctNo_03.Top = 1.072917!
		Me.fldJctNo_03.Width = 0.2604167!
		Me.fldJctNo_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctNo_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldJctNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldJctNo_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldJctNo_04.CanGrow = false
		Me.fldJctNo_04.Height = 0.2083333!
		Me.fldJctNo_04.Left = 1.947458!
		Me.fldJctNo_04.MultiLine = false
		Me.fldJctNo_04.Name = "fldJctNo_04"
		Me.fldJctNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid"& _ 
    "dle; ddo-char-set: 1"
		Me.fldJctNo_04.Text = Nothing
		Me.fldJctNo_04.Top = 1.072917!
		Me.fldJctNo_04.Width = 0.2604167!
		Me.fldJctNo_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctNo_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldJctNo_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctNo_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldJctNo_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctNo_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldJctNo_05.CanGrow = false
		Me.fldJctNo_05.Height = 0.2083333!
		Me.fldJctNo_05.Left = 2.207874!
		Me.fldJctNo_05.MultiLine = false
		Me.fldJctNo_05.Name = "fldJctNo_05"
		Me.fldJctNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid"& _ 
    "dle; ddo-char-set: 1"
		Me.fldJctNo_05.Text = Nothing
		Me.fldJctNo_05.Top = 1.072917!
		Me.fldJctNo_05.Width = 0.2604167!
		Me.fldJctNo_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctNo_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldJctNo_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctNo_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldJctNo_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctNo_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldJctNo_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctNo_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldJctNo_06.CanGrow = false
		Me.fldJctNo_06.Height = 0.2083333!
		Me.fldJctNo_06.Left = 2.468291!
		Me.fldJctNo_06.MultiLine = false
		Me.fldJctNo_06.Name = "fldJctNo_06"
		Me.fldJctNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid"& _ 
    "dle; ddo-char-set: 1"
		Me.fldJctNo_06.Text = Nothing
		Me.fldJctNo_06.Top = 1.072917!
		Me.fldJctNo_06.Width = 0.2604167!
		Me.Label63.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label63.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label63.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label63.Height = 0.2083333!
		Me.Label63.HyperLink = Nothing
		Me.Label63.Left = 4.666207!
		Me.Label63.Name = "Label63"
		Me.Label63.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
		Me.Label63.Text = "平成"
		Me.Label63.Top = 0.8645833!
		Me.Label63.Width = 0.4479167!
		Me.fldYear_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldYear_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldYear_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldYear_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldYear_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldYear_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldYear_01.CanGrow = false
		Me.fldYear_01.Height = 0.2083333!
		Me.fldYear_01.Left = 5.114125!
		Me.fldYear_01.MultiLine = false
		Me.fldYear_01.Name = "fldYear_01"
		Me.fldYear_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: t"& _ 
    "op; ddo-char-set: 1"
		Me.fldYear_01.Text = "8"
		Me.fldYear_01.Top = 0.8645833!
		Me.fldYear_01.Width = 0.2604167!
		Me.fldYear_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldYear_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldYear_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldYear_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldYear_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldYear_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.fldYear_02.CanGrow = false
		Me.fldYear_02.Height = 0.2083333!
		Me.fldYear_02.Left = 5.374541!
		Me.fldYear_02.MultiLine = false
		Me.fldYear_02.Name = "fldYear_02"
		Me.fldYear_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: t"& _ 
    "op; ddo-char-set: 1"
		Me.fldYear_02.Text = "8"
		Me.fldYear_02.Top = 0.8645833!
    End Sub

End Class
