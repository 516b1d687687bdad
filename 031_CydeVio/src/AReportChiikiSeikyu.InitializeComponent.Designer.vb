Imports Microsoft.VisualBasic
Imports System
Partial Public Class AReportChiikiSeikyu
    Inherits DataDynamics.ActiveReports.ActiveReport
#Region "ActiveReports Designer generated code"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AReportChiikiSeikyu))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.Label51 = New DataDynamics.ActiveReports.Label
        Me.Label52 = New DataDynamics.ActiveReports.Label
        Me.Label53 = New DataDynamics.ActiveReports.Label
        Me.Label54 = New DataDynamics.ActiveReports.Label
        Me.Label56 = New DataDynamics.ActiveReports.Label
        Me.Label60 = New DataDynamics.ActiveReports.Label
        Me.fldSvcMeiCs_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldCntCs_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldTanisuCs_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldHiyouCs_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldCsKyfRec_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldCsRyoFtn_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcMeiCs_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldCntCs_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldTanisuCs_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldHiyouCs_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldCsKyfRec_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldCsRyoFtn_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcMeiCs_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldCntCs_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldTanisuCs_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldHiyouCs_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldCsKyfRec_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldCsRyoFtn_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcMeiCs_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldCntCs_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldTanisuCs_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldHiyouCs_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldCsKyfRec_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldCsRyoFtn_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcMeiCs_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldCntCs_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldTanisuCs_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldHiyouCs_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldCsKyfRec_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldCsRyoFtn_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcMeiCs_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldCntCs_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldTanisuCs_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldHiyouCs_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldCsKyfRec_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldCsRyoFtn_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcMeiCs_07 = New DataDynamics.ActiveReports.TextBox
        Me.fldCntCs_07 = New DataDynamics.ActiveReports.TextBox
        Me.fldTanisuCs_07 = New DataDynamics.ActiveReports.TextBox
        Me.fldHiyouCs_07 = New DataDynamics.ActiveReports.TextBox
        Me.fldCsKyfRec_07 = New DataDynamics.ActiveReports.TextBox
        Me.fldCsRyoFtn_07 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcMeiCs_08 = New DataDynamics.ActiveReports.TextBox
        Me.fldCntCs_08 = New DataDynamics.ActiveReports.TextBox
        Me.fldTanisuCs_08 = New DataDynamics.ActiveReports.TextBox
        Me.fldHiyouCs_08 = New DataDynamics.ActiveReports.TextBox
        Me.fldCsKyfRec_08 = New DataDynamics.ActiveReports.TextBox
        Me.fldCsRyoFtn_08 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcMeiCs_09 = New DataDynamics.ActiveReports.TextBox
        Me.fldCntCs_09 = New DataDynamics.ActiveReports.TextBox
        Me.fldTanisuCs_09 = New DataDynamics.ActiveReports.TextBox
        Me.fldHiyouCs_09 = New DataDynamics.ActiveReports.TextBox
        Me.fldCsKyfRec_09 = New DataDynamics.ActiveReports.TextBox
        Me.fldCsRyoFtn_09 = New DataDynamics.ActiveReports.TextBox
        Me.Label65 = New DataDynamics.ActiveReports.Label
        Me.fldCntSumG = New DataDynamics.ActiveReports.TextBox
        Me.fldTanisuSumG = New DataDynamics.ActiveReports.TextBox
        Me.fldHiyouSumG = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfRecSumG = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtnSumG = New DataDynamics.ActiveReports.TextBox
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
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
        Me.fldSyucyouMei = New DataDynamics.ActiveReports.TextBox
        Me.Label66 = New DataDynamics.ActiveReports.Label
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.Label17 = New DataDynamics.ActiveReports.Label
        Me.fldYear2_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldYear2_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label18 = New DataDynamics.ActiveReports.Label
        Me.fldMonth2_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldMonth2_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label19 = New DataDynamics.ActiveReports.Label
        Me.Label58 = New DataDynamics.ActiveReports.Label
        Me.fldSeikyuSumH1_01 = New DataDynamics.ActiveReports.TextBox
        Me.Label59 = New DataDynamics.ActiveReports.Label
        Me.fldSeikyuSumH1_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.fldSeikyuSumH1_03 = New DataDynamics.ActiveReports.TextBox
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.fldSeikyuSumH1_04 = New DataDynamics.ActiveReports.TextBox
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.fldSeikyuSumH1_05 = New DataDynamics.ActiveReports.TextBox
        Me.Label8 = New DataDynamics.ActiveReports.Label
        Me.fldSeikyuSumH1_06 = New DataDynamics.ActiveReports.TextBox
        Me.Label9 = New DataDynamics.ActiveReports.Label
        Me.fldSeikyuSumH1_07 = New DataDynamics.ActiveReports.TextBox
        Me.Label10 = New DataDynamics.ActiveReports.Label
        Me.fldSeikyuSumH1_08 = New DataDynamics.ActiveReports.TextBox
        Me.Label11 = New DataDynamics.ActiveReports.Label
        Me.fldSeikyuSumH1_09 = New DataDynamics.ActiveReports.TextBox
        Me.Label33 = New DataDynamics.ActiveReports.Label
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
        Me.Label50 = New DataDynamics.ActiveReports.Label
        Me.fldJgyAddress = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyTelephone = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyMei = New DataDynamics.ActiveReports.TextBox
        Me.Label25 = New DataDynamics.ActiveReports.Label
        Me.fldJgyKanrisyaMei = New DataDynamics.ActiveReports.TextBox
        Me.CrossSectionBox1 = New DataDynamics.ActiveReports.CrossSectionBox
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMeiCs_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCntCs_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanisuCs_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHiyouCs_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCsKyfRec_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCsRyoFtn_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMeiCs_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCntCs_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanisuCs_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHiyouCs_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCsKyfRec_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCsRyoFtn_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMeiCs_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCntCs_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanisuCs_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHiyouCs_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCsKyfRec_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCsRyoFtn_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMeiCs_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCntCs_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanisuCs_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHiyouCs_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCsKyfRec_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCsRyoFtn_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMeiCs_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCntCs_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanisuCs_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHiyouCs_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCsKyfRec_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCsRyoFtn_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMeiCs_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCntCs_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanisuCs_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHiyouCs_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCsKyfRec_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCsRyoFtn_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMeiCs_07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCntCs_07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanisuCs_07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHiyouCs_07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCsKyfRec_07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCsRyoFtn_07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMeiCs_08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCntCs_08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanisuCs_08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHiyouCs_08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCsKyfRec_08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCsRyoFtn_08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMeiCs_09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCntCs_09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanisuCs_09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHiyouCs_09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCsKyfRec_09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCsRyoFtn_09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCntSumG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanisuSumG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHiyouSumG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRecSumG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtnSumG, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.fldSyucyouMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYear2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYear2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonth2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonth2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSeikyuSumH1_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSeikyuSumH1_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSeikyuSumH1_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSeikyuSumH1_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSeikyuSumH1_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSeikyuSumH1_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSeikyuSumH1_07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSeikyuSumH1_08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSeikyuSumH1_09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyTelephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyKanrisyaMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label1, Me.Label51, Me.Label52, Me.Label53, Me.Label54, Me.Label56, Me.Label60, Me.fldSvcMeiCs_01, Me.fldCntCs_01, Me.fldTanisuCs_01, Me.fldHiyouCs_01, Me.fldCsKyfRec_01, Me.fldCsRyoFtn_01, Me.fldSvcMeiCs_02, Me.fldCntCs_02, Me.fldTanisuCs_02, Me.fldHiyouCs_02, Me.fldCsKyfRec_02, Me.fldCsRyoFtn_02, Me.fldSvcMeiCs_03, Me.fldCntCs_03, Me.fldTanisuCs_03, Me.fldHiyouCs_03, Me.fldCsKyfRec_03, Me.fldCsRyoFtn_03, Me.fldSvcMeiCs_04, Me.fldCntCs_04, Me.fldTanisuCs_04, Me.fldHiyouCs_04, Me.fldCsKyfRec_04, Me.fldCsRyoFtn_04, Me.fldSvcMeiCs_05, Me.fldCntCs_05, Me.fldTanisuCs_05, Me.fldHiyouCs_05, Me.fldCsKyfRec_05, Me.fldCsRyoFtn_05, Me.fldSvcMeiCs_06, Me.fldCntCs_06, Me.fldTanisuCs_06, Me.fldHiyouCs_06, Me.fldCsKyfRec_06, Me.fldCsRyoFtn_06, Me.fldSvcMeiCs_07, Me.fldCntCs_07, Me.fldTanisuCs_07, Me.fldHiyouCs_07, Me.fldCsKyfRec_07, Me.fldCsRyoFtn_07, Me.fldSvcMeiCs_08, Me.fldCntCs_08, Me.fldTanisuCs_08, Me.fldHiyouCs_08, Me.fldCsKyfRec_08, Me.fldCsRyoFtn_08, Me.fldSvcMeiCs_09, Me.fldCntCs_09, Me.fldTanisuCs_09, Me.fldHiyouCs_09, Me.fldCsKyfRec_09, Me.fldCsRyoFtn_09, Me.Label65, Me.fldCntSumG, Me.fldTanisuSumG, Me.fldHiyouSumG, Me.fldKyfRecSumG, Me.fldRyoFtnSumG})
        Me.Detail.Height = 4.075952!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Label1
        '
        Me.Label1.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label1.Height = 0.3645833!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.4059055!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.Label1.Text = "区　　　分"
        Me.Label1.Top = 0.07637796!
        Me.Label1.Width = 1.75!
        '
        'Label51
        '
        Me.Label51.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label51.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label51.Height = 0.3645833!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 2.155905!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.Label51.Text = "件数"
        Me.Label51.Top = 0.07637796!
        Me.Label51.Width = 0.7395833!
        '
        'Label52
        '
        Me.Label52.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label52.Height = 0.3645833!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 2.905905!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.Label52.Text = "単位数"
        Me.Label52.Top = 0.07637796!
        Me.Label52.Width = 1.0!
        '
        'Label53
        '
        Me.Label53.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label53.Height = 0.3645833!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 3.905905!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.Label53.Text = "費用合計"
        Me.Label53.Top = 0.07637796!
        Me.Label53.Width = 1.0!
        '
        'Label54
        '
        Me.Label54.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label54.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label54.Height = 0.3645833!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 4.905906!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.Label54.Text = "市町村" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "請求額"
        Me.Label54.Top = 0.07637796!
        Me.Label54.Width = 1.0!
        '
        'Label56
        '
        Me.Label56.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label56.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label56.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label56.Height = 0.3645833!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 5.905906!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.Label56.Text = "利用者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "負担額"
        Me.Label56.Top = 0.07637796!
        Me.Label56.Width = 1.0!
        '
        'Label60
        '
        Me.Label60.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label60.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label60.Height = 2.71875!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.4059055!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.Label60.Text = "地 域 生 活 支 援 給 付 費"
        Me.Label60.Top = 0.440961!
        Me.Label60.Width = 0.2291667!
        '
        'fldSvcMeiCs_01
        '
        Me.fldSvcMeiCs_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiCs_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiCs_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiCs_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcMeiCs_01.CanGrow = False
        Me.fldSvcMeiCs_01.Height = 0.3020833!
        Me.fldSvcMeiCs_01.Left = 0.6350722!
        Me.fldSvcMeiCs_01.Name = "fldSvcMeiCs_01"
        Me.fldSvcMeiCs_01.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiCs_01.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiCs_01.Top = 0.440961!
        Me.fldSvcMeiCs_01.Width = 1.520833!
        '
        'fldCntCs_01
        '
        Me.fldCntCs_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntCs_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntCs_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntCs_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntCs_01.CanGrow = False
        Me.fldCntCs_01.Height = 0.3020833!
        Me.fldCntCs_01.Left = 2.155905!
        Me.fldCntCs_01.MultiLine = False
        Me.fldCntCs_01.Name = "fldCntCs_01"
        Me.fldCntCs_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCntCs_01.Text = "999"
        Me.fldCntCs_01.Top = 0.440961!
        Me.fldCntCs_01.Width = 0.7395833!
        '
        'fldTanisuCs_01
        '
        Me.fldTanisuCs_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuCs_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuCs_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuCs_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTanisuCs_01.CanGrow = False
        Me.fldTanisuCs_01.Height = 0.3020833!
        Me.fldTanisuCs_01.Left = 2.905905!
        Me.fldTanisuCs_01.MultiLine = False
        Me.fldTanisuCs_01.Name = "fldTanisuCs_01"
        Me.fldTanisuCs_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldTanisuCs_01.Text = "999,999,999"
        Me.fldTanisuCs_01.Top = 0.440961!
        Me.fldTanisuCs_01.Width = 1.0!
        '
        'fldHiyouCs_01
        '
        Me.fldHiyouCs_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouCs_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouCs_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouCs_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHiyouCs_01.CanGrow = False
        Me.fldHiyouCs_01.Height = 0.3020833!
        Me.fldHiyouCs_01.Left = 3.905905!
        Me.fldHiyouCs_01.MultiLine = False
        Me.fldHiyouCs_01.Name = "fldHiyouCs_01"
        Me.fldHiyouCs_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldHiyouCs_01.Text = "999,999,999"
        Me.fldHiyouCs_01.Top = 0.440961!
        Me.fldHiyouCs_01.Width = 1.0!
        '
        'fldCsKyfRec_01
        '
        Me.fldCsKyfRec_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsKyfRec_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsKyfRec_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsKyfRec_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCsKyfRec_01.CanGrow = False
        Me.fldCsKyfRec_01.Height = 0.3020833!
        Me.fldCsKyfRec_01.Left = 4.905906!
        Me.fldCsKyfRec_01.MultiLine = False
        Me.fldCsKyfRec_01.Name = "fldCsKyfRec_01"
        Me.fldCsKyfRec_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCsKyfRec_01.Text = "999,999,999"
        Me.fldCsKyfRec_01.Top = 0.440961!
        Me.fldCsKyfRec_01.Width = 1.0!
        '
        'fldCsRyoFtn_01
        '
        Me.fldCsRyoFtn_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsRyoFtn_01.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCsRyoFtn_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCsRyoFtn_01.CanGrow = False
        Me.fldCsRyoFtn_01.Height = 0.3020833!
        Me.fldCsRyoFtn_01.Left = 5.905906!
        Me.fldCsRyoFtn_01.MultiLine = False
        Me.fldCsRyoFtn_01.Name = "fldCsRyoFtn_01"
        Me.fldCsRyoFtn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCsRyoFtn_01.Text = "999,999,999"
        Me.fldCsRyoFtn_01.Top = 0.440961!
        Me.fldCsRyoFtn_01.Width = 1.0!
        '
        'fldSvcMeiCs_02
        '
        Me.fldSvcMeiCs_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiCs_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiCs_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiCs_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiCs_02.CanGrow = False
        Me.fldSvcMeiCs_02.Height = 0.3020833!
        Me.fldSvcMeiCs_02.Left = 0.6350722!
        Me.fldSvcMeiCs_02.Name = "fldSvcMeiCs_02"
        Me.fldSvcMeiCs_02.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiCs_02.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiCs_02.Top = 0.7430438!
        Me.fldSvcMeiCs_02.Width = 1.520833!
        '
        'fldCntCs_02
        '
        Me.fldCntCs_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntCs_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntCs_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntCs_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntCs_02.CanGrow = False
        Me.fldCntCs_02.Height = 0.3020833!
        Me.fldCntCs_02.Left = 2.155905!
        Me.fldCntCs_02.MultiLine = False
        Me.fldCntCs_02.Name = "fldCntCs_02"
        Me.fldCntCs_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCntCs_02.Text = "999"
        Me.fldCntCs_02.Top = 0.7430438!
        Me.fldCntCs_02.Width = 0.7395833!
        '
        'fldTanisuCs_02
        '
        Me.fldTanisuCs_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuCs_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuCs_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuCs_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuCs_02.CanGrow = False
        Me.fldTanisuCs_02.Height = 0.3020833!
        Me.fldTanisuCs_02.Left = 2.905905!
        Me.fldTanisuCs_02.MultiLine = False
        Me.fldTanisuCs_02.Name = "fldTanisuCs_02"
        Me.fldTanisuCs_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldTanisuCs_02.Text = "999,999,999"
        Me.fldTanisuCs_02.Top = 0.7430438!
        Me.fldTanisuCs_02.Width = 1.0!
        '
        'fldHiyouCs_02
        '
        Me.fldHiyouCs_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouCs_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouCs_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouCs_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouCs_02.CanGrow = False
        Me.fldHiyouCs_02.Height = 0.3020833!
        Me.fldHiyouCs_02.Left = 3.905905!
        Me.fldHiyouCs_02.MultiLine = False
        Me.fldHiyouCs_02.Name = "fldHiyouCs_02"
        Me.fldHiyouCs_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldHiyouCs_02.Text = "999,999,999"
        Me.fldHiyouCs_02.Top = 0.7430438!
        Me.fldHiyouCs_02.Width = 1.0!
        '
        'fldCsKyfRec_02
        '
        Me.fldCsKyfRec_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsKyfRec_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsKyfRec_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsKyfRec_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsKyfRec_02.CanGrow = False
        Me.fldCsKyfRec_02.Height = 0.3020833!
        Me.fldCsKyfRec_02.Left = 4.905906!
        Me.fldCsKyfRec_02.MultiLine = False
        Me.fldCsKyfRec_02.Name = "fldCsKyfRec_02"
        Me.fldCsKyfRec_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCsKyfRec_02.Text = "999,999,999"
        Me.fldCsKyfRec_02.Top = 0.7430438!
        Me.fldCsKyfRec_02.Width = 1.0!
        '
        'fldCsRyoFtn_02
        '
        Me.fldCsRyoFtn_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsRyoFtn_02.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCsRyoFtn_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsRyoFtn_02.CanGrow = False
        Me.fldCsRyoFtn_02.Height = 0.3020833!
        Me.fldCsRyoFtn_02.Left = 5.905906!
        Me.fldCsRyoFtn_02.MultiLine = False
        Me.fldCsRyoFtn_02.Name = "fldCsRyoFtn_02"
        Me.fldCsRyoFtn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCsRyoFtn_02.Text = "999,999,999"
        Me.fldCsRyoFtn_02.Top = 0.7430438!
        Me.fldCsRyoFtn_02.Width = 1.0!
        '
        'fldSvcMeiCs_03
        '
        Me.fldSvcMeiCs_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiCs_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiCs_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiCs_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiCs_03.CanGrow = False
        Me.fldSvcMeiCs_03.Height = 0.3020833!
        Me.fldSvcMeiCs_03.Left = 0.6350722!
        Me.fldSvcMeiCs_03.Name = "fldSvcMeiCs_03"
        Me.fldSvcMeiCs_03.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiCs_03.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiCs_03.Top = 1.045128!
        Me.fldSvcMeiCs_03.Width = 1.520833!
        '
        'fldCntCs_03
        '
        Me.fldCntCs_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntCs_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntCs_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntCs_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntCs_03.CanGrow = False
        Me.fldCntCs_03.Height = 0.3020833!
        Me.fldCntCs_03.Left = 2.155905!
        Me.fldCntCs_03.MultiLine = False
        Me.fldCntCs_03.Name = "fldCntCs_03"
        Me.fldCntCs_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCntCs_03.Text = "999"
        Me.fldCntCs_03.Top = 1.045128!
        Me.fldCntCs_03.Width = 0.7395833!
        '
        'fldTanisuCs_03
        '
        Me.fldTanisuCs_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuCs_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuCs_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuCs_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuCs_03.CanGrow = False
        Me.fldTanisuCs_03.Height = 0.3020833!
        Me.fldTanisuCs_03.Left = 2.905905!
        Me.fldTanisuCs_03.MultiLine = False
        Me.fldTanisuCs_03.Name = "fldTanisuCs_03"
        Me.fldTanisuCs_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldTanisuCs_03.Text = "999,999,999"
        Me.fldTanisuCs_03.Top = 1.045128!
        Me.fldTanisuCs_03.Width = 1.0!
        '
        'fldHiyouCs_03
        '
        Me.fldHiyouCs_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouCs_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouCs_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouCs_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouCs_03.CanGrow = False
        Me.fldHiyouCs_03.Height = 0.3020833!
        Me.fldHiyouCs_03.Left = 3.905905!
        Me.fldHiyouCs_03.MultiLine = False
        Me.fldHiyouCs_03.Name = "fldHiyouCs_03"
        Me.fldHiyouCs_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldHiyouCs_03.Text = "999,999,999"
        Me.fldHiyouCs_03.Top = 1.045128!
        Me.fldHiyouCs_03.Width = 1.0!
        '
        'fldCsKyfRec_03
        '
        Me.fldCsKyfRec_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsKyfRec_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsKyfRec_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsKyfRec_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsKyfRec_03.CanGrow = False
        Me.fldCsKyfRec_03.Height = 0.3020833!
        Me.fldCsKyfRec_03.Left = 4.905906!
        Me.fldCsKyfRec_03.MultiLine = False
        Me.fldCsKyfRec_03.Name = "fldCsKyfRec_03"
        Me.fldCsKyfRec_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCsKyfRec_03.Text = "999,999,999"
        Me.fldCsKyfRec_03.Top = 1.045128!
        Me.fldCsKyfRec_03.Width = 1.0!
        '
        'fldCsRyoFtn_03
        '
        Me.fldCsRyoFtn_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsRyoFtn_03.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCsRyoFtn_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsRyoFtn_03.CanGrow = False
        Me.fldCsRyoFtn_03.Height = 0.3020833!
        Me.fldCsRyoFtn_03.Left = 5.905906!
        Me.fldCsRyoFtn_03.MultiLine = False
        Me.fldCsRyoFtn_03.Name = "fldCsRyoFtn_03"
        Me.fldCsRyoFtn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCsRyoFtn_03.Text = "999,999,999"
        Me.fldCsRyoFtn_03.Top = 1.045128!
        Me.fldCsRyoFtn_03.Width = 1.0!
        '
        'fldSvcMeiCs_04
        '
        Me.fldSvcMeiCs_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiCs_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiCs_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiCs_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiCs_04.CanGrow = False
        Me.fldSvcMeiCs_04.Height = 0.3020833!
        Me.fldSvcMeiCs_04.Left = 0.6350722!
        Me.fldSvcMeiCs_04.Name = "fldSvcMeiCs_04"
        Me.fldSvcMeiCs_04.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiCs_04.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiCs_04.Top = 1.347211!
        Me.fldSvcMeiCs_04.Width = 1.520833!
        '
        'fldCntCs_04
        '
        Me.fldCntCs_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntCs_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntCs_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntCs_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntCs_04.CanGrow = False
        Me.fldCntCs_04.Height = 0.3020833!
        Me.fldCntCs_04.Left = 2.155905!
        Me.fldCntCs_04.MultiLine = False
        Me.fldCntCs_04.Name = "fldCntCs_04"
        Me.fldCntCs_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCntCs_04.Text = "999"
        Me.fldCntCs_04.Top = 1.347211!
        Me.fldCntCs_04.Width = 0.7395833!
        '
        'fldTanisuCs_04
        '
        Me.fldTanisuCs_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuCs_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuCs_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuCs_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuCs_04.CanGrow = False
        Me.fldTanisuCs_04.Height = 0.3020833!
        Me.fldTanisuCs_04.Left = 2.905905!
        Me.fldTanisuCs_04.MultiLine = False
        Me.fldTanisuCs_04.Name = "fldTanisuCs_04"
        Me.fldTanisuCs_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldTanisuCs_04.Text = "999,999,999"
        Me.fldTanisuCs_04.Top = 1.347211!
        Me.fldTanisuCs_04.Width = 1.0!
        '
        'fldHiyouCs_04
        '
        Me.fldHiyouCs_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouCs_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouCs_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouCs_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouCs_04.CanGrow = False
        Me.fldHiyouCs_04.Height = 0.3020833!
        Me.fldHiyouCs_04.Left = 3.905905!
        Me.fldHiyouCs_04.MultiLine = False
        Me.fldHiyouCs_04.Name = "fldHiyouCs_04"
        Me.fldHiyouCs_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldHiyouCs_04.Text = "999,999,999"
        Me.fldHiyouCs_04.Top = 1.347211!
        Me.fldHiyouCs_04.Width = 1.0!
        '
        'fldCsKyfRec_04
        '
        Me.fldCsKyfRec_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsKyfRec_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsKyfRec_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsKyfRec_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsKyfRec_04.CanGrow = False
        Me.fldCsKyfRec_04.Height = 0.3020833!
        Me.fldCsKyfRec_04.Left = 4.905906!
        Me.fldCsKyfRec_04.MultiLine = False
        Me.fldCsKyfRec_04.Name = "fldCsKyfRec_04"
        Me.fldCsKyfRec_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCsKyfRec_04.Text = "999,999,999"
        Me.fldCsKyfRec_04.Top = 1.347211!
        Me.fldCsKyfRec_04.Width = 1.0!
        '
        'fldCsRyoFtn_04
        '
        Me.fldCsRyoFtn_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsRyoFtn_04.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCsRyoFtn_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsRyoFtn_04.CanGrow = False
        Me.fldCsRyoFtn_04.Height = 0.3020833!
        Me.fldCsRyoFtn_04.Left = 5.905906!
        Me.fldCsRyoFtn_04.MultiLine = False
        Me.fldCsRyoFtn_04.Name = "fldCsRyoFtn_04"
        Me.fldCsRyoFtn_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCsRyoFtn_04.Text = "999,999,999"
        Me.fldCsRyoFtn_04.Top = 1.347211!
        Me.fldCsRyoFtn_04.Width = 1.0!
        '
        'fldSvcMeiCs_05
        '
        Me.fldSvcMeiCs_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiCs_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiCs_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiCs_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiCs_05.CanGrow = False
        Me.fldSvcMeiCs_05.Height = 0.3020833!
        Me.fldSvcMeiCs_05.Left = 0.6350722!
        Me.fldSvcMeiCs_05.Name = "fldSvcMeiCs_05"
        Me.fldSvcMeiCs_05.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiCs_05.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiCs_05.Top = 1.649294!
        Me.fldSvcMeiCs_05.Width = 1.520833!
        '
        'fldCntCs_05
        '
        Me.fldCntCs_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntCs_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntCs_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntCs_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntCs_05.CanGrow = False
        Me.fldCntCs_05.Height = 0.3020833!
        Me.fldCntCs_05.Left = 2.155905!
        Me.fldCntCs_05.MultiLine = False
        Me.fldCntCs_05.Name = "fldCntCs_05"
        Me.fldCntCs_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCntCs_05.Text = "999"
        Me.fldCntCs_05.Top = 1.649294!
        Me.fldCntCs_05.Width = 0.7395833!
        '
        'fldTanisuCs_05
        '
        Me.fldTanisuCs_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuCs_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuCs_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuCs_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuCs_05.CanGrow = False
        Me.fldTanisuCs_05.Height = 0.3020833!
        Me.fldTanisuCs_05.Left = 2.905905!
        Me.fldTanisuCs_05.MultiLine = False
        Me.fldTanisuCs_05.Name = "fldTanisuCs_05"
        Me.fldTanisuCs_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldTanisuCs_05.Text = "999,999,999"
        Me.fldTanisuCs_05.Top = 1.649294!
        Me.fldTanisuCs_05.Width = 1.0!
        '
        'fldHiyouCs_05
        '
        Me.fldHiyouCs_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouCs_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouCs_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouCs_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouCs_05.CanGrow = False
        Me.fldHiyouCs_05.Height = 0.3020833!
        Me.fldHiyouCs_05.Left = 3.905905!
        Me.fldHiyouCs_05.MultiLine = False
        Me.fldHiyouCs_05.Name = "fldHiyouCs_05"
        Me.fldHiyouCs_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldHiyouCs_05.Text = "999,999,999"
        Me.fldHiyouCs_05.Top = 1.649294!
        Me.fldHiyouCs_05.Width = 1.0!
        '
        'fldCsKyfRec_05
        '
        Me.fldCsKyfRec_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsKyfRec_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsKyfRec_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsKyfRec_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsKyfRec_05.CanGrow = False
        Me.fldCsKyfRec_05.Height = 0.3020833!
        Me.fldCsKyfRec_05.Left = 4.905906!
        Me.fldCsKyfRec_05.MultiLine = False
        Me.fldCsKyfRec_05.Name = "fldCsKyfRec_05"
        Me.fldCsKyfRec_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCsKyfRec_05.Text = "999,999,999"
        Me.fldCsKyfRec_05.Top = 1.649294!
        Me.fldCsKyfRec_05.Width = 1.0!
        '
        'fldCsRyoFtn_05
        '
        Me.fldCsRyoFtn_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsRyoFtn_05.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCsRyoFtn_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsRyoFtn_05.CanGrow = False
        Me.fldCsRyoFtn_05.Height = 0.3020833!
        Me.fldCsRyoFtn_05.Left = 5.905906!
        Me.fldCsRyoFtn_05.MultiLine = False
        Me.fldCsRyoFtn_05.Name = "fldCsRyoFtn_05"
        Me.fldCsRyoFtn_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCsRyoFtn_05.Text = "999,999,999"
        Me.fldCsRyoFtn_05.Top = 1.649294!
        Me.fldCsRyoFtn_05.Width = 1.0!
        '
        'fldSvcMeiCs_06
        '
        Me.fldSvcMeiCs_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiCs_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiCs_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiCs_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiCs_06.CanGrow = False
        Me.fldSvcMeiCs_06.Height = 0.3020833!
        Me.fldSvcMeiCs_06.Left = 0.6350722!
        Me.fldSvcMeiCs_06.Name = "fldSvcMeiCs_06"
        Me.fldSvcMeiCs_06.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiCs_06.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiCs_06.Top = 1.951379!
        Me.fldSvcMeiCs_06.Width = 1.520833!
        '
        'fldCntCs_06
        '
        Me.fldCntCs_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntCs_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntCs_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntCs_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntCs_06.CanGrow = False
        Me.fldCntCs_06.Height = 0.3020833!
        Me.fldCntCs_06.Left = 2.155905!
        Me.fldCntCs_06.MultiLine = False
        Me.fldCntCs_06.Name = "fldCntCs_06"
        Me.fldCntCs_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCntCs_06.Text = "999"
        Me.fldCntCs_06.Top = 1.951379!
        Me.fldCntCs_06.Width = 0.7395833!
        '
        'fldTanisuCs_06
        '
        Me.fldTanisuCs_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuCs_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuCs_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuCs_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuCs_06.CanGrow = False
        Me.fldTanisuCs_06.Height = 0.3020833!
        Me.fldTanisuCs_06.Left = 2.905905!
        Me.fldTanisuCs_06.MultiLine = False
        Me.fldTanisuCs_06.Name = "fldTanisuCs_06"
        Me.fldTanisuCs_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldTanisuCs_06.Text = "999,999,999"
        Me.fldTanisuCs_06.Top = 1.951379!
        Me.fldTanisuCs_06.Width = 1.0!
        '
        'fldHiyouCs_06
        '
        Me.fldHiyouCs_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouCs_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouCs_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouCs_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouCs_06.CanGrow = False
        Me.fldHiyouCs_06.Height = 0.3020833!
        Me.fldHiyouCs_06.Left = 3.905905!
        Me.fldHiyouCs_06.MultiLine = False
        Me.fldHiyouCs_06.Name = "fldHiyouCs_06"
        Me.fldHiyouCs_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldHiyouCs_06.Text = "999,999,999"
        Me.fldHiyouCs_06.Top = 1.951379!
        Me.fldHiyouCs_06.Width = 1.0!
        '
        'fldCsKyfRec_06
        '
        Me.fldCsKyfRec_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsKyfRec_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsKyfRec_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsKyfRec_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsKyfRec_06.CanGrow = False
        Me.fldCsKyfRec_06.Height = 0.3020833!
        Me.fldCsKyfRec_06.Left = 4.905906!
        Me.fldCsKyfRec_06.MultiLine = False
        Me.fldCsKyfRec_06.Name = "fldCsKyfRec_06"
        Me.fldCsKyfRec_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCsKyfRec_06.Text = "999,999,999"
        Me.fldCsKyfRec_06.Top = 1.951379!
        Me.fldCsKyfRec_06.Width = 1.0!
        '
        'fldCsRyoFtn_06
        '
        Me.fldCsRyoFtn_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsRyoFtn_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCsRyoFtn_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsRyoFtn_06.CanGrow = False
        Me.fldCsRyoFtn_06.Height = 0.3020833!
        Me.fldCsRyoFtn_06.Left = 5.905906!
        Me.fldCsRyoFtn_06.MultiLine = False
        Me.fldCsRyoFtn_06.Name = "fldCsRyoFtn_06"
        Me.fldCsRyoFtn_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCsRyoFtn_06.Text = "999,999,999"
        Me.fldCsRyoFtn_06.Top = 1.951379!
        Me.fldCsRyoFtn_06.Width = 1.0!
        '
        'fldSvcMeiCs_07
        '
        Me.fldSvcMeiCs_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiCs_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiCs_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiCs_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiCs_07.CanGrow = False
        Me.fldSvcMeiCs_07.Height = 0.3020833!
        Me.fldSvcMeiCs_07.Left = 0.6350722!
        Me.fldSvcMeiCs_07.Name = "fldSvcMeiCs_07"
        Me.fldSvcMeiCs_07.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiCs_07.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiCs_07.Top = 2.253462!
        Me.fldSvcMeiCs_07.Width = 1.520833!
        '
        'fldCntCs_07
        '
        Me.fldCntCs_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntCs_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntCs_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntCs_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntCs_07.CanGrow = False
        Me.fldCntCs_07.Height = 0.3020833!
        Me.fldCntCs_07.Left = 2.155905!
        Me.fldCntCs_07.MultiLine = False
        Me.fldCntCs_07.Name = "fldCntCs_07"
        Me.fldCntCs_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCntCs_07.Text = "999"
        Me.fldCntCs_07.Top = 2.253462!
        Me.fldCntCs_07.Width = 0.7395833!
        '
        'fldTanisuCs_07
        '
        Me.fldTanisuCs_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuCs_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuCs_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuCs_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuCs_07.CanGrow = False
        Me.fldTanisuCs_07.Height = 0.3020833!
        Me.fldTanisuCs_07.Left = 2.905905!
        Me.fldTanisuCs_07.MultiLine = False
        Me.fldTanisuCs_07.Name = "fldTanisuCs_07"
        Me.fldTanisuCs_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldTanisuCs_07.Text = "999,999,999"
        Me.fldTanisuCs_07.Top = 2.253462!
        Me.fldTanisuCs_07.Width = 1.0!
        '
        'fldHiyouCs_07
        '
        Me.fldHiyouCs_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouCs_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouCs_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouCs_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouCs_07.CanGrow = False
        Me.fldHiyouCs_07.Height = 0.3020833!
        Me.fldHiyouCs_07.Left = 3.905905!
        Me.fldHiyouCs_07.MultiLine = False
        Me.fldHiyouCs_07.Name = "fldHiyouCs_07"
        Me.fldHiyouCs_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldHiyouCs_07.Text = "999,999,999"
        Me.fldHiyouCs_07.Top = 2.253462!
        Me.fldHiyouCs_07.Width = 1.0!
        '
        'fldCsKyfRec_07
        '
        Me.fldCsKyfRec_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsKyfRec_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsKyfRec_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsKyfRec_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsKyfRec_07.CanGrow = False
        Me.fldCsKyfRec_07.Height = 0.3020833!
        Me.fldCsKyfRec_07.Left = 4.905906!
        Me.fldCsKyfRec_07.MultiLine = False
        Me.fldCsKyfRec_07.Name = "fldCsKyfRec_07"
        Me.fldCsKyfRec_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCsKyfRec_07.Text = "999,999,999"
        Me.fldCsKyfRec_07.Top = 2.253462!
        Me.fldCsKyfRec_07.Width = 1.0!
        '
        'fldCsRyoFtn_07
        '
        Me.fldCsRyoFtn_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsRyoFtn_07.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCsRyoFtn_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsRyoFtn_07.CanGrow = False
        Me.fldCsRyoFtn_07.Height = 0.3020833!
        Me.fldCsRyoFtn_07.Left = 5.905906!
        Me.fldCsRyoFtn_07.MultiLine = False
        Me.fldCsRyoFtn_07.Name = "fldCsRyoFtn_07"
        Me.fldCsRyoFtn_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCsRyoFtn_07.Text = "999,999,999"
        Me.fldCsRyoFtn_07.Top = 2.253462!
        Me.fldCsRyoFtn_07.Width = 1.0!
        '
        'fldSvcMeiCs_08
        '
        Me.fldSvcMeiCs_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiCs_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiCs_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiCs_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiCs_08.CanGrow = False
        Me.fldSvcMeiCs_08.Height = 0.3020833!
        Me.fldSvcMeiCs_08.Left = 0.6350722!
        Me.fldSvcMeiCs_08.Name = "fldSvcMeiCs_08"
        Me.fldSvcMeiCs_08.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiCs_08.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiCs_08.Top = 2.555545!
        Me.fldSvcMeiCs_08.Width = 1.520833!
        '
        'fldCntCs_08
        '
        Me.fldCntCs_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntCs_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntCs_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntCs_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntCs_08.CanGrow = False
        Me.fldCntCs_08.Height = 0.3020833!
        Me.fldCntCs_08.Left = 2.155905!
        Me.fldCntCs_08.MultiLine = False
        Me.fldCntCs_08.Name = "fldCntCs_08"
        Me.fldCntCs_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCntCs_08.Text = "999"
        Me.fldCntCs_08.Top = 2.555545!
        Me.fldCntCs_08.Width = 0.7395833!
        '
        'fldTanisuCs_08
        '
        Me.fldTanisuCs_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuCs_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuCs_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuCs_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuCs_08.CanGrow = False
        Me.fldTanisuCs_08.Height = 0.3020833!
        Me.fldTanisuCs_08.Left = 2.905905!
        Me.fldTanisuCs_08.MultiLine = False
        Me.fldTanisuCs_08.Name = "fldTanisuCs_08"
        Me.fldTanisuCs_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldTanisuCs_08.Text = "999,999,999"
        Me.fldTanisuCs_08.Top = 2.555545!
        Me.fldTanisuCs_08.Width = 1.0!
        '
        'fldHiyouCs_08
        '
        Me.fldHiyouCs_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouCs_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouCs_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouCs_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouCs_08.CanGrow = False
        Me.fldHiyouCs_08.Height = 0.3020833!
        Me.fldHiyouCs_08.Left = 3.905905!
        Me.fldHiyouCs_08.MultiLine = False
        Me.fldHiyouCs_08.Name = "fldHiyouCs_08"
        Me.fldHiyouCs_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldHiyouCs_08.Text = "999,999,999"
        Me.fldHiyouCs_08.Top = 2.555545!
        Me.fldHiyouCs_08.Width = 1.0!
        '
        'fldCsKyfRec_08
        '
        Me.fldCsKyfRec_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsKyfRec_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsKyfRec_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsKyfRec_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsKyfRec_08.CanGrow = False
        Me.fldCsKyfRec_08.Height = 0.3020833!
        Me.fldCsKyfRec_08.Left = 4.905906!
        Me.fldCsKyfRec_08.MultiLine = False
        Me.fldCsKyfRec_08.Name = "fldCsKyfRec_08"
        Me.fldCsKyfRec_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCsKyfRec_08.Text = "999,999,999"
        Me.fldCsKyfRec_08.Top = 2.555545!
        Me.fldCsKyfRec_08.Width = 1.0!
        '
        'fldCsRyoFtn_08
        '
        Me.fldCsRyoFtn_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsRyoFtn_08.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCsRyoFtn_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsRyoFtn_08.CanGrow = False
        Me.fldCsRyoFtn_08.Height = 0.3020833!
        Me.fldCsRyoFtn_08.Left = 5.905906!
        Me.fldCsRyoFtn_08.MultiLine = False
        Me.fldCsRyoFtn_08.Name = "fldCsRyoFtn_08"
        Me.fldCsRyoFtn_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCsRyoFtn_08.Text = "999,999,999"
        Me.fldCsRyoFtn_08.Top = 2.555545!
        Me.fldCsRyoFtn_08.Width = 1.0!
        '
        'fldSvcMeiCs_09
        '
        Me.fldSvcMeiCs_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiCs_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiCs_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiCs_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiCs_09.CanGrow = False
        Me.fldSvcMeiCs_09.Height = 0.3020833!
        Me.fldSvcMeiCs_09.Left = 0.6350722!
        Me.fldSvcMeiCs_09.Name = "fldSvcMeiCs_09"
        Me.fldSvcMeiCs_09.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiCs_09.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiCs_09.Top = 2.857629!
        Me.fldSvcMeiCs_09.Width = 1.520833!
        '
        'fldCntCs_09
        '
        Me.fldCntCs_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntCs_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntCs_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntCs_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntCs_09.CanGrow = False
        Me.fldCntCs_09.Height = 0.3020833!
        Me.fldCntCs_09.Left = 2.155905!
        Me.fldCntCs_09.MultiLine = False
        Me.fldCntCs_09.Name = "fldCntCs_09"
        Me.fldCntCs_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCntCs_09.Text = "999"
        Me.fldCntCs_09.Top = 2.857629!
        Me.fldCntCs_09.Width = 0.7395833!
        '
        'fldTanisuCs_09
        '
        Me.fldTanisuCs_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuCs_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuCs_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuCs_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuCs_09.CanGrow = False
        Me.fldTanisuCs_09.Height = 0.3020833!
        Me.fldTanisuCs_09.Left = 2.905905!
        Me.fldTanisuCs_09.MultiLine = False
        Me.fldTanisuCs_09.Name = "fldTanisuCs_09"
        Me.fldTanisuCs_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldTanisuCs_09.Text = "999,999,999"
        Me.fldTanisuCs_09.Top = 2.857629!
        Me.fldTanisuCs_09.Width = 1.0!
        '
        'fldHiyouCs_09
        '
        Me.fldHiyouCs_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouCs_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouCs_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouCs_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouCs_09.CanGrow = False
        Me.fldHiyouCs_09.Height = 0.3020833!
        Me.fldHiyouCs_09.Left = 3.905905!
        Me.fldHiyouCs_09.MultiLine = False
        Me.fldHiyouCs_09.Name = "fldHiyouCs_09"
        Me.fldHiyouCs_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldHiyouCs_09.Text = "999,999,999"
        Me.fldHiyouCs_09.Top = 2.857629!
        Me.fldHiyouCs_09.Width = 1.0!
        '
        'fldCsKyfRec_09
        '
        Me.fldCsKyfRec_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsKyfRec_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsKyfRec_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsKyfRec_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsKyfRec_09.CanGrow = False
        Me.fldCsKyfRec_09.Height = 0.3020833!
        Me.fldCsKyfRec_09.Left = 4.905906!
        Me.fldCsKyfRec_09.MultiLine = False
        Me.fldCsKyfRec_09.Name = "fldCsKyfRec_09"
        Me.fldCsKyfRec_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCsKyfRec_09.Text = "999,999,999"
        Me.fldCsKyfRec_09.Top = 2.857629!
        Me.fldCsKyfRec_09.Width = 1.0!
        '
        'fldCsRyoFtn_09
        '
        Me.fldCsRyoFtn_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsRyoFtn_09.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCsRyoFtn_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCsRyoFtn_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCsRyoFtn_09.CanGrow = False
        Me.fldCsRyoFtn_09.Height = 0.3020833!
        Me.fldCsRyoFtn_09.Left = 5.905906!
        Me.fldCsRyoFtn_09.MultiLine = False
        Me.fldCsRyoFtn_09.Name = "fldCsRyoFtn_09"
        Me.fldCsRyoFtn_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCsRyoFtn_09.Text = "999,999,999"
        Me.fldCsRyoFtn_09.Top = 2.857629!
        Me.fldCsRyoFtn_09.Width = 1.0!
        '
        'Label65
        '
        Me.Label65.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label65.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label65.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label65.Height = 0.3020833!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 0.4059055!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.Label65.Text = "合　　　計"
        Me.Label65.Top = 3.159711!
        Me.Label65.Width = 1.75!
        '
        'fldCntSumG
        '
        Me.fldCntSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSumG.CanGrow = False
        Me.fldCntSumG.Height = 0.3020833!
        Me.fldCntSumG.Left = 2.155905!
        Me.fldCntSumG.MultiLine = False
        Me.fldCntSumG.Name = "fldCntSumG"
        Me.fldCntSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldCntSumG.Text = "999"
        Me.fldCntSumG.Top = 3.159711!
        Me.fldCntSumG.Width = 0.7395833!
        '
        'fldTanisuSumG
        '
        Me.fldTanisuSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTanisuSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTanisuSumG.CanGrow = False
        Me.fldTanisuSumG.Height = 0.3020833!
        Me.fldTanisuSumG.Left = 2.905905!
        Me.fldTanisuSumG.MultiLine = False
        Me.fldTanisuSumG.Name = "fldTanisuSumG"
        Me.fldTanisuSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldTanisuSumG.Text = "999,999,999"
        Me.fldTanisuSumG.Top = 3.159711!
        Me.fldTanisuSumG.Width = 1.0!
        '
        'fldHiyouSumG
        '
        Me.fldHiyouSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHiyouSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHiyouSumG.CanGrow = False
        Me.fldHiyouSumG.Height = 0.3020833!
        Me.fldHiyouSumG.Left = 3.905905!
        Me.fldHiyouSumG.MultiLine = False
        Me.fldHiyouSumG.Name = "fldHiyouSumG"
        Me.fldHiyouSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldHiyouSumG.Text = "999,999,999"
        Me.fldHiyouSumG.Top = 3.159711!
        Me.fldHiyouSumG.Width = 1.0!
        '
        'fldKyfRecSumG
        '
        Me.fldKyfRecSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRecSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfRecSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRecSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRecSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRecSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfRecSumG.CanGrow = False
        Me.fldKyfRecSumG.Height = 0.3020833!
        Me.fldKyfRecSumG.Left = 4.905906!
        Me.fldKyfRecSumG.MultiLine = False
        Me.fldKyfRecSumG.Name = "fldKyfRecSumG"
        Me.fldKyfRecSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldKyfRecSumG.Text = "999,999,999"
        Me.fldKyfRecSumG.Top = 3.159711!
        Me.fldKyfRecSumG.Width = 1.0!
        '
        'fldRyoFtnSumG
        '
        Me.fldRyoFtnSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnSumG.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnSumG.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnSumG.CanGrow = False
        Me.fldRyoFtnSumG.Height = 0.3020833!
        Me.fldRyoFtnSumG.Left = 5.905906!
        Me.fldRyoFtnSumG.MultiLine = False
        Me.fldRyoFtnSumG.Name = "fldRyoFtnSumG"
        Me.fldRyoFtnSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldRyoFtnSumG.Text = "999,999,999"
        Me.fldRyoFtnSumG.Top = 3.159711!
        Me.fldRyoFtnSumG.Width = 1.0!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label26, Me.Label27, Me.Label28, Me.fldYear1, Me.Label29, Me.fldMonth1, Me.Label30, Me.fldDay1, Me.Label31, Me.Label32, Me.fldSyucyouMei, Me.Label66, Me.Label4, Me.Label17, Me.fldYear2_01, Me.fldYear2_02, Me.Label18, Me.fldMonth2_01, Me.fldMonth2_02, Me.Label19, Me.Label58, Me.fldSeikyuSumH1_01, Me.Label59, Me.fldSeikyuSumH1_02, Me.Label5, Me.fldSeikyuSumH1_03, Me.Label6, Me.fldSeikyuSumH1_04, Me.Label7, Me.fldSeikyuSumH1_05, Me.Label8, Me.fldSeikyuSumH1_06, Me.Label9, Me.fldSeikyuSumH1_07, Me.Label10, Me.fldSeikyuSumH1_08, Me.Label11, Me.fldSeikyuSumH1_09, Me.Label33, Me.Label20, Me.Label21, Me.fldJgyNo_01, Me.fldJgyNo_02, Me.fldJgyNo_03, Me.fldJgyNo_04, Me.fldJgyNo_05, Me.fldJgyNo_06, Me.fldJgyNo_07, Me.fldJgyNo_08, Me.fldJgyNo_09, Me.fldJgyNo_10, Me.Label22, Me.Label23, Me.Label24, Me.fldJgyPostCD, Me.Label50, Me.fldJgyAddress, Me.fldJgyTelephone, Me.fldJgyMei, Me.Label25, Me.fldJgyKanrisyaMei, Me.CrossSectionBox1})
        Me.PageHeader.Height = 6.141733!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label26
        '
        Me.Label26.Height = 0.2500656!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 1.697195!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 16pt; font-weight: bold; text-align: center; " & _
            "vertical-align: middle; ddo-char-set: 1"
        Me.Label26.Text = "地域生活支援給付費等請求書"
        Me.Label26.Top = 0.7916667!
        Me.Label26.Width = 3.729167!
        '
        'Label27
        '
        Me.Label27.Height = 0.2395833!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 5.707612!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-family: 'ＭＳ 明朝'; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
        Me.Label27.Text = "年"
        Me.Label27.Top = 1.385417!
        Me.Label27.Width = 0.1875!
        '
        'Label28
        '
        Me.Label28.Height = 0.2395833!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 4.957612!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-family: 'ＭＳ 明朝'; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
        Me.Label28.Text = "平成"
        Me.Label28.Top = 1.385417!
        Me.Label28.Width = 0.375!
        '
        'fldYear1
        '
        Me.fldYear1.CanGrow = False
        Me.fldYear1.Height = 0.2395833!
        Me.fldYear1.Left = 5.332612!
        Me.fldYear1.MultiLine = False
        Me.fldYear1.Name = "fldYear1"
        Me.fldYear1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldYear1.Text = "８８"
        Me.fldYear1.Top = 1.385417!
        Me.fldYear1.Width = 0.375!
        '
        'Label29
        '
        Me.Label29.Height = 0.2395833!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 6.270112!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-family: 'ＭＳ 明朝'; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
        Me.Label29.Text = "月"
        Me.Label29.Top = 1.385417!
        Me.Label29.Width = 0.1875!
        '
        'fldMonth1
        '
        Me.fldMonth1.CanGrow = False
        Me.fldMonth1.Height = 0.2395833!
        Me.fldMonth1.Left = 5.895112!
        Me.fldMonth1.MultiLine = False
        Me.fldMonth1.Name = "fldMonth1"
        Me.fldMonth1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldMonth1.Text = "８８"
        Me.fldMonth1.Top = 1.385417!
        Me.fldMonth1.Width = 0.375!
        '
        'Label30
        '
        Me.Label30.Height = 0.2395833!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 6.832612!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-family: 'ＭＳ 明朝'; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
        Me.Label30.Text = "日"
        Me.Label30.Top = 1.385417!
        Me.Label30.Width = 0.1875!
        '
        'fldDay1
        '
        Me.fldDay1.CanGrow = False
        Me.fldDay1.Height = 0.2395833!
        Me.fldDay1.Left = 6.457612!
        Me.fldDay1.MultiLine = False
        Me.fldDay1.Name = "fldDay1"
        Me.fldDay1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldDay1.Text = "８８"
        Me.fldDay1.Top = 1.385417!
        Me.fldDay1.Width = 0.375!
        '
        'Label31
        '
        Me.Label31.Height = 0.2395833!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.3221949!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "font-family: 'ＭＳ 明朝'; font-size: 12pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
        Me.Label31.Text = "（ 請 求 先 ）"
        Me.Label31.Top = 1.5625!
        Me.Label31.Width = 1.197884!
        '
        'Label32
        '
        Me.Label32.Height = 0.1979171!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 2.728347!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-family: 'ＭＳ 明朝'; font-size: 12pt; text-align: center; vertical-align: bot" & _
            "tom; ddo-char-set: 1"
        Me.Label32.Text = "殿"
        Me.Label32.Top = 3.281496!
        Me.Label32.Width = 0.1873031!
        '
        'fldSyucyouMei
        '
        Me.fldSyucyouMei.CanGrow = False
        Me.fldSyucyouMei.Height = 0.5208333!
        Me.fldSyucyouMei.Left = 0.4055118!
        Me.fldSyucyouMei.Name = "fldSyucyouMei"
        Me.fldSyucyouMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: bottom; ddo-char-se" & _
            "t: 1"
        Me.fldSyucyouMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９"
        Me.fldSyucyouMei.Top = 2.956693!
        Me.fldSyucyouMei.Width = 2.242126!
        '
        'Label66
        '
        Me.Label66.Height = 0.1979167!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 0.1242782!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.Label66.Text = "(様式第一)"
        Me.Label66.Top = 0.0!
        Me.Label66.Visible = False
        Me.Label66.Width = 0.7916667!
        '
        'Label4
        '
        Me.Label4.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label4.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label4.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label4.Height = 0.4166667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.4055118!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.Label4.Text = "請求金額"
        Me.Label4.Top = 5.666536!
        Me.Label4.Width = 1.0!
        '
        'Label17
        '
        Me.Label17.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label17.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label17.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label17.Height = 0.4166667!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.4055118!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.Label17.Text = "平成"
        Me.Label17.Top = 5.131814!
        Me.Label17.Width = 0.5!
        '
        'fldYear2_01
        '
        Me.fldYear2_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear2_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYear2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYear2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYear2_01.CanGrow = False
        Me.fldYear2_01.Height = 0.4166667!
        Me.fldYear2_01.Left = 0.9055117!
        Me.fldYear2_01.MultiLine = False
        Me.fldYear2_01.Name = "fldYear2_01"
        Me.fldYear2_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt; text-align: center; vertical-align: " & _
            "middle; ddo-char-set: 1"
        Me.fldYear2_01.Text = Nothing
        Me.fldYear2_01.Top = 5.131814!
        Me.fldYear2_01.Width = 0.25!
        '
        'fldYear2_02
        '
        Me.fldYear2_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear2_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYear2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYear2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYear2_02.CanGrow = False
        Me.fldYear2_02.Height = 0.4166667!
        Me.fldYear2_02.Left = 1.155512!
        Me.fldYear2_02.MultiLine = False
        Me.fldYear2_02.Name = "fldYear2_02"
        Me.fldYear2_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt; text-align: center; vertical-align: " & _
            "middle; ddo-char-set: 1"
        Me.fldYear2_02.Text = Nothing
        Me.fldYear2_02.Top = 5.131814!
        Me.fldYear2_02.Width = 0.25!
        '
        'Label18
        '
        Me.Label18.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label18.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label18.Height = 0.4166667!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 1.405512!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.Label18.Text = "年"
        Me.Label18.Top = 5.131814!
        Me.Label18.Width = 0.5!
        '
        'fldMonth2_01
        '
        Me.fldMonth2_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth2_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonth2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonth2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonth2_01.CanGrow = False
        Me.fldMonth2_01.Height = 0.4166667!
        Me.fldMonth2_01.Left = 1.905512!
        Me.fldMonth2_01.MultiLine = False
        Me.fldMonth2_01.Name = "fldMonth2_01"
        Me.fldMonth2_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt; text-align: center; vertical-align: " & _
            "middle; ddo-char-set: 1"
        Me.fldMonth2_01.Text = Nothing
        Me.fldMonth2_01.Top = 5.131814!
        Me.fldMonth2_01.Width = 0.25!
        '
        'fldMonth2_02
        '
        Me.fldMonth2_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth2_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonth2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonth2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonth2_02.CanGrow = False
        Me.fldMonth2_02.Height = 0.4166667!
        Me.fldMonth2_02.Left = 2.155512!
        Me.fldMonth2_02.MultiLine = False
        Me.fldMonth2_02.Name = "fldMonth2_02"
        Me.fldMonth2_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt; text-align: center; vertical-align: " & _
            "middle; ddo-char-set: 1"
        Me.fldMonth2_02.Text = Nothing
        Me.fldMonth2_02.Top = 5.131814!
        Me.fldMonth2_02.Width = 0.25!
        '
        'Label19
        '
        Me.Label19.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label19.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label19.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label19.Height = 0.4166667!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 2.405512!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.Label19.Text = "月分"
        Me.Label19.Top = 5.131814!
        Me.Label19.Width = 0.5!
        '
        'Label58
        '
        Me.Label58.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label58.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label58.Height = 0.1350395!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 1.405512!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label58.Text = Nothing
        Me.Label58.Top = 5.666536!
        Me.Label58.Width = 0.5!
        '
        'fldSeikyuSumH1_01
        '
        Me.fldSeikyuSumH1_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_01.CanGrow = False
        Me.fldSeikyuSumH1_01.Height = 0.3125!
        Me.fldSeikyuSumH1_01.Left = 1.405512!
        Me.fldSeikyuSumH1_01.MultiLine = False
        Me.fldSeikyuSumH1_01.Name = "fldSeikyuSumH1_01"
        Me.fldSeikyuSumH1_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align:" & _
            " middle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_01.Text = Nothing
        Me.fldSeikyuSumH1_01.Top = 5.767231!
        Me.fldSeikyuSumH1_01.Width = 0.5!
        '
        'Label59
        '
        Me.Label59.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label59.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label59.Height = 0.1350395!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 1.905512!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label59.Text = Nothing
        Me.Label59.Top = 5.666536!
        Me.Label59.Width = 0.5!
        '
        'fldSeikyuSumH1_02
        '
        Me.fldSeikyuSumH1_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_02.CanGrow = False
        Me.fldSeikyuSumH1_02.Height = 0.3125!
        Me.fldSeikyuSumH1_02.Left = 1.905512!
        Me.fldSeikyuSumH1_02.MultiLine = False
        Me.fldSeikyuSumH1_02.Name = "fldSeikyuSumH1_02"
        Me.fldSeikyuSumH1_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align:" & _
            " middle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_02.Text = Nothing
        Me.fldSeikyuSumH1_02.Top = 5.767231!
        Me.fldSeikyuSumH1_02.Width = 0.5!
        '
        'Label5
        '
        Me.Label5.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label5.Height = 0.1350395!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.405512!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label5.Text = "百万"
        Me.Label5.Top = 5.666536!
        Me.Label5.Width = 0.5!
        '
        'fldSeikyuSumH1_03
        '
        Me.fldSeikyuSumH1_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_03.CanGrow = False
        Me.fldSeikyuSumH1_03.Height = 0.3125!
        Me.fldSeikyuSumH1_03.Left = 2.405512!
        Me.fldSeikyuSumH1_03.MultiLine = False
        Me.fldSeikyuSumH1_03.Name = "fldSeikyuSumH1_03"
        Me.fldSeikyuSumH1_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align:" & _
            " middle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_03.Text = Nothing
        Me.fldSeikyuSumH1_03.Top = 5.767231!
        Me.fldSeikyuSumH1_03.Width = 0.5!
        '
        'Label6
        '
        Me.Label6.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label6.Height = 0.1350395!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 2.905512!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label6.Text = Nothing
        Me.Label6.Top = 5.666536!
        Me.Label6.Width = 0.5!
        '
        'fldSeikyuSumH1_04
        '
        Me.fldSeikyuSumH1_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_04.CanGrow = False
        Me.fldSeikyuSumH1_04.Height = 0.3125!
        Me.fldSeikyuSumH1_04.Left = 2.905512!
        Me.fldSeikyuSumH1_04.MultiLine = False
        Me.fldSeikyuSumH1_04.Name = "fldSeikyuSumH1_04"
        Me.fldSeikyuSumH1_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align:" & _
            " middle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_04.Text = Nothing
        Me.fldSeikyuSumH1_04.Top = 5.767231!
        Me.fldSeikyuSumH1_04.Width = 0.5!
        '
        'Label7
        '
        Me.Label7.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label7.Height = 0.1350395!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 3.405512!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label7.Text = Nothing
        Me.Label7.Top = 5.666536!
        Me.Label7.Width = 0.5!
        '
        'fldSeikyuSumH1_05
        '
        Me.fldSeikyuSumH1_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_05.CanGrow = False
        Me.fldSeikyuSumH1_05.Height = 0.3125!
        Me.fldSeikyuSumH1_05.Left = 3.405512!
        Me.fldSeikyuSumH1_05.MultiLine = False
        Me.fldSeikyuSumH1_05.Name = "fldSeikyuSumH1_05"
        Me.fldSeikyuSumH1_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align:" & _
            " middle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_05.Text = Nothing
        Me.fldSeikyuSumH1_05.Top = 5.767231!
        Me.fldSeikyuSumH1_05.Width = 0.5!
        '
        'Label8
        '
        Me.Label8.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label8.Height = 0.1350395!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 3.905512!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label8.Text = "千"
        Me.Label8.Top = 5.666536!
        Me.Label8.Width = 0.5!
        '
        'fldSeikyuSumH1_06
        '
        Me.fldSeikyuSumH1_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_06.CanGrow = False
        Me.fldSeikyuSumH1_06.Height = 0.3125!
        Me.fldSeikyuSumH1_06.Left = 3.905512!
        Me.fldSeikyuSumH1_06.MultiLine = False
        Me.fldSeikyuSumH1_06.Name = "fldSeikyuSumH1_06"
        Me.fldSeikyuSumH1_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align:" & _
            " middle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_06.Text = Nothing
        Me.fldSeikyuSumH1_06.Top = 5.767231!
        Me.fldSeikyuSumH1_06.Width = 0.5!
        '
        'Label9
        '
        Me.Label9.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label9.Height = 0.1350395!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 4.405512!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label9.Text = Nothing
        Me.Label9.Top = 5.666536!
        Me.Label9.Width = 0.5!
        '
        'fldSeikyuSumH1_07
        '
        Me.fldSeikyuSumH1_07.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_07.CanGrow = False
        Me.fldSeikyuSumH1_07.Height = 0.3125!
        Me.fldSeikyuSumH1_07.Left = 4.405512!
        Me.fldSeikyuSumH1_07.MultiLine = False
        Me.fldSeikyuSumH1_07.Name = "fldSeikyuSumH1_07"
        Me.fldSeikyuSumH1_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align:" & _
            " middle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_07.Text = Nothing
        Me.fldSeikyuSumH1_07.Top = 5.767231!
        Me.fldSeikyuSumH1_07.Width = 0.5!
        '
        'Label10
        '
        Me.Label10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label10.Height = 0.1350395!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.905512!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label10.Text = Nothing
        Me.Label10.Top = 5.666536!
        Me.Label10.Width = 0.5!
        '
        'fldSeikyuSumH1_08
        '
        Me.fldSeikyuSumH1_08.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_08.CanGrow = False
        Me.fldSeikyuSumH1_08.Height = 0.3125!
        Me.fldSeikyuSumH1_08.Left = 4.905512!
        Me.fldSeikyuSumH1_08.MultiLine = False
        Me.fldSeikyuSumH1_08.Name = "fldSeikyuSumH1_08"
        Me.fldSeikyuSumH1_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align:" & _
            " middle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_08.Text = Nothing
        Me.fldSeikyuSumH1_08.Top = 5.767231!
        Me.fldSeikyuSumH1_08.Width = 0.5!
        '
        'Label11
        '
        Me.Label11.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label11.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label11.Height = 0.1350395!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 5.405512!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label11.Text = "円"
        Me.Label11.Top = 5.666536!
        Me.Label11.Width = 0.5!
        '
        'fldSeikyuSumH1_09
        '
        Me.fldSeikyuSumH1_09.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_09.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_09.CanGrow = False
        Me.fldSeikyuSumH1_09.Height = 0.3125!
        Me.fldSeikyuSumH1_09.Left = 5.405512!
        Me.fldSeikyuSumH1_09.MultiLine = False
        Me.fldSeikyuSumH1_09.Name = "fldSeikyuSumH1_09"
        Me.fldSeikyuSumH1_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align:" & _
            " middle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_09.Text = Nothing
        Me.fldSeikyuSumH1_09.Top = 5.767231!
        Me.fldSeikyuSumH1_09.Width = 0.5!
        '
        'Label33
        '
        Me.Label33.Height = 0.1979167!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.4055118!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: left; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.Label33.Text = "下記のとおり請求します。"
        Me.Label33.Top = 4.524174!
        Me.Label33.Width = 1.583333!
        '
        'Label20
        '
        Me.Label20.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label20.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label20.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label20.Height = 2.510417!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 3.176378!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.Label20.Text = "請 求 事 業 者"
        Me.Label20.Top = 2.016536!
        Me.Label20.Width = 0.28125!
        '
        'Label21
        '
        Me.Label21.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label21.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label21.Height = 0.2291667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 3.457628!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.Label21.Text = "登録事業所番号"
        Me.Label21.Top = 2.016536!
        Me.Label21.Width = 0.8541667!
        '
        'fldJgyNo_01
        '
        Me.fldJgyNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_01.CanGrow = False
        Me.fldJgyNo_01.Height = 0.2291667!
        Me.fldJgyNo_01.Left = 4.311796!
        Me.fldJgyNo_01.MultiLine = False
        Me.fldJgyNo_01.Name = "fldJgyNo_01"
        Me.fldJgyNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: " & _
            "middle; ddo-char-set: 1"
        Me.fldJgyNo_01.Text = "9"
        Me.fldJgyNo_01.Top = 2.016536!
        Me.fldJgyNo_01.Width = 0.2811182!
        '
        'fldJgyNo_02
        '
        Me.fldJgyNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_02.CanGrow = False
        Me.fldJgyNo_02.Height = 0.2291667!
        Me.fldJgyNo_02.Left = 4.592914!
        Me.fldJgyNo_02.MultiLine = False
        Me.fldJgyNo_02.Name = "fldJgyNo_02"
        Me.fldJgyNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: " & _
            "middle; ddo-char-set: 1"
        Me.fldJgyNo_02.Text = "9"
        Me.fldJgyNo_02.Top = 2.016536!
        Me.fldJgyNo_02.Width = 0.2708333!
        '
        'fldJgyNo_03
        '
        Me.fldJgyNo_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_03.CanGrow = False
        Me.fldJgyNo_03.Height = 0.2291667!
        Me.fldJgyNo_03.Left = 4.863748!
        Me.fldJgyNo_03.MultiLine = False
        Me.fldJgyNo_03.Name = "fldJgyNo_03"
        Me.fldJgyNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: " & _
            "middle; ddo-char-set: 1"
        Me.fldJgyNo_03.Text = "9"
        Me.fldJgyNo_03.Top = 2.016536!
        Me.fldJgyNo_03.Width = 0.2708333!
        '
        'fldJgyNo_04
        '
        Me.fldJgyNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_04.CanGrow = False
        Me.fldJgyNo_04.Height = 0.2291667!
        Me.fldJgyNo_04.Left = 5.13458!
        Me.fldJgyNo_04.MultiLine = False
        Me.fldJgyNo_04.Name = "fldJgyNo_04"
        Me.fldJgyNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: " & _
            "middle; ddo-char-set: 1"
        Me.fldJgyNo_04.Text = "9"
        Me.fldJgyNo_04.Top = 2.016536!
        Me.fldJgyNo_04.Width = 0.2708333!
        '
        'fldJgyNo_05
        '
        Me.fldJgyNo_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_05.CanGrow = False
        Me.fldJgyNo_05.Height = 0.2291667!
        Me.fldJgyNo_05.Left = 5.405414!
        Me.fldJgyNo_05.MultiLine = False
        Me.fldJgyNo_05.Name = "fldJgyNo_05"
        Me.fldJgyNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: " & _
            "middle; ddo-char-set: 1"
        Me.fldJgyNo_05.Text = "9"
        Me.fldJgyNo_05.Top = 2.016536!
        Me.fldJgyNo_05.Width = 0.2708333!
        '
        'fldJgyNo_06
        '
        Me.fldJgyNo_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_06.CanGrow = False
        Me.fldJgyNo_06.Height = 0.2291667!
        Me.fldJgyNo_06.Left = 5.676248!
        Me.fldJgyNo_06.MultiLine = False
        Me.fldJgyNo_06.Name = "fldJgyNo_06"
        Me.fldJgyNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: " & _
            "middle; ddo-char-set: 1"
        Me.fldJgyNo_06.Text = "9"
        Me.fldJgyNo_06.Top = 2.016536!
        Me.fldJgyNo_06.Width = 0.2708333!
        '
        'fldJgyNo_07
        '
        Me.fldJgyNo_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_07.CanGrow = False
        Me.fldJgyNo_07.Height = 0.2291667!
        Me.fldJgyNo_07.Left = 5.94708!
        Me.fldJgyNo_07.MultiLine = False
        Me.fldJgyNo_07.Name = "fldJgyNo_07"
        Me.fldJgyNo_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: " & _
            "middle; ddo-char-set: 1"
        Me.fldJgyNo_07.Text = "9"
        Me.fldJgyNo_07.Top = 2.016536!
        Me.fldJgyNo_07.Width = 0.2708333!
        '
        'fldJgyNo_08
        '
        Me.fldJgyNo_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_08.CanGrow = False
        Me.fldJgyNo_08.Height = 0.2291667!
        Me.fldJgyNo_08.Left = 6.217914!
        Me.fldJgyNo_08.MultiLine = False
        Me.fldJgyNo_08.Name = "fldJgyNo_08"
        Me.fldJgyNo_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: " & _
            "middle; ddo-char-set: 1"
        Me.fldJgyNo_08.Text = "9"
        Me.fldJgyNo_08.Top = 2.016536!
        Me.fldJgyNo_08.Width = 0.2708333!
        '
        'fldJgyNo_09
        '
        Me.fldJgyNo_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_09.CanGrow = False
        Me.fldJgyNo_09.Height = 0.2291667!
        Me.fldJgyNo_09.Left = 6.488748!
        Me.fldJgyNo_09.MultiLine = False
        Me.fldJgyNo_09.Name = "fldJgyNo_09"
        Me.fldJgyNo_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: " & _
            "middle; ddo-char-set: 1"
        Me.fldJgyNo_09.Text = "9"
        Me.fldJgyNo_09.Top = 2.016536!
        Me.fldJgyNo_09.Width = 0.2708333!
        '
        'fldJgyNo_10
        '
        Me.fldJgyNo_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_10.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_10.CanGrow = False
        Me.fldJgyNo_10.Height = 0.2291667!
        Me.fldJgyNo_10.Left = 6.75958!
        Me.fldJgyNo_10.MultiLine = False
        Me.fldJgyNo_10.Name = "fldJgyNo_10"
        Me.fldJgyNo_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: " & _
            "middle; ddo-char-set: 1"
        Me.fldJgyNo_10.Text = "9"
        Me.fldJgyNo_10.Top = 2.016536!
        Me.fldJgyNo_10.Width = 0.2813652!
        '
        'Label22
        '
        Me.Label22.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label22.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label22.Height = 0.90625!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 3.457628!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.Label22.Text = "住　所" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（所在地）"
        Me.Label22.Top = 2.245702!
        Me.Label22.Width = 0.8541667!
        '
        'Label23
        '
        Me.Label23.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label23.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label23.Height = 0.2291667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 3.457628!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.Label23.Text = "電話番号"
        Me.Label23.Top = 3.151952!
        Me.Label23.Width = 0.8541667!
        '
        'Label24
        '
        Me.Label24.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label24.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label24.Height = 0.6979167!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 3.457628!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.Label24.Text = "名　称"
        Me.Label24.Top = 3.38112!
        Me.Label24.Width = 0.8541667!
        '
        'fldJgyPostCD
        '
        Me.fldJgyPostCD.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyPostCD.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyPostCD.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyPostCD.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyPostCD.CanGrow = False
        Me.fldJgyPostCD.Height = 0.1770833!
        Me.fldJgyPostCD.Left = 4.52013!
        Me.fldJgyPostCD.MultiLine = False
        Me.fldJgyPostCD.Name = "fldJgyPostCD"
        Me.fldJgyPostCD.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: top; ddo-char-set: 1"
        Me.fldJgyPostCD.Text = "１２３４５６７８９●１２３４５６"
        Me.fldJgyPostCD.Top = 2.245702!
        Me.fldJgyPostCD.Width = 2.520817!
        '
        'Label50
        '
        Me.Label50.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label50.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label50.Height = 0.1770833!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 4.311796!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: t" & _
            "op"
        Me.Label50.Text = "〒"
        Me.Label50.Top = 2.245702!
        Me.Label50.Width = 0.2083333!
        '
        'fldJgyAddress
        '
        Me.fldJgyAddress.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyAddress.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyAddress.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyAddress.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyAddress.CanGrow = False
        Me.fldJgyAddress.Height = 0.7291667!
        Me.fldJgyAddress.Left = 4.311796!
        Me.fldJgyAddress.Name = "fldJgyAddress"
        Me.fldJgyAddress.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJgyAddress.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４"
        Me.fldJgyAddress.Top = 2.422786!
        Me.fldJgyAddress.Width = 2.72915!
        '
        'fldJgyTelephone
        '
        Me.fldJgyTelephone.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyTelephone.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyTelephone.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyTelephone.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyTelephone.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyTelephone.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyTelephone.CanGrow = False
        Me.fldJgyTelephone.Height = 0.2291667!
        Me.fldJgyTelephone.Left = 4.311796!
        Me.fldJgyTelephone.Name = "fldJgyTelephone"
        Me.fldJgyTelephone.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJgyTelephone.Text = "12345-1234-12345"
        Me.fldJgyTelephone.Top = 3.151952!
        Me.fldJgyTelephone.Width = 2.72915!
        '
        'fldJgyMei
        '
        Me.fldJgyMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMei.CanGrow = False
        Me.fldJgyMei.Height = 0.6979167!
        Me.fldJgyMei.Left = 4.311796!
        Me.fldJgyMei.Name = "fldJgyMei"
        Me.fldJgyMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJgyMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４"
        Me.fldJgyMei.Top = 3.38112!
        Me.fldJgyMei.Width = 2.72915!
        '
        'Label25
        '
        Me.Label25.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label25.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label25.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label25.Height = 0.4479167!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 3.457628!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.Label25.Text = "職・氏名"
        Me.Label25.Top = 4.079036!
        Me.Label25.Width = 0.8541667!
        '
        'fldJgyKanrisyaMei
        '
        Me.fldJgyKanrisyaMei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyKanrisyaMei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyKanrisyaMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyKanrisyaMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyKanrisyaMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyKanrisyaMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyKanrisyaMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyKanrisyaMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyKanrisyaMei.CanGrow = False
        Me.fldJgyKanrisyaMei.Height = 0.4479167!
        Me.fldJgyKanrisyaMei.Left = 4.311796!
        Me.fldJgyKanrisyaMei.Name = "fldJgyKanrisyaMei"
        Me.fldJgyKanrisyaMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldJgyKanrisyaMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２"
        Me.fldJgyKanrisyaMei.Top = 4.079036!
        Me.fldJgyKanrisyaMei.Width = 2.72915!
        '
        'CrossSectionBox1
        '
        Me.CrossSectionBox1.Bottom = 0.15!
        Me.CrossSectionBox1.Left = 0.04!
        Me.CrossSectionBox1.LineWeight = 1.0!
        Me.CrossSectionBox1.Name = "CrossSectionBox1"
        Me.CrossSectionBox1.Right = 7.39!
        Me.CrossSectionBox1.Top = 0.2!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.1875!
        Me.PageFooter.Name = "PageFooter"
        '
        'AReportChiikiSeikyu
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.4166666!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.5905512!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.4375!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt" & _
                    "; color: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiCs_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntCs_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuCs_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouCs_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCsKyfRec_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCsRyoFtn_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiCs_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntCs_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuCs_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouCs_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCsKyfRec_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCsRyoFtn_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiCs_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntCs_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuCs_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouCs_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCsKyfRec_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCsRyoFtn_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiCs_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntCs_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuCs_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouCs_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCsKyfRec_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCsRyoFtn_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiCs_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntCs_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuCs_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouCs_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCsKyfRec_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCsRyoFtn_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiCs_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntCs_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuCs_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouCs_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCsKyfRec_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCsRyoFtn_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiCs_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntCs_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuCs_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouCs_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCsKyfRec_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCsRyoFtn_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiCs_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntCs_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuCs_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouCs_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCsKyfRec_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCsRyoFtn_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiCs_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntCs_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuCs_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouCs_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCsKyfRec_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCsRyoFtn_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRecSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtnSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYear1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonth1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSyucyouMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYear2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYear2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonth2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonth2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyPostCD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyTelephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyKanrisyaMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
#End Region

End Class
