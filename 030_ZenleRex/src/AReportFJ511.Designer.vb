Partial Public Class AReportFJ511
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AReportFJ511))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.Line9 = New DataDynamics.ActiveReports.Line
        Me.Line10 = New DataDynamics.ActiveReports.Line
        Me.Line11 = New DataDynamics.ActiveReports.Line
        Me.Line12 = New DataDynamics.ActiveReports.Line
        Me.fldNo = New DataDynamics.ActiveReports.TextBox
        Me.Label34 = New DataDynamics.ActiveReports.Label
        Me.fldCityCD_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldCityCD_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldCityCD_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldCityCD_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldCityCD_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldCityCD_06 = New DataDynamics.ActiveReports.TextBox
        Me.Label190 = New DataDynamics.ActiveReports.Label
        Me.Label191 = New DataDynamics.ActiveReports.Label
        Me.Label192 = New DataDynamics.ActiveReports.Label
        Me.Label193 = New DataDynamics.ActiveReports.Label
        Me.Label42 = New DataDynamics.ActiveReports.Label
        Me.fldSvcGaku_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku_06 = New DataDynamics.ActiveReports.TextBox
        Me.Label189 = New DataDynamics.ActiveReports.Label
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
        Me.Label194 = New DataDynamics.ActiveReports.Label
        Me.fldRyoFtn_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn_06 = New DataDynamics.ActiveReports.TextBox
        Me.Label41 = New DataDynamics.ActiveReports.Label
        Me.fldJkyMei = New DataDynamics.ActiveReports.TextBox
        Me.Label195 = New DataDynamics.ActiveReports.Label
        Me.fldSfkKgn_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSfkKgn_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSfkKgn_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSfkKgn_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSfkKgn_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSfkKgn_06 = New DataDynamics.ActiveReports.TextBox
        Me.Label196 = New DataDynamics.ActiveReports.Label
        Me.fldSvcSyuruiCD01_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcSyuruiCD01_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcMei01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcSyuruiCD02_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcSyuruiCD02_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcMei02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcSyuruiCD03_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcSyuruiCD03_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcMei03 = New DataDynamics.ActiveReports.TextBox
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Label26 = New DataDynamics.ActiveReports.Label
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.Label27 = New DataDynamics.ActiveReports.Label
        Me.fldYearH1 = New DataDynamics.ActiveReports.TextBox
        Me.Label29 = New DataDynamics.ActiveReports.Label
        Me.fldMonthH1 = New DataDynamics.ActiveReports.TextBox
        Me.Label30 = New DataDynamics.ActiveReports.Label
        Me.fldDayH1 = New DataDynamics.ActiveReports.TextBox
        Me.Label31 = New DataDynamics.ActiveReports.Label
        Me.Label32 = New DataDynamics.ActiveReports.Label
        Me.Label33 = New DataDynamics.ActiveReports.Label
        Me.fldJgyMeiTo = New DataDynamics.ActiveReports.TextBox
        Me.Label188 = New DataDynamics.ActiveReports.Label
        Me.CrossSectionBox1 = New DataDynamics.ActiveReports.CrossSectionBox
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
        Me.fldNengou1 = New DataDynamics.ActiveReports.TextBox
        Me.fldNengou2 = New DataDynamics.ActiveReports.TextBox
        Me.fldYearH2_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldYearH2_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label18 = New DataDynamics.ActiveReports.Label
        Me.fldMonthH2_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldMonthH2_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label19 = New DataDynamics.ActiveReports.Label
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.fldPageCnt = New DataDynamics.ActiveReports.TextBox
        Me.Label48 = New DataDynamics.ActiveReports.Label
        Me.fldPageNo = New DataDynamics.ActiveReports.TextBox
        Me.Label49 = New DataDynamics.ActiveReports.Label
        CType(Me.fldNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCityCD_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCityCD_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCityCD_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCityCD_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCityCD_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCityCD_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSfkKgn_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSfkKgn_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSfkKgn_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSfkKgn_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSfkKgn_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSfkKgn_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyuruiCD01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyuruiCD01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMei01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyuruiCD02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyuruiCD02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMei02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyuruiCD03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyuruiCD03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMei03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYearH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonthH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDayH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyMeiTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label188, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.fldNengou1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNengou2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYearH2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYearH2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonthH2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonthH2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldPageCnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldPageNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line9, Me.Line10, Me.Line11, Me.Line12, Me.fldNo, Me.Label34, Me.fldCityCD_01, Me.fldCityCD_02, Me.fldCityCD_03, Me.fldCityCD_04, Me.fldCityCD_05, Me.fldCityCD_06, Me.Label190, Me.Label191, Me.Label192, Me.Label193, Me.Label42, Me.fldSvcGaku_01, Me.fldSvcGaku_02, Me.fldSvcGaku_03, Me.fldSvcGaku_04, Me.fldSvcGaku_05, Me.fldSvcGaku_06, Me.Label189, Me.fldJkyNo_01, Me.fldJkyNo_02, Me.fldJkyNo_03, Me.fldJkyNo_04, Me.fldJkyNo_05, Me.fldJkyNo_06, Me.fldJkyNo_07, Me.fldJkyNo_08, Me.fldJkyNo_09, Me.fldJkyNo_10, Me.Label194, Me.fldRyoFtn_01, Me.fldRyoFtn_02, Me.fldRyoFtn_03, Me.fldRyoFtn_04, Me.fldRyoFtn_05, Me.fldRyoFtn_06, Me.Label41, Me.fldJkyMei, Me.Label195, Me.fldSfkKgn_01, Me.fldSfkKgn_02, Me.fldSfkKgn_03, Me.fldSfkKgn_04, Me.fldSfkKgn_05, Me.fldSfkKgn_06, Me.Label196, Me.fldSvcSyuruiCD01_01, Me.fldSvcSyuruiCD01_02, Me.fldSvcMei01, Me.fldSvcSyuruiCD02_01, Me.fldSvcSyuruiCD02_02, Me.fldSvcMei02, Me.fldSvcSyuruiCD03_01, Me.fldSvcSyuruiCD03_02, Me.fldSvcMei03})
        Me.Detail.Height = 0.6653544!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Line9
        '
        Me.Line9.Height = 0.2204724!
        Me.Line9.Left = 2.218898!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0!
        Me.Line9.Width = 0.1875!
        Me.Line9.X1 = 2.406398!
        Me.Line9.X2 = 2.218898!
        Me.Line9.Y1 = 0!
        Me.Line9.Y2 = 0.2204724!
        '
        'Line10
        '
        Me.Line10.Height = 0.2204724!
        Me.Line10.Left = 2.406398!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 0.0!
        Me.Line10.Width = 0.1875!
        Me.Line10.X1 = 2.593898!
        Me.Line10.X2 = 2.406398!
        Me.Line10.Y1 = 0.0!
        Me.Line10.Y2 = 0.2204724!
        '
        'Line11
        '
        Me.Line11.Height = 0.2204724!
        Me.Line11.Left = 2.593898!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 0!
        Me.Line11.Width = 0.1875!
        Me.Line11.X1 = 2.781398!
        Me.Line11.X2 = 2.593898!
        Me.Line11.Y1 = 0!
        Me.Line11.Y2 = 0.2204724!
        '
        'Line12
        '
        Me.Line12.Height = 0.2204724!
        Me.Line12.Left = 2.781398!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 0!
        Me.Line12.Width = 0.1875!
        Me.Line12.X1 = 2.968898!
        Me.Line12.X2 = 2.781398!
        Me.Line12.Y1 = 0!
        Me.Line12.Y2 = 0.2204724!
        '
        'fldNo
        '
        Me.fldNo.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldNo.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldNo.CanGrow = False
        Me.fldNo.Height = 0.6653544!
        Me.fldNo.Left = 0.2501479!
        Me.fldNo.MultiLine = False
        Me.fldNo.Name = "fldNo"
        Me.fldNo.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: center; vert" & _
            "ical-align: middle; ddo-char-set: 1"
        Me.fldNo.Text = "99"
        Me.fldNo.Top = 0!
        Me.fldNo.Width = 0.1875!
        '
        'Label34
        '
        Me.Label34.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label34.Height = 0.2204724!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.4376479!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical" & _
            "-align: middle"
        Me.Label34.Text = "市町村番号"
        Me.Label34.Top = 0.0!
        Me.Label34.Width = 0.65625!
        '
        'fldCityCD_01
        '
        Me.fldCityCD_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCityCD_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCityCD_01.CanGrow = False
        Me.fldCityCD_01.Height = 0.2204724!
        Me.fldCityCD_01.Left = 1.093898!
        Me.fldCityCD_01.MultiLine = False
        Me.fldCityCD_01.Name = "fldCityCD_01"
        Me.fldCityCD_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldCityCD_01.Text = Nothing
        Me.fldCityCD_01.Top = 0.0!
        Me.fldCityCD_01.Width = 0.1875!
        '
        'fldCityCD_02
        '
        Me.fldCityCD_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCityCD_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCityCD_02.CanGrow = False
        Me.fldCityCD_02.Height = 0.2204724!
        Me.fldCityCD_02.Left = 1.281398!
        Me.fldCityCD_02.MultiLine = False
        Me.fldCityCD_02.Name = "fldCityCD_02"
        Me.fldCityCD_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldCityCD_02.Text = Nothing
        Me.fldCityCD_02.Top = 0.0!
        Me.fldCityCD_02.Width = 0.1875!
        '
        'fldCityCD_03
        '
        Me.fldCityCD_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCityCD_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCityCD_03.CanGrow = False
        Me.fldCityCD_03.Height = 0.2204724!
        Me.fldCityCD_03.Left = 1.468898!
        Me.fldCityCD_03.MultiLine = False
        Me.fldCityCD_03.Name = "fldCityCD_03"
        Me.fldCityCD_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldCityCD_03.Text = Nothing
        Me.fldCityCD_03.Top = 0.0!
        Me.fldCityCD_03.Width = 0.1875!
        '
        'fldCityCD_04
        '
        Me.fldCityCD_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCityCD_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCityCD_04.CanGrow = False
        Me.fldCityCD_04.Height = 0.2204724!
        Me.fldCityCD_04.Left = 1.656398!
        Me.fldCityCD_04.MultiLine = False
        Me.fldCityCD_04.Name = "fldCityCD_04"
        Me.fldCityCD_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldCityCD_04.Text = Nothing
        Me.fldCityCD_04.Top = 0.0!
        Me.fldCityCD_04.Width = 0.1875!
        '
        'fldCityCD_05
        '
        Me.fldCityCD_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCityCD_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCityCD_05.CanGrow = False
        Me.fldCityCD_05.Height = 0.2204724!
        Me.fldCityCD_05.Left = 1.843898!
        Me.fldCityCD_05.MultiLine = False
        Me.fldCityCD_05.Name = "fldCityCD_05"
        Me.fldCityCD_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldCityCD_05.Text = Nothing
        Me.fldCityCD_05.Top = 0.0!
        Me.fldCityCD_05.Width = 0.1875!
        '
        'fldCityCD_06
        '
        Me.fldCityCD_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCityCD_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCityCD_06.CanGrow = False
        Me.fldCityCD_06.Height = 0.2204724!
        Me.fldCityCD_06.Left = 2.031398!
        Me.fldCityCD_06.MultiLine = False
        Me.fldCityCD_06.Name = "fldCityCD_06"
        Me.fldCityCD_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldCityCD_06.Text = Nothing
        Me.fldCityCD_06.Top = 0.0!
        Me.fldCityCD_06.Width = 0.1875!
        '
        'Label190
        '
        Me.Label190.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label190.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label190.Height = 0.2204724!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 2.218898!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.Label190.Text = Nothing
        Me.Label190.Top = 0.0!
        Me.Label190.Width = 0.1875!
        '
        'Label191
        '
        Me.Label191.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label191.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label191.Height = 0.2204724!
        Me.Label191.HyperLink = Nothing
        Me.Label191.Left = 2.406398!
        Me.Label191.Name = "Label191"
        Me.Label191.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.Label191.Text = Nothing
        Me.Label191.Top = 0.0!
        Me.Label191.Width = 0.1875!
        '
        'Label192
        '
        Me.Label192.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label192.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label192.Height = 0.2204724!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 2.593898!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.Label192.Text = Nothing
        Me.Label192.Top = 0.0!
        Me.Label192.Width = 0.1875!
        '
        'Label193
        '
        Me.Label193.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label193.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label193.Height = 0.2204724!
        Me.Label193.HyperLink = Nothing
        Me.Label193.Left = 2.781398!
        Me.Label193.Name = "Label193"
        Me.Label193.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.Label193.Text = Nothing
        Me.Label193.Top = 0.0!
        Me.Label193.Width = 0.1875!
        '
        'Label42
        '
        Me.Label42.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label42.Height = 0.2204724!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 2.968898!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vert" & _
            "ical-align: middle"
        Me.Label42.Text = "総費用額"
        Me.Label42.Top = 0.0!
        Me.Label42.Width = 1.208661!
        '
        'fldSvcGaku_01
        '
        Me.fldSvcGaku_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcGaku_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcGaku_01.CanGrow = False
        Me.fldSvcGaku_01.Height = 0.2204724!
        Me.fldSvcGaku_01.Left = 4.177166!
        Me.fldSvcGaku_01.MultiLine = False
        Me.fldSvcGaku_01.Name = "fldSvcGaku_01"
        Me.fldSvcGaku_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSvcGaku_01.Text = Nothing
        Me.fldSvcGaku_01.Top = 0.0!
        Me.fldSvcGaku_01.Width = 0.2086614!
        '
        'fldSvcGaku_02
        '
        Me.fldSvcGaku_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcGaku_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcGaku_02.CanGrow = False
        Me.fldSvcGaku_02.Height = 0.2204724!
        Me.fldSvcGaku_02.Left = 4.364732!
        Me.fldSvcGaku_02.MultiLine = False
        Me.fldSvcGaku_02.Name = "fldSvcGaku_02"
        Me.fldSvcGaku_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSvcGaku_02.Text = Nothing
        Me.fldSvcGaku_02.Top = 0.0!
        Me.fldSvcGaku_02.Width = 0.1875!
        '
        'fldSvcGaku_03
        '
        Me.fldSvcGaku_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcGaku_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcGaku_03.CanGrow = False
        Me.fldSvcGaku_03.Height = 0.2204724!
        Me.fldSvcGaku_03.Left = 4.552232!
        Me.fldSvcGaku_03.MultiLine = False
        Me.fldSvcGaku_03.Name = "fldSvcGaku_03"
        Me.fldSvcGaku_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSvcGaku_03.Text = Nothing
        Me.fldSvcGaku_03.Top = 0.0!
        Me.fldSvcGaku_03.Width = 0.1875!
        '
        'fldSvcGaku_04
        '
        Me.fldSvcGaku_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcGaku_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcGaku_04.CanGrow = False
        Me.fldSvcGaku_04.Height = 0.2204724!
        Me.fldSvcGaku_04.Left = 4.739732!
        Me.fldSvcGaku_04.MultiLine = False
        Me.fldSvcGaku_04.Name = "fldSvcGaku_04"
        Me.fldSvcGaku_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSvcGaku_04.Text = Nothing
        Me.fldSvcGaku_04.Top = 0.0!
        Me.fldSvcGaku_04.Width = 0.1875!
        '
        'fldSvcGaku_05
        '
        Me.fldSvcGaku_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcGaku_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcGaku_05.CanGrow = False
        Me.fldSvcGaku_05.Height = 0.2204724!
        Me.fldSvcGaku_05.Left = 4.927232!
        Me.fldSvcGaku_05.MultiLine = False
        Me.fldSvcGaku_05.Name = "fldSvcGaku_05"
        Me.fldSvcGaku_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSvcGaku_05.Text = Nothing
        Me.fldSvcGaku_05.Top = 0.0!
        Me.fldSvcGaku_05.Width = 0.1875!
        '
        'fldSvcGaku_06
        '
        Me.fldSvcGaku_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcGaku_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcGaku_06.CanGrow = False
        Me.fldSvcGaku_06.Height = 0.2204724!
        Me.fldSvcGaku_06.Left = 5.114732!
        Me.fldSvcGaku_06.MultiLine = False
        Me.fldSvcGaku_06.Name = "fldSvcGaku_06"
        Me.fldSvcGaku_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSvcGaku_06.Text = Nothing
        Me.fldSvcGaku_06.Top = 0.0!
        Me.fldSvcGaku_06.Width = 0.1875!
        '
        'Label189
        '
        Me.Label189.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label189.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label189.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label189.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label189.Height = 0.2204724!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 0.4376479!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "color: Black; font-family: 'ＭＳ Ｐ明朝'; font-size: 7.25pt; text-align: center; ver" & _
            "tical-align: middle"
        Me.Label189.Text = "受給者証番号"
        Me.Label189.Top = 0.2165354!
        Me.Label189.Width = 0.65625!
        '
        'fldJkyNo_01
        '
        Me.fldJkyNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJkyNo_01.CanGrow = False
        Me.fldJkyNo_01.Height = 0.2204724!
        Me.fldJkyNo_01.Left = 1.093898!
        Me.fldJkyNo_01.MultiLine = False
        Me.fldJkyNo_01.Name = "fldJkyNo_01"
        Me.fldJkyNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJkyNo_01.Text = Nothing
        Me.fldJkyNo_01.Top = 0.2165354!
        Me.fldJkyNo_01.Width = 0.1875!
        '
        'fldJkyNo_02
        '
        Me.fldJkyNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJkyNo_02.CanGrow = False
        Me.fldJkyNo_02.Height = 0.2204724!
        Me.fldJkyNo_02.Left = 1.281398!
        Me.fldJkyNo_02.MultiLine = False
        Me.fldJkyNo_02.Name = "fldJkyNo_02"
        Me.fldJkyNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJkyNo_02.Text = Nothing
        Me.fldJkyNo_02.Top = 0.2165354!
        Me.fldJkyNo_02.Width = 0.1875!
        '
        'fldJkyNo_03
        '
        Me.fldJkyNo_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJkyNo_03.CanGrow = False
        Me.fldJkyNo_03.Height = 0.2204724!
        Me.fldJkyNo_03.Left = 1.468898!
        Me.fldJkyNo_03.MultiLine = False
        Me.fldJkyNo_03.Name = "fldJkyNo_03"
        Me.fldJkyNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJkyNo_03.Text = Nothing
        Me.fldJkyNo_03.Top = 0.2165354!
        Me.fldJkyNo_03.Width = 0.1875!
        '
        'fldJkyNo_04
        '
        Me.fldJkyNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJkyNo_04.CanGrow = False
        Me.fldJkyNo_04.Height = 0.2204724!
        Me.fldJkyNo_04.Left = 1.656398!
        Me.fldJkyNo_04.MultiLine = False
        Me.fldJkyNo_04.Name = "fldJkyNo_04"
        Me.fldJkyNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJkyNo_04.Text = Nothing
        Me.fldJkyNo_04.Top = 0.2165354!
        Me.fldJkyNo_04.Width = 0.1875!
        '
        'fldJkyNo_05
        '
        Me.fldJkyNo_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJkyNo_05.CanGrow = False
        Me.fldJkyNo_05.Height = 0.2204724!
        Me.fldJkyNo_05.Left = 1.843898!
        Me.fldJkyNo_05.MultiLine = False
        Me.fldJkyNo_05.Name = "fldJkyNo_05"
        Me.fldJkyNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJkyNo_05.Text = Nothing
        Me.fldJkyNo_05.Top = 0.2165354!
        Me.fldJkyNo_05.Width = 0.1875!
        '
        'fldJkyNo_06
        '
        Me.fldJkyNo_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJkyNo_06.CanGrow = False
        Me.fldJkyNo_06.Height = 0.2204724!
        Me.fldJkyNo_06.Left = 2.031398!
        Me.fldJkyNo_06.MultiLine = False
        Me.fldJkyNo_06.Name = "fldJkyNo_06"
        Me.fldJkyNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJkyNo_06.Text = Nothing
        Me.fldJkyNo_06.Top = 0.2165354!
        Me.fldJkyNo_06.Width = 0.1875!
        '
        'fldJkyNo_07
        '
        Me.fldJkyNo_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJkyNo_07.CanGrow = False
        Me.fldJkyNo_07.Height = 0.2204724!
        Me.fldJkyNo_07.Left = 2.218898!
        Me.fldJkyNo_07.MultiLine = False
        Me.fldJkyNo_07.Name = "fldJkyNo_07"
        Me.fldJkyNo_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJkyNo_07.Text = Nothing
        Me.fldJkyNo_07.Top = 0.2165354!
        Me.fldJkyNo_07.Width = 0.1875!
        '
        'fldJkyNo_08
        '
        Me.fldJkyNo_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJkyNo_08.CanGrow = False
        Me.fldJkyNo_08.Height = 0.2204724!
        Me.fldJkyNo_08.Left = 2.406398!
        Me.fldJkyNo_08.MultiLine = False
        Me.fldJkyNo_08.Name = "fldJkyNo_08"
        Me.fldJkyNo_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJkyNo_08.Text = Nothing
        Me.fldJkyNo_08.Top = 0.2165354!
        Me.fldJkyNo_08.Width = 0.1875!
        '
        'fldJkyNo_09
        '
        Me.fldJkyNo_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJkyNo_09.CanGrow = False
        Me.fldJkyNo_09.Height = 0.2204724!
        Me.fldJkyNo_09.Left = 2.593898!
        Me.fldJkyNo_09.MultiLine = False
        Me.fldJkyNo_09.Name = "fldJkyNo_09"
        Me.fldJkyNo_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJkyNo_09.Text = Nothing
        Me.fldJkyNo_09.Top = 0.2165354!
        Me.fldJkyNo_09.Width = 0.1875!
        '
        'fldJkyNo_10
        '
        Me.fldJkyNo_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJkyNo_10.CanGrow = False
        Me.fldJkyNo_10.Height = 0.2204724!
        Me.fldJkyNo_10.Left = 2.781398!
        Me.fldJkyNo_10.MultiLine = False
        Me.fldJkyNo_10.Name = "fldJkyNo_10"
        Me.fldJkyNo_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJkyNo_10.Text = Nothing
        Me.fldJkyNo_10.Top = 0.2165354!
        Me.fldJkyNo_10.Width = 0.1875!
        '
        'Label194
        '
        Me.Label194.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label194.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label194.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label194.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label194.Height = 0.2204724!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 2.968898!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "color: Black; font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vert" & _
            "ical-align: middle"
        Me.Label194.Text = "利用者負担額"
        Me.Label194.Top = 0.2165354!
        Me.Label194.Width = 1.208661!
        '
        'fldRyoFtn_01
        '
        Me.fldRyoFtn_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRyoFtn_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtn_01.CanGrow = False
        Me.fldRyoFtn_01.Height = 0.2204724!
        Me.fldRyoFtn_01.Left = 4.177166!
        Me.fldRyoFtn_01.MultiLine = False
        Me.fldRyoFtn_01.Name = "fldRyoFtn_01"
        Me.fldRyoFtn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldRyoFtn_01.Text = Nothing
        Me.fldRyoFtn_01.Top = 0.2165354!
        Me.fldRyoFtn_01.Width = 0.2086614!
        '
        'fldRyoFtn_02
        '
        Me.fldRyoFtn_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtn_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtn_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtn_02.CanGrow = False
        Me.fldRyoFtn_02.Height = 0.2204724!
        Me.fldRyoFtn_02.Left = 4.364732!
        Me.fldRyoFtn_02.MultiLine = False
        Me.fldRyoFtn_02.Name = "fldRyoFtn_02"
        Me.fldRyoFtn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldRyoFtn_02.Text = Nothing
        Me.fldRyoFtn_02.Top = 0.2165354!
        Me.fldRyoFtn_02.Width = 0.1875!
        '
        'fldRyoFtn_03
        '
        Me.fldRyoFtn_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtn_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtn_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtn_03.CanGrow = False
        Me.fldRyoFtn_03.Height = 0.2204724!
        Me.fldRyoFtn_03.Left = 4.552232!
        Me.fldRyoFtn_03.MultiLine = False
        Me.fldRyoFtn_03.Name = "fldRyoFtn_03"
        Me.fldRyoFtn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldRyoFtn_03.Text = Nothing
        Me.fldRyoFtn_03.Top = 0.2165354!
        Me.fldRyoFtn_03.Width = 0.1875!
        '
        'fldRyoFtn_04
        '
        Me.fldRyoFtn_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtn_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtn_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtn_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtn_04.CanGrow = False
        Me.fldRyoFtn_04.Height = 0.2204724!
        Me.fldRyoFtn_04.Left = 4.739732!
        Me.fldRyoFtn_04.MultiLine = False
        Me.fldRyoFtn_04.Name = "fldRyoFtn_04"
        Me.fldRyoFtn_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldRyoFtn_04.Text = Nothing
        Me.fldRyoFtn_04.Top = 0.2165354!
        Me.fldRyoFtn_04.Width = 0.1875!
        '
        'fldRyoFtn_05
        '
        Me.fldRyoFtn_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtn_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtn_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtn_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtn_05.CanGrow = False
        Me.fldRyoFtn_05.Height = 0.2204724!
        Me.fldRyoFtn_05.Left = 4.927232!
        Me.fldRyoFtn_05.MultiLine = False
        Me.fldRyoFtn_05.Name = "fldRyoFtn_05"
        Me.fldRyoFtn_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldRyoFtn_05.Text = Nothing
        Me.fldRyoFtn_05.Top = 0.2165354!
        Me.fldRyoFtn_05.Width = 0.1875!
        '
        'fldRyoFtn_06
        '
        Me.fldRyoFtn_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtn_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtn_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtn_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtn_06.CanGrow = False
        Me.fldRyoFtn_06.Height = 0.2204724!
        Me.fldRyoFtn_06.Left = 5.114732!
        Me.fldRyoFtn_06.MultiLine = False
        Me.fldRyoFtn_06.Name = "fldRyoFtn_06"
        Me.fldRyoFtn_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldRyoFtn_06.Text = Nothing
        Me.fldRyoFtn_06.Top = 0.2165354!
        Me.fldRyoFtn_06.Width = 0.1875!
        '
        'Label41
        '
        Me.Label41.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label41.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label41.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Height = 0.2283465!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.4376479!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertic" & _
            "al-align: middle"
        Me.Label41.Text = "氏名"
        Me.Label41.Top = 0.4370079!
        Me.Label41.Width = 0.46875!
        '
        'fldJkyMei
        '
        Me.fldJkyMei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJkyMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyMei.CanGrow = False
        Me.fldJkyMei.Height = 0.2283465!
        Me.fldJkyMei.Left = 0.9063979!
        Me.fldJkyMei.MultiLine = False
        Me.fldJkyMei.Name = "fldJkyMei"
        Me.fldJkyMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJkyMei.Text = Nothing
        Me.fldJkyMei.Top = 0.4370079!
        Me.fldJkyMei.Width = 2.0625!
        '
        'Label195
        '
        Me.Label195.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label195.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label195.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label195.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label195.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label195.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label195.Height = 0.2283465!
        Me.Label195.HyperLink = Nothing
        Me.Label195.Left = 2.968898!
        Me.Label195.Name = "Label195"
        Me.Label195.Style = "color: Black; font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vert" & _
            "ical-align: middle"
        Me.Label195.Text = Nothing
        Me.Label195.Top = 0.4370079!
        Me.Label195.Width = 1.208661!
        '
        'fldSfkKgn_01
        '
        Me.fldSfkKgn_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSfkKgn_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSfkKgn_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSfkKgn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSfkKgn_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSfkKgn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSfkKgn_01.CanGrow = False
        Me.fldSfkKgn_01.Height = 0.2283465!
        Me.fldSfkKgn_01.Left = 4.177166!
        Me.fldSfkKgn_01.MultiLine = False
        Me.fldSfkKgn_01.Name = "fldSfkKgn_01"
        Me.fldSfkKgn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSfkKgn_01.Text = Nothing
        Me.fldSfkKgn_01.Top = 0.4370079!
        Me.fldSfkKgn_01.Width = 0.2086614!
        '
        'fldSfkKgn_02
        '
        Me.fldSfkKgn_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSfkKgn_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSfkKgn_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSfkKgn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSfkKgn_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSfkKgn_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSfkKgn_02.CanGrow = False
        Me.fldSfkKgn_02.Height = 0.2283465!
        Me.fldSfkKgn_02.Left = 4.364732!
        Me.fldSfkKgn_02.MultiLine = False
        Me.fldSfkKgn_02.Name = "fldSfkKgn_02"
        Me.fldSfkKgn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSfkKgn_02.Text = Nothing
        Me.fldSfkKgn_02.Top = 0.4370079!
        Me.fldSfkKgn_02.Width = 0.1875!
        '
        'fldSfkKgn_03
        '
        Me.fldSfkKgn_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSfkKgn_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSfkKgn_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSfkKgn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSfkKgn_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSfkKgn_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSfkKgn_03.CanGrow = False
        Me.fldSfkKgn_03.Height = 0.2283465!
        Me.fldSfkKgn_03.Left = 4.552232!
        Me.fldSfkKgn_03.MultiLine = False
        Me.fldSfkKgn_03.Name = "fldSfkKgn_03"
        Me.fldSfkKgn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSfkKgn_03.Text = Nothing
        Me.fldSfkKgn_03.Top = 0.4370079!
        Me.fldSfkKgn_03.Width = 0.1875!
        '
        'fldSfkKgn_04
        '
        Me.fldSfkKgn_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSfkKgn_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSfkKgn_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSfkKgn_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSfkKgn_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSfkKgn_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSfkKgn_04.CanGrow = False
        Me.fldSfkKgn_04.Height = 0.2283465!
        Me.fldSfkKgn_04.Left = 4.739732!
        Me.fldSfkKgn_04.MultiLine = False
        Me.fldSfkKgn_04.Name = "fldSfkKgn_04"
        Me.fldSfkKgn_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSfkKgn_04.Text = Nothing
        Me.fldSfkKgn_04.Top = 0.4370079!
        Me.fldSfkKgn_04.Width = 0.1875!
        '
        'fldSfkKgn_05
        '
        Me.fldSfkKgn_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSfkKgn_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSfkKgn_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSfkKgn_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSfkKgn_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSfkKgn_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSfkKgn_05.CanGrow = False
        Me.fldSfkKgn_05.Height = 0.2283465!
        Me.fldSfkKgn_05.Left = 4.927232!
        Me.fldSfkKgn_05.MultiLine = False
        Me.fldSfkKgn_05.Name = "fldSfkKgn_05"
        Me.fldSfkKgn_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSfkKgn_05.Text = Nothing
        Me.fldSfkKgn_05.Top = 0.4370079!
        Me.fldSfkKgn_05.Width = 0.1875!
        '
        'fldSfkKgn_06
        '
        Me.fldSfkKgn_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSfkKgn_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSfkKgn_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSfkKgn_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSfkKgn_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSfkKgn_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSfkKgn_06.CanGrow = False
        Me.fldSfkKgn_06.Height = 0.2283465!
        Me.fldSfkKgn_06.Left = 5.114732!
        Me.fldSfkKgn_06.MultiLine = False
        Me.fldSfkKgn_06.Name = "fldSfkKgn_06"
        Me.fldSfkKgn_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSfkKgn_06.Text = Nothing
        Me.fldSfkKgn_06.Top = 0.4370079!
        Me.fldSfkKgn_06.Width = 0.1875!
        '
        'Label196
        '
        Me.Label196.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label196.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label196.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label196.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label196.Height = 0.6653544!
        Me.Label196.HyperLink = Nothing
        Me.Label196.Left = 5.302232!
        Me.Label196.Name = "Label196"
        Me.Label196.Style = "color: Black; font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vert" & _
            "ical-align: middle"
        Me.Label196.Text = "提供サービス"
        Me.Label196.Top = 0.0!
        Me.Label196.Width = 0.75!
        '
        'fldSvcSyuruiCD01_01
        '
        Me.fldSvcSyuruiCD01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyuruiCD01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyuruiCD01_01.CanGrow = False
        Me.fldSvcSyuruiCD01_01.Height = 0.2204724!
        Me.fldSvcSyuruiCD01_01.Left = 6.052362!
        Me.fldSvcSyuruiCD01_01.MultiLine = False
        Me.fldSvcSyuruiCD01_01.Name = "fldSvcSyuruiCD01_01"
        Me.fldSvcSyuruiCD01_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSvcSyuruiCD01_01.Text = Nothing
        Me.fldSvcSyuruiCD01_01.Top = 0.0!
        Me.fldSvcSyuruiCD01_01.Width = 0.1875!
        '
        'fldSvcSyuruiCD01_02
        '
        Me.fldSvcSyuruiCD01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyuruiCD01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyuruiCD01_02.CanGrow = False
        Me.fldSvcSyuruiCD01_02.Height = 0.2204724!
        Me.fldSvcSyuruiCD01_02.Left = 6.239764!
        Me.fldSvcSyuruiCD01_02.MultiLine = False
        Me.fldSvcSyuruiCD01_02.Name = "fldSvcSyuruiCD01_02"
        Me.fldSvcSyuruiCD01_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSvcSyuruiCD01_02.Text = Nothing
        Me.fldSvcSyuruiCD01_02.Top = 0.0!
        Me.fldSvcSyuruiCD01_02.Width = 0.1875!
        '
        'fldSvcMei01
        '
        Me.fldSvcMei01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMei01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMei01.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMei01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcMei01.CanGrow = False
        Me.fldSvcMei01.Height = 0.2204724!
        Me.fldSvcMei01.Left = 6.427166!
        Me.fldSvcMei01.Name = "fldSvcMei01"
        Me.fldSvcMei01.Style = "font-family: ＭＳ ゴシック; font-size: 6.75pt; vertical-align: middle; ddo-char-set:" & _
            " 128"
        Me.fldSvcMei01.Text = "肢体不自由児（通所）"
        Me.fldSvcMei01.Top = 0.0!
        Me.fldSvcMei01.Width = 0.7604167!
        '
        'fldSvcSyuruiCD02_01
        '
        Me.fldSvcSyuruiCD02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyuruiCD02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyuruiCD02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyuruiCD02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyuruiCD02_01.CanGrow = False
        Me.fldSvcSyuruiCD02_01.Height = 0.2204724!
        Me.fldSvcSyuruiCD02_01.Left = 6.052362!
        Me.fldSvcSyuruiCD02_01.MultiLine = False
        Me.fldSvcSyuruiCD02_01.Name = "fldSvcSyuruiCD02_01"
        Me.fldSvcSyuruiCD02_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSvcSyuruiCD02_01.Text = Nothing
        Me.fldSvcSyuruiCD02_01.Top = 0.2165354!
        Me.fldSvcSyuruiCD02_01.Width = 0.1875!
        '
        'fldSvcSyuruiCD02_02
        '
        Me.fldSvcSyuruiCD02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyuruiCD02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyuruiCD02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyuruiCD02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyuruiCD02_02.CanGrow = False
        Me.fldSvcSyuruiCD02_02.Height = 0.2204724!
        Me.fldSvcSyuruiCD02_02.Left = 6.239764!
        Me.fldSvcSyuruiCD02_02.MultiLine = False
        Me.fldSvcSyuruiCD02_02.Name = "fldSvcSyuruiCD02_02"
        Me.fldSvcSyuruiCD02_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSvcSyuruiCD02_02.Text = Nothing
        Me.fldSvcSyuruiCD02_02.Top = 0.2165354!
        Me.fldSvcSyuruiCD02_02.Width = 0.1875!
        '
        'fldSvcMei02
        '
        Me.fldSvcMei02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMei02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMei02.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMei02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcMei02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMei02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMei02.CanGrow = False
        Me.fldSvcMei02.Height = 0.2204724!
        Me.fldSvcMei02.Left = 6.427166!
        Me.fldSvcMei02.Name = "fldSvcMei02"
        Me.fldSvcMei02.Style = "font-family: ＭＳ ゴシック; font-size: 6.75pt; vertical-align: middle; ddo-char-set:" & _
            " 128"
        Me.fldSvcMei02.Text = "あいうえおかきくけこ"
        Me.fldSvcMei02.Top = 0.2165354!
        Me.fldSvcMei02.Width = 0.7604167!
        '
        'fldSvcSyuruiCD03_01
        '
        Me.fldSvcSyuruiCD03_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyuruiCD03_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcSyuruiCD03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyuruiCD03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyuruiCD03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyuruiCD03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyuruiCD03_01.CanGrow = False
        Me.fldSvcSyuruiCD03_01.Height = 0.2283465!
        Me.fldSvcSyuruiCD03_01.Left = 6.052362!
        Me.fldSvcSyuruiCD03_01.MultiLine = False
        Me.fldSvcSyuruiCD03_01.Name = "fldSvcSyuruiCD03_01"
        Me.fldSvcSyuruiCD03_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSvcSyuruiCD03_01.Text = Nothing
        Me.fldSvcSyuruiCD03_01.Top = 0.4370079!
        Me.fldSvcSyuruiCD03_01.Width = 0.1875!
        '
        'fldSvcSyuruiCD03_02
        '
        Me.fldSvcSyuruiCD03_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyuruiCD03_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcSyuruiCD03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyuruiCD03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyuruiCD03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyuruiCD03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyuruiCD03_02.CanGrow = False
        Me.fldSvcSyuruiCD03_02.Height = 0.2283465!
        Me.fldSvcSyuruiCD03_02.Left = 6.239764!
        Me.fldSvcSyuruiCD03_02.MultiLine = False
        Me.fldSvcSyuruiCD03_02.Name = "fldSvcSyuruiCD03_02"
        Me.fldSvcSyuruiCD03_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSvcSyuruiCD03_02.Text = Nothing
        Me.fldSvcSyuruiCD03_02.Top = 0.4370079!
        Me.fldSvcSyuruiCD03_02.Width = 0.1875!
        '
        'fldSvcMei03
        '
        Me.fldSvcMei03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMei03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcMei03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMei03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMei03.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMei03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcMei03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMei03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMei03.CanGrow = False
        Me.fldSvcMei03.Height = 0.2283465!
        Me.fldSvcMei03.Left = 6.427166!
        Me.fldSvcMei03.Name = "fldSvcMei03"
        Me.fldSvcMei03.Style = "font-family: ＭＳ ゴシック; font-size: 6.75pt; vertical-align: middle; ddo-char-set:" & _
            " 128"
        Me.fldSvcMei03.Text = "１２３４５６７８９●"
        Me.fldSvcMei03.Top = 0.4370079!
        Me.fldSvcMei03.Width = 0.760564!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label26, Me.Label1, Me.Label2, Me.Label27, Me.fldYearH1, Me.Label29, Me.fldMonthH1, Me.Label30, Me.fldDayH1, Me.Label31, Me.Label32, Me.Label33, Me.fldJgyMeiTo, Me.Label188, Me.CrossSectionBox1, Me.Label20, Me.Label21, Me.fldJgyNo_01, Me.fldJgyNo_02, Me.fldJgyNo_03, Me.fldJgyNo_04, Me.fldJgyNo_05, Me.fldJgyNo_06, Me.fldJgyNo_07, Me.fldJgyNo_08, Me.fldJgyNo_09, Me.fldJgyNo_10, Me.Label22, Me.Label23, Me.Label24, Me.fldJgyPostCD, Me.Label50, Me.fldJgyAddress, Me.fldJgyTelephone, Me.fldJgyMei, Me.fldNengou1, Me.fldNengou2, Me.fldYearH2_01, Me.fldYearH2_02, Me.Label18, Me.fldMonthH2_01, Me.fldMonthH2_02, Me.Label19})
        Me.PageHeader.Height = 3.740158!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label26
        '
        Me.Label26.Height = 0.2395833!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.04166667!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 14pt; font-weight: bold; text-align: center; " & _
            "vertical-align: middle; ddo-char-set: 1"
        Me.Label26.Text = "利用者負担額一覧表"
        Me.Label26.Top = 0.40625!
        Me.Label26.Width = 7.354167!
        '
        'Label1
        '
        Me.Label1.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label1.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label1.Height = 0.2291338!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.25!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: 'ＭＳ Ｐ明朝'; font-size: 5.25pt; text-align: center; ve" & _
            "rtical-align: middle"
        Me.Label1.Text = "項番"
        Me.Label1.Top = 3.51063!
        Me.Label1.Width = 0.1877953!
        '
        'Label2
        '
        Me.Label2.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label2.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label2.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label2.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label2.Height = 0.2291338!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.4375!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label2.Text = "支給決定障害者等欄"
        Me.Label2.Top = 3.51063!
        Me.Label2.Width = 6.75!
        '
        'Label27
        '
        Me.Label27.Height = 0.2395833!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 5.708333!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-family: 'ＭＳ 明朝'; font-size: 11pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.Label27.Text = "年"
        Me.Label27.Top = 0.7916667!
        Me.Label27.Width = 0.1875!
        '
        'fldYearH1
        '
        Me.fldYearH1.CanGrow = False
        Me.fldYearH1.Height = 0.2395833!
        Me.fldYearH1.Left = 5.333333!
        Me.fldYearH1.MultiLine = False
        Me.fldYearH1.Name = "fldYearH1"
        Me.fldYearH1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldYearH1.Text = "８８"
        Me.fldYearH1.Top = 0.7916667!
        Me.fldYearH1.Width = 0.375!
        '
        'Label29
        '
        Me.Label29.Height = 0.2395833!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 6.270833!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-family: 'ＭＳ 明朝'; font-size: 11pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.Label29.Text = "月"
        Me.Label29.Top = 0.7916667!
        Me.Label29.Width = 0.1875!
        '
        'fldMonthH1
        '
        Me.fldMonthH1.CanGrow = False
        Me.fldMonthH1.Height = 0.2395833!
        Me.fldMonthH1.Left = 5.895833!
        Me.fldMonthH1.MultiLine = False
        Me.fldMonthH1.Name = "fldMonthH1"
        Me.fldMonthH1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldMonthH1.Text = "８８"
        Me.fldMonthH1.Top = 0.7916667!
        Me.fldMonthH1.Width = 0.375!
        '
        'Label30
        '
        Me.Label30.Height = 0.2395833!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 6.833333!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-family: 'ＭＳ 明朝'; font-size: 11pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.Label30.Text = "日"
        Me.Label30.Top = 0.7916667!
        Me.Label30.Width = 0.1875!
        '
        'fldDayH1
        '
        Me.fldDayH1.CanGrow = False
        Me.fldDayH1.Height = 0.2395833!
        Me.fldDayH1.Left = 6.458333!
        Me.fldDayH1.MultiLine = False
        Me.fldDayH1.Name = "fldDayH1"
        Me.fldDayH1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 1"
        Me.fldDayH1.Text = "８８"
        Me.fldDayH1.Top = 0.7916667!
        Me.fldDayH1.Width = 0.375!
        '
        'Label31
        '
        Me.Label31.Height = 0.2395833!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.1458333!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "font-family: 'ＭＳ 明朝'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.Label31.Text = "（ 提 供 先 ）"
        Me.Label31.Top = 0.96875!
        Me.Label31.Width = 1.197868!
        '
        'Label32
        '
        Me.Label32.Height = 0.1976379!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 2.635433!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-family: 'ＭＳ 明朝'; font-size: 12pt; text-align: center; vertical-align: bott" & _
            "om; ddo-char-set: 1"
        Me.Label32.Text = "殿"
        Me.Label32.Top = 2.083465!
        Me.Label32.Width = 0.1770833!
        '
        'Label33
        '
        Me.Label33.Height = 0.1979167!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.3020833!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-family: 'ＭＳ 明朝'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.Label33.Text = "下記のとおり提供します。"
        Me.Label33.Top = 2.666667!
        Me.Label33.Width = 1.739583!
        '
        'fldJgyMeiTo
        '
        Me.fldJgyMeiTo.CanGrow = False
        Me.fldJgyMeiTo.Height = 0.5208333!
        Me.fldJgyMeiTo.Left = 0.2083333!
        Me.fldJgyMeiTo.Name = "fldJgyMeiTo"
        Me.fldJgyMeiTo.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: bottom; ddo-char-set" & _
            ": 1"
        Me.fldJgyMeiTo.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２"
        Me.fldJgyMeiTo.Top = 1.760417!
        Me.fldJgyMeiTo.Width = 2.395833!
        '
        'Label188
        '
        Me.Label188.Height = 0.1979167!
        Me.Label188.HyperLink = Nothing
        Me.Label188.Left = 6.229167!
        Me.Label188.Name = "Label188"
        Me.Label188.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.Label188.Text = "(様式３)"
        Me.Label188.Top = 0.0!
        Me.Label188.Width = 0.7916667!
        '
        'CrossSectionBox1
        '
        Me.CrossSectionBox1.Bottom = 0.43!
        Me.CrossSectionBox1.Left = 0.04!
        Me.CrossSectionBox1.LineWeight = 1.0!
        Me.CrossSectionBox1.Name = "CrossSectionBox1"
        Me.CrossSectionBox1.Right = 7.39!
        Me.CrossSectionBox1.Top = 0.21!
        '
        'Label20
        '
        Me.Label20.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label20.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label20.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label20.Height = 2.0625!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 3.322835!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; ver" & _
            "tical-align: middle"
        Me.Label20.Text = "事業者"
        Me.Label20.Top = 1.239764!
        Me.Label20.Width = 0.28125!
        '
        'Label21
        '
        Me.Label21.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label21.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label21.Height = 0.2291667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 3.604085!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vert" & _
            "ical-align: middle"
        Me.Label21.Text = "指定事業所番号"
        Me.Label21.Top = 1.239764!
        Me.Label21.Width = 0.8541667!
        '
        'fldJgyNo_01
        '
        Me.fldJgyNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyNo_01.CanGrow = False
        Me.fldJgyNo_01.Height = 0.2291667!
        Me.fldJgyNo_01.Left = 4.458252!
        Me.fldJgyNo_01.MultiLine = False
        Me.fldJgyNo_01.Name = "fldJgyNo_01"
        Me.fldJgyNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_01.Text = "9"
        Me.fldJgyNo_01.Top = 1.239764!
        Me.fldJgyNo_01.Width = 0.2811182!
        '
        'fldJgyNo_02
        '
        Me.fldJgyNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyNo_02.CanGrow = False
        Me.fldJgyNo_02.Height = 0.2291667!
        Me.fldJgyNo_02.Left = 4.73937!
        Me.fldJgyNo_02.MultiLine = False
        Me.fldJgyNo_02.Name = "fldJgyNo_02"
        Me.fldJgyNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_02.Text = "9"
        Me.fldJgyNo_02.Top = 1.239764!
        Me.fldJgyNo_02.Width = 0.2708333!
        '
        'fldJgyNo_03
        '
        Me.fldJgyNo_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyNo_03.CanGrow = False
        Me.fldJgyNo_03.Height = 0.2291667!
        Me.fldJgyNo_03.Left = 5.010204!
        Me.fldJgyNo_03.MultiLine = False
        Me.fldJgyNo_03.Name = "fldJgyNo_03"
        Me.fldJgyNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_03.Text = "9"
        Me.fldJgyNo_03.Top = 1.239764!
        Me.fldJgyNo_03.Width = 0.2708333!
        '
        'fldJgyNo_04
        '
        Me.fldJgyNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyNo_04.CanGrow = False
        Me.fldJgyNo_04.Height = 0.2291667!
        Me.fldJgyNo_04.Left = 5.281037!
        Me.fldJgyNo_04.MultiLine = False
        Me.fldJgyNo_04.Name = "fldJgyNo_04"
        Me.fldJgyNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_04.Text = "9"
        Me.fldJgyNo_04.Top = 1.239764!
        Me.fldJgyNo_04.Width = 0.2708333!
        '
        'fldJgyNo_05
        '
        Me.fldJgyNo_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyNo_05.CanGrow = False
        Me.fldJgyNo_05.Height = 0.2291667!
        Me.fldJgyNo_05.Left = 5.55187!
        Me.fldJgyNo_05.MultiLine = False
        Me.fldJgyNo_05.Name = "fldJgyNo_05"
        Me.fldJgyNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_05.Text = "9"
        Me.fldJgyNo_05.Top = 1.239764!
        Me.fldJgyNo_05.Width = 0.2708333!
        '
        'fldJgyNo_06
        '
        Me.fldJgyNo_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyNo_06.CanGrow = False
        Me.fldJgyNo_06.Height = 0.2291667!
        Me.fldJgyNo_06.Left = 5.822704!
        Me.fldJgyNo_06.MultiLine = False
        Me.fldJgyNo_06.Name = "fldJgyNo_06"
        Me.fldJgyNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_06.Text = "9"
        Me.fldJgyNo_06.Top = 1.239764!
        Me.fldJgyNo_06.Width = 0.2708333!
        '
        'fldJgyNo_07
        '
        Me.fldJgyNo_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyNo_07.CanGrow = False
        Me.fldJgyNo_07.Height = 0.2291667!
        Me.fldJgyNo_07.Left = 6.093537!
        Me.fldJgyNo_07.MultiLine = False
        Me.fldJgyNo_07.Name = "fldJgyNo_07"
        Me.fldJgyNo_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_07.Text = "9"
        Me.fldJgyNo_07.Top = 1.239764!
        Me.fldJgyNo_07.Width = 0.2708333!
        '
        'fldJgyNo_08
        '
        Me.fldJgyNo_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyNo_08.CanGrow = False
        Me.fldJgyNo_08.Height = 0.2291667!
        Me.fldJgyNo_08.Left = 6.36437!
        Me.fldJgyNo_08.MultiLine = False
        Me.fldJgyNo_08.Name = "fldJgyNo_08"
        Me.fldJgyNo_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_08.Text = "9"
        Me.fldJgyNo_08.Top = 1.239764!
        Me.fldJgyNo_08.Width = 0.2708333!
        '
        'fldJgyNo_09
        '
        Me.fldJgyNo_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyNo_09.CanGrow = False
        Me.fldJgyNo_09.Height = 0.2291667!
        Me.fldJgyNo_09.Left = 6.635204!
        Me.fldJgyNo_09.MultiLine = False
        Me.fldJgyNo_09.Name = "fldJgyNo_09"
        Me.fldJgyNo_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_09.Text = "9"
        Me.fldJgyNo_09.Top = 1.239764!
        Me.fldJgyNo_09.Width = 0.2708333!
        '
        'fldJgyNo_10
        '
        Me.fldJgyNo_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_10.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyNo_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyNo_10.CanGrow = False
        Me.fldJgyNo_10.Height = 0.2291667!
        Me.fldJgyNo_10.Left = 6.906037!
        Me.fldJgyNo_10.MultiLine = False
        Me.fldJgyNo_10.Name = "fldJgyNo_10"
        Me.fldJgyNo_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_10.Text = "9"
        Me.fldJgyNo_10.Top = 1.239764!
        Me.fldJgyNo_10.Width = 0.2813648!
        '
        'Label22
        '
        Me.Label22.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label22.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label22.Height = 0.90625!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 3.604085!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; ver" & _
            "tical-align: middle"
        Me.Label22.Text = "住　所" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（所在地）"
        Me.Label22.Top = 1.46893!
        Me.Label22.Width = 0.8541667!
        '
        'Label23
        '
        Me.Label23.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label23.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Height = 0.2291667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 3.604085!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; ver" & _
            "tical-align: middle"
        Me.Label23.Text = "電話番号"
        Me.Label23.Top = 2.375181!
        Me.Label23.Width = 0.8541667!
        '
        'Label24
        '
        Me.Label24.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label24.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label24.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Height = 0.6979167!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 3.604085!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; ver" & _
            "tical-align: middle"
        Me.Label24.Text = "名　称"
        Me.Label24.Top = 2.604347!
        Me.Label24.Width = 0.8541667!
        '
        'fldJgyPostCD
        '
        Me.fldJgyPostCD.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyPostCD.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyPostCD.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyPostCD.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyPostCD.CanGrow = False
        Me.fldJgyPostCD.Height = 0.197605!
        Me.fldJgyPostCD.Left = 4.666585!
        Me.fldJgyPostCD.MultiLine = False
        Me.fldJgyPostCD.Name = "fldJgyPostCD"
        Me.fldJgyPostCD.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: top; ddo-char-set: 1" & _
            ""
        Me.fldJgyPostCD.Text = "１２３４５６７８９●１２３４５６"
        Me.fldJgyPostCD.Top = 1.46893!
        Me.fldJgyPostCD.Width = 2.520817!
        '
        'Label50
        '
        Me.Label50.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label50.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label50.Height = 0.197605!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 4.458252!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; ver" & _
            "tical-align: top"
        Me.Label50.Text = "〒"
        Me.Label50.Top = 1.46893!
        Me.Label50.Width = 0.2083333!
        '
        'fldJgyAddress
        '
        Me.fldJgyAddress.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyAddress.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyAddress.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyAddress.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyAddress.CanGrow = False
        Me.fldJgyAddress.Height = 0.7082676!
        Me.fldJgyAddress.Left = 4.458268!
        Me.fldJgyAddress.Name = "fldJgyAddress"
        Me.fldJgyAddress.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgyAddress.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４"
        Me.fldJgyAddress.Top = 1.666535!
        Me.fldJgyAddress.Width = 2.729151!
        '
        'fldJgyTelephone
        '
        Me.fldJgyTelephone.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyTelephone.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyTelephone.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyTelephone.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyTelephone.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyTelephone.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyTelephone.CanGrow = False
        Me.fldJgyTelephone.Height = 0.2291667!
        Me.fldJgyTelephone.Left = 4.458252!
        Me.fldJgyTelephone.Name = "fldJgyTelephone"
        Me.fldJgyTelephone.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJgyTelephone.Text = "12345-1234-12345"
        Me.fldJgyTelephone.Top = 2.375181!
        Me.fldJgyTelephone.Width = 2.729151!
        '
        'fldJgyMei
        '
        Me.fldJgyMei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMei.CanGrow = False
        Me.fldJgyMei.Height = 0.6979167!
        Me.fldJgyMei.Left = 4.458252!
        Me.fldJgyMei.Name = "fldJgyMei"
        Me.fldJgyMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgyMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４"
        Me.fldJgyMei.Top = 2.604347!
        Me.fldJgyMei.Width = 2.729151!
        '
        'fldNengou1
        '
        Me.fldNengou1.CanGrow = False
        Me.fldNengou1.Height = 0.2395833!
        Me.fldNengou1.Left = 4.958268!
        Me.fldNengou1.MultiLine = False
        Me.fldNengou1.Name = "fldNengou1"
        Me.fldNengou1.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: center; vertical-align: middle;" & _
            " ddo-char-set: 1"
        Me.fldNengou1.Text = "平成"
        Me.fldNengou1.Top = 0.7917323!
        Me.fldNengou1.Width = 0.375!
        '
        'fldNengou2
        '
        Me.fldNengou2.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNengou2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldNengou2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldNengou2.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNengou2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldNengou2.CanGrow = False
        Me.fldNengou2.Height = 0.2291667!
        Me.fldNengou2.Left = 0.25!
        Me.fldNengou2.MultiLine = False
        Me.fldNengou2.Name = "fldNengou2"
        Me.fldNengou2.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; vertical-align: middle;" & _
            " ddo-char-set: 128"
        Me.fldNengou2.Text = "平成"
        Me.fldNengou2.Top = 3.072835!
        Me.fldNengou2.Width = 0.4480315!
        '
        'fldYearH2_01
        '
        Me.fldYearH2_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearH2_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldYearH2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearH2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYearH2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearH2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldYearH2_01.CanGrow = False
        Me.fldYearH2_01.Height = 0.2291667!
        Me.fldYearH2_01.Left = 0.6979167!
        Me.fldYearH2_01.MultiLine = False
        Me.fldYearH2_01.Name = "fldYearH2_01"
        Me.fldYearH2_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldYearH2_01.Text = "9"
        Me.fldYearH2_01.Top = 3.072917!
        Me.fldYearH2_01.Width = 0.28125!
        '
        'fldYearH2_02
        '
        Me.fldYearH2_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearH2_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldYearH2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearH2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYearH2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearH2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldYearH2_02.CanGrow = False
        Me.fldYearH2_02.Height = 0.2291667!
        Me.fldYearH2_02.Left = 0.9791667!
        Me.fldYearH2_02.MultiLine = False
        Me.fldYearH2_02.Name = "fldYearH2_02"
        Me.fldYearH2_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldYearH2_02.Text = "9"
        Me.fldYearH2_02.Top = 3.072917!
        Me.fldYearH2_02.Width = 0.28125!
        '
        'Label18
        '
        Me.Label18.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label18.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label18.Height = 0.2291667!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 1.260417!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label18.Text = "年"
        Me.Label18.Top = 3.072917!
        Me.Label18.Width = 0.28125!
        '
        'fldMonthH2_01
        '
        Me.fldMonthH2_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthH2_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldMonthH2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthH2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonthH2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthH2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldMonthH2_01.CanGrow = False
        Me.fldMonthH2_01.Height = 0.2291667!
        Me.fldMonthH2_01.Left = 1.541667!
        Me.fldMonthH2_01.MultiLine = False
        Me.fldMonthH2_01.Name = "fldMonthH2_01"
        Me.fldMonthH2_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldMonthH2_01.Text = "8"
        Me.fldMonthH2_01.Top = 3.072917!
        Me.fldMonthH2_01.Width = 0.28125!
        '
        'fldMonthH2_02
        '
        Me.fldMonthH2_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthH2_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldMonthH2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthH2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonthH2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthH2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldMonthH2_02.CanGrow = False
        Me.fldMonthH2_02.Height = 0.2291667!
        Me.fldMonthH2_02.Left = 1.822917!
        Me.fldMonthH2_02.MultiLine = False
        Me.fldMonthH2_02.Name = "fldMonthH2_02"
        Me.fldMonthH2_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldMonthH2_02.Text = "8"
        Me.fldMonthH2_02.Top = 3.072917!
        Me.fldMonthH2_02.Width = 0.28125!
        '
        'Label19
        '
        Me.Label19.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label19.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label19.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label19.Height = 0.2291667!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 2.104167!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label19.Text = "月分"
        Me.Label19.Top = 3.072917!
        Me.Label19.Width = 0.3645833!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.fldPageCnt, Me.Label48, Me.fldPageNo, Me.Label49})
        Me.PageFooter.Height = 0.46875!
        Me.PageFooter.Name = "PageFooter"
        '
        'fldPageCnt
        '
        Me.fldPageCnt.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldPageCnt.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldPageCnt.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldPageCnt.CanGrow = False
        Me.fldPageCnt.Height = 0.21875!
        Me.fldPageCnt.Left = 5.59375!
        Me.fldPageCnt.MultiLine = False
        Me.fldPageCnt.Name = "fldPageCnt"
        Me.fldPageCnt.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldPageCnt.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.fldPageCnt.Text = Nothing
        Me.fldPageCnt.Top = 0.1041667!
        Me.fldPageCnt.Width = 0.375!
        '
        'Label48
        '
        Me.Label48.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Height = 0.21875!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 5.96875!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.Label48.Text = "枚中"
        Me.Label48.Top = 0.1041667!
        Me.Label48.Width = 0.375!
        '
        'fldPageNo
        '
        Me.fldPageNo.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldPageNo.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldPageNo.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldPageNo.CanGrow = False
        Me.fldPageNo.Height = 0.21875!
        Me.fldPageNo.Left = 6.34375!
        Me.fldPageNo.MultiLine = False
        Me.fldPageNo.Name = "fldPageNo"
        Me.fldPageNo.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldPageNo.SummaryFunc = DataDynamics.ActiveReports.SummaryFunc.Count
        Me.fldPageNo.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
        Me.fldPageNo.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.fldPageNo.Text = Nothing
        Me.fldPageNo.Top = 0.1041667!
        Me.fldPageNo.Width = 0.375!
        '
        'Label49
        '
        Me.Label49.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Height = 0.21875!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 6.71875!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.Label49.Text = "枚目"
        Me.Label49.Top = 0.1041667!
        Me.Label49.Width = 0.375!
        '
        'AReportFJ511
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.4166667!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.3472222!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.4375!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weig" & _
                    "ht: bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'Times New Roman'; font-style: italic; font-variant: inherit; f" & _
                    "ont-weight: bold; font-size: 14pt; font-size-adjust: inherit; font-stretch: inhe" & _
                    "rit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weig" & _
                    "ht: bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("", "Heading4", "Normal"))
        CType(Me.fldNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCityCD_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCityCD_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCityCD_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCityCD_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCityCD_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCityCD_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcGaku_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcGaku_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcGaku_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcGaku_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcGaku_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcGaku_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtn_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtn_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtn_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtn_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtn_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtn_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label195, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSfkKgn_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSfkKgn_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSfkKgn_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSfkKgn_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSfkKgn_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSfkKgn_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyuruiCD01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyuruiCD01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMei01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyuruiCD02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyuruiCD02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMei02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyuruiCD03_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyuruiCD03_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMei03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYearH1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonthH1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDayH1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyMeiTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label188, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.fldNengou1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNengou2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYearH2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYearH2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonthH2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonthH2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldPageCnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldPageNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
