Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ311
    Inherits DataDynamics.ActiveReports.ActiveReport

    '''<summary>
    '''コンポーネントに必要なメソッドです。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AReportSJ311))
        Me.Detail = New DataDynamics.ActiveReports.Detail()
        Me.fldNo = New DataDynamics.ActiveReports.TextBox()
        Me.Label34 = New DataDynamics.ActiveReports.Label()
        Me.Label35 = New DataDynamics.ActiveReports.Label()
        Me.fldJkyNo_01 = New DataDynamics.ActiveReports.TextBox()
        Me.fldJkyNo_02 = New DataDynamics.ActiveReports.TextBox()
        Me.fldJkyNo_03 = New DataDynamics.ActiveReports.TextBox()
        Me.fldJkyNo_04 = New DataDynamics.ActiveReports.TextBox()
        Me.fldJkyNo_05 = New DataDynamics.ActiveReports.TextBox()
        Me.fldJkyNo_06 = New DataDynamics.ActiveReports.TextBox()
        Me.fldJkyNo_07 = New DataDynamics.ActiveReports.TextBox()
        Me.fldJkyNo_08 = New DataDynamics.ActiveReports.TextBox()
        Me.fldJkyNo_09 = New DataDynamics.ActiveReports.TextBox()
        Me.fldJkyNo_10 = New DataDynamics.ActiveReports.TextBox()
        Me.Label36 = New DataDynamics.ActiveReports.Label()
        Me.fldYearD_01 = New DataDynamics.ActiveReports.TextBox()
        Me.fldYearD_02 = New DataDynamics.ActiveReports.TextBox()
        Me.Label37 = New DataDynamics.ActiveReports.Label()
        Me.fldMonthD_01 = New DataDynamics.ActiveReports.TextBox()
        Me.fldMonthD_02 = New DataDynamics.ActiveReports.TextBox()
        Me.Label38 = New DataDynamics.ActiveReports.Label()
        Me.fldDayD_01 = New DataDynamics.ActiveReports.TextBox()
        Me.fldDayD_02 = New DataDynamics.ActiveReports.TextBox()
        Me.Label39 = New DataDynamics.ActiveReports.Label()
        Me.Label40 = New DataDynamics.ActiveReports.Label()
        Me.Label41 = New DataDynamics.ActiveReports.Label()
        Me.fldJkyMeiKana = New DataDynamics.ActiveReports.TextBox()
        Me.fldJkyMei = New DataDynamics.ActiveReports.TextBox()
        Me.Label42 = New DataDynamics.ActiveReports.Label()
        Me.Label43 = New DataDynamics.ActiveReports.Label()
        Me.fldSvcCD_01 = New DataDynamics.ActiveReports.TextBox()
        Me.fldSvcCD_02 = New DataDynamics.ActiveReports.TextBox()
        Me.fldSvcCD_03 = New DataDynamics.ActiveReports.TextBox()
        Me.fldSvcCD_04 = New DataDynamics.ActiveReports.TextBox()
        Me.fldSvcCD_05 = New DataDynamics.ActiveReports.TextBox()
        Me.fldSvcCD_06 = New DataDynamics.ActiveReports.TextBox()
        Me.fldTanisuD_01 = New DataDynamics.ActiveReports.TextBox()
        Me.fldTanisuD_02 = New DataDynamics.ActiveReports.TextBox()
        Me.fldTanisuD_03 = New DataDynamics.ActiveReports.TextBox()
        Me.fldTanisuD_04 = New DataDynamics.ActiveReports.TextBox()
        Me.Label191 = New DataDynamics.ActiveReports.Label()
        Me.fldRcpD_01 = New DataDynamics.ActiveReports.TextBox()
        Me.fldRcpD_02 = New DataDynamics.ActiveReports.TextBox()
        Me.fldRcpD_03 = New DataDynamics.ActiveReports.TextBox()
        Me.fldRcpD_04 = New DataDynamics.ActiveReports.TextBox()
        Me.fldRcpD_05 = New DataDynamics.ActiveReports.TextBox()
        Me.Label192 = New DataDynamics.ActiveReports.Label()
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader()
        Me.Label12 = New DataDynamics.ActiveReports.Label()
        Me.Label1 = New DataDynamics.ActiveReports.Label()
        Me.Label2 = New DataDynamics.ActiveReports.Label()
        Me.Label3 = New DataDynamics.ActiveReports.Label()
        Me.Label4 = New DataDynamics.ActiveReports.Label()
        Me.fldSeikyuSumH1_01 = New DataDynamics.ActiveReports.TextBox()
        Me.Label5 = New DataDynamics.ActiveReports.Label()
        Me.fldSeikyuSumH1_02 = New DataDynamics.ActiveReports.TextBox()
        Me.Label6 = New DataDynamics.ActiveReports.Label()
        Me.fldSeikyuSumH1_03 = New DataDynamics.ActiveReports.TextBox()
        Me.Label7 = New DataDynamics.ActiveReports.Label()
        Me.fldSeikyuSumH1_04 = New DataDynamics.ActiveReports.TextBox()
        Me.Label8 = New DataDynamics.ActiveReports.Label()
        Me.fldSeikyuSumH1_05 = New DataDynamics.ActiveReports.TextBox()
        Me.Label9 = New DataDynamics.ActiveReports.Label()
        Me.fldSeikyuSumH1_06 = New DataDynamics.ActiveReports.TextBox()
        Me.Label10 = New DataDynamics.ActiveReports.Label()
        Me.fldSeikyuSumH1_07 = New DataDynamics.ActiveReports.TextBox()
        Me.Label11 = New DataDynamics.ActiveReports.Label()
        Me.Label13 = New DataDynamics.ActiveReports.Label()
        Me.Label14 = New DataDynamics.ActiveReports.Label()
        Me.fldMeisaiCnt_01 = New DataDynamics.ActiveReports.TextBox()
        Me.fldMeisaiCnt_02 = New DataDynamics.ActiveReports.TextBox()
        Me.fldMeisaiCnt_03 = New DataDynamics.ActiveReports.TextBox()
        Me.Label17 = New DataDynamics.ActiveReports.Label()
        Me.fldYear2_01 = New DataDynamics.ActiveReports.TextBox()
        Me.fldYear2_02 = New DataDynamics.ActiveReports.TextBox()
        Me.Label18 = New DataDynamics.ActiveReports.Label()
        Me.fldMonth2_01 = New DataDynamics.ActiveReports.TextBox()
        Me.fldMonth2_02 = New DataDynamics.ActiveReports.TextBox()
        Me.Label19 = New DataDynamics.ActiveReports.Label()
        Me.Label26 = New DataDynamics.ActiveReports.Label()
        Me.Label188 = New DataDynamics.ActiveReports.Label()
        Me.Label15 = New DataDynamics.ActiveReports.Label()
        Me.fldChiikiKbn = New DataDynamics.ActiveReports.TextBox()
        Me.Label189 = New DataDynamics.ActiveReports.Label()
        Me.fldTniTnk_01 = New DataDynamics.ActiveReports.TextBox()
        Me.fldTniTnk_02 = New DataDynamics.ActiveReports.TextBox()
        Me.fldTniTnk_03 = New DataDynamics.ActiveReports.TextBox()
        Me.fldTniTnk_04 = New DataDynamics.ActiveReports.TextBox()
        Me.Label16 = New DataDynamics.ActiveReports.Label()
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter()
        Me.Label44 = New DataDynamics.ActiveReports.Label()
        Me.fldPageCnt_01 = New DataDynamics.ActiveReports.TextBox()
        Me.fldPageCnt_02 = New DataDynamics.ActiveReports.TextBox()
        Me.Label48 = New DataDynamics.ActiveReports.Label()
        Me.fldPageNo_01 = New DataDynamics.ActiveReports.TextBox()
        Me.fldPageNo_02 = New DataDynamics.ActiveReports.TextBox()
        Me.Label49 = New DataDynamics.ActiveReports.Label()
        Me.fldRcpSumF_01 = New DataDynamics.ActiveReports.TextBox()
        Me.fldRcpSumF_02 = New DataDynamics.ActiveReports.TextBox()
        Me.fldRcpSumF_03 = New DataDynamics.ActiveReports.TextBox()
        Me.fldRcpSumF_04 = New DataDynamics.ActiveReports.TextBox()
        Me.fldRcpSumF_05 = New DataDynamics.ActiveReports.TextBox()
        Me.fldRcpSumF_06 = New DataDynamics.ActiveReports.TextBox()
        Me.Label190 = New DataDynamics.ActiveReports.Label()
        Me.fldSyoKei = New DataDynamics.ActiveReports.TextBox()
        Me.fldPageCnt = New DataDynamics.ActiveReports.TextBox()
        Me.fldPageNo = New DataDynamics.ActiveReports.TextBox()
        Me.Label20 = New DataDynamics.ActiveReports.Label()
        Me.Label21 = New DataDynamics.ActiveReports.Label()
        Me.fldJgyNo_01 = New DataDynamics.ActiveReports.TextBox()
        Me.fldJgyNo_02 = New DataDynamics.ActiveReports.TextBox()
        Me.fldJgyNo_03 = New DataDynamics.ActiveReports.TextBox()
        Me.fldJgyNo_04 = New DataDynamics.ActiveReports.TextBox()
        Me.fldJgyNo_05 = New DataDynamics.ActiveReports.TextBox()
        Me.fldJgyNo_06 = New DataDynamics.ActiveReports.TextBox()
        Me.fldJgyNo_07 = New DataDynamics.ActiveReports.TextBox()
        Me.fldJgyNo_08 = New DataDynamics.ActiveReports.TextBox()
        Me.fldJgyNo_09 = New DataDynamics.ActiveReports.TextBox()
        Me.fldJgyNo_10 = New DataDynamics.ActiveReports.TextBox()
        Me.Label22 = New DataDynamics.ActiveReports.Label()
        Me.Label23 = New DataDynamics.ActiveReports.Label()
        Me.Label24 = New DataDynamics.ActiveReports.Label()
        Me.fldJgyPostCD = New DataDynamics.ActiveReports.TextBox()
        Me.Label27 = New DataDynamics.ActiveReports.Label()
        Me.Label28 = New DataDynamics.ActiveReports.Label()
        Me.fldYear1 = New DataDynamics.ActiveReports.TextBox()
        Me.Label29 = New DataDynamics.ActiveReports.Label()
        Me.fldMonth1 = New DataDynamics.ActiveReports.TextBox()
        Me.Label30 = New DataDynamics.ActiveReports.Label()
        Me.fldDay1 = New DataDynamics.ActiveReports.TextBox()
        Me.Label31 = New DataDynamics.ActiveReports.Label()
        Me.Label32 = New DataDynamics.ActiveReports.Label()
        Me.Label33 = New DataDynamics.ActiveReports.Label()
        Me.fldSyucyouMei = New DataDynamics.ActiveReports.TextBox()
        Me.Label50 = New DataDynamics.ActiveReports.Label()
        Me.fldJgyAddress = New DataDynamics.ActiveReports.TextBox()
        Me.fldJgyTelephone = New DataDynamics.ActiveReports.TextBox()
        Me.fldJgyMei = New DataDynamics.ActiveReports.TextBox()
        Me.Label25 = New DataDynamics.ActiveReports.Label()
        Me.fldJgyKanrisyaMei = New DataDynamics.ActiveReports.TextBox()
        Me.CrossSectionBox1 = New DataDynamics.ActiveReports.CrossSectionBox()
        CType(Me.fldNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYearD_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYearD_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonthD_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonthD_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDayD_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDayD_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyMeiKana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanisuD_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanisuD_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanisuD_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanisuD_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpD_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpD_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpD_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpD_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpD_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSeikyuSumH1_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSeikyuSumH1_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSeikyuSumH1_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSeikyuSumH1_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSeikyuSumH1_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSeikyuSumH1_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSeikyuSumH1_07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMeisaiCnt_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMeisaiCnt_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMeisaiCnt_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYear2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYear2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonth2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonth2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldChiikiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTniTnk_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTniTnk_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTniTnk_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTniTnk_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldPageCnt_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldPageCnt_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldPageNo_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldPageNo_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpSumF_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpSumF_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpSumF_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpSumF_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpSumF_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpSumF_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSyoKei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldPageCnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldPageNo, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.fldNo, Me.Label34, Me.Label35, Me.fldJkyNo_01, Me.fldJkyNo_02, Me.fldJkyNo_03, Me.fldJkyNo_04, Me.fldJkyNo_05, Me.fldJkyNo_06, Me.fldJkyNo_07, Me.fldJkyNo_08, Me.fldJkyNo_09, Me.fldJkyNo_10, Me.Label36, Me.fldYearD_01, Me.fldYearD_02, Me.Label37, Me.fldMonthD_01, Me.fldMonthD_02, Me.Label38, Me.fldDayD_01, Me.fldDayD_02, Me.Label39, Me.Label40, Me.Label41, Me.fldJkyMeiKana, Me.fldJkyMei, Me.Label42, Me.Label43, Me.fldSvcCD_01, Me.fldSvcCD_02, Me.fldSvcCD_03, Me.fldSvcCD_04, Me.fldSvcCD_05, Me.fldSvcCD_06, Me.fldTanisuD_01, Me.fldTanisuD_02, Me.fldTanisuD_03, Me.fldTanisuD_04, Me.Label191, Me.fldRcpD_01, Me.fldRcpD_02, Me.fldRcpD_03, Me.fldRcpD_04, Me.fldRcpD_05, Me.Label192})
        Me.Detail.Height = 0.4375!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'fldNo
        '
        Me.fldNo.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNo.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNo.CanGrow = False
        Me.fldNo.Height = 0.4375!
        Me.fldNo.Left = 0.25!
        Me.fldNo.MultiLine = False
        Me.fldNo.Name = "fldNo"
        Me.fldNo.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: center; vertical-align: mi" &
        "ddle; ddo-char-set: 1"
        Me.fldNo.Text = Nothing
        Me.fldNo.Top = 0.0!
        Me.fldNo.Width = 0.1770833!
        '
        'Label34
        '
        Me.Label34.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Height = 0.21875!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.4270833!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: left; vertical-align: middle"
        Me.Label34.Text = "受給者証番号"
        Me.Label34.Top = 0.0!
        Me.Label34.Width = 0.4579561!
        '
        'Label35
        '
        Me.Label35.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label35.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Height = 0.21875!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.4270833!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: left; vertical-align: middle"
        Me.Label35.Text = "モニタリング日"
        Me.Label35.Top = 0.21875!
        Me.Label35.Width = 0.4579561!
        '
        'fldJkyNo_01
        '
        Me.fldJkyNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_01.CanGrow = False
        Me.fldJkyNo_01.Height = 0.21875!
        Me.fldJkyNo_01.Left = 0.8645833!
        Me.fldJkyNo_01.MultiLine = False
        Me.fldJkyNo_01.Name = "fldJkyNo_01"
        Me.fldJkyNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align" &
        ": middle; ddo-char-set: 1"
        Me.fldJkyNo_01.Text = Nothing
        Me.fldJkyNo_01.Top = 0.0!
        Me.fldJkyNo_01.Width = 0.1770833!
        '
        'fldJkyNo_02
        '
        Me.fldJkyNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_02.CanGrow = False
        Me.fldJkyNo_02.Height = 0.21875!
        Me.fldJkyNo_02.Left = 1.041667!
        Me.fldJkyNo_02.MultiLine = False
        Me.fldJkyNo_02.Name = "fldJkyNo_02"
        Me.fldJkyNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align" &
        ": middle; ddo-char-set: 1"
        Me.fldJkyNo_02.Text = Nothing
        Me.fldJkyNo_02.Top = 0.0!
        Me.fldJkyNo_02.Width = 0.1770833!
        '
        'fldJkyNo_03
        '
        Me.fldJkyNo_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_03.CanGrow = False
        Me.fldJkyNo_03.Height = 0.21875!
        Me.fldJkyNo_03.Left = 1.21875!
        Me.fldJkyNo_03.MultiLine = False
        Me.fldJkyNo_03.Name = "fldJkyNo_03"
        Me.fldJkyNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align" &
        ": middle; ddo-char-set: 1"
        Me.fldJkyNo_03.Text = Nothing
        Me.fldJkyNo_03.Top = 0.0!
        Me.fldJkyNo_03.Width = 0.1770833!
        '
        'fldJkyNo_04
        '
        Me.fldJkyNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_04.CanGrow = False
        Me.fldJkyNo_04.Height = 0.21875!
        Me.fldJkyNo_04.Left = 1.395833!
        Me.fldJkyNo_04.MultiLine = False
        Me.fldJkyNo_04.Name = "fldJkyNo_04"
        Me.fldJkyNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align" &
        ": middle; ddo-char-set: 1"
        Me.fldJkyNo_04.Text = Nothing
        Me.fldJkyNo_04.Top = 0.0!
        Me.fldJkyNo_04.Width = 0.1770833!
        '
        'fldJkyNo_05
        '
        Me.fldJkyNo_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_05.CanGrow = False
        Me.fldJkyNo_05.Height = 0.21875!
        Me.fldJkyNo_05.Left = 1.572917!
        Me.fldJkyNo_05.MultiLine = False
        Me.fldJkyNo_05.Name = "fldJkyNo_05"
        Me.fldJkyNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align" &
        ": middle; ddo-char-set: 1"
        Me.fldJkyNo_05.Text = Nothing
        Me.fldJkyNo_05.Top = 0.0!
        Me.fldJkyNo_05.Width = 0.1770833!
        '
        'fldJkyNo_06
        '
        Me.fldJkyNo_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_06.CanGrow = False
        Me.fldJkyNo_06.Height = 0.21875!
        Me.fldJkyNo_06.Left = 1.75!
        Me.fldJkyNo_06.MultiLine = False
        Me.fldJkyNo_06.Name = "fldJkyNo_06"
        Me.fldJkyNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align" &
        ": middle; ddo-char-set: 1"
        Me.fldJkyNo_06.Text = Nothing
        Me.fldJkyNo_06.Top = 0.0!
        Me.fldJkyNo_06.Width = 0.1770833!
        '
        'fldJkyNo_07
        '
        Me.fldJkyNo_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_07.CanGrow = False
        Me.fldJkyNo_07.Height = 0.21875!
        Me.fldJkyNo_07.Left = 1.927083!
        Me.fldJkyNo_07.MultiLine = False
        Me.fldJkyNo_07.Name = "fldJkyNo_07"
        Me.fldJkyNo_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align" &
        ": middle; ddo-char-set: 1"
        Me.fldJkyNo_07.Text = Nothing
        Me.fldJkyNo_07.Top = 0.0!
        Me.fldJkyNo_07.Width = 0.1770833!
        '
        'fldJkyNo_08
        '
        Me.fldJkyNo_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_08.CanGrow = False
        Me.fldJkyNo_08.Height = 0.21875!
        Me.fldJkyNo_08.Left = 2.104167!
        Me.fldJkyNo_08.MultiLine = False
        Me.fldJkyNo_08.Name = "fldJkyNo_08"
        Me.fldJkyNo_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align" &
        ": middle; ddo-char-set: 1"
        Me.fldJkyNo_08.Text = Nothing
        Me.fldJkyNo_08.Top = 0.0!
        Me.fldJkyNo_08.Width = 0.1770833!
        '
        'fldJkyNo_09
        '
        Me.fldJkyNo_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_09.CanGrow = False
        Me.fldJkyNo_09.Height = 0.21875!
        Me.fldJkyNo_09.Left = 2.28125!
        Me.fldJkyNo_09.MultiLine = False
        Me.fldJkyNo_09.Name = "fldJkyNo_09"
        Me.fldJkyNo_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align" &
        ": middle; ddo-char-set: 1"
        Me.fldJkyNo_09.Text = Nothing
        Me.fldJkyNo_09.Top = 0.0!
        Me.fldJkyNo_09.Width = 0.1770833!
        '
        'fldJkyNo_10
        '
        Me.fldJkyNo_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_10.CanGrow = False
        Me.fldJkyNo_10.Height = 0.21875!
        Me.fldJkyNo_10.Left = 2.458333!
        Me.fldJkyNo_10.MultiLine = False
        Me.fldJkyNo_10.Name = "fldJkyNo_10"
        Me.fldJkyNo_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align" &
        ": middle; ddo-char-set: 1"
        Me.fldJkyNo_10.Text = Nothing
        Me.fldJkyNo_10.Top = 0.0!
        Me.fldJkyNo_10.Width = 0.1770833!
        '
        'Label36
        '
        Me.Label36.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label36.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Height = 0.21875!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.8645833!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5.5pt; text-align: left; vertical-align: mid" &
        "dle; ddo-char-set: 1"
        Me.Label36.Text = "平成"
        Me.Label36.Top = 0.21875!
        Me.Label36.Width = 0.1976215!
        '
        'fldYearD_01
        '
        Me.fldYearD_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearD_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearD_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearD_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYearD_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearD_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYearD_01.CanGrow = False
        Me.fldYearD_01.Height = 0.21875!
        Me.fldYearD_01.Left = 1.041667!
        Me.fldYearD_01.MultiLine = False
        Me.fldYearD_01.Name = "fldYearD_01"
        Me.fldYearD_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align" &
        ": middle; ddo-char-set: 1"
        Me.fldYearD_01.Text = Nothing
        Me.fldYearD_01.Top = 0.21875!
        Me.fldYearD_01.Width = 0.1770833!
        '
        'fldYearD_02
        '
        Me.fldYearD_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearD_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearD_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearD_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYearD_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearD_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYearD_02.CanGrow = False
        Me.fldYearD_02.Height = 0.21875!
        Me.fldYearD_02.Left = 1.21875!
        Me.fldYearD_02.MultiLine = False
        Me.fldYearD_02.Name = "fldYearD_02"
        Me.fldYearD_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align" &
        ": middle; ddo-char-set: 1"
        Me.fldYearD_02.Text = Nothing
        Me.fldYearD_02.Top = 0.21875!
        Me.fldYearD_02.Width = 0.1770833!
        '
        'Label37
        '
        Me.Label37.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label37.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Height = 0.21875!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 1.395833!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label37.Text = "年"
        Me.Label37.Top = 0.21875!
        Me.Label37.Width = 0.1770833!
        '
        'fldMonthD_01
        '
        Me.fldMonthD_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthD_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonthD_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthD_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonthD_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthD_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonthD_01.CanGrow = False
        Me.fldMonthD_01.Height = 0.21875!
        Me.fldMonthD_01.Left = 1.572917!
        Me.fldMonthD_01.MultiLine = False
        Me.fldMonthD_01.Name = "fldMonthD_01"
        Me.fldMonthD_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align" &
        ": middle; ddo-char-set: 1"
        Me.fldMonthD_01.Text = Nothing
        Me.fldMonthD_01.Top = 0.21875!
        Me.fldMonthD_01.Width = 0.1770833!
        '
        'fldMonthD_02
        '
        Me.fldMonthD_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthD_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonthD_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthD_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonthD_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthD_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonthD_02.CanGrow = False
        Me.fldMonthD_02.Height = 0.21875!
        Me.fldMonthD_02.Left = 1.75!
        Me.fldMonthD_02.MultiLine = False
        Me.fldMonthD_02.Name = "fldMonthD_02"
        Me.fldMonthD_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align" &
        ": middle; ddo-char-set: 1"
        Me.fldMonthD_02.Text = Nothing
        Me.fldMonthD_02.Top = 0.21875!
        Me.fldMonthD_02.Width = 0.1770833!
        '
        'Label38
        '
        Me.Label38.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label38.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Height = 0.21875!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 1.927083!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label38.Text = "月"
        Me.Label38.Top = 0.21875!
        Me.Label38.Width = 0.1770833!
        '
        'fldDayD_01
        '
        Me.fldDayD_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayD_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayD_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayD_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDayD_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayD_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDayD_01.CanGrow = False
        Me.fldDayD_01.Height = 0.21875!
        Me.fldDayD_01.Left = 2.104167!
        Me.fldDayD_01.MultiLine = False
        Me.fldDayD_01.Name = "fldDayD_01"
        Me.fldDayD_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align" &
        ": middle; ddo-char-set: 1"
        Me.fldDayD_01.Text = Nothing
        Me.fldDayD_01.Top = 0.21875!
        Me.fldDayD_01.Width = 0.1770833!
        '
        'fldDayD_02
        '
        Me.fldDayD_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayD_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayD_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayD_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDayD_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayD_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDayD_02.CanGrow = False
        Me.fldDayD_02.Height = 0.21875!
        Me.fldDayD_02.Left = 2.28125!
        Me.fldDayD_02.MultiLine = False
        Me.fldDayD_02.Name = "fldDayD_02"
        Me.fldDayD_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align" &
        ": middle; ddo-char-set: 1"
        Me.fldDayD_02.Text = Nothing
        Me.fldDayD_02.Top = 0.21875!
        Me.fldDayD_02.Width = 0.1770833!
        '
        'Label39
        '
        Me.Label39.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label39.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Height = 0.21875!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 2.458333!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label39.Text = "日"
        Me.Label39.Top = 0.21875!
        Me.Label39.Width = 0.1770833!
        '
        'Label40
        '
        Me.Label40.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Height = 0.21875!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 2.635417!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: mid" &
        "dle"
        Me.Label40.Text = "フリガナ"
        Me.Label40.Top = 0.0!
        Me.Label40.Width = 0.4375!
        '
        'Label41
        '
        Me.Label41.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label41.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Height = 0.21875!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 2.635417!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: mid" &
        "dle"
        Me.Label41.Text = "氏名"
        Me.Label41.Top = 0.21875!
        Me.Label41.Width = 0.4375!
        '
        'fldJkyMeiKana
        '
        Me.fldJkyMeiKana.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMeiKana.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyMeiKana.CanGrow = False
        Me.fldJkyMeiKana.Height = 0.21875!
        Me.fldJkyMeiKana.Left = 3.072917!
        Me.fldJkyMeiKana.MultiLine = False
        Me.fldJkyMeiKana.Name = "fldJkyMeiKana"
        Me.fldJkyMeiKana.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldJkyMeiKana.Text = "ｱｲｳｴｵｶｷｸｹｺｻｼｽｾｿﾀﾁﾂﾃﾄ"
        Me.fldJkyMeiKana.Top = 0.0!
        Me.fldJkyMeiKana.Width = 1.28125!
        '
        'fldJkyMei
        '
        Me.fldJkyMei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyMei.CanGrow = False
        Me.fldJkyMei.Height = 0.21875!
        Me.fldJkyMei.Left = 3.072917!
        Me.fldJkyMei.MultiLine = False
        Me.fldJkyMei.Name = "fldJkyMei"
        Me.fldJkyMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; vertical-align: middle; ddo-char-set" &
        ": 1"
        Me.fldJkyMei.Text = "あいうえおかきくけこ"
        Me.fldJkyMei.Top = 0.21875!
        Me.fldJkyMei.Width = 1.28125!
        '
        'Label42
        '
        Me.Label42.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Height = 0.21875!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 4.354167!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: mid" &
        "dle"
        Me.Label42.Text = "サービスコード"
        Me.Label42.Top = 0.0!
        Me.Label42.Width = 1.0625!
        '
        'Label43
        '
        Me.Label43.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Height = 0.21875!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 5.416667!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: mid" &
        "dle"
        Me.Label43.Text = "単位数"
        Me.Label43.Top = 0.0!
        Me.Label43.Width = 0.7083333!
        '
        'fldSvcCD_01
        '
        Me.fldSvcCD_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD_01.CanGrow = False
        Me.fldSvcCD_01.Height = 0.21875!
        Me.fldSvcCD_01.Left = 4.354167!
        Me.fldSvcCD_01.MultiLine = False
        Me.fldSvcCD_01.Name = "fldSvcCD_01"
        Me.fldSvcCD_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align" &
        ": middle; ddo-char-set: 1"
        Me.fldSvcCD_01.Text = Nothing
        Me.fldSvcCD_01.Top = 0.21875!
        Me.fldSvcCD_01.Width = 0.1770833!
        '
        'fldSvcCD_02
        '
        Me.fldSvcCD_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
