Partial Public Class AReportK26
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは、ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AReportK26))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.Label23 = New DataDynamics.ActiveReports.Label
        Me.Label24 = New DataDynamics.ActiveReports.Label
        Me.Label25 = New DataDynamics.ActiveReports.Label
        Me.Label26 = New DataDynamics.ActiveReports.Label
        Me.Label27 = New DataDynamics.ActiveReports.Label
        Me.Label29 = New DataDynamics.ActiveReports.Label
        Me.fldTNo_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldTNo_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldTNo_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldTNo_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldTToDay_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldTToDay_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldTToDay_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldTToDay_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldTKiTeikyouRyou_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldTKiTeikyouRyou_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldTKiTeikyouRyou_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldTKiTeikyouRyou_04 = New DataDynamics.ActiveReports.TextBox
        Me.chkTRiyuu1_01 = New DataDynamics.ActiveReports.CheckBox
        Me.chkTRiyuu2_01 = New DataDynamics.ActiveReports.CheckBox
        Me.chkTRiyuu1_02 = New DataDynamics.ActiveReports.CheckBox
        Me.chkTRiyuu2_02 = New DataDynamics.ActiveReports.CheckBox
        Me.chkTRiyuu1_03 = New DataDynamics.ActiveReports.CheckBox
        Me.chkTRiyuu2_03 = New DataDynamics.ActiveReports.CheckBox
        Me.chkTRiyuu1_04 = New DataDynamics.ActiveReports.CheckBox
        Me.chkTRiyuu2_04 = New DataDynamics.ActiveReports.CheckBox
        Me.Label48 = New DataDynamics.ActiveReports.Label
        Me.Label49 = New DataDynamics.ActiveReports.Label
        Me.Label50 = New DataDynamics.ActiveReports.Label
        Me.Label51 = New DataDynamics.ActiveReports.Label
        Me.Label52 = New DataDynamics.ActiveReports.Label
        Me.Label53 = New DataDynamics.ActiveReports.Label
        Me.Label54 = New DataDynamics.ActiveReports.Label
        Me.Label55 = New DataDynamics.ActiveReports.Label
        Me.Label8 = New DataDynamics.ActiveReports.Label
        Me.Label9 = New DataDynamics.ActiveReports.Label
        Me.Label10 = New DataDynamics.ActiveReports.Label
        Me.Label14 = New DataDynamics.ActiveReports.Label
        Me.Label22 = New DataDynamics.ActiveReports.Label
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
        Me.Label12 = New DataDynamics.ActiveReports.Label
        Me.fldJkyMei = New DataDynamics.ActiveReports.TextBox
        Me.fldJidouMei = New DataDynamics.ActiveReports.TextBox
        Me.Label17 = New DataDynamics.ActiveReports.Label
        Me.Label18 = New DataDynamics.ActiveReports.Label
        Me.fldFNo_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldFNo_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldFNo_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldFNo_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldFSvcMei_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldFSvcMei_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldFSvcMei_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldFSvcMei_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldFKeiyakuRyou_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldFKeiyakuRyou_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldFKeiyakuRyou_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldFKeiyakuRyou_04 = New DataDynamics.ActiveReports.TextBox
        Me.Label19 = New DataDynamics.ActiveReports.Label
        Me.Label20 = New DataDynamics.ActiveReports.Label
        Me.fldFFromDay_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldFFromDay_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldFFromDay_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldFFromDay_04 = New DataDynamics.ActiveReports.TextBox
        Me.Label21 = New DataDynamics.ActiveReports.Label
        Me.Label40 = New DataDynamics.ActiveReports.Label
        Me.Label41 = New DataDynamics.ActiveReports.Label
        Me.Label42 = New DataDynamics.ActiveReports.Label
        Me.Label43 = New DataDynamics.ActiveReports.Label
        Me.Label44 = New DataDynamics.ActiveReports.Label
        Me.Label45 = New DataDynamics.ActiveReports.Label
        Me.Label46 = New DataDynamics.ActiveReports.Label
        Me.Label47 = New DataDynamics.ActiveReports.Label
        Me.chkFRiyuu1_01 = New DataDynamics.ActiveReports.CheckBox
        Me.chkFRiyuu2_01 = New DataDynamics.ActiveReports.CheckBox
        Me.chkFRiyuu1_02 = New DataDynamics.ActiveReports.CheckBox
        Me.chkFRiyuu2_02 = New DataDynamics.ActiveReports.CheckBox
        Me.chkFRiyuu1_03 = New DataDynamics.ActiveReports.CheckBox
        Me.chkFRiyuu2_03 = New DataDynamics.ActiveReports.CheckBox
        Me.chkFRiyuu1_04 = New DataDynamics.ActiveReports.CheckBox
        Me.chkFRiyuu2_04 = New DataDynamics.ActiveReports.CheckBox
        Me.Shape1 = New DataDynamics.ActiveReports.Shape
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.Shape2 = New DataDynamics.ActiveReports.Shape
        Me.fldPrintDay = New DataDynamics.ActiveReports.TextBox
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.fldPostCD = New DataDynamics.ActiveReports.TextBox
        Me.fldAddress = New DataDynamics.ActiveReports.TextBox
        Me.fldSCCyouMei = New DataDynamics.ActiveReports.TextBox
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.Label36 = New DataDynamics.ActiveReports.Label
        Me.Label37 = New DataDynamics.ActiveReports.Label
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
        Me.Label38 = New DataDynamics.ActiveReports.Label
        Me.Label39 = New DataDynamics.ActiveReports.Label
        Me.fldJgyMei = New DataDynamics.ActiveReports.TextBox
        Me.Label1 = New DataDynamics.ActiveReports.Label
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTNo_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTNo_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTNo_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTNo_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTToDay_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTToDay_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTToDay_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTToDay_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTKiTeikyouRyou_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTKiTeikyouRyou_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTKiTeikyouRyou_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTKiTeikyouRyou_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTRiyuu1_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTRiyuu2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTRiyuu1_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTRiyuu2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTRiyuu1_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTRiyuu2_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTRiyuu1_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTRiyuu2_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJidouMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldFNo_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldFNo_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldFNo_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldFNo_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldFSvcMei_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldFSvcMei_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldFSvcMei_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldFSvcMei_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldFKeiyakuRyou_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldFKeiyakuRyou_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldFKeiyakuRyou_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldFKeiyakuRyou_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldFFromDay_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldFFromDay_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldFFromDay_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldFFromDay_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFRiyuu1_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFRiyuu2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFRiyuu1_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFRiyuu2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFRiyuu1_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFRiyuu2_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFRiyuu1_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFRiyuu2_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldPrintDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldPostCD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSCCyouMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.Label27, Me.Label29, Me.fldTNo_01, Me.fldTNo_02, Me.fldTNo_03, Me.fldTNo_04, Me.fldTToDay_01, Me.fldTToDay_02, Me.fldTToDay_03, Me.fldTToDay_04, Me.fldTKiTeikyouRyou_01, Me.fldTKiTeikyouRyou_02, Me.fldTKiTeikyouRyou_03, Me.fldTKiTeikyouRyou_04, Me.chkTRiyuu1_01, Me.chkTRiyuu2_01, Me.chkTRiyuu1_02, Me.chkTRiyuu2_02, Me.chkTRiyuu1_03, Me.chkTRiyuu2_03, Me.chkTRiyuu1_04, Me.chkTRiyuu2_04, Me.Label48, Me.Label49, Me.Label50, Me.Label51, Me.Label52, Me.Label53, Me.Label54, Me.Label55, Me.Label8, Me.Label9, Me.Label10, Me.Label14, Me.Label22, Me.fldJkyNo_01, Me.fldJkyNo_02, Me.fldJkyNo_03, Me.fldJkyNo_04, Me.fldJkyNo_05, Me.fldJkyNo_06, Me.fldJkyNo_07, Me.fldJkyNo_08, Me.fldJkyNo_09, Me.fldJkyNo_10, Me.Label12, Me.fldJkyMei, Me.fldJidouMei, Me.Label17, Me.Label18, Me.fldFNo_01, Me.fldFNo_02, Me.fldFNo_03, Me.fldFNo_04, Me.fldFSvcMei_01, Me.fldFSvcMei_02, Me.fldFSvcMei_03, Me.fldFSvcMei_04, Me.fldFKeiyakuRyou_01, Me.fldFKeiyakuRyou_02, Me.fldFKeiyakuRyou_03, Me.fldFKeiyakuRyou_04, Me.Label19, Me.Label20, Me.fldFFromDay_01, Me.fldFFromDay_02, Me.fldFFromDay_03, Me.fldFFromDay_04, Me.Label21, Me.Label40, Me.Label41, Me.Label42, Me.Label43, Me.Label44, Me.Label45, Me.Label46, Me.Label47, Me.chkFRiyuu1_01, Me.chkFRiyuu2_01, Me.chkFRiyuu1_02, Me.chkFRiyuu2_02, Me.chkFRiyuu1_03, Me.chkFRiyuu2_03, Me.chkFRiyuu1_04, Me.chkFRiyuu2_04, Me.Shape1, Me.Label3, Me.Shape2, Me.fldPrintDay, Me.Label4, Me.fldPostCD, Me.fldAddress, Me.fldSCCyouMei, Me.Label6, Me.Label7, Me.Label36, Me.Label37, Me.fldJgyNo_01, Me.fldJgyNo_02, Me.fldJgyNo_03, Me.fldJgyNo_04, Me.fldJgyNo_05, Me.fldJgyNo_06, Me.fldJgyNo_07, Me.fldJgyNo_08, Me.fldJgyNo_09, Me.fldJgyNo_10, Me.Label38, Me.Label39, Me.fldJgyMei, Me.Label1})
        Me.Detail.Height = 10.41732!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Label23
        '
        Me.Label23.Height = 0.1979167!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.1145505!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.Label23.Text = "既契約の契約支給量によるサービス提供を終了した報告"
        Me.Label23.Top = 7.833333!
        Me.Label23.Width = 3.541667!
        '
        'Label24
        '
        Me.Label24.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Height = 0.2290204!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.1145505!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: center; vertical-align: bo" & _
            "ttom; ddo-char-set: 1"
        Me.Label24.Text = "提供を終了する"
        Me.Label24.Top = 8.052083!
        Me.Label24.Width = 0.84375!
        '
        'Label25
        '
        Me.Label25.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Height = 0.1978515!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.114567!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-family: 'ＭＳ ゴシック'; font-size: 6pt; text-align: center; ddo-char-set: 1"
        Me.Label25.Text = "事業者記入欄の番号"
        Me.Label25.Top = 8.270868!
        Me.Label25.Width = 0.84375!
        '
        'Label26
        '
        Me.Label26.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Height = 0.4166667!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.9583005!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.Label26.Text = "提供終了日"
        Me.Label26.Top = 8.052083!
        Me.Label26.Width = 1.40625!
        '
        'Label27
        '
        Me.Label27.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Height = 0.4166667!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 2.364551!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.Label27.Text = "提 供 終 了 月 中 の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "終了日までの既提供量"
        Me.Label27.Top = 8.052083!
        Me.Label27.Width = 1.437024!
        '
        'Label29
        '
        Me.Label29.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Height = 0.4173228!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 3.801575!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-family: 'ＭＳ ゴシック'; text-align: left; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.Label29.Text = "　　 既契約の契約支給量でのサービス提" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　 供を終了する理由"
        Me.Label29.Top = 8.051972!
        Me.Label29.Width = 2.905971!
        '
        'fldTNo_01
        '
        Me.fldTNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTNo_01.Height = 0.4166667!
        Me.fldTNo_01.Left = 0.1145505!
        Me.fldTNo_01.Name = "fldTNo_01"
        Me.fldTNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldTNo_01.Text = Nothing
        Me.fldTNo_01.Top = 8.46875!
        Me.fldTNo_01.Width = 0.84375!
        '
        'fldTNo_02
        '
        Me.fldTNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTNo_02.Height = 0.4166667!
        Me.fldTNo_02.Left = 0.1145505!
        Me.fldTNo_02.Name = "fldTNo_02"
        Me.fldTNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldTNo_02.Text = Nothing
        Me.fldTNo_02.Top = 8.885417!
        Me.fldTNo_02.Width = 0.84375!
        '
        'fldTNo_03
        '
        Me.fldTNo_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTNo_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTNo_03.Height = 0.4166667!
        Me.fldTNo_03.Left = 0.1145505!
        Me.fldTNo_03.Name = "fldTNo_03"
        Me.fldTNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldTNo_03.Text = Nothing
        Me.fldTNo_03.Top = 9.302083!
        Me.fldTNo_03.Width = 0.84375!
        '
        'fldTNo_04
        '
        Me.fldTNo_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTNo_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTNo_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTNo_04.Height = 0.4166667!
        Me.fldTNo_04.Left = 0.1145505!
        Me.fldTNo_04.Name = "fldTNo_04"
        Me.fldTNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldTNo_04.Text = Nothing
        Me.fldTNo_04.Top = 9.71875!
        Me.fldTNo_04.Width = 0.84375!
        '
        'fldTToDay_01
        '
        Me.fldTToDay_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTToDay_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTToDay_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTToDay_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTToDay_01.Height = 0.4166667!
        Me.fldTToDay_01.Left = 0.9583005!
        Me.fldTToDay_01.Name = "fldTToDay_01"
        Me.fldTToDay_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldTToDay_01.Text = Nothing
        Me.fldTToDay_01.Top = 8.46875!
        Me.fldTToDay_01.Width = 1.40625!
        '
        'fldTToDay_02
        '
        Me.fldTToDay_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTToDay_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTToDay_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTToDay_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTToDay_02.Height = 0.4166667!
        Me.fldTToDay_02.Left = 0.9583005!
        Me.fldTToDay_02.Name = "fldTToDay_02"
        Me.fldTToDay_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldTToDay_02.Text = Nothing
        Me.fldTToDay_02.Top = 8.885417!
        Me.fldTToDay_02.Width = 1.40625!
        '
        'fldTToDay_03
        '
        Me.fldTToDay_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTToDay_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTToDay_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTToDay_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTToDay_03.Height = 0.4166667!
        Me.fldTToDay_03.Left = 0.9583005!
        Me.fldTToDay_03.Name = "fldTToDay_03"
        Me.fldTToDay_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldTToDay_03.Text = Nothing
        Me.fldTToDay_03.Top = 9.302083!
        Me.fldTToDay_03.Width = 1.40625!
        '
        'fldTToDay_04
        '
        Me.fldTToDay_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTToDay_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTToDay_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTToDay_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTToDay_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTToDay_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTToDay_04.Height = 0.4166667!
        Me.fldTToDay_04.Left = 0.9583005!
        Me.fldTToDay_04.Name = "fldTToDay_04"
        Me.fldTToDay_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldTToDay_04.Text = Nothing
        Me.fldTToDay_04.Top = 9.71875!
        Me.fldTToDay_04.Width = 1.40625!
        '
        'fldTKiTeikyouRyou_01
        '
        Me.fldTKiTeikyouRyou_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTKiTeikyouRyou_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTKiTeikyouRyou_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTKiTeikyouRyou_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTKiTeikyouRyou_01.Height = 0.4166667!
        Me.fldTKiTeikyouRyou_01.Left = 2.364551!
        Me.fldTKiTeikyouRyou_01.Name = "fldTKiTeikyouRyou_01"
        Me.fldTKiTeikyouRyou_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: " & _
            "middle; ddo-char-set: 1"
        Me.fldTKiTeikyouRyou_01.Text = Nothing
        Me.fldTKiTeikyouRyou_01.Top = 8.46875!
        Me.fldTKiTeikyouRyou_01.Width = 1.437024!
        '
        'fldTKiTeikyouRyou_02
        '
        Me.fldTKiTeikyouRyou_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTKiTeikyouRyou_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTKiTeikyouRyou_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTKiTeikyouRyou_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTKiTeikyouRyou_02.Height = 0.4166667!
        Me.fldTKiTeikyouRyou_02.Left = 2.364551!
        Me.fldTKiTeikyouRyou_02.Name = "fldTKiTeikyouRyou_02"
        Me.fldTKiTeikyouRyou_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: " & _
            "middle; ddo-char-set: 1"
        Me.fldTKiTeikyouRyou_02.Text = Nothing
        Me.fldTKiTeikyouRyou_02.Top = 8.885417!
        Me.fldTKiTeikyouRyou_02.Width = 1.437024!
        '
        'fldTKiTeikyouRyou_03
        '
        Me.fldTKiTeikyouRyou_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTKiTeikyouRyou_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTKiTeikyouRyou_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTKiTeikyouRyou_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTKiTeikyouRyou_03.Height = 0.4166667!
        Me.fldTKiTeikyouRyou_03.Left = 2.364551!
        Me.fldTKiTeikyouRyou_03.Name = "fldTKiTeikyouRyou_03"
        Me.fldTKiTeikyouRyou_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: " & _
            "middle; ddo-char-set: 1"
        Me.fldTKiTeikyouRyou_03.Text = Nothing
        Me.fldTKiTeikyouRyou_03.Top = 9.302083!
        Me.fldTKiTeikyouRyou_03.Width = 1.437024!
        '
        'fldTKiTeikyouRyou_04
        '
        Me.fldTKiTeikyouRyou_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTKiTeikyouRyou_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTKiTeikyouRyou_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTKiTeikyouRyou_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTKiTeikyouRyou_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTKiTeikyouRyou_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTKiTeikyouRyou_04.Height = 0.4166667!
        Me.fldTKiTeikyouRyou_04.Left = 2.364551!
        Me.fldTKiTeikyouRyou_04.Name = "fldTKiTeikyouRyou_04"
        Me.fldTKiTeikyouRyou_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: " & _
            "middle; ddo-char-set: 1"
        Me.fldTKiTeikyouRyou_04.Text = Nothing
        Me.fldTKiTeikyouRyou_04.Top = 9.71875!
        Me.fldTKiTeikyouRyou_04.Width = 1.437024!
        '
        'chkTRiyuu1_01
        '
        Me.chkTRiyuu1_01.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkTRiyuu1_01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkTRiyuu1_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkTRiyuu1_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkTRiyuu1_01.Height = 0.2083333!
        Me.chkTRiyuu1_01.Left = 3.968504!
        Me.chkTRiyuu1_01.Name = "chkTRiyuu1_01"
        Me.chkTRiyuu1_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 10pt"
        Me.chkTRiyuu1_01.Text = "１契約の終了"
        Me.chkTRiyuu1_01.Top = 8.468896!
        Me.chkTRiyuu1_01.Width = 2.740093!
        '
        'chkTRiyuu2_01
        '
        Me.chkTRiyuu2_01.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkTRiyuu2_01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkTRiyuu2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkTRiyuu2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkTRiyuu2_01.Height = 0.2083333!
        Me.chkTRiyuu2_01.Left = 3.968504!
        Me.chkTRiyuu2_01.Name = "chkTRiyuu2_01"
        Me.chkTRiyuu2_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 10pt"
        Me.chkTRiyuu2_01.Text = "２契約の変更"
        Me.chkTRiyuu2_01.Top = 8.677229!
        Me.chkTRiyuu2_01.Width = 2.740093!
        '
        'chkTRiyuu1_02
        '
        Me.chkTRiyuu1_02.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkTRiyuu1_02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkTRiyuu1_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkTRiyuu1_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkTRiyuu1_02.Height = 0.2083333!
        Me.chkTRiyuu1_02.Left = 3.968504!
        Me.chkTRiyuu1_02.Name = "chkTRiyuu1_02"
        Me.chkTRiyuu1_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 10pt"
        Me.chkTRiyuu1_02.Text = "１契約の終了"
        Me.chkTRiyuu1_02.Top = 8.885563!
        Me.chkTRiyuu1_02.Width = 2.740093!
        '
        'chkTRiyuu2_02
        '
        Me.chkTRiyuu2_02.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkTRiyuu2_02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkTRiyuu2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkTRiyuu2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkTRiyuu2_02.Height = 0.2083333!
        Me.chkTRiyuu2_02.Left = 3.968504!
        Me.chkTRiyuu2_02.Name = "chkTRiyuu2_02"
        Me.chkTRiyuu2_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 10pt"
        Me.chkTRiyuu2_02.Text = "２契約の変更"
        Me.chkTRiyuu2_02.Top = 9.093896!
        Me.chkTRiyuu2_02.Width = 2.740093!
        '
        'chkTRiyuu1_03
        '
        Me.chkTRiyuu1_03.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkTRiyuu1_03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkTRiyuu1_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkTRiyuu1_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkTRiyuu1_03.Height = 0.2083333!
        Me.chkTRiyuu1_03.Left = 3.968504!
        Me.chkTRiyuu1_03.Name = "chkTRiyuu1_03"
        Me.chkTRiyuu1_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 10pt"
        Me.chkTRiyuu1_03.Text = "１契約の終了"
        Me.chkTRiyuu1_03.Top = 9.302229!
        Me.chkTRiyuu1_03.Width = 2.740093!
        '
        'chkTRiyuu2_03
        '
        Me.chkTRiyuu2_03.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkTRiyuu2_03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkTRiyuu2_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkTRiyuu2_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkTRiyuu2_03.Height = 0.2083333!
        Me.chkTRiyuu2_03.Left = 3.968504!
        Me.chkTRiyuu2_03.Name = "chkTRiyuu2_03"
        Me.chkTRiyuu2_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 10pt"
        Me.chkTRiyuu2_03.Text = "２契約の変更"
        Me.chkTRiyuu2_03.Top = 9.510563!
        Me.chkTRiyuu2_03.Width = 2.740093!
        '
        'chkTRiyuu1_04
        '
        Me.chkTRiyuu1_04.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkTRiyuu1_04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkTRiyuu1_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkTRiyuu1_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkTRiyuu1_04.Height = 0.2083333!
        Me.chkTRiyuu1_04.Left = 3.968504!
        Me.chkTRiyuu1_04.Name = "chkTRiyuu1_04"
        Me.chkTRiyuu1_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 10pt"
        Me.chkTRiyuu1_04.Text = "１契約の終了"
        Me.chkTRiyuu1_04.Top = 9.718896!
        Me.chkTRiyuu1_04.Width = 2.740093!
        '
        'chkTRiyuu2_04
        '
        Me.chkTRiyuu2_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkTRiyuu2_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkTRiyuu2_04.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkTRiyuu2_04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkTRiyuu2_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkTRiyuu2_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkTRiyuu2_04.Height = 0.2083333!
        Me.chkTRiyuu2_04.Left = 3.968504!
        Me.chkTRiyuu2_04.Name = "chkTRiyuu2_04"
        Me.chkTRiyuu2_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 10pt"
        Me.chkTRiyuu2_04.Text = "２契約の変更"
        Me.chkTRiyuu2_04.Top = 9.927229!
        Me.chkTRiyuu2_04.Width = 2.740093!
        '
        'Label48
        '
        Me.Label48.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Height = 0.2083333!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 3.801575!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.Label48.Text = Nothing
        Me.Label48.Top = 8.468896!
        Me.Label48.Width = 0.1666667!
        '
        'Label49
        '
        Me.Label49.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Height = 0.2083333!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 3.801575!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.Label49.Text = Nothing
        Me.Label49.Top = 8.677229!
        Me.Label49.Width = 0.1666667!
        '
        'Label50
        '
        Me.Label50.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Height = 0.2083333!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 3.801575!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.Label50.Text = Nothing
        Me.Label50.Top = 8.885563!
        Me.Label50.Width = 0.1666667!
        '
        'Label51
        '
        Me.Label51.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Height = 0.2083333!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 3.801575!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.Label51.Text = Nothing
        Me.Label51.Top = 9.093896!
        Me.Label51.Width = 0.1666667!
        '
        'Label52
        '
        Me.Label52.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Height = 0.2083333!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 3.801575!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.Label52.Text = Nothing
        Me.Label52.Top = 9.302229!
        Me.Label52.Width = 0.1666667!
        '
        'Label53
        '
        Me.Label53.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Height = 0.2083333!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 3.801575!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.Label53.Text = Nothing
        Me.Label53.Top = 9.510563!
        Me.Label53.Width = 0.1666667!
        '
        'Label54
        '
        Me.Label54.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label54.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label54.Height = 0.2083333!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 3.801575!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.Label54.Text = Nothing
        Me.Label54.Top = 9.718896!
        Me.Label54.Width = 0.1666667!
        '
        'Label55
        '
        Me.Label55.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Height = 0.2083333!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 3.801575!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.Label55.Text = Nothing
        Me.Label55.Top = 9.927229!
        Me.Label55.Width = 0.1666667!
        '
        'Label8
        '
        Me.Label8.Height = 0.1979167!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.1145505!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.Label8.Text = "報告対象者"
        Me.Label8.Top = 3.270833!
        Me.Label8.Width = 0.7916667!
        '
        'Label9
        '
        Me.Label9.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.4479167!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.1145505!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.Label9.Text = "受給者証番号"
        Me.Label9.Top = 3.489583!
        Me.Label9.Width = 0.84375!
        '
        'Label10
        '
        Me.Label10.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Height = 0.4479167!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.1145505!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.Label10.Text = "支給決定障害者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（保護者）氏名"
        Me.Label10.Top = 3.9375!
        Me.Label10.Width = 0.84375!
        '
        'Label14
        '
        Me.Label14.Height = 0.1979167!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.1145505!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.Label14.Text = "契約締結又は契約内容変更による契約支給量等の報告"
        Me.Label14.Top = 4.552083!
        Me.Label14.Width = 3.541667!
        '
        'Label22
        '
        Me.Label22.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Height = 0.4895833!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.1145505!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.Label22.Text = "受給者証の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事業者記入欄" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の　 番　 号"
        Me.Label22.Top = 4.791667!
        Me.Label22.Width = 0.84375!
        '
        'fldJkyNo_01
        '
        Me.fldJkyNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_01.Height = 0.4488189!
        Me.fldJkyNo_01.Left = 0.9583005!
        Me.fldJkyNo_01.Name = "fldJkyNo_01"
        Me.fldJkyNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldJkyNo_01.Text = Nothing
        Me.fldJkyNo_01.Top = 3.489583!
        Me.fldJkyNo_01.Width = 0.2874016!
        '
        'fldJkyNo_02
        '
        Me.fldJkyNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJkyNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_02.Height = 0.4488189!
        Me.fldJkyNo_02.Left = 1.24685!
        Me.fldJkyNo_02.Name = "fldJkyNo_02"
        Me.fldJkyNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldJkyNo_02.Text = Nothing
        Me.fldJkyNo_02.Top = 3.488189!
        Me.fldJkyNo_02.Width = 0.2834646!
        '
        'fldJkyNo_03
        '
        Me.fldJkyNo_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJkyNo_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_03.Height = 0.4488189!
        Me.fldJkyNo_03.Left = 1.530315!
        Me.fldJkyNo_03.Name = "fldJkyNo_03"
        Me.fldJkyNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldJkyNo_03.Text = Nothing
        Me.fldJkyNo_03.Top = 3.488189!
        Me.fldJkyNo_03.Width = 0.2834646!
        '
        'fldJkyNo_04
        '
        Me.fldJkyNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJkyNo_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_04.Height = 0.4488189!
        Me.fldJkyNo_04.Left = 1.81378!
        Me.fldJkyNo_04.Name = "fldJkyNo_04"
        Me.fldJkyNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldJkyNo_04.Text = Nothing
        Me.fldJkyNo_04.Top = 3.488189!
        Me.fldJkyNo_04.Width = 0.2834646!
        '
        'fldJkyNo_05
        '
        Me.fldJkyNo_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJkyNo_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_05.Height = 0.4488189!
        Me.fldJkyNo_05.Left = 2.097244!
        Me.fldJkyNo_05.Name = "fldJkyNo_05"
        Me.fldJkyNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldJkyNo_05.Text = Nothing
        Me.fldJkyNo_05.Top = 3.488189!
        Me.fldJkyNo_05.Width = 0.2834646!
        '
        'fldJkyNo_06
        '
        Me.fldJkyNo_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJkyNo_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_06.Height = 0.4488189!
        Me.fldJkyNo_06.Left = 2.380709!
        Me.fldJkyNo_06.Name = "fldJkyNo_06"
        Me.fldJkyNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldJkyNo_06.Text = Nothing
        Me.fldJkyNo_06.Top = 3.488189!
        Me.fldJkyNo_06.Width = 0.2834646!
        '
        'fldJkyNo_07
        '
        Me.fldJkyNo_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJkyNo_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_07.Height = 0.4488189!
        Me.fldJkyNo_07.Left = 2.664174!
        Me.fldJkyNo_07.Name = "fldJkyNo_07"
        Me.fldJkyNo_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldJkyNo_07.Text = Nothing
        Me.fldJkyNo_07.Top = 3.488189!
        Me.fldJkyNo_07.Width = 0.2834646!
        '
        'fldJkyNo_08
        '
        Me.fldJkyNo_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJkyNo_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_08.Height = 0.4488189!
        Me.fldJkyNo_08.Left = 2.947638!
        Me.fldJkyNo_08.Name = "fldJkyNo_08"
        Me.fldJkyNo_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldJkyNo_08.Text = Nothing
        Me.fldJkyNo_08.Top = 3.488189!
        Me.fldJkyNo_08.Width = 0.2834646!
        '
        'fldJkyNo_09
        '
        Me.fldJkyNo_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJkyNo_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_09.Height = 0.4479167!
        Me.fldJkyNo_09.Left = 3.229134!
        Me.fldJkyNo_09.Name = "fldJkyNo_09"
        Me.fldJkyNo_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldJkyNo_09.Text = Nothing
        Me.fldJkyNo_09.Top = 3.489764!
        Me.fldJkyNo_09.Width = 0.281496!
        '
        'fldJkyNo_10
        '
        Me.fldJkyNo_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJkyNo_10.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_10.Height = 0.4488189!
        Me.fldJkyNo_10.Left = 3.514566!
        Me.fldJkyNo_10.Name = "fldJkyNo_10"
        Me.fldJkyNo_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldJkyNo_10.Text = Nothing
        Me.fldJkyNo_10.Top = 3.488189!
        Me.fldJkyNo_10.Width = 0.2874016!
        '
        'Label12
        '
        Me.Label12.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.4479167!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 3.801575!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.Label12.Text = "支給決定に係る" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "障害児氏名"
        Me.Label12.Top = 3.937402!
        Me.Label12.Width = 1.229593!
        '
        'fldJkyMei
        '
        Me.fldJkyMei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyMei.Height = 0.4479167!
        Me.fldJkyMei.Left = 0.9583005!
        Me.fldJkyMei.Name = "fldJkyMei"
        Me.fldJkyMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJkyMei.Text = Nothing
        Me.fldJkyMei.Top = 3.9375!
        Me.fldJkyMei.Width = 2.843274!
        '
        'fldJidouMei
        '
        Me.fldJidouMei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJidouMei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJidouMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJidouMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJidouMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJidouMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJidouMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJidouMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJidouMei.Height = 0.4479167!
        Me.fldJidouMei.Left = 5.031218!
        Me.fldJidouMei.Name = "fldJidouMei"
        Me.fldJidouMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJidouMei.Text = Nothing
        Me.fldJidouMei.Top = 3.9375!
        Me.fldJidouMei.Width = 1.677083!
        '
        'Label17
        '
        Me.Label17.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Height = 0.4895833!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.9583005!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.Label17.Text = "サービス内容"
        Me.Label17.Top = 4.791667!
        Me.Label17.Width = 0.84375!
        '
        'Label18
        '
        Me.Label18.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Height = 0.4895833!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 1.80205!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.Label18.Text = "契約支給量"
        Me.Label18.Top = 4.791667!
        Me.Label18.Width = 0.84375!
        '
        'fldFNo_01
        '
        Me.fldFNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFNo_01.Height = 0.5833333!
        Me.fldFNo_01.Left = 0.1145505!
        Me.fldFNo_01.Name = "fldFNo_01"
        Me.fldFNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldFNo_01.Text = Nothing
        Me.fldFNo_01.Top = 5.28125!
        Me.fldFNo_01.Width = 0.84375!
        '
        'fldFNo_02
        '
        Me.fldFNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFNo_02.Height = 0.5833333!
        Me.fldFNo_02.Left = 0.1145505!
        Me.fldFNo_02.Name = "fldFNo_02"
        Me.fldFNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldFNo_02.Text = Nothing
        Me.fldFNo_02.Top = 5.864583!
        Me.fldFNo_02.Width = 0.84375!
        '
        'fldFNo_03
        '
        Me.fldFNo_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFNo_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFNo_03.Height = 0.5833333!
        Me.fldFNo_03.Left = 0.1145505!
        Me.fldFNo_03.Name = "fldFNo_03"
        Me.fldFNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldFNo_03.Text = Nothing
        Me.fldFNo_03.Top = 6.447917!
        Me.fldFNo_03.Width = 0.84375!
        '
        'fldFNo_04
        '
        Me.fldFNo_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFNo_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFNo_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFNo_04.Height = 0.5833333!
        Me.fldFNo_04.Left = 0.1145505!
        Me.fldFNo_04.Name = "fldFNo_04"
        Me.fldFNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldFNo_04.Text = Nothing
        Me.fldFNo_04.Top = 7.03125!
        Me.fldFNo_04.Width = 0.84375!
        '
        'fldFSvcMei_01
        '
        Me.fldFSvcMei_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFSvcMei_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFSvcMei_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFSvcMei_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFSvcMei_01.Height = 0.5833333!
        Me.fldFSvcMei_01.Left = 0.9583005!
        Me.fldFSvcMei_01.Name = "fldFSvcMei_01"
        Me.fldFSvcMei_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldFSvcMei_01.Text = Nothing
        Me.fldFSvcMei_01.Top = 5.28125!
        Me.fldFSvcMei_01.Width = 0.84375!
        '
        'fldFSvcMei_02
        '
        Me.fldFSvcMei_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFSvcMei_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFSvcMei_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFSvcMei_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFSvcMei_02.Height = 0.5833333!
        Me.fldFSvcMei_02.Left = 0.9583005!
        Me.fldFSvcMei_02.Name = "fldFSvcMei_02"
        Me.fldFSvcMei_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldFSvcMei_02.Text = Nothing
        Me.fldFSvcMei_02.Top = 5.864583!
        Me.fldFSvcMei_02.Width = 0.84375!
        '
        'fldFSvcMei_03
        '
        Me.fldFSvcMei_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFSvcMei_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFSvcMei_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFSvcMei_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFSvcMei_03.Height = 0.5833333!
        Me.fldFSvcMei_03.Left = 0.9583005!
        Me.fldFSvcMei_03.Name = "fldFSvcMei_03"
        Me.fldFSvcMei_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldFSvcMei_03.Text = Nothing
        Me.fldFSvcMei_03.Top = 6.447917!
        Me.fldFSvcMei_03.Width = 0.84375!
        '
        'fldFSvcMei_04
        '
        Me.fldFSvcMei_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFSvcMei_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFSvcMei_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFSvcMei_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFSvcMei_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFSvcMei_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFSvcMei_04.Height = 0.5833333!
        Me.fldFSvcMei_04.Left = 0.9583005!
        Me.fldFSvcMei_04.Name = "fldFSvcMei_04"
        Me.fldFSvcMei_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldFSvcMei_04.Text = Nothing
        Me.fldFSvcMei_04.Top = 7.03125!
        Me.fldFSvcMei_04.Width = 0.84375!
        '
        'fldFKeiyakuRyou_01
        '
        Me.fldFKeiyakuRyou_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFKeiyakuRyou_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFKeiyakuRyou_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFKeiyakuRyou_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFKeiyakuRyou_01.Height = 0.5833333!
        Me.fldFKeiyakuRyou_01.Left = 1.80205!
        Me.fldFKeiyakuRyou_01.Name = "fldFKeiyakuRyou_01"
        Me.fldFKeiyakuRyou_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: " & _
            "middle; ddo-char-set: 1"
        Me.fldFKeiyakuRyou_01.Text = Nothing
        Me.fldFKeiyakuRyou_01.Top = 5.28125!
        Me.fldFKeiyakuRyou_01.Width = 0.84375!
        '
        'fldFKeiyakuRyou_02
        '
        Me.fldFKeiyakuRyou_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFKeiyakuRyou_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFKeiyakuRyou_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFKeiyakuRyou_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFKeiyakuRyou_02.Height = 0.5833333!
        Me.fldFKeiyakuRyou_02.Left = 1.80205!
        Me.fldFKeiyakuRyou_02.Name = "fldFKeiyakuRyou_02"
        Me.fldFKeiyakuRyou_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: " & _
            "middle; ddo-char-set: 1"
        Me.fldFKeiyakuRyou_02.Text = Nothing
        Me.fldFKeiyakuRyou_02.Top = 5.864583!
        Me.fldFKeiyakuRyou_02.Width = 0.84375!
        '
        'fldFKeiyakuRyou_03
        '
        Me.fldFKeiyakuRyou_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFKeiyakuRyou_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFKeiyakuRyou_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFKeiyakuRyou_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFKeiyakuRyou_03.Height = 0.5833333!
        Me.fldFKeiyakuRyou_03.Left = 1.80205!
        Me.fldFKeiyakuRyou_03.Name = "fldFKeiyakuRyou_03"
        Me.fldFKeiyakuRyou_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: " & _
            "middle; ddo-char-set: 1"
        Me.fldFKeiyakuRyou_03.Text = Nothing
        Me.fldFKeiyakuRyou_03.Top = 6.447917!
        Me.fldFKeiyakuRyou_03.Width = 0.84375!
        '
        'fldFKeiyakuRyou_04
        '
        Me.fldFKeiyakuRyou_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFKeiyakuRyou_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFKeiyakuRyou_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFKeiyakuRyou_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFKeiyakuRyou_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFKeiyakuRyou_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFKeiyakuRyou_04.Height = 0.5833333!
        Me.fldFKeiyakuRyou_04.Left = 1.80205!
        Me.fldFKeiyakuRyou_04.Name = "fldFKeiyakuRyou_04"
        Me.fldFKeiyakuRyou_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: " & _
            "middle; ddo-char-set: 1"
        Me.fldFKeiyakuRyou_04.Text = Nothing
        Me.fldFKeiyakuRyou_04.Top = 7.03125!
        Me.fldFKeiyakuRyou_04.Width = 0.84375!
        '
        'Label19
        '
        Me.Label19.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Height = 0.25!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 2.645801!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: bo" & _
            "ttom; ddo-char-set: 1"
        Me.Label19.Text = "契約日"
        Me.Label19.Top = 4.791667!
        Me.Label19.Width = 1.155774!
        '
        'Label20
        '
        Me.Label20.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Height = 0.2395833!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 2.645801!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: 'ＭＳ ゴシック'; font-size: 5.5pt; text-align: center; ddo-char-set: 1"
        Me.Label20.Text = "(又は契約支給量を変更した日)"
        Me.Label20.Top = 5.041667!
        Me.Label20.Width = 1.155774!
        '
        'fldFFromDay_01
        '
        Me.fldFFromDay_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFFromDay_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFFromDay_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFFromDay_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFFromDay_01.Height = 0.5833333!
        Me.fldFFromDay_01.Left = 2.645801!
        Me.fldFFromDay_01.Name = "fldFFromDay_01"
        Me.fldFFromDay_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldFFromDay_01.Text = "平成88年88月88日"
        Me.fldFFromDay_01.Top = 5.28125!
        Me.fldFFromDay_01.Width = 1.155774!
        '
        'fldFFromDay_02
        '
        Me.fldFFromDay_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFFromDay_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFFromDay_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFFromDay_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFFromDay_02.Height = 0.5833333!
        Me.fldFFromDay_02.Left = 2.645801!
        Me.fldFFromDay_02.Name = "fldFFromDay_02"
        Me.fldFFromDay_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldFFromDay_02.Text = Nothing
        Me.fldFFromDay_02.Top = 5.864583!
        Me.fldFFromDay_02.Width = 1.155774!
        '
        'fldFFromDay_03
        '
        Me.fldFFromDay_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFFromDay_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFFromDay_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFFromDay_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFFromDay_03.Height = 0.5833333!
        Me.fldFFromDay_03.Left = 2.645801!
        Me.fldFFromDay_03.Name = "fldFFromDay_03"
        Me.fldFFromDay_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldFFromDay_03.Text = Nothing
        Me.fldFFromDay_03.Top = 6.447917!
        Me.fldFFromDay_03.Width = 1.155774!
        '
        'fldFFromDay_04
        '
        Me.fldFFromDay_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFFromDay_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFFromDay_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFFromDay_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFFromDay_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFFromDay_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFFromDay_04.Height = 0.5833333!
        Me.fldFFromDay_04.Left = 2.645801!
        Me.fldFFromDay_04.Name = "fldFFromDay_04"
        Me.fldFFromDay_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldFFromDay_04.Text = Nothing
        Me.fldFFromDay_04.Top = 7.03125!
        Me.fldFFromDay_04.Width = 1.155774!
        '
        'Label21
        '
        Me.Label21.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Height = 0.4895833!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 3.801575!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.Label21.Text = "理　　　　由"
        Me.Label21.Top = 4.791733!
        Me.Label21.Width = 2.906759!
        '
        'Label40
        '
        Me.Label40.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Height = 0.2916667!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 3.801575!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.Label40.Text = Nothing
        Me.Label40.Top = 5.281104!
        Me.Label40.Width = 0.1666667!
        '
        'Label41
        '
        Me.Label41.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Height = 0.2916667!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 3.801575!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.Label41.Text = Nothing
        Me.Label41.Top = 5.57277!
        Me.Label41.Width = 0.1666667!
        '
        'Label42
        '
        Me.Label42.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Height = 0.2916667!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 3.801575!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.Label42.Text = Nothing
        Me.Label42.Top = 5.864436!
        Me.Label42.Width = 0.1666667!
        '
        'Label43
        '
        Me.Label43.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Height = 0.2916667!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 3.801575!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.Label43.Text = Nothing
        Me.Label43.Top = 6.156103!
        Me.Label43.Width = 0.1666667!
        '
        'Label44
        '
        Me.Label44.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Height = 0.2916667!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 3.801575!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.Label44.Text = Nothing
        Me.Label44.Top = 6.44777!
        Me.Label44.Width = 0.1666667!
        '
        'Label45
        '
        Me.Label45.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Height = 0.2916667!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 3.801575!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.Label45.Text = Nothing
        Me.Label45.Top = 6.739436!
        Me.Label45.Width = 0.1666667!
        '
        'Label46
        '
        Me.Label46.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Height = 0.2916667!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 3.801575!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.Label46.Text = Nothing
        Me.Label46.Top = 7.031104!
        Me.Label46.Width = 0.1666667!
        '
        'Label47
        '
        Me.Label47.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Height = 0.2916667!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 3.801575!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.Label47.Text = Nothing
        Me.Label47.Top = 7.322771!
        Me.Label47.Width = 0.1666667!
        '
        'chkFRiyuu1_01
        '
        Me.chkFRiyuu1_01.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkFRiyuu1_01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkFRiyuu1_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkFRiyuu1_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkFRiyuu1_01.Height = 0.2916667!
        Me.chkFRiyuu1_01.Left = 3.968504!
        Me.chkFRiyuu1_01.Name = "chkFRiyuu1_01"
        Me.chkFRiyuu1_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 10pt"
        Me.chkFRiyuu1_01.Text = "１新規契約"
        Me.chkFRiyuu1_01.Top = 5.281104!
        Me.chkFRiyuu1_01.Width = 2.740093!
        '
        'chkFRiyuu2_01
        '
        Me.chkFRiyuu2_01.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkFRiyuu2_01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkFRiyuu2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkFRiyuu2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkFRiyuu2_01.Height = 0.2916667!
        Me.chkFRiyuu2_01.Left = 3.968504!
        Me.chkFRiyuu2_01.Name = "chkFRiyuu2_01"
        Me.chkFRiyuu2_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 10pt"
        Me.chkFRiyuu2_01.Text = "２契約の変更"
        Me.chkFRiyuu2_01.Top = 5.57277!
        Me.chkFRiyuu2_01.Width = 2.740093!
        '
        'chkFRiyuu1_02
        '
        Me.chkFRiyuu1_02.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkFRiyuu1_02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkFRiyuu1_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkFRiyuu1_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkFRiyuu1_02.Height = 0.2916667!
        Me.chkFRiyuu1_02.Left = 3.968504!
        Me.chkFRiyuu1_02.Name = "chkFRiyuu1_02"
        Me.chkFRiyuu1_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 10pt"
        Me.chkFRiyuu1_02.Text = "１新規契約"
        Me.chkFRiyuu1_02.Top = 5.864436!
        Me.chkFRiyuu1_02.Width = 2.740093!
        '
        'chkFRiyuu2_02
        '
        Me.chkFRiyuu2_02.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkFRiyuu2_02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkFRiyuu2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkFRiyuu2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkFRiyuu2_02.Height = 0.2916667!
        Me.chkFRiyuu2_02.Left = 3.968504!
        Me.chkFRiyuu2_02.Name = "chkFRiyuu2_02"
        Me.chkFRiyuu2_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 10pt"
        Me.chkFRiyuu2_02.Text = "２契約の変更"
        Me.chkFRiyuu2_02.Top = 6.156103!
        Me.chkFRiyuu2_02.Width = 2.740093!
        '
        'chkFRiyuu1_03
        '
        Me.chkFRiyuu1_03.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkFRiyuu1_03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkFRiyuu1_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkFRiyuu1_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkFRiyuu1_03.Height = 0.2916667!
        Me.chkFRiyuu1_03.Left = 3.968504!
        Me.chkFRiyuu1_03.Name = "chkFRiyuu1_03"
        Me.chkFRiyuu1_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 10pt"
        Me.chkFRiyuu1_03.Text = "１新規契約"
        Me.chkFRiyuu1_03.Top = 6.44777!
        Me.chkFRiyuu1_03.Width = 2.740093!
        '
        'chkFRiyuu2_03
        '
        Me.chkFRiyuu2_03.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkFRiyuu2_03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkFRiyuu2_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkFRiyuu2_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkFRiyuu2_03.Height = 0.2916667!
        Me.chkFRiyuu2_03.Left = 3.968504!
        Me.chkFRiyuu2_03.Name = "chkFRiyuu2_03"
        Me.chkFRiyuu2_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 10pt"
        Me.chkFRiyuu2_03.Text = "２契約の変更"
        Me.chkFRiyuu2_03.Top = 6.739436!
        Me.chkFRiyuu2_03.Width = 2.740093!
        '
        'chkFRiyuu1_04
        '
        Me.chkFRiyuu1_04.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkFRiyuu1_04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkFRiyuu1_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkFRiyuu1_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkFRiyuu1_04.Height = 0.2916667!
        Me.chkFRiyuu1_04.Left = 3.968504!
        Me.chkFRiyuu1_04.Name = "chkFRiyuu1_04"
        Me.chkFRiyuu1_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 10pt"
        Me.chkFRiyuu1_04.Text = "１新規契約"
        Me.chkFRiyuu1_04.Top = 7.031104!
        Me.chkFRiyuu1_04.Width = 2.740093!
        '
        'chkFRiyuu2_04
        '
        Me.chkFRiyuu2_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkFRiyuu2_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkFRiyuu2_04.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkFRiyuu2_04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkFRiyuu2_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkFRiyuu2_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.chkFRiyuu2_04.Height = 0.2916667!
        Me.chkFRiyuu2_04.Left = 3.968504!
        Me.chkFRiyuu2_04.Name = "chkFRiyuu2_04"
        Me.chkFRiyuu2_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 10pt"
        Me.chkFRiyuu2_04.Text = "２契約の変更"
        Me.chkFRiyuu2_04.Top = 7.322771!
        Me.chkFRiyuu2_04.Width = 2.740093!
        '
        'Shape1
        '
        Me.Shape1.Height = 10.15625!
        Me.Shape1.Left = 0!
        Me.Shape1.LineWeight = 2.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = 9.999999!
        Me.Shape1.Top = 0.25!
        Me.Shape1.Width = 6.822917!
        '
        'Label3
        '
        Me.Label3.Height = 0.1979167!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.416634!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: " & _
            "middle"
        Me.Label3.Text = "契約内容（障害福祉サービス受給者証記載事項）報告書"
        Me.Label3.Top = 0.5208333!
        Me.Label3.Width = 3.885417!
        '
        'Shape2
        '
        Me.Shape2.Height = 1.28125!
        Me.Shape2.Left = 0.1145505!
        Me.Shape2.LineStyle = DataDynamics.ActiveReports.LineStyle.Dash
        Me.Shape2.LineWeight = 2.0!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = 9.999999!
        Me.Shape2.Top = 1.104167!
        Me.Shape2.Width = 2.3125!
        '
        'fldPrintDay
        '
        Me.fldPrintDay.Height = 0.1979167!
        Me.fldPrintDay.Left = 5.083301!
        Me.fldPrintDay.Name = "fldPrintDay"
        Me.fldPrintDay.Style = "font-family: 'ＭＳ ゴシック'; text-align: right; vertical-align: middle"
        Me.fldPrintDay.Text = "平成88年88月88日"
        Me.fldPrintDay.Top = 0.9479167!
        Me.fldPrintDay.Width = 1.52103!
        '
        'Label4
        '
        Me.Label4.Height = 0.1979167!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.2511812!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: 'ＭＳ ゴシック'; font-size: 10.5pt; text-align: center; vertical-align:" & _
            " middle"
        Me.Label4.Text = "〒"
        Me.Label4.Top = 1.154724!
        Me.Label4.Width = 0.1979167!
        '
        'fldPostCD
        '
        Me.fldPostCD.Height = 0.1979167!
        Me.fldPostCD.Left = 0.4374672!
        Me.fldPostCD.Name = "fldPostCD"
        Me.fldPostCD.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; vertical-align: middle"
        Me.fldPostCD.Text = "123-4567"
        Me.fldPostCD.Top = 1.15625!
        Me.fldPostCD.Width = 0.78125!
        '
        'fldAddress
        '
        Me.fldAddress.Height = 0.375!
        Me.fldAddress.Left = 0.2500001!
        Me.fldAddress.Name = "fldAddress"
        Me.fldAddress.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; vertical-align: middle"
        Me.fldAddress.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６"
        Me.fldAddress.Top = 1.354331!
        Me.fldAddress.Width = 2.041667!
        '
        'fldSCCyouMei
        '
        Me.fldSCCyouMei.Height = 0.2291667!
        Me.fldSCCyouMei.Left = 0.2496064!
        Me.fldSCCyouMei.Name = "fldSCCyouMei"
        Me.fldSCCyouMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSCCyouMei.Text = "１２３４５６７８９"
        Me.fldSCCyouMei.Top = 1.781103!
        Me.fldSCCyouMei.Width = 1.583333!
        '
        'Label6
        '
        Me.Label6.Height = 0.1979167!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.4687172!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.Label6.Text = "下記のとおり当事業者との契約内容（障害福祉サービス受給者証記載事項）について報告します。"
        Me.Label6.Top = 2.770833!
        Me.Label6.Width = 5.71875!
        '
        'Label7
        '
        Me.Label7.Height = 0.1979167!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 3.395801!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.Label7.Text = "記"
        Me.Label7.Top = 3.114583!
        Me.Label7.Width = 0.1979167!
        '
        'Label36
        '
        Me.Label36.Height = 0.2291667!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 1.86455!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: " & _
            "middle; ddo-char-set: 1"
        Me.Label36.Text = "様"
        Me.Label36.Top = 1.78125!
        Me.Label36.Width = 0.1979167!
        '
        'Label37
        '
        Me.Label37.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Height = 0.4375!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 2.906217!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label37.Text = "事業者番号"
        Me.Label37.Top = 1.270833!
        Me.Label37.Width = 0.8333333!
        '
        'fldJgyNo_01
        '
        Me.fldJgyNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_01.Height = 0.4375!
        Me.fldJgyNo_01.Left = 3.739551!
        Me.fldJgyNo_01.Name = "fldJgyNo_01"
        Me.fldJgyNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldJgyNo_01.Text = Nothing
        Me.fldJgyNo_01.Top = 1.270833!
        Me.fldJgyNo_01.Width = 0.2083333!
        '
        'fldJgyNo_02
        '
        Me.fldJgyNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_02.Height = 0.4375!
        Me.fldJgyNo_02.Left = 3.947884!
        Me.fldJgyNo_02.Name = "fldJgyNo_02"
        Me.fldJgyNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldJgyNo_02.Text = Nothing
        Me.fldJgyNo_02.Top = 1.270833!
        Me.fldJgyNo_02.Width = 0.2083333!
        '
        'fldJgyNo_03
        '
        Me.fldJgyNo_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_03.Height = 0.4375!
        Me.fldJgyNo_03.Left = 4.156218!
        Me.fldJgyNo_03.Name = "fldJgyNo_03"
        Me.fldJgyNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldJgyNo_03.Text = Nothing
        Me.fldJgyNo_03.Top = 1.270833!
        Me.fldJgyNo_03.Width = 0.2083333!
        '
        'fldJgyNo_04
        '
        Me.fldJgyNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_04.Height = 0.4375!
        Me.fldJgyNo_04.Left = 4.364551!
        Me.fldJgyNo_04.Name = "fldJgyNo_04"
        Me.fldJgyNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldJgyNo_04.Text = Nothing
        Me.fldJgyNo_04.Top = 1.270833!
        Me.fldJgyNo_04.Width = 0.2083333!
        '
        'fldJgyNo_05
        '
        Me.fldJgyNo_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_05.Height = 0.4375!
        Me.fldJgyNo_05.Left = 4.572884!
        Me.fldJgyNo_05.Name = "fldJgyNo_05"
        Me.fldJgyNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldJgyNo_05.Text = Nothing
        Me.fldJgyNo_05.Top = 1.270833!
        Me.fldJgyNo_05.Width = 0.2083333!
        '
        'fldJgyNo_06
        '
        Me.fldJgyNo_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_06.Height = 0.4375!
        Me.fldJgyNo_06.Left = 4.781218!
        Me.fldJgyNo_06.Name = "fldJgyNo_06"
        Me.fldJgyNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldJgyNo_06.Text = Nothing
        Me.fldJgyNo_06.Top = 1.270833!
        Me.fldJgyNo_06.Width = 0.2083333!
        '
        'fldJgyNo_07
        '
        Me.fldJgyNo_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_07.Height = 0.4375!
        Me.fldJgyNo_07.Left = 4.989551!
        Me.fldJgyNo_07.Name = "fldJgyNo_07"
        Me.fldJgyNo_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldJgyNo_07.Text = Nothing
        Me.fldJgyNo_07.Top = 1.270833!
        Me.fldJgyNo_07.Width = 0.2083333!
        '
        'fldJgyNo_08
        '
        Me.fldJgyNo_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_08.Height = 0.4375!
        Me.fldJgyNo_08.Left = 5.197884!
        Me.fldJgyNo_08.Name = "fldJgyNo_08"
        Me.fldJgyNo_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldJgyNo_08.Text = Nothing
        Me.fldJgyNo_08.Top = 1.270833!
        Me.fldJgyNo_08.Width = 0.2083333!
        '
        'fldJgyNo_09
        '
        Me.fldJgyNo_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_09.Height = 0.4375!
        Me.fldJgyNo_09.Left = 5.406218!
        Me.fldJgyNo_09.Name = "fldJgyNo_09"
        Me.fldJgyNo_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldJgyNo_09.Text = Nothing
        Me.fldJgyNo_09.Top = 1.270833!
        Me.fldJgyNo_09.Width = 0.2083333!
        '
        'fldJgyNo_10
        '
        Me.fldJgyNo_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_10.Height = 0.4375!
        Me.fldJgyNo_10.Left = 5.614551!
        Me.fldJgyNo_10.Name = "fldJgyNo_10"
        Me.fldJgyNo_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldJgyNo_10.Text = Nothing
        Me.fldJgyNo_10.Top = 1.270833!
        Me.fldJgyNo_10.Width = 0.2083333!
        '
        'Label38
        '
        Me.Label38.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Height = 0.4375!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 5.822884!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "background-color: rgb(192,192,192); text-align: center; vertical-align: middle; dd" & _
            "o-char-set: 1"
        Me.Label38.Text = Nothing
        Me.Label38.Top = 1.270833!
        Me.Label38.Width = 0.8333333!
        '
        'Label39
        '
        Me.Label39.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Height = 0.875!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 2.906217!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.Label39.Text = "事業者及び" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その事業所" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & _
            "の名称" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "代　表　者"
        Me.Label39.Top = 1.708333!
        Me.Label39.Width = 0.8333333!
        '
        'fldJgyMei
        '
        Me.fldJgyMei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMei.Height = 0.875!
        Me.fldJgyMei.Left = 3.739551!
        Me.fldJgyMei.Name = "fldJgyMei"
        Me.fldJgyMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgyMei.Text = Nothing
        Me.fldJgyMei.Top = 1.708333!
        Me.fldJgyMei.Width = 2.916667!
        '
        'Label1
        '
        Me.Label1.Height = 0.1972222!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 5.176356!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: " & _
            "middle"
        Me.Label1.Text = "（様式第２６号）"
        Me.Label1.Top = 0!
        Me.Label1.Width = 1.377778!
        '
        'AReportK26
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0.7086614!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0.5905512!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 6.866142!
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: B" & _
                    "lack; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTNo_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTNo_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTNo_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTNo_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTToDay_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTToDay_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTToDay_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTToDay_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTKiTeikyouRyou_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTKiTeikyouRyou_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTKiTeikyouRyou_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTKiTeikyouRyou_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTRiyuu1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTRiyuu2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTRiyuu1_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTRiyuu2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTRiyuu1_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTRiyuu2_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTRiyuu1_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTRiyuu2_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJidouMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldFNo_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldFNo_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldFNo_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldFNo_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldFSvcMei_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldFSvcMei_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldFSvcMei_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldFSvcMei_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldFKeiyakuRyou_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldFKeiyakuRyou_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldFKeiyakuRyou_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldFKeiyakuRyou_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldFFromDay_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldFFromDay_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldFFromDay_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldFFromDay_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFRiyuu1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFRiyuu2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFRiyuu1_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFRiyuu2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFRiyuu1_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFRiyuu2_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFRiyuu1_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFRiyuu2_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldPrintDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldPostCD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSCCyouMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
