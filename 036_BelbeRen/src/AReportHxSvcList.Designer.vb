Partial Class AReportHxSvcList
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは ActiveReports デザイナに必要です。
    'ActiveReports デザイナを使用して変更できます。   
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AReportHxSvcList))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.fldDay = New DataDynamics.ActiveReports.TextBox
        Me.fldWDay = New DataDynamics.ActiveReports.TextBox
        Me.fldJoukyou = New DataDynamics.ActiveReports.TextBox
        Me.fldKhTanisu = New DataDynamics.ActiveReports.TextBox
        Me.fldKsTanisu = New DataDynamics.ActiveReports.TextBox
        Me.fldHkfSyhBrf = New DataDynamics.ActiveReports.TextBox
        Me.fldHkfSyhLnc = New DataDynamics.ActiveReports.TextBox
        Me.fldHkfSyhSpr = New DataDynamics.ActiveReports.TextBox
        Me.fldHkfKnsDay = New DataDynamics.ActiveReports.TextBox
        Me.fldAdd_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldAdd_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldAdd_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldAdd_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldAdd_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldAdd_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldAdd_07 = New DataDynamics.ActiveReports.TextBox
        Me.fldAdd_08 = New DataDynamics.ActiveReports.TextBox
        Me.fldAdd_09 = New DataDynamics.ActiveReports.TextBox
        Me.fldAdd_10 = New DataDynamics.ActiveReports.TextBox
        Me.fldAdd_11 = New DataDynamics.ActiveReports.TextBox
        Me.fldAdd_12 = New DataDynamics.ActiveReports.TextBox
        Me.fldAdd_13 = New DataDynamics.ActiveReports.TextBox
        Me.fldAdd_14 = New DataDynamics.ActiveReports.TextBox
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Label8 = New DataDynamics.ActiveReports.Label
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.Label2 = New DataDynamics.ActiveReports.Label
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
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.fldJkyMei = New DataDynamics.ActiveReports.TextBox
        Me.fldTopMonth = New DataDynamics.ActiveReports.TextBox
        Me.fldTopYear = New DataDynamics.ActiveReports.TextBox
        Me.Label9 = New DataDynamics.ActiveReports.Label
        Me.Label10 = New DataDynamics.ActiveReports.Label
        Me.Label12 = New DataDynamics.ActiveReports.Label
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.fldJgyMei = New DataDynamics.ActiveReports.TextBox
        Me.Label11 = New DataDynamics.ActiveReports.Label
        Me.Label13 = New DataDynamics.ActiveReports.Label
        Me.Label15 = New DataDynamics.ActiveReports.Label
        Me.Label16 = New DataDynamics.ActiveReports.Label
        Me.Label18 = New DataDynamics.ActiveReports.Label
        Me.Label19 = New DataDynamics.ActiveReports.Label
        Me.Label20 = New DataDynamics.ActiveReports.Label
        Me.Label21 = New DataDynamics.ActiveReports.Label
        Me.Label17 = New DataDynamics.ActiveReports.Label
        Me.lblAdd_01 = New DataDynamics.ActiveReports.Label
        Me.lblAdd_02 = New DataDynamics.ActiveReports.Label
        Me.lblAdd_03 = New DataDynamics.ActiveReports.Label
        Me.lblAdd_04 = New DataDynamics.ActiveReports.Label
        Me.lblAdd_05 = New DataDynamics.ActiveReports.Label
        Me.lblAdd_06 = New DataDynamics.ActiveReports.Label
        Me.lblAdd_07 = New DataDynamics.ActiveReports.Label
        Me.lblAdd_08 = New DataDynamics.ActiveReports.Label
        Me.lblAdd_09 = New DataDynamics.ActiveReports.Label
        Me.lblAdd_10 = New DataDynamics.ActiveReports.Label
        Me.lblAdd_11 = New DataDynamics.ActiveReports.Label
        Me.lblAdd_12 = New DataDynamics.ActiveReports.Label
        Me.lblAdd_13 = New DataDynamics.ActiveReports.Label
        Me.lblAdd_14 = New DataDynamics.ActiveReports.Label
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.Label14 = New DataDynamics.ActiveReports.Label
        Me.fldKhTanisuSum = New DataDynamics.ActiveReports.TextBox
        Me.fldKsTanisuSum = New DataDynamics.ActiveReports.TextBox
        Me.fldHkfSyhBrfSum = New DataDynamics.ActiveReports.TextBox
        Me.fldHkfSyhLncSum = New DataDynamics.ActiveReports.TextBox
        Me.fldHkfSyhSprSum = New DataDynamics.ActiveReports.TextBox
        Me.fldHkfKnsDaySum = New DataDynamics.ActiveReports.TextBox
        Me.fldAddSum_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldAddSum_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldAddSum_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldAddSum_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldAddSum_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldAddSum_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldAddSum_07 = New DataDynamics.ActiveReports.TextBox
        Me.fldAddSum_08 = New DataDynamics.ActiveReports.TextBox
        Me.fldAddSum_09 = New DataDynamics.ActiveReports.TextBox
        Me.fldAddSum_10 = New DataDynamics.ActiveReports.TextBox
        Me.fldAddSum_11 = New DataDynamics.ActiveReports.TextBox
        Me.fldAddSum_12 = New DataDynamics.ActiveReports.TextBox
        Me.fldAddSum_13 = New DataDynamics.ActiveReports.TextBox
        Me.fldAddSum_14 = New DataDynamics.ActiveReports.TextBox
        CType(Me.fldDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldWDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJoukyou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKhTanisu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKsTanisu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHkfSyhBrf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHkfSyhLnc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHkfSyhSpr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHkfKnsDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAdd_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAdd_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAdd_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAdd_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAdd_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAdd_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAdd_07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAdd_08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAdd_09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAdd_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAdd_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAdd_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAdd_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAdd_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTopMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTopYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdd_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdd_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdd_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdd_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdd_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdd_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdd_07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdd_08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdd_09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdd_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdd_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdd_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdd_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdd_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKhTanisuSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKsTanisuSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHkfSyhBrfSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHkfSyhLncSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHkfSyhSprSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHkfKnsDaySum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAddSum_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAddSum_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAddSum_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAddSum_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAddSum_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAddSum_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAddSum_07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAddSum_08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAddSum_09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAddSum_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAddSum_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAddSum_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAddSum_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAddSum_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.fldDay, Me.fldWDay, Me.fldJoukyou, Me.fldKhTanisu, Me.fldKsTanisu, Me.fldHkfSyhBrf, Me.fldHkfSyhLnc, Me.fldHkfSyhSpr, Me.fldHkfKnsDay, Me.fldAdd_01, Me.fldAdd_02, Me.fldAdd_03, Me.fldAdd_04, Me.fldAdd_05, Me.fldAdd_06, Me.fldAdd_07, Me.fldAdd_08, Me.fldAdd_09, Me.fldAdd_10, Me.fldAdd_11, Me.fldAdd_12, Me.fldAdd_13, Me.fldAdd_14})
        Me.Detail.Height = 0.2834646!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'fldDay
        '
        Me.fldDay.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDay.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDay.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDay.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDay.CanGrow = False
        Me.fldDay.Height = 0.2811024!
        Me.fldDay.Left = 0.02083333!
        Me.fldDay.MultiLine = False
        Me.fldDay.Name = "fldDay"
        Me.fldDay.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldDay.Text = "99"
        Me.fldDay.Top = 0.0!
        Me.fldDay.Width = 0.2083333!
        '
        'fldWDay
        '
        Me.fldWDay.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldWDay.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldWDay.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldWDay.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldWDay.CanGrow = False
        Me.fldWDay.Height = 0.2811024!
        Me.fldWDay.Left = 0.2291667!
        Me.fldWDay.MultiLine = False
        Me.fldWDay.Name = "fldWDay"
        Me.fldWDay.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldWDay.Text = "金"
        Me.fldWDay.Top = 0.0!
        Me.fldWDay.Width = 0.2083333!
        '
        'fldJoukyou
        '
        Me.fldJoukyou.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJoukyou.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJoukyou.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJoukyou.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJoukyou.CanGrow = False
        Me.fldJoukyou.Height = 0.2813157!
        Me.fldJoukyou.Left = 0.4375!
        Me.fldJoukyou.Name = "fldJoukyou"
        Me.fldJoukyou.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldJoukyou.Text = "１２３４５６７８９●"
        Me.fldJoukyou.Top = 0.0!
        Me.fldJoukyou.Width = 0.6979167!
        '
        'fldKhTanisu
        '
        Me.fldKhTanisu.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKhTanisu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKhTanisu.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKhTanisu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKhTanisu.CanGrow = False
        Me.fldKhTanisu.Height = 0.2811024!
        Me.fldKhTanisu.Left = 1.135417!
        Me.fldKhTanisu.MultiLine = False
        Me.fldKhTanisu.Name = "fldKhTanisu"
        Me.fldKhTanisu.OutputFormat = resources.GetString("fldKhTanisu.OutputFormat")
        Me.fldKhTanisu.Style = "font-family: 'ＭＳ ゴシック'; text-align: right; vertical-align: middle"
        Me.fldKhTanisu.Text = "123,456"
        Me.fldKhTanisu.Top = 0.0!
        Me.fldKhTanisu.Width = 0.5833333!
        '
        'fldKsTanisu
        '
        Me.fldKsTanisu.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKsTanisu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKsTanisu.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKsTanisu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKsTanisu.CanGrow = False
        Me.fldKsTanisu.Height = 0.2811024!
        Me.fldKsTanisu.Left = 1.71875!
        Me.fldKsTanisu.MultiLine = False
        Me.fldKsTanisu.Name = "fldKsTanisu"
        Me.fldKsTanisu.OutputFormat = resources.GetString("fldKsTanisu.OutputFormat")
        Me.fldKsTanisu.Style = "font-family: 'ＭＳ ゴシック'; text-align: right; vertical-align: middle"
        Me.fldKsTanisu.Text = "123,456"
        Me.fldKsTanisu.Top = 0.0!
        Me.fldKsTanisu.Width = 0.5833333!
        '
        'fldHkfSyhBrf
        '
        Me.fldHkfSyhBrf.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfSyhBrf.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfSyhBrf.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfSyhBrf.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHkfSyhBrf.CanGrow = False
        Me.fldHkfSyhBrf.Height = 0.2811024!
        Me.fldHkfSyhBrf.Left = 2.302083!
        Me.fldHkfSyhBrf.Name = "fldHkfSyhBrf"
        Me.fldHkfSyhBrf.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldHkfSyhBrf.Text = "○"
        Me.fldHkfSyhBrf.Top = 0.0!
        Me.fldHkfSyhBrf.Width = 0.2604167!
        '
        'fldHkfSyhLnc
        '
        Me.fldHkfSyhLnc.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfSyhLnc.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfSyhLnc.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfSyhLnc.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfSyhLnc.CanGrow = False
        Me.fldHkfSyhLnc.Height = 0.2811024!
        Me.fldHkfSyhLnc.Left = 2.5625!
        Me.fldHkfSyhLnc.MultiLine = False
        Me.fldHkfSyhLnc.Name = "fldHkfSyhLnc"
        Me.fldHkfSyhLnc.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldHkfSyhLnc.Text = "○"
        Me.fldHkfSyhLnc.Top = 0.0!
        Me.fldHkfSyhLnc.Width = 0.2604167!
        '
        'fldHkfSyhSpr
        '
        Me.fldHkfSyhSpr.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfSyhSpr.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfSyhSpr.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfSyhSpr.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfSyhSpr.CanGrow = False
        Me.fldHkfSyhSpr.Height = 0.2811024!
        Me.fldHkfSyhSpr.Left = 2.822917!
        Me.fldHkfSyhSpr.MultiLine = False
        Me.fldHkfSyhSpr.Name = "fldHkfSyhSpr"
        Me.fldHkfSyhSpr.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldHkfSyhSpr.Text = "○"
        Me.fldHkfSyhSpr.Top = 0.0!
        Me.fldHkfSyhSpr.Width = 0.2604167!
        '
        'fldHkfKnsDay
        '
        Me.fldHkfKnsDay.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfKnsDay.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfKnsDay.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfKnsDay.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfKnsDay.CanGrow = False
        Me.fldHkfKnsDay.Height = 0.2811024!
        Me.fldHkfKnsDay.Left = 3.083333!
        Me.fldHkfKnsDay.MultiLine = False
        Me.fldHkfKnsDay.Name = "fldHkfKnsDay"
        Me.fldHkfKnsDay.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldHkfKnsDay.Text = "○"
        Me.fldHkfKnsDay.Top = 0.0!
        Me.fldHkfKnsDay.Width = 0.2604167!
        '
        'fldAdd_01
        '
        Me.fldAdd_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAdd_01.CanGrow = False
        Me.fldAdd_01.Height = 0.2811024!
        Me.fldAdd_01.Left = 3.34375!
        Me.fldAdd_01.Name = "fldAdd_01"
        Me.fldAdd_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldAdd_01.Text = "○" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2"
        Me.fldAdd_01.Top = 0.0!
        Me.fldAdd_01.Width = 0.2604167!
        '
        'fldAdd_02
        '
        Me.fldAdd_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_02.CanGrow = False
        Me.fldAdd_02.Height = 0.2811024!
        Me.fldAdd_02.Left = 3.604167!
        Me.fldAdd_02.Name = "fldAdd_02"
        Me.fldAdd_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldAdd_02.Text = Nothing
        Me.fldAdd_02.Top = 0.0!
        Me.fldAdd_02.Width = 0.2604167!
        '
        'fldAdd_03
        '
        Me.fldAdd_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_03.CanGrow = False
        Me.fldAdd_03.Height = 0.2811024!
        Me.fldAdd_03.Left = 3.864583!
        Me.fldAdd_03.Name = "fldAdd_03"
        Me.fldAdd_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldAdd_03.Text = Nothing
        Me.fldAdd_03.Top = 0.0!
        Me.fldAdd_03.Width = 0.2604167!
        '
        'fldAdd_04
        '
        Me.fldAdd_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_04.CanGrow = False
        Me.fldAdd_04.Height = 0.2811024!
        Me.fldAdd_04.Left = 4.125!
        Me.fldAdd_04.Name = "fldAdd_04"
        Me.fldAdd_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldAdd_04.Text = Nothing
        Me.fldAdd_04.Top = 0.0!
        Me.fldAdd_04.Width = 0.2604167!
        '
        'fldAdd_05
        '
        Me.fldAdd_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_05.CanGrow = False
        Me.fldAdd_05.Height = 0.2811024!
        Me.fldAdd_05.Left = 4.385417!
        Me.fldAdd_05.Name = "fldAdd_05"
        Me.fldAdd_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldAdd_05.Text = Nothing
        Me.fldAdd_05.Top = 0.0!
        Me.fldAdd_05.Width = 0.2604167!
        '
        'fldAdd_06
        '
        Me.fldAdd_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_06.CanGrow = False
        Me.fldAdd_06.Height = 0.2811024!
        Me.fldAdd_06.Left = 4.645833!
        Me.fldAdd_06.Name = "fldAdd_06"
        Me.fldAdd_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldAdd_06.Text = Nothing
        Me.fldAdd_06.Top = 0.0!
        Me.fldAdd_06.Width = 0.2604167!
        '
        'fldAdd_07
        '
        Me.fldAdd_07.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_07.CanGrow = False
        Me.fldAdd_07.Height = 0.2811024!
        Me.fldAdd_07.Left = 4.90625!
        Me.fldAdd_07.Name = "fldAdd_07"
        Me.fldAdd_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldAdd_07.Text = Nothing
        Me.fldAdd_07.Top = 0.0!
        Me.fldAdd_07.Width = 0.2604167!
        '
        'fldAdd_08
        '
        Me.fldAdd_08.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_08.CanGrow = False
        Me.fldAdd_08.Height = 0.2811024!
        Me.fldAdd_08.Left = 5.166667!
        Me.fldAdd_08.Name = "fldAdd_08"
        Me.fldAdd_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldAdd_08.Text = Nothing
        Me.fldAdd_08.Top = 0.0!
        Me.fldAdd_08.Width = 0.2604167!
        '
        'fldAdd_09
        '
        Me.fldAdd_09.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_09.CanGrow = False
        Me.fldAdd_09.Height = 0.2811024!
        Me.fldAdd_09.Left = 5.427083!
        Me.fldAdd_09.Name = "fldAdd_09"
        Me.fldAdd_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldAdd_09.Text = Nothing
        Me.fldAdd_09.Top = 0.0!
        Me.fldAdd_09.Width = 0.2604167!
        '
        'fldAdd_10
        '
        Me.fldAdd_10.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_10.CanGrow = False
        Me.fldAdd_10.Height = 0.2811024!
        Me.fldAdd_10.Left = 5.6875!
        Me.fldAdd_10.Name = "fldAdd_10"
        Me.fldAdd_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldAdd_10.Text = Nothing
        Me.fldAdd_10.Top = 0.0!
        Me.fldAdd_10.Width = 0.2604167!
        '
        'fldAdd_11
        '
        Me.fldAdd_11.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_11.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_11.CanGrow = False
        Me.fldAdd_11.Height = 0.2811024!
        Me.fldAdd_11.Left = 5.947917!
        Me.fldAdd_11.Name = "fldAdd_11"
        Me.fldAdd_11.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldAdd_11.Text = Nothing
        Me.fldAdd_11.Top = 0.0!
        Me.fldAdd_11.Width = 0.2604167!
        '
        'fldAdd_12
        '
        Me.fldAdd_12.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_12.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_12.CanGrow = False
        Me.fldAdd_12.Height = 0.2811024!
        Me.fldAdd_12.Left = 6.208333!
        Me.fldAdd_12.Name = "fldAdd_12"
        Me.fldAdd_12.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldAdd_12.Text = Nothing
        Me.fldAdd_12.Top = 0.0!
        Me.fldAdd_12.Width = 0.2604167!
        '
        'fldAdd_13
        '
        Me.fldAdd_13.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_13.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_13.CanGrow = False
        Me.fldAdd_13.Height = 0.2811024!
        Me.fldAdd_13.Left = 6.46875!
        Me.fldAdd_13.Name = "fldAdd_13"
        Me.fldAdd_13.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldAdd_13.Text = Nothing
        Me.fldAdd_13.Top = 0.0!
        Me.fldAdd_13.Width = 0.2604167!
        '
        'fldAdd_14
        '
        Me.fldAdd_14.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_14.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAdd_14.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAdd_14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAdd_14.CanGrow = False
        Me.fldAdd_14.Height = 0.2811024!
        Me.fldAdd_14.Left = 6.729167!
        Me.fldAdd_14.Name = "fldAdd_14"
        Me.fldAdd_14.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldAdd_14.Text = Nothing
        Me.fldAdd_14.Top = 0.0!
        Me.fldAdd_14.Width = 0.2604167!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label8, Me.Label6, Me.Label2, Me.fldJkyNo_01, Me.fldJkyNo_02, Me.fldJkyNo_03, Me.fldJkyNo_04, Me.fldJkyNo_05, Me.fldJkyNo_06, Me.fldJkyNo_07, Me.fldJkyNo_08, Me.fldJkyNo_09, Me.fldJkyNo_10, Me.Label3, Me.fldJkyMei, Me.fldTopMonth, Me.fldTopYear, Me.Label9, Me.Label10, Me.Label12, Me.Label5, Me.fldJgyMei, Me.Label11, Me.Label13, Me.Label15, Me.Label16, Me.Label18, Me.Label19, Me.Label20, Me.Label21, Me.Label17, Me.lblAdd_01, Me.lblAdd_02, Me.lblAdd_03, Me.lblAdd_04, Me.lblAdd_05, Me.lblAdd_06, Me.lblAdd_07, Me.lblAdd_08, Me.lblAdd_09, Me.lblAdd_10, Me.lblAdd_11, Me.lblAdd_12, Me.lblAdd_13, Me.lblAdd_14})
        Me.PageHeader.Height = 1.393701!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label8
        '
        Me.Label8.Height = 0.1665355!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.2708662!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: bo" & _
            "ttom; ddo-char-set: 1"
        Me.Label8.Text = "平成" & Global.Microsoft.VisualBasic.ChrW(12288) & " 年" & Global.Microsoft.VisualBasic.ChrW(12288) & " 月分"
        Me.Label8.Top = 0.03110236!
        Me.Label8.Width = 1.104167!
        '
        'Label6
        '
        Me.Label6.Height = 0.1976378!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 2.062598!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label6.Text = "居住系サービス提供票"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 2.958333!
        '
        'Label2
        '
        Me.Label2.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label2.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label2.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label2.Height = 0.3958333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.02083333!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label2.Text = "受給者証" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "番" & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & "号"
        Me.Label2.Top = 0.2079724!
        Me.Label2.Width = 0.7395833!
        '
        'fldJkyNo_01
        '
        Me.fldJkyNo_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_01.CanGrow = False
        Me.fldJkyNo_01.Height = 0.3958333!
        Me.fldJkyNo_01.Left = 0.7604167!
        Me.fldJkyNo_01.MultiLine = False
        Me.fldJkyNo_01.Name = "fldJkyNo_01"
        Me.fldJkyNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle"
        Me.fldJkyNo_01.Text = "9"
        Me.fldJkyNo_01.Top = 0.2079724!
        Me.fldJkyNo_01.Width = 0.1145833!
        '
        'fldJkyNo_02
        '
        Me.fldJkyNo_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_02.CanGrow = False
        Me.fldJkyNo_02.Height = 0.3958333!
        Me.fldJkyNo_02.Left = 0.875!
        Me.fldJkyNo_02.MultiLine = False
        Me.fldJkyNo_02.Name = "fldJkyNo_02"
        Me.fldJkyNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle"
        Me.fldJkyNo_02.Text = Nothing
        Me.fldJkyNo_02.Top = 0.2079724!
        Me.fldJkyNo_02.Width = 0.1145833!
        '
        'fldJkyNo_03
        '
        Me.fldJkyNo_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_03.CanGrow = False
        Me.fldJkyNo_03.Height = 0.3958333!
        Me.fldJkyNo_03.Left = 0.9895833!
        Me.fldJkyNo_03.MultiLine = False
        Me.fldJkyNo_03.Name = "fldJkyNo_03"
        Me.fldJkyNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle"
        Me.fldJkyNo_03.Text = Nothing
        Me.fldJkyNo_03.Top = 0.2079724!
        Me.fldJkyNo_03.Width = 0.1145833!
        '
        'fldJkyNo_04
        '
        Me.fldJkyNo_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_04.CanGrow = False
        Me.fldJkyNo_04.Height = 0.3958333!
        Me.fldJkyNo_04.Left = 1.104167!
        Me.fldJkyNo_04.MultiLine = False
        Me.fldJkyNo_04.Name = "fldJkyNo_04"
        Me.fldJkyNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle"
        Me.fldJkyNo_04.Text = Nothing
        Me.fldJkyNo_04.Top = 0.2079724!
        Me.fldJkyNo_04.Width = 0.1145833!
        '
        'fldJkyNo_05
        '
        Me.fldJkyNo_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_05.CanGrow = False
        Me.fldJkyNo_05.Height = 0.3958333!
        Me.fldJkyNo_05.Left = 1.21875!
        Me.fldJkyNo_05.MultiLine = False
        Me.fldJkyNo_05.Name = "fldJkyNo_05"
        Me.fldJkyNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle"
        Me.fldJkyNo_05.Text = Nothing
        Me.fldJkyNo_05.Top = 0.2079724!
        Me.fldJkyNo_05.Width = 0.1145833!
        '
        'fldJkyNo_06
        '
        Me.fldJkyNo_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_06.CanGrow = False
        Me.fldJkyNo_06.Height = 0.3958333!
        Me.fldJkyNo_06.Left = 1.333333!
        Me.fldJkyNo_06.MultiLine = False
        Me.fldJkyNo_06.Name = "fldJkyNo_06"
        Me.fldJkyNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle"
        Me.fldJkyNo_06.Text = Nothing
        Me.fldJkyNo_06.Top = 0.2079724!
        Me.fldJkyNo_06.Width = 0.1145833!
        '
        'fldJkyNo_07
        '
        Me.fldJkyNo_07.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_07.CanGrow = False
        Me.fldJkyNo_07.Height = 0.3958333!
        Me.fldJkyNo_07.Left = 1.447917!
        Me.fldJkyNo_07.MultiLine = False
        Me.fldJkyNo_07.Name = "fldJkyNo_07"
        Me.fldJkyNo_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle"
        Me.fldJkyNo_07.Text = Nothing
        Me.fldJkyNo_07.Top = 0.2079724!
        Me.fldJkyNo_07.Width = 0.1145833!
        '
        'fldJkyNo_08
        '
        Me.fldJkyNo_08.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_08.CanGrow = False
        Me.fldJkyNo_08.Height = 0.3958333!
        Me.fldJkyNo_08.Left = 1.5625!
        Me.fldJkyNo_08.MultiLine = False
        Me.fldJkyNo_08.Name = "fldJkyNo_08"
        Me.fldJkyNo_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle"
        Me.fldJkyNo_08.Text = Nothing
        Me.fldJkyNo_08.Top = 0.2079724!
        Me.fldJkyNo_08.Width = 0.1145833!
        '
        'fldJkyNo_09
        '
        Me.fldJkyNo_09.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_09.CanGrow = False
        Me.fldJkyNo_09.Height = 0.3958333!
        Me.fldJkyNo_09.Left = 1.677083!
        Me.fldJkyNo_09.MultiLine = False
        Me.fldJkyNo_09.Name = "fldJkyNo_09"
        Me.fldJkyNo_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle"
        Me.fldJkyNo_09.Text = Nothing
        Me.fldJkyNo_09.Top = 0.2079724!
        Me.fldJkyNo_09.Width = 0.1145833!
        '
        'fldJkyNo_10
        '
        Me.fldJkyNo_10.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_10.CanGrow = False
        Me.fldJkyNo_10.Height = 0.3958333!
        Me.fldJkyNo_10.Left = 1.791667!
        Me.fldJkyNo_10.MultiLine = False
        Me.fldJkyNo_10.Name = "fldJkyNo_10"
        Me.fldJkyNo_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle"
        Me.fldJkyNo_10.Text = Nothing
        Me.fldJkyNo_10.Top = 0.2079724!
        Me.fldJkyNo_10.Width = 0.1145833!
        '
        'Label3
        '
        Me.Label3.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label3.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label3.Height = 0.3958333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.90625!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label3.Text = "支給決定障害者等氏名"
        Me.Label3.Top = 0.2079724!
        Me.Label3.Width = 1.291667!
        '
        'fldJkyMei
        '
        Me.fldJkyMei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyMei.CanGrow = False
        Me.fldJkyMei.Height = 0.3958333!
        Me.fldJkyMei.Left = 3.197917!
        Me.fldJkyMei.Name = "fldJkyMei"
        Me.fldJkyMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; vertical-align: middle"
        Me.fldJkyMei.Text = Nothing
        Me.fldJkyMei.Top = 0.2079724!
        Me.fldJkyMei.Width = 1.28125!
        '
        'fldTopMonth
        '
        Me.fldTopMonth.CanGrow = False
        Me.fldTopMonth.Height = 0.1667487!
        Me.fldTopMonth.Left = 0.8748032!
        Me.fldTopMonth.MultiLine = False
        Me.fldTopMonth.Name = "fldTopMonth"
        Me.fldTopMonth.Style = "font-family: 'ＭＳ ゴシック'; text-align: right; vertical-align: bottom"
        Me.fldTopMonth.Text = "99"
        Me.fldTopMonth.Top = 0.03070866!
        Me.fldTopMonth.Width = 0.1875!
        '
        'fldTopYear
        '
        Me.fldTopYear.CanGrow = False
        Me.fldTopYear.Height = 0.1667487!
        Me.fldTopYear.Left = 0.5728347!
        Me.fldTopYear.MultiLine = False
        Me.fldTopYear.Name = "fldTopYear"
        Me.fldTopYear.Style = "font-family: 'ＭＳ ゴシック'; text-align: right; vertical-align: bottom"
        Me.fldTopYear.Text = "99"
        Me.fldTopYear.Top = 0.03070866!
        Me.fldTopYear.Width = 0.1875!
        '
        'Label9
        '
        Me.Label9.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label9.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label9.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label9.Height = 0.7077429!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.02083333!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label9.Text = "日 付"
        Me.Label9.Top = 0.6871391!
        Me.Label9.Width = 0.2083333!
        '
        'Label10
        '
        Me.Label10.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label10.Height = 0.7077429!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.2291667!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label10.Text = "曜 日"
        Me.Label10.Top = 0.6871391!
        Me.Label10.Width = 0.2083333!
        '
        'Label12
        '
        Me.Label12.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label12.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label12.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label12.Height = 0.7077429!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.4375!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label12.Text = "ｻｰﾋﾞｽ提供の 状況"
        Me.Label12.Top = 0.6871391!
        Me.Label12.Width = 0.6979167!
        '
        'Label5
        '
        Me.Label5.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label5.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label5.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label5.Height = 0.3958333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.479167!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label5.Text = "事業者名"
        Me.Label5.Top = 0.2079724!
        Me.Label5.Width = 0.7083333!
        '
        'fldJgyMei
        '
        Me.fldJgyMei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMei.CanGrow = False
        Me.fldJgyMei.Height = 0.3958333!
        Me.fldJgyMei.Left = 5.1875!
        Me.fldJgyMei.Name = "fldJgyMei"
        Me.fldJgyMei.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle"
        Me.fldJgyMei.Text = Nothing
        Me.fldJgyMei.Top = 0.2079724!
        Me.fldJgyMei.Width = 1.802083!
        '
        'Label11
        '
        Me.Label11.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label11.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label11.Height = 0.2083333!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 1.135417!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label11.Text = "単位数"
        Me.Label11.Top = 0.6871391!
        Me.Label11.Width = 1.166667!
        '
        'Label13
        '
        Me.Label13.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label13.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label13.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Height = 0.4994095!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 1.135417!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label13.Text = "基本ｻｰﾋﾞｽ"
        Me.Label13.Top = 0.8954724!
        Me.Label13.Width = 0.5833333!
        '
        'Label15
        '
        Me.Label15.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label15.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.4994095!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 1.71875!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label15.Text = "加算項目"
        Me.Label15.Top = 0.8954724!
        Me.Label15.Width = 0.5833333!
        '
        'Label16
        '
        Me.Label16.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label16.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label16.Height = 0.2083333!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 2.302083!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label16.Text = "補足給付対象費用"
        Me.Label16.Top = 0.6871391!
        Me.Label16.Width = 1.041667!
        '
        'Label18
        '
        Me.Label18.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label18.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label18.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Height = 0.4994095!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 2.302083!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label18.Text = "朝 食"
        Me.Label18.Top = 0.8954724!
        Me.Label18.Width = 0.2604167!
        '
        'Label19
        '
        Me.Label19.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label19.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Height = 0.4994095!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 2.5625!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label19.Text = "昼 食"
        Me.Label19.Top = 0.8954724!
        Me.Label19.Width = 0.2604167!
        '
        'Label20
        '
        Me.Label20.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label20.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Height = 0.4994095!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 2.822917!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label20.Text = "夕 食"
        Me.Label20.Top = 0.8954724!
        Me.Label20.Width = 0.2604167!
        '
        'Label21
        '
        Me.Label21.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label21.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Height = 0.4994097!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 3.083333!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1; ddo-f" & _
            "ont-vertical: none"
        Me.Label21.Text = "光" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "熱" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "水" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "費"
        Me.Label21.Top = 0.8954724!
        Me.Label21.Width = 0.2604167!
        '
        'Label17
        '
        Me.Label17.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label17.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label17.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label17.Height = 0.2083333!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 3.34375!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label17.Text = "加算項目"
        Me.Label17.Top = 0.6871391!
        Me.Label17.Width = 3.645833!
        '
        'lblAdd_01
        '
        Me.lblAdd_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblAdd_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblAdd_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_01.Height = 0.4994095!
        Me.lblAdd_01.HyperLink = Nothing
        Me.lblAdd_01.Left = 3.34375!
        Me.lblAdd_01.Name = "lblAdd_01"
        Me.lblAdd_01.Style = "font-size: 8pt; text-align: center; vertical-align: middle; white-space: inherit; " & _
            "ddo-char-set: 1; ddo-font-vertical: none"
        Me.lblAdd_01.Text = "あいうえ"
        Me.lblAdd_01.Top = 0.8954724!
        Me.lblAdd_01.Width = 0.2601871!
        '
        'lblAdd_02
        '
        Me.lblAdd_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblAdd_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_02.Height = 0.4994095!
        Me.lblAdd_02.HyperLink = Nothing
        Me.lblAdd_02.Left = 3.604167!
        Me.lblAdd_02.Name = "lblAdd_02"
        Me.lblAdd_02.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblAdd_02.Text = Nothing
        Me.lblAdd_02.Top = 0.8954724!
        Me.lblAdd_02.Width = 0.2604167!
        '
        'lblAdd_03
        '
        Me.lblAdd_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblAdd_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_03.Height = 0.4994095!
        Me.lblAdd_03.HyperLink = Nothing
        Me.lblAdd_03.Left = 3.864583!
        Me.lblAdd_03.Name = "lblAdd_03"
        Me.lblAdd_03.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblAdd_03.Text = Nothing
        Me.lblAdd_03.Top = 0.8954724!
        Me.lblAdd_03.Width = 0.2604167!
        '
        'lblAdd_04
        '
        Me.lblAdd_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblAdd_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_04.Height = 0.4994095!
        Me.lblAdd_04.HyperLink = Nothing
        Me.lblAdd_04.Left = 4.125!
        Me.lblAdd_04.Name = "lblAdd_04"
        Me.lblAdd_04.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblAdd_04.Text = Nothing
        Me.lblAdd_04.Top = 0.8954724!
        Me.lblAdd_04.Width = 0.2604167!
        '
        'lblAdd_05
        '
        Me.lblAdd_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblAdd_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_05.Height = 0.4994095!
        Me.lblAdd_05.HyperLink = Nothing
        Me.lblAdd_05.Left = 4.385417!
        Me.lblAdd_05.Name = "lblAdd_05"
        Me.lblAdd_05.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblAdd_05.Text = Nothing
        Me.lblAdd_05.Top = 0.8954724!
        Me.lblAdd_05.Width = 0.2604167!
        '
        'lblAdd_06
        '
        Me.lblAdd_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblAdd_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_06.Height = 0.4994095!
        Me.lblAdd_06.HyperLink = Nothing
        Me.lblAdd_06.Left = 4.645833!
        Me.lblAdd_06.Name = "lblAdd_06"
        Me.lblAdd_06.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblAdd_06.Text = Nothing
        Me.lblAdd_06.Top = 0.8954724!
        Me.lblAdd_06.Width = 0.2604167!
        '
        'lblAdd_07
        '
        Me.lblAdd_07.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblAdd_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_07.Height = 0.4994095!
        Me.lblAdd_07.HyperLink = Nothing
        Me.lblAdd_07.Left = 4.90625!
        Me.lblAdd_07.Name = "lblAdd_07"
        Me.lblAdd_07.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblAdd_07.Text = Nothing
        Me.lblAdd_07.Top = 0.8954724!
        Me.lblAdd_07.Width = 0.2604167!
        '
        'lblAdd_08
        '
        Me.lblAdd_08.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblAdd_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_08.Height = 0.4994095!
        Me.lblAdd_08.HyperLink = Nothing
        Me.lblAdd_08.Left = 5.166667!
        Me.lblAdd_08.Name = "lblAdd_08"
        Me.lblAdd_08.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblAdd_08.Text = Nothing
        Me.lblAdd_08.Top = 0.8954724!
        Me.lblAdd_08.Width = 0.2604167!
        '
        'lblAdd_09
        '
        Me.lblAdd_09.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblAdd_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_09.Height = 0.4994095!
        Me.lblAdd_09.HyperLink = Nothing
        Me.lblAdd_09.Left = 5.427083!
        Me.lblAdd_09.Name = "lblAdd_09"
        Me.lblAdd_09.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblAdd_09.Text = Nothing
        Me.lblAdd_09.Top = 0.8954724!
        Me.lblAdd_09.Width = 0.2604167!
        '
        'lblAdd_10
        '
        Me.lblAdd_10.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblAdd_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_10.Height = 0.4994095!
        Me.lblAdd_10.HyperLink = Nothing
        Me.lblAdd_10.Left = 5.6875!
        Me.lblAdd_10.Name = "lblAdd_10"
        Me.lblAdd_10.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblAdd_10.Text = Nothing
        Me.lblAdd_10.Top = 0.8954724!
        Me.lblAdd_10.Width = 0.2604167!
        '
        'lblAdd_11
        '
        Me.lblAdd_11.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblAdd_11.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_11.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_11.Height = 0.4994095!
        Me.lblAdd_11.HyperLink = Nothing
        Me.lblAdd_11.Left = 5.947917!
        Me.lblAdd_11.Name = "lblAdd_11"
        Me.lblAdd_11.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblAdd_11.Text = Nothing
        Me.lblAdd_11.Top = 0.8954724!
        Me.lblAdd_11.Width = 0.2604167!
        '
        'lblAdd_12
        '
        Me.lblAdd_12.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblAdd_12.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_12.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_12.Height = 0.4994095!
        Me.lblAdd_12.HyperLink = Nothing
        Me.lblAdd_12.Left = 6.208333!
        Me.lblAdd_12.Name = "lblAdd_12"
        Me.lblAdd_12.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblAdd_12.Text = Nothing
        Me.lblAdd_12.Top = 0.8954724!
        Me.lblAdd_12.Width = 0.2604167!
        '
        'lblAdd_13
        '
        Me.lblAdd_13.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblAdd_13.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_13.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_13.Height = 0.4994095!
        Me.lblAdd_13.HyperLink = Nothing
        Me.lblAdd_13.Left = 6.46875!
        Me.lblAdd_13.Name = "lblAdd_13"
        Me.lblAdd_13.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblAdd_13.Text = Nothing
        Me.lblAdd_13.Top = 0.8954724!
        Me.lblAdd_13.Width = 0.2604167!
        '
        'lblAdd_14
        '
        Me.lblAdd_14.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblAdd_14.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_14.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblAdd_14.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdd_14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAdd_14.Height = 0.4994095!
        Me.lblAdd_14.HyperLink = Nothing
        Me.lblAdd_14.Left = 6.729167!
        Me.lblAdd_14.Name = "lblAdd_14"
        Me.lblAdd_14.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblAdd_14.Text = Nothing
        Me.lblAdd_14.Top = 0.8954724!
        Me.lblAdd_14.Width = 0.2604167!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label14, Me.fldKhTanisuSum, Me.fldKsTanisuSum, Me.fldHkfSyhBrfSum, Me.fldHkfSyhLncSum, Me.fldHkfSyhSprSum, Me.fldHkfKnsDaySum, Me.fldAddSum_01, Me.fldAddSum_02, Me.fldAddSum_03, Me.fldAddSum_04, Me.fldAddSum_05, Me.fldAddSum_06, Me.fldAddSum_07, Me.fldAddSum_08, Me.fldAddSum_09, Me.fldAddSum_10, Me.fldAddSum_11, Me.fldAddSum_12, Me.fldAddSum_13, Me.fldAddSum_14})
        Me.PageFooter.Height = 0.3333333!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label14
        '
        Me.Label14.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label14.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label14.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.2604167!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.02083333!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "background-color: rgb(224,224,224); font-size: 9pt; text-align: center; vertical-al" & _
            "ign: middle; ddo-char-set: 1"
        Me.Label14.Text = "合計"
        Me.Label14.Top = 0.03125!
        Me.Label14.Width = 1.114583!
        '
        'fldKhTanisuSum
        '
        Me.fldKhTanisuSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKhTanisuSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKhTanisuSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKhTanisuSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKhTanisuSum.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKhTanisuSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKhTanisuSum.CanGrow = False
        Me.fldKhTanisuSum.Height = 0.2604167!
        Me.fldKhTanisuSum.Left = 1.135417!
        Me.fldKhTanisuSum.MultiLine = False
        Me.fldKhTanisuSum.Name = "fldKhTanisuSum"
        Me.fldKhTanisuSum.OutputFormat = resources.GetString("fldKhTanisuSum.OutputFormat")
        Me.fldKhTanisuSum.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: right" & _
            "; vertical-align: middle"
        Me.fldKhTanisuSum.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
        Me.fldKhTanisuSum.SummaryType = DataDynamics.ActiveReports.SummaryType.GrandTotal
        Me.fldKhTanisuSum.Text = "123,456"
        Me.fldKhTanisuSum.Top = 0.03125!
        Me.fldKhTanisuSum.Width = 0.5833333!
        '
        'fldKsTanisuSum
        '
        Me.fldKsTanisuSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKsTanisuSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKsTanisuSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKsTanisuSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKsTanisuSum.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKsTanisuSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKsTanisuSum.CanGrow = False
        Me.fldKsTanisuSum.Height = 0.2604167!
        Me.fldKsTanisuSum.Left = 1.71875!
        Me.fldKsTanisuSum.MultiLine = False
        Me.fldKsTanisuSum.Name = "fldKsTanisuSum"
        Me.fldKsTanisuSum.OutputFormat = resources.GetString("fldKsTanisuSum.OutputFormat")
        Me.fldKsTanisuSum.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: right" & _
            "; vertical-align: middle"
        Me.fldKsTanisuSum.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
        Me.fldKsTanisuSum.SummaryType = DataDynamics.ActiveReports.SummaryType.GrandTotal
        Me.fldKsTanisuSum.Text = "123,456"
        Me.fldKsTanisuSum.Top = 0.03125!
        Me.fldKsTanisuSum.Width = 0.5833333!
        '
        'fldHkfSyhBrfSum
        '
        Me.fldHkfSyhBrfSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfSyhBrfSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHkfSyhBrfSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfSyhBrfSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHkfSyhBrfSum.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfSyhBrfSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfSyhBrfSum.CanGrow = False
        Me.fldHkfSyhBrfSum.Height = 0.2604167!
        Me.fldHkfSyhBrfSum.Left = 2.302083!
        Me.fldHkfSyhBrfSum.MultiLine = False
        Me.fldHkfSyhBrfSum.Name = "fldHkfSyhBrfSum"
        Me.fldHkfSyhBrfSum.OutputFormat = resources.GetString("fldHkfSyhBrfSum.OutputFormat")
        Me.fldHkfSyhBrfSum.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.fldHkfSyhBrfSum.Text = "99"
        Me.fldHkfSyhBrfSum.Top = 0.03125!
        Me.fldHkfSyhBrfSum.Width = 0.2604167!
        '
        'fldHkfSyhLncSum
        '
        Me.fldHkfSyhLncSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfSyhLncSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHkfSyhLncSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfSyhLncSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfSyhLncSum.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfSyhLncSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfSyhLncSum.CanGrow = False
        Me.fldHkfSyhLncSum.Height = 0.2604167!
        Me.fldHkfSyhLncSum.Left = 2.5625!
        Me.fldHkfSyhLncSum.MultiLine = False
        Me.fldHkfSyhLncSum.Name = "fldHkfSyhLncSum"
        Me.fldHkfSyhLncSum.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.fldHkfSyhLncSum.Text = Nothing
        Me.fldHkfSyhLncSum.Top = 0.03125!
        Me.fldHkfSyhLncSum.Width = 0.2604167!
        '
        'fldHkfSyhSprSum
        '
        Me.fldHkfSyhSprSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfSyhSprSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHkfSyhSprSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfSyhSprSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfSyhSprSum.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfSyhSprSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfSyhSprSum.CanGrow = False
        Me.fldHkfSyhSprSum.Height = 0.2604167!
        Me.fldHkfSyhSprSum.Left = 2.822917!
        Me.fldHkfSyhSprSum.MultiLine = False
        Me.fldHkfSyhSprSum.Name = "fldHkfSyhSprSum"
        Me.fldHkfSyhSprSum.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.fldHkfSyhSprSum.Text = Nothing
        Me.fldHkfSyhSprSum.Top = 0.03125!
        Me.fldHkfSyhSprSum.Width = 0.2604167!
        '
        'fldHkfKnsDaySum
        '
        Me.fldHkfKnsDaySum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfKnsDaySum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHkfKnsDaySum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfKnsDaySum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfKnsDaySum.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfKnsDaySum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfKnsDaySum.CanGrow = False
        Me.fldHkfKnsDaySum.Height = 0.2604167!
        Me.fldHkfKnsDaySum.Left = 3.083333!
        Me.fldHkfKnsDaySum.MultiLine = False
        Me.fldHkfKnsDaySum.Name = "fldHkfKnsDaySum"
        Me.fldHkfKnsDaySum.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.fldHkfKnsDaySum.Text = Nothing
        Me.fldHkfKnsDaySum.Top = 0.03125!
        Me.fldHkfKnsDaySum.Width = 0.2604167!
        '
        'fldAddSum_01
        '
        Me.fldAddSum_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAddSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAddSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_01.CanGrow = False
        Me.fldAddSum_01.Height = 0.2604167!
        Me.fldAddSum_01.Left = 3.34375!
        Me.fldAddSum_01.MultiLine = False
        Me.fldAddSum_01.Name = "fldAddSum_01"
        Me.fldAddSum_01.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.fldAddSum_01.Text = Nothing
        Me.fldAddSum_01.Top = 0.03125!
        Me.fldAddSum_01.Width = 0.2604167!
        '
        'fldAddSum_02
        '
        Me.fldAddSum_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAddSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_02.CanGrow = False
        Me.fldAddSum_02.Height = 0.2604167!
        Me.fldAddSum_02.Left = 3.604167!
        Me.fldAddSum_02.MultiLine = False
        Me.fldAddSum_02.Name = "fldAddSum_02"
        Me.fldAddSum_02.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.fldAddSum_02.Text = Nothing
        Me.fldAddSum_02.Top = 0.03125!
        Me.fldAddSum_02.Width = 0.2604167!
        '
        'fldAddSum_03
        '
        Me.fldAddSum_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAddSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_03.CanGrow = False
        Me.fldAddSum_03.Height = 0.2604167!
        Me.fldAddSum_03.Left = 3.864583!
        Me.fldAddSum_03.MultiLine = False
        Me.fldAddSum_03.Name = "fldAddSum_03"
        Me.fldAddSum_03.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.fldAddSum_03.Text = Nothing
        Me.fldAddSum_03.Top = 0.03125!
        Me.fldAddSum_03.Width = 0.2604167!
        '
        'fldAddSum_04
        '
        Me.fldAddSum_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAddSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_04.CanGrow = False
        Me.fldAddSum_04.Height = 0.2604167!
        Me.fldAddSum_04.Left = 4.125!
        Me.fldAddSum_04.MultiLine = False
        Me.fldAddSum_04.Name = "fldAddSum_04"
        Me.fldAddSum_04.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.fldAddSum_04.Text = Nothing
        Me.fldAddSum_04.Top = 0.03125!
        Me.fldAddSum_04.Width = 0.2604167!
        '
        'fldAddSum_05
        '
        Me.fldAddSum_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAddSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_05.CanGrow = False
        Me.fldAddSum_05.Height = 0.2604167!
        Me.fldAddSum_05.Left = 4.385417!
        Me.fldAddSum_05.MultiLine = False
        Me.fldAddSum_05.Name = "fldAddSum_05"
        Me.fldAddSum_05.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.fldAddSum_05.Text = Nothing
        Me.fldAddSum_05.Top = 0.03125!
        Me.fldAddSum_05.Width = 0.2604167!
        '
        'fldAddSum_06
        '
        Me.fldAddSum_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAddSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_06.CanGrow = False
        Me.fldAddSum_06.Height = 0.2604167!
        Me.fldAddSum_06.Left = 4.645833!
        Me.fldAddSum_06.MultiLine = False
        Me.fldAddSum_06.Name = "fldAddSum_06"
        Me.fldAddSum_06.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.fldAddSum_06.Text = Nothing
        Me.fldAddSum_06.Top = 0.03125!
        Me.fldAddSum_06.Width = 0.2604167!
        '
        'fldAddSum_07
        '
        Me.fldAddSum_07.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAddSum_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_07.CanGrow = False
        Me.fldAddSum_07.Height = 0.2604167!
        Me.fldAddSum_07.Left = 4.90625!
        Me.fldAddSum_07.MultiLine = False
        Me.fldAddSum_07.Name = "fldAddSum_07"
        Me.fldAddSum_07.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.fldAddSum_07.Text = Nothing
        Me.fldAddSum_07.Top = 0.03125!
        Me.fldAddSum_07.Width = 0.2604167!
        '
        'fldAddSum_08
        '
        Me.fldAddSum_08.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAddSum_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_08.CanGrow = False
        Me.fldAddSum_08.Height = 0.2604167!
        Me.fldAddSum_08.Left = 5.166667!
        Me.fldAddSum_08.MultiLine = False
        Me.fldAddSum_08.Name = "fldAddSum_08"
        Me.fldAddSum_08.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.fldAddSum_08.Text = Nothing
        Me.fldAddSum_08.Top = 0.03125!
        Me.fldAddSum_08.Width = 0.2604167!
        '
        'fldAddSum_09
        '
        Me.fldAddSum_09.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAddSum_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_09.CanGrow = False
        Me.fldAddSum_09.Height = 0.2604167!
        Me.fldAddSum_09.Left = 5.427083!
        Me.fldAddSum_09.MultiLine = False
        Me.fldAddSum_09.Name = "fldAddSum_09"
        Me.fldAddSum_09.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.fldAddSum_09.Text = Nothing
        Me.fldAddSum_09.Top = 0.03125!
        Me.fldAddSum_09.Width = 0.2604167!
        '
        'fldAddSum_10
        '
        Me.fldAddSum_10.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAddSum_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_10.CanGrow = False
        Me.fldAddSum_10.Height = 0.2604167!
        Me.fldAddSum_10.Left = 5.6875!
        Me.fldAddSum_10.MultiLine = False
        Me.fldAddSum_10.Name = "fldAddSum_10"
        Me.fldAddSum_10.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.fldAddSum_10.Text = Nothing
        Me.fldAddSum_10.Top = 0.03125!
        Me.fldAddSum_10.Width = 0.2604167!
        '
        'fldAddSum_11
        '
        Me.fldAddSum_11.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAddSum_11.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_11.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_11.CanGrow = False
        Me.fldAddSum_11.Height = 0.2604167!
        Me.fldAddSum_11.Left = 5.947917!
        Me.fldAddSum_11.MultiLine = False
        Me.fldAddSum_11.Name = "fldAddSum_11"
        Me.fldAddSum_11.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.fldAddSum_11.Text = Nothing
        Me.fldAddSum_11.Top = 0.03125!
        Me.fldAddSum_11.Width = 0.2604167!
        '
        'fldAddSum_12
        '
        Me.fldAddSum_12.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAddSum_12.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_12.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_12.CanGrow = False
        Me.fldAddSum_12.Height = 0.2604167!
        Me.fldAddSum_12.Left = 6.208333!
        Me.fldAddSum_12.MultiLine = False
        Me.fldAddSum_12.Name = "fldAddSum_12"
        Me.fldAddSum_12.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.fldAddSum_12.Text = Nothing
        Me.fldAddSum_12.Top = 0.03125!
        Me.fldAddSum_12.Width = 0.2604167!
        '
        'fldAddSum_13
        '
        Me.fldAddSum_13.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAddSum_13.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_13.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_13.CanGrow = False
        Me.fldAddSum_13.Height = 0.2604167!
        Me.fldAddSum_13.Left = 6.46875!
        Me.fldAddSum_13.MultiLine = False
        Me.fldAddSum_13.Name = "fldAddSum_13"
        Me.fldAddSum_13.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.fldAddSum_13.Text = Nothing
        Me.fldAddSum_13.Top = 0.03125!
        Me.fldAddSum_13.Width = 0.2604167!
        '
        'fldAddSum_14
        '
        Me.fldAddSum_14.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAddSum_14.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_14.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAddSum_14.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAddSum_14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAddSum_14.CanGrow = False
        Me.fldAddSum_14.Height = 0.2604167!
        Me.fldAddSum_14.Left = 6.729167!
        Me.fldAddSum_14.MultiLine = False
        Me.fldAddSum_14.Name = "fldAddSum_14"
        Me.fldAddSum_14.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.fldAddSum_14.Text = Nothing
        Me.fldAddSum_14.Top = 0.03125!
        Me.fldAddSum_14.Width = 0.2604167!
        '
        'AReportHxSvcList
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.5905512!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.5905512!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.010417!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; font-s" & _
                    "ize: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'Times New Roman'; font-style: italic; font-variant: inherit; font-weight: bol" & _
                    "d; font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; font-s" & _
                    "ize: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("", "Heading4", "Normal"))
        CType(Me.fldDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldWDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJoukyou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKhTanisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKsTanisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHkfSyhBrf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHkfSyhLnc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHkfSyhSpr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHkfKnsDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAdd_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAdd_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAdd_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAdd_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAdd_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAdd_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAdd_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAdd_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAdd_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAdd_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAdd_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAdd_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAdd_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAdd_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTopMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTopYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdd_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdd_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdd_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdd_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdd_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdd_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdd_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdd_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdd_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdd_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdd_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdd_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdd_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdd_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKhTanisuSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKsTanisuSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHkfSyhBrfSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHkfSyhLncSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHkfSyhSprSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHkfKnsDaySum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAddSum_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAddSum_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAddSum_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAddSum_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAddSum_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAddSum_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAddSum_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAddSum_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAddSum_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAddSum_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAddSum_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAddSum_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAddSum_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAddSum_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
