<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportSeikyu2Ren
    Inherits DataDynamics.ActiveReports.ActiveReport

    'Form は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'デザイナーで必要です。
    'メモ: 以下のプロシージャはデザイナーで必要です。
    'デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AReportSeikyu2Ren))
        Me.Detail = New DataDynamics.ActiveReports.Detail()
        Me.Shape1 = New DataDynamics.ActiveReports.Shape()
        Me.linCutLine = New DataDynamics.ActiveReports.Line()
        Me.fldTitle = New DataDynamics.ActiveReports.TextBox()
        Me.lblJyukyuusyaNM1 = New DataDynamics.ActiveReports.Label()
        Me.fldJkyMei = New DataDynamics.ActiveReports.TextBox()
        Me.lblShienhiTitle1 = New DataDynamics.ActiveReports.Label()
        Me.lblShienhigaiTitle1 = New DataDynamics.ActiveReports.Label()
        Me.lblHiyouGoukeiTitle1 = New DataDynamics.ActiveReports.Label()
        Me.fldRslSkyGaku = New DataDynamics.ActiveReports.TextBox()
        Me.lblJigyousyaZip1 = New DataDynamics.ActiveReports.Label()
        Me.fldJgyMei = New DataDynamics.ActiveReports.TextBox()
        Me.fldJgyAddress = New DataDynamics.ActiveReports.TextBox()
        Me.fldJgyTel = New DataDynamics.ActiveReports.TextBox()
        Me.lblJigyousyaTel1 = New DataDynamics.ActiveReports.Label()
        Me.fldJgyPostCD = New DataDynamics.ActiveReports.TextBox()
        Me.lblJigyousyaIn1 = New DataDynamics.ActiveReports.Label()
        Me.fldDate = New DataDynamics.ActiveReports.TextBox()
        Me.lblInf11 = New DataDynamics.ActiveReports.Label()
        Me.lblRiyouKikan1 = New DataDynamics.ActiveReports.Label()
        Me.fldFromDay = New DataDynamics.ActiveReports.TextBox()
        Me.lblEqual1 = New DataDynamics.ActiveReports.Label()
        Me.fldInfMsg = New DataDynamics.ActiveReports.TextBox()
        Me.fldDateTitle = New DataDynamics.ActiveReports.TextBox()
        Me.lblHiyouMei1 = New DataDynamics.ActiveReports.Label()
        Me.fldSouHiyou = New DataDynamics.ActiveReports.TextBox()
        Me.lblShienhi1 = New DataDynamics.ActiveReports.Label()
        Me.fldSCSeikyuu = New DataDynamics.ActiveReports.TextBox()
        Me.lblHiyou1 = New DataDynamics.ActiveReports.Label()
        Me.lblZei1 = New DataDynamics.ActiveReports.Label()
        Me.lblKei1 = New DataDynamics.ActiveReports.Label()
        Me.fldHyoZeiNuki = New DataDynamics.ActiveReports.TextBox()
        Me.fldHyoZei = New DataDynamics.ActiveReports.TextBox()
        Me.fldHyoZeiKomi = New DataDynamics.ActiveReports.TextBox()
        Me.lblKei1No = New DataDynamics.ActiveReports.Label()
        Me.Label45 = New DataDynamics.ActiveReports.Label()
        Me.Label11 = New DataDynamics.ActiveReports.Label()
        Me.fldRyoFtn = New DataDynamics.ActiveReports.TextBox()
        Me.Label42 = New DataDynamics.ActiveReports.Label()
        Me.Label46 = New DataDynamics.ActiveReports.Label()
        Me.Label47 = New DataDynamics.ActiveReports.Label()
        Me.fldHkfKeiGak = New DataDynamics.ActiveReports.TextBox()
        Me.Label48 = New DataDynamics.ActiveReports.Label()
        Me.fldHkfScsGak = New DataDynamics.ActiveReports.TextBox()
        Me.Label49 = New DataDynamics.ActiveReports.Label()
        Me.fldHkfRfnGak = New DataDynamics.ActiveReports.TextBox()
        Me.Label51 = New DataDynamics.ActiveReports.Label()
        Me.fldJgyKanriMei = New DataDynamics.ActiveReports.TextBox()
        Me.lblShiki = New DataDynamics.ActiveReports.Label()
        Me.Label3 = New DataDynamics.ActiveReports.Label()
        Me.fldJkyAddress = New DataDynamics.ActiveReports.TextBox()
        Me.Label2 = New DataDynamics.ActiveReports.Label()
        Me.fldJkyTelephone = New DataDynamics.ActiveReports.TextBox()
        Me.Label1 = New DataDynamics.ActiveReports.Label()
        Me.lblFtnMei = New DataDynamics.ActiveReports.Label()
        Me.fldAGen = New DataDynamics.ActiveReports.TextBox()
        Me.Label29 = New DataDynamics.ActiveReports.Label()
        Me.fldJoseiGaku = New DataDynamics.ActiveReports.TextBox()
        Me.Label5 = New DataDynamics.ActiveReports.Label()
        Me.Label6 = New DataDynamics.ActiveReports.Label()
        Me.Label7 = New DataDynamics.ActiveReports.Label()
        Me.fldSCSMei = New DataDynamics.ActiveReports.TextBox()
        Me.Label4 = New DataDynamics.ActiveReports.Label()
        Me.fldJkyPostCD = New DataDynamics.ActiveReports.TextBox()
        CType(Me.fldTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJyukyuusyaNM1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShienhiTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShienhigaiTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHiyouGoukeiTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRslSkyGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyousyaZip1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyTel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyousyaTel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyPostCD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyousyaIn1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblInf11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRiyouKikan1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldFromDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEqual1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldInfMsg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDateTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHiyouMei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSouHiyou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShienhi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSCSeikyuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHiyou1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoZeiNuki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoZeiKomi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKei1No, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHkfKeiGak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHkfScsGak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHkfRfnGak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyKanriMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShiki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyTelephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFtnMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAGen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJoseiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSCSMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyPostCD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Shape1, Me.linCutLine, Me.fldTitle, Me.lblJyukyuusyaNM1, Me.fldJkyMei, Me.lblShienhiTitle1, Me.lblShienhigaiTitle1, Me.lblHiyouGoukeiTitle1, Me.fldRslSkyGaku, Me.lblJigyousyaZip1, Me.fldJgyMei, Me.fldJgyAddress, Me.fldJgyTel, Me.lblJigyousyaTel1, Me.fldJgyPostCD, Me.lblJigyousyaIn1, Me.fldDate, Me.lblInf11, Me.lblRiyouKikan1, Me.fldFromDay, Me.lblEqual1, Me.fldInfMsg, Me.fldDateTitle, Me.lblHiyouMei1, Me.fldSouHiyou, Me.lblShienhi1, Me.fldSCSeikyuu, Me.lblHiyou1, Me.lblZei1, Me.lblKei1, Me.fldHyoZeiNuki, Me.fldHyoZei, Me.fldHyoZeiKomi, Me.lblKei1No, Me.Label45, Me.Label11, Me.fldRyoFtn, Me.Label42, Me.Label46, Me.Label47, Me.fldHkfKeiGak, Me.Label48, Me.fldHkfScsGak, Me.Label49, Me.fldHkfRfnGak, Me.Label51, Me.fldJgyKanriMei, Me.lblShiki, Me.Label3, Me.fldJkyAddress, Me.Label2, Me.fldJkyTelephone, Me.Label1, Me.lblFtnMei, Me.fldAGen, Me.Label29, Me.fldJoseiGaku, Me.Label5, Me.Label6, Me.Label7, Me.fldSCSMei, Me.Label4, Me.fldJkyPostCD})
        Me.Detail.Height = 5.208661!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Shape1
        '
        Me.Shape1.Height = 4.875!
        Me.Shape1.Left = 0.1653543!
        Me.Shape1.LineWeight = 3.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = 9.999999!
        Me.Shape1.Top = 0.08267716!
        Me.Shape1.Width = 7.083333!
        '
        'linCutLine
        '
        Me.linCutLine.Height = 0.0!
        Me.linCutLine.Left = 0.05208333!
        Me.linCutLine.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.linCutLine.LineWeight = 3.0!
        Me.linCutLine.Name = "linCutLine"
        Me.linCutLine.Top = 5.114583!
        Me.linCutLine.Width = 7.364583!
        Me.linCutLine.X1 = 0.05208333!
        Me.linCutLine.X2 = 7.416667!
        Me.linCutLine.Y1 = 5.114583!
        Me.linCutLine.Y2 = 5.114583!
        '
        'fldTitle
        '
        Me.fldTitle.CanGrow = False
        Me.fldTitle.Height = 0.3020833!
        Me.fldTitle.Left = 0.21875!
        Me.fldTitle.MultiLine = False
        Me.fldTitle.Name = "fldTitle"
        Me.fldTitle.Style = "font-size: 14.5pt; font-weight: bold; text-align: center; vertical-align: middle"
        Me.fldTitle.Text = "給付費請求書"
        Me.fldTitle.Top = 0.1458333!
        Me.fldTitle.Width = 6.979167!
        '
        'lblJyukyuusyaNM1
        '
        Me.lblJyukyuusyaNM1.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblJyukyuusyaNM1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblJyukyuusyaNM1.Height = 0.1968504!
        Me.lblJyukyuusyaNM1.HyperLink = Nothing
        Me.lblJyukyuusyaNM1.Left = 0.3019685!
        Me.lblJyukyuusyaNM1.Name = "lblJyukyuusyaNM1"
        Me.lblJyukyuusyaNM1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11.5pt; font-weight: bold; vertical-align: middle" &
            ""
        Me.lblJyukyuusyaNM1.Text = "氏名：　　　　　　　　　　　　様"
        Me.lblJyukyuusyaNM1.Top = 0.6574803!
        Me.lblJyukyuusyaNM1.Width = 2.670866!
        '
        'fldJkyMei
        '
        Me.fldJkyMei.CanGrow = False
        Me.fldJkyMei.Height = 0.1968504!
        Me.fldJkyMei.Left = 0.7874016!
        Me.fldJkyMei.MultiLine = False
        Me.fldJkyMei.Name = "fldJkyMei"
        Me.fldJkyMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11.5pt; font-weight: bold; text-align: center; ve" &
            "rtical-align: top"
        Me.fldJkyMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５　１２３４５６７８９●１２３４５６７" &
            "８９●１２３４５"
        Me.fldJkyMei.Top = 0.6574803!
        Me.fldJkyMei.Width = 1.885827!
        '
        'lblShienhiTitle1
        '
        Me.lblShienhiTitle1.Height = 0.2083333!
        Me.lblShienhiTitle1.HyperLink = Nothing
        Me.lblShienhiTitle1.Left = 0.2708333!
        Me.lblShienhiTitle1.Name = "lblShienhiTitle1"
        Me.lblShienhiTitle1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; font-weight: bold; vertical-align: middle" &
            ""
        Me.lblShienhiTitle1.Text = "1.給付費"
        Me.lblShienhiTitle1.Top = 1.75!
        Me.lblShienhiTitle1.Width = 1.177083!
        '
        'lblShienhigaiTitle1
        '
        Me.lblShienhigaiTitle1.Height = 0.2083333!
        Me.lblShienhigaiTitle1.HyperLink = Nothing
        Me.lblShienhigaiTitle1.Left = 0.2708333!
        Me.lblShienhigaiTitle1.Name = "lblShienhigaiTitle1"
        Me.lblShienhigaiTitle1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; font-weight: bold; vertical-align: middle" &
            ""
        Me.lblShienhigaiTitle1.Text = "3.特定費用・特定日常費"
        Me.lblShienhigaiTitle1.Top = 2.625!
        Me.lblShienhigaiTitle1.Width = 2.020833!
        '
        'lblHiyouGoukeiTitle1
        '
        Me.lblHiyouGoukeiTitle1.Height = 0.2083333!
        Me.lblHiyouGoukeiTitle1.HyperLink = Nothing
        Me.lblHiyouGoukeiTitle1.Left = 0.2708333!
        Me.lblHiyouGoukeiTitle1.Name = "lblHiyouGoukeiTitle1"
        Me.lblHiyouGoukeiTitle1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; font-weight: bold; vertical-align: middle" &
            ""
        Me.lblHiyouGoukeiTitle1.Text = "4.費用合計"
        Me.lblHiyouGoukeiTitle1.Top = 3.5!
        Me.lblHiyouGoukeiTitle1.Width = 0.9895833!
        '
        'fldRslSkyGaku
        '
        Me.fldRslSkyGaku.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRslSkyGaku.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRslSkyGaku.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRslSkyGaku.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRslSkyGaku.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRslSkyGaku.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRslSkyGaku.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRslSkyGaku.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRslSkyGaku.Height = 0.2708333!
        Me.fldRslSkyGaku.Left = 4.104167!
        Me.fldRslSkyGaku.Name = "fldRslSkyGaku"
        Me.fldRslSkyGaku.OutputFormat = resources.GetString("fldRslSkyGaku.OutputFormat")
        Me.fldRslSkyGaku.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; font-weight: bold; text-align: right; vertic" &
            "al-align: middle"
        Me.fldRslSkyGaku.Text = Nothing
        Me.fldRslSkyGaku.Top = 4.0625!
        Me.fldRslSkyGaku.Width = 1.375!
        '
        'lblJigyousyaZip1
        '
        Me.lblJigyousyaZip1.Height = 0.125!
        Me.lblJigyousyaZip1.HyperLink = Nothing
        Me.lblJigyousyaZip1.Left = 4.093701!
        Me.lblJigyousyaZip1.Name = "lblJigyousyaZip1"
        Me.lblJigyousyaZip1.Style = "font-size: 9pt; vertical-align: top"
        Me.lblJigyousyaZip1.Text = "〒"
        Me.lblJigyousyaZip1.Top = 0.9480315!
        Me.lblJigyousyaZip1.Width = 0.1666667!
        '
        'fldJgyMei
        '
        Me.fldJgyMei.CanGrow = False
        Me.fldJgyMei.Height = 0.3122047!
        Me.fldJgyMei.Left = 4.093701!
        Me.fldJgyMei.Name = "fldJgyMei"
        Me.fldJgyMei.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: bottom"
        Me.fldJgyMei.Text = "あいうえおかきくけこさしすせそたちつてとなにぬねのはひふへほまみむめも"
        Me.fldJgyMei.Top = 0.6149607!
        Me.fldJgyMei.Width = 3.0625!
        '
        'fldJgyAddress
        '
        Me.fldJgyAddress.CanGrow = False
        Me.fldJgyAddress.Height = 0.2812341!
        Me.fldJgyAddress.Left = 4.093701!
        Me.fldJgyAddress.Name = "fldJgyAddress"
        Me.fldJgyAddress.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; vertical-align: middle"
        Me.fldJgyAddress.Text = "あいうえおかきくけこさしすせそたちつてとなにぬねのはひふへほまみむめも"
        Me.fldJgyAddress.Top = 1.072835!
        Me.fldJgyAddress.Width = 3.0625!
        '
        'fldJgyTel
        '
        Me.fldJgyTel.Height = 0.1574803!
        Me.fldJgyTel.Left = 4.519685!
        Me.fldJgyTel.Name = "fldJgyTel"
        Me.fldJgyTel.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle"
        Me.fldJgyTel.Text = "999-9999-9999"
        Me.fldJgyTel.Top = 1.53937!
        Me.fldJgyTel.Width = 1.25!
        '
        'lblJigyousyaTel1
        '
        Me.lblJigyousyaTel1.Height = 0.1574803!
        Me.lblJigyousyaTel1.HyperLink = Nothing
        Me.lblJigyousyaTel1.Left = 4.248032!
        Me.lblJigyousyaTel1.Name = "lblJigyousyaTel1"
        Me.lblJigyousyaTel1.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle"
        Me.lblJigyousyaTel1.Text = "Tel"
        Me.lblJigyousyaTel1.Top = 1.53937!
        Me.lblJigyousyaTel1.Width = 0.2708333!
        '
        'fldJgyPostCD
        '
        Me.fldJgyPostCD.Height = 0.125!
        Me.fldJgyPostCD.Left = 4.249951!
        Me.fldJgyPostCD.Name = "fldJgyPostCD"
        Me.fldJgyPostCD.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; vertical-align: top"
        Me.fldJgyPostCD.Text = "999-9999"
        Me.fldJgyPostCD.Top = 0.9480315!
        Me.fldJgyPostCD.Width = 0.5729167!
        '
        'lblJigyousyaIn1
        '
        Me.lblJigyousyaIn1.Height = 0.1666667!
        Me.lblJigyousyaIn1.HyperLink = Nothing
        Me.lblJigyousyaIn1.Left = 5.779528!
        Me.lblJigyousyaIn1.Name = "lblJigyousyaIn1"
        Me.lblJigyousyaIn1.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle"
        Me.lblJigyousyaIn1.Text = "印"
        Me.lblJigyousyaIn1.Top = 1.354331!
        Me.lblJigyousyaIn1.Width = 0.2708333!
        '
        'fldDate
        '
        Me.fldDate.Height = 0.1979167!
        Me.fldDate.Left = 4.489583!
        Me.fldDate.Name = "fldDate"
        Me.fldDate.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11.5pt; text-align: right; vertical-align: middl" &
            "e"
        Me.fldDate.Text = "平成88年88月88日"
        Me.fldDate.Top = 4.40625!
        Me.fldDate.Width = 1.375!
        '
        'lblInf11
        '
        Me.lblInf11.Height = 0.1979167!
        Me.lblInf11.HyperLink = Nothing
        Me.lblInf11.Left = 3.833333!
        Me.lblInf11.Name = "lblInf11"
        Me.lblInf11.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11.5pt; vertical-align: middle"
        Me.lblInf11.Text = "上記金額を"
        Me.lblInf11.Top = 4.677083!
        Me.lblInf11.Width = 0.8333333!
        '
        'lblRiyouKikan1
        '
        Me.lblRiyouKikan1.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRiyouKikan1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRiyouKikan1.Height = 0.1979167!
        Me.lblRiyouKikan1.HyperLink = Nothing
        Me.lblRiyouKikan1.Left = 0.3020833!
        Me.lblRiyouKikan1.Name = "lblRiyouKikan1"
        Me.lblRiyouKikan1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11.5pt; vertical-align: middle"
        Me.lblRiyouKikan1.Text = "ご利用期間："
        Me.lblRiyouKikan1.Top = 1.444882!
        Me.lblRiyouKikan1.Width = 3.135417!
        '
        'fldFromDay
        '
        Me.fldFromDay.Height = 0.1979167!
        Me.fldFromDay.Left = 1.395833!
        Me.fldFromDay.Name = "fldFromDay"
        Me.fldFromDay.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11.5pt; vertical-align: middle"
        Me.fldFromDay.Text = "平成99年99月99日 ～ 99日"
        Me.fldFromDay.Top = 1.444882!
        Me.fldFromDay.Width = 2.041667!
        '
        'lblEqual1
        '
        Me.lblEqual1.Height = 0.1979167!
        Me.lblEqual1.HyperLink = Nothing
        Me.lblEqual1.Left = 3.822917!
        Me.lblEqual1.Name = "lblEqual1"
        Me.lblEqual1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11.5pt; text-align: center; vertical-align: mid" &
            "dle"
        Me.lblEqual1.Text = "＝"
        Me.lblEqual1.Top = 4.0625!
        Me.lblEqual1.Width = 0.25!
        '
        'fldInfMsg
        '
        Me.fldInfMsg.Height = 0.1979167!
        Me.fldInfMsg.Left = 4.635417!
        Me.fldInfMsg.Name = "fldInfMsg"
        Me.fldInfMsg.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11.5pt; vertical-align: middle"
        Me.fldInfMsg.Text = "ご請求申し上げます。"
        Me.fldInfMsg.Top = 4.677083!
        Me.fldInfMsg.Width = 1.666667!
        '
        'fldDateTitle
        '
        Me.fldDateTitle.Height = 0.1979167!
        Me.fldDateTitle.Left = 3.833333!
        Me.fldDateTitle.Name = "fldDateTitle"
        Me.fldDateTitle.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11.5pt; vertical-align: middle"
        Me.fldDateTitle.Text = "請求日："
        Me.fldDateTitle.Top = 4.40625!
        Me.fldDateTitle.Width = 0.71875!
        '
        'lblHiyouMei1
        '
        Me.lblHiyouMei1.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHiyouMei1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblHiyouMei1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHiyouMei1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblHiyouMei1.Height = 0.2083333!
        Me.lblHiyouMei1.HyperLink = Nothing
        Me.lblHiyouMei1.Left = 0.3334646!
        Me.lblHiyouMei1.Name = "lblHiyouMei1"
        Me.lblHiyouMei1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.lblHiyouMei1.Text = "総費用額"
        Me.lblHiyouMei1.Top = 2.041732!
        Me.lblHiyouMei1.Width = 0.8267716!
        '
        'fldSouHiyou
        '
        Me.fldSouHiyou.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSouHiyou.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSouHiyou.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSouHiyou.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSouHiyou.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSouHiyou.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSouHiyou.Height = 0.25!
        Me.fldSouHiyou.Left = 0.3334646!
        Me.fldSouHiyou.Name = "fldSouHiyou"
        Me.fldSouHiyou.OutputFormat = resources.GetString("fldSouHiyou.OutputFormat")
        Me.fldSouHiyou.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: right; vertical-align: middle"
        Me.fldSouHiyou.Text = "1234567890"
        Me.fldSouHiyou.Top = 2.25!
        Me.fldSouHiyou.Width = 0.8267716!
        '
        'lblShienhi1
        '
        Me.lblShienhi1.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblShienhi1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblShienhi1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblShienhi1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblShienhi1.Height = 0.2083333!
        Me.lblShienhi1.HyperLink = Nothing
        Me.lblShienhi1.Left = 1.161417!
        Me.lblShienhi1.Name = "lblShienhi1"
        Me.lblShienhi1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.lblShienhi1.Text = "市町村請求額"
        Me.lblShienhi1.Top = 2.041732!
        Me.lblShienhi1.Width = 0.8267716!
        '
        'fldSCSeikyuu
        '
        Me.fldSCSeikyuu.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSCSeikyuu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSCSeikyuu.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSCSeikyuu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSCSeikyuu.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSCSeikyuu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSCSeikyuu.Height = 0.25!
        Me.fldSCSeikyuu.Left = 1.161417!
        Me.fldSCSeikyuu.Name = "fldSCSeikyuu"
        Me.fldSCSeikyuu.OutputFormat = resources.GetString("fldSCSeikyuu.OutputFormat")
        Me.fldSCSeikyuu.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: right; vertical-align: middle"
        Me.fldSCSeikyuu.Text = Nothing
        Me.fldSCSeikyuu.Top = 2.25!
        Me.fldSCSeikyuu.Width = 0.8267716!
        '
        'lblHiyou1
        '
        Me.lblHiyou1.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHiyou1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblHiyou1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHiyou1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblHiyou1.Height = 0.2083333!
        Me.lblHiyou1.HyperLink = Nothing
        Me.lblHiyou1.Left = 0.3334646!
        Me.lblHiyou1.Name = "lblHiyou1"
        Me.lblHiyou1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.lblHiyou1.Text = "費用計"
        Me.lblHiyou1.Top = 2.916536!
        Me.lblHiyou1.Width = 0.8267716!
        '
        'lblZei1
        '
        Me.lblZei1.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblZei1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblZei1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblZei1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblZei1.Height = 0.2083333!
        Me.lblZei1.HyperLink = Nothing
        Me.lblZei1.Left = 1.161417!
        Me.lblZei1.Name = "lblZei1"
        Me.lblZei1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.lblZei1.Text = "消費税"
        Me.lblZei1.Top = 2.916536!
        Me.lblZei1.Width = 0.8267716!
        '
        'lblKei1
        '
        Me.lblKei1.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKei1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblKei1.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKei1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblKei1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKei1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblKei1.Height = 0.2083333!
        Me.lblKei1.HyperLink = Nothing
        Me.lblKei1.Left = 1.988189!
        Me.lblKei1.Name = "lblKei1"
        Me.lblKei1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.lblKei1.Text = "計"
        Me.lblKei1.Top = 2.916536!
        Me.lblKei1.Width = 0.8267716!
        '
        'fldHyoZeiNuki
        '
        Me.fldHyoZeiNuki.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoZeiNuki.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHyoZeiNuki.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoZeiNuki.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHyoZeiNuki.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoZeiNuki.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoZeiNuki.Height = 0.25!
        Me.fldHyoZeiNuki.Left = 0.3334646!
        Me.fldHyoZeiNuki.Name = "fldHyoZeiNuki"
        Me.fldHyoZeiNuki.OutputFormat = resources.GetString("fldHyoZeiNuki.OutputFormat")
        Me.fldHyoZeiNuki.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: right; vertical-align: middle"
        Me.fldHyoZeiNuki.Text = Nothing
        Me.fldHyoZeiNuki.Top = 3.124803!
        Me.fldHyoZeiNuki.Width = 0.8267716!
        '
        'fldHyoZei
        '
        Me.fldHyoZei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoZei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHyoZei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoZei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoZei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoZei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoZei.Height = 0.25!
        Me.fldHyoZei.Left = 1.161417!
        Me.fldHyoZei.Name = "fldHyoZei"
        Me.fldHyoZei.OutputFormat = resources.GetString("fldHyoZei.OutputFormat")
        Me.fldHyoZei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: right; vertical-align: middle"
        Me.fldHyoZei.Text = Nothing
        Me.fldHyoZei.Top = 3.124803!
        Me.fldHyoZei.Width = 0.8267716!
        '
        'fldHyoZeiKomi
        '
        Me.fldHyoZeiKomi.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoZeiKomi.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHyoZeiKomi.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoZeiKomi.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoZeiKomi.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoZeiKomi.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHyoZeiKomi.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoZeiKomi.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoZeiKomi.Height = 0.25!
        Me.fldHyoZeiKomi.Left = 1.988189!
        Me.fldHyoZeiKomi.Name = "fldHyoZeiKomi"
        Me.fldHyoZeiKomi.OutputFormat = resources.GetString("fldHyoZeiKomi.OutputFormat")
        Me.fldHyoZeiKomi.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: right; vertical-align: middle"
        Me.fldHyoZeiKomi.Text = Nothing
        Me.fldHyoZeiKomi.Top = 3.124803!
        Me.fldHyoZeiKomi.Width = 0.8267716!
        '
        'lblKei1No
        '
        Me.lblKei1No.Height = 0.1145833!
        Me.lblKei1No.HyperLink = Nothing
        Me.lblKei1No.Left = 1.988189!
        Me.lblKei1No.Name = "lblKei1No"
        Me.lblKei1No.Style = "font-family: 'ＭＳ ゴシック'; font-size: 5.5pt; vertical-align: middle"
        Me.lblKei1No.Text = "⑥"
        Me.lblKei1No.Top = 3.124803!
        Me.lblKei1No.Width = 0.1458333!
        '
        'Label45
        '
        Me.Label45.Height = 0.1665352!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 5.520866!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label45.Text = "円"
        Me.Label45.Top = 4.166929!
        Me.Label45.Width = 0.2708333!
        '
        'Label11
        '
        Me.Label11.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label11.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label11.Height = 0.2083333!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 3.641732!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label11.Text = "利用者負担額"
        Me.Label11.Top = 2.041732!
        Me.Label11.Width = 0.8267716!
        '
        'fldRyoFtn
        '
        Me.fldRyoFtn.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtn.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtn.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtn.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtn.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtn.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtn.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtn.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtn.Height = 0.25!
        Me.fldRyoFtn.Left = 3.641732!
        Me.fldRyoFtn.Name = "fldRyoFtn"
        Me.fldRyoFtn.OutputFormat = resources.GetString("fldRyoFtn.OutputFormat")
        Me.fldRyoFtn.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: right; vertical-align: middle"
        Me.fldRyoFtn.Text = Nothing
        Me.fldRyoFtn.Top = 2.25!
        Me.fldRyoFtn.Width = 0.8267716!
        '
        'Label42
        '
        Me.Label42.Height = 0.1145833!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 3.641732!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-family: 'ＭＳ ゴシック'; font-size: 5.5pt; vertical-align: middle"
        Me.Label42.Text = "③"
        Me.Label42.Top = 2.250065!
        Me.Label42.Width = 0.1458333!
        '
        'Label46
        '
        Me.Label46.Height = 0.2083333!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 4.559055!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; font-weight: bold; vertical-align: middle" &
            ""
        Me.Label46.Text = "2.補足給付対象費用"
        Me.Label46.Top = 1.75!
        Me.Label46.Width = 1.708333!
        '
        'Label47
        '
        Me.Label47.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label47.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label47.Height = 0.2083333!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 4.622047!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label47.Text = "実費算定額"
        Me.Label47.Top = 2.041732!
        Me.Label47.Width = 0.8267716!
        '
        'fldHkfKeiGak
        '
        Me.fldHkfKeiGak.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfKeiGak.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHkfKeiGak.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfKeiGak.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHkfKeiGak.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfKeiGak.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfKeiGak.Height = 0.25!
        Me.fldHkfKeiGak.Left = 4.622047!
        Me.fldHkfKeiGak.Name = "fldHkfKeiGak"
        Me.fldHkfKeiGak.OutputFormat = resources.GetString("fldHkfKeiGak.OutputFormat")
        Me.fldHkfKeiGak.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: right; vertical-align: middle"
        Me.fldHkfKeiGak.Text = Nothing
        Me.fldHkfKeiGak.Top = 2.25!
        Me.fldHkfKeiGak.Width = 0.8267716!
        '
        'Label48
        '
        Me.Label48.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label48.Height = 0.2083333!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 5.448819!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label48.Text = "補足給付額"
        Me.Label48.Top = 2.041732!
        Me.Label48.Width = 0.8267716!
        '
        'fldHkfScsGak
        '
        Me.fldHkfScsGak.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfScsGak.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHkfScsGak.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfScsGak.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfScsGak.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfScsGak.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfScsGak.Height = 0.25!
        Me.fldHkfScsGak.Left = 5.448819!
        Me.fldHkfScsGak.Name = "fldHkfScsGak"
        Me.fldHkfScsGak.OutputFormat = resources.GetString("fldHkfScsGak.OutputFormat")
        Me.fldHkfScsGak.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: right; vertical-align: middle"
        Me.fldHkfScsGak.Text = Nothing
        Me.fldHkfScsGak.Top = 2.25!
        Me.fldHkfScsGak.Width = 0.8267716!
        '
        'Label49
        '
        Me.Label49.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label49.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label49.Height = 0.2083333!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 6.275591!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label49.Text = "利用者負担額"
        Me.Label49.Top = 2.041732!
        Me.Label49.Width = 0.8267716!
        '
        'fldHkfRfnGak
        '
        Me.fldHkfRfnGak.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfRfnGak.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHkfRfnGak.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfRfnGak.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfRfnGak.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfRfnGak.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHkfRfnGak.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfRfnGak.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfRfnGak.Height = 0.25!
        Me.fldHkfRfnGak.Left = 6.275591!
        Me.fldHkfRfnGak.Name = "fldHkfRfnGak"
        Me.fldHkfRfnGak.OutputFormat = resources.GetString("fldHkfRfnGak.OutputFormat")
        Me.fldHkfRfnGak.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: right; vertical-align: middle"
        Me.fldHkfRfnGak.Text = "1234567890"
        Me.fldHkfRfnGak.Top = 2.25!
        Me.fldHkfRfnGak.Width = 0.8267716!
        '
        'Label51
        '
        Me.Label51.Height = 0.1145833!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 6.27559!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "font-family: 'ＭＳ ゴシック'; font-size: 5.5pt; vertical-align: middle"
        Me.Label51.Text = "⑤"
        Me.Label51.Top = 2.25!
        Me.Label51.Width = 0.1458333!
        '
        'fldJgyKanriMei
        '
        Me.fldJgyKanriMei.CanGrow = False
        Me.fldJgyKanriMei.Height = 0.1666667!
        Me.fldJgyKanriMei.Left = 4.094488!
        Me.fldJgyKanriMei.MultiLine = False
        Me.fldJgyKanriMei.Name = "fldJgyKanriMei"
        Me.fldJgyKanriMei.Style = "color: Black; font-family: 'ＭＳ ゴシック'"
        Me.fldJgyKanriMei.Text = "あいうえおかきくけこ"
        Me.fldJgyKanriMei.Top = 1.354331!
        Me.fldJgyKanriMei.Width = 1.5625!
        '
        'lblShiki
        '
        Me.lblShiki.Height = 0.1979167!
        Me.lblShiki.HyperLink = Nothing
        Me.lblShiki.Left = 0.5520833!
        Me.lblShiki.MultiLine = False
        Me.lblShiki.Name = "lblShiki"
        Me.lblShiki.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle"
        Me.lblShiki.Text = "①市町村請求額＋②自治体助成額＋③給付費負担額＋④補足給付額＋⑤補足給付負担額＋⑥特定費用計"
        Me.lblShiki.Top = 3.791667!
        Me.lblShiki.Width = 6.552083!
        '
        'Label3
        '
        Me.Label3.Height = 0.2677166!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.511811!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 8.5pt; vertical-align: middle"
        Me.Label3.Text = "ご住所："
        Me.Label3.Top = 0.8740157!
        Me.Label3.Width = 0.511811!
        '
        'fldJkyAddress
        '
        Me.fldJkyAddress.CanGrow = False
        Me.fldJkyAddress.Height = 0.2677166!
        Me.fldJkyAddress.Left = 1.023622!
        Me.fldJkyAddress.Name = "fldJkyAddress"
        Me.fldJkyAddress.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8.5pt; vertical-align: middle"
        Me.fldJkyAddress.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●"
        Me.fldJkyAddress.Top = 1.0!
        Me.fldJkyAddress.Width = 3.009843!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.5118111!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 8.5pt; vertical-align: middle"
        Me.Label2.Text = "ＴＥＬ："
        Me.Label2.Top = 1.267717!
        Me.Label2.Width = 0.511811!
        '
        'fldJkyTelephone
        '
        Me.fldJkyTelephone.CanGrow = False
        Me.fldJkyTelephone.Height = 0.1666667!
        Me.fldJkyTelephone.Left = 1.023622!
        Me.fldJkyTelephone.Name = "fldJkyTelephone"
        Me.fldJkyTelephone.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8.5pt; vertical-align: bottom"
        Me.fldJkyTelephone.Text = "12345-6789-0123"
        Me.fldJkyTelephone.Top = 1.267717!
        Me.fldJkyTelephone.Width = 2.043701!
        '
        'Label1
        '
        Me.Label1.Height = 0.1145833!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.161417!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 5.5pt; vertical-align: middle"
        Me.Label1.Text = "①"
        Me.Label1.Top = 2.25!
        Me.Label1.Width = 0.1458333!
        '
        'lblFtnMei
        '
        Me.lblFtnMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFtnMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblFtnMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFtnMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblFtnMei.Height = 0.2083333!
        Me.lblFtnMei.HyperLink = Nothing
        Me.lblFtnMei.Left = 1.988189!
        Me.lblFtnMei.Name = "lblFtnMei"
        Me.lblFtnMei.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-ali" &
            "gn: middle"
        Me.lblFtnMei.Text = "Ａ型減免額"
        Me.lblFtnMei.Top = 2.041732!
        Me.lblFtnMei.Width = 0.8267716!
        '
        'fldAGen
        '
        Me.fldAGen.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAGen.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAGen.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAGen.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAGen.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAGen.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAGen.Height = 0.25!
        Me.fldAGen.Left = 1.988189!
        Me.fldAGen.Name = "fldAGen"
        Me.fldAGen.OutputFormat = resources.GetString("fldAGen.OutputFormat")
        Me.fldAGen.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: right; vertical-align: middle"
        Me.fldAGen.Text = Nothing
        Me.fldAGen.Top = 2.25!
        Me.fldAGen.Width = 0.8267716!
        '
        'Label29
        '
        Me.Label29.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label29.Height = 0.2083333!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 2.814961!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label29.Text = "自治体助成額"
        Me.Label29.Top = 2.041732!
        Me.Label29.Width = 0.8267716!
        '
        'fldJoseiGaku
        '
        Me.fldJoseiGaku.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJoseiGaku.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJoseiGaku.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJoseiGaku.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJoseiGaku.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJoseiGaku.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJoseiGaku.Height = 0.25!
        Me.fldJoseiGaku.Left = 2.814961!
        Me.fldJoseiGaku.Name = "fldJoseiGaku"
        Me.fldJoseiGaku.OutputFormat = resources.GetString("fldJoseiGaku.OutputFormat")
        Me.fldJoseiGaku.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: right; vertical-align: middle"
        Me.fldJoseiGaku.Text = Nothing
        Me.fldJoseiGaku.Top = 2.25!
        Me.fldJoseiGaku.Width = 0.8267716!
        '
        'Label5
        '
        Me.Label5.Height = 0.1145833!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.814961!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 5.5pt; vertical-align: middle"
        Me.Label5.Text = "②"
        Me.Label5.Top = 2.25!
        Me.Label5.Width = 0.1458333!
        '
        'Label6
        '
        Me.Label6.Height = 0.1145833!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.448819!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 5.5pt; vertical-align: middle"
        Me.Label6.Text = "④"
        Me.Label6.Top = 2.25!
        Me.Label6.Width = 0.1458333!
        '
        'Label7
        '
        Me.Label7.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.1979167!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 2.933071!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 11.5pt; vertical-align: middle"
        Me.Label7.Text = "請求先市町村："
        Me.Label7.Top = 2.916536!
        Me.Label7.Width = 4.192914!
        '
        'fldSCSMei
        '
        Me.fldSCSMei.CanGrow = False
        Me.fldSCSMei.Height = 0.1979167!
        Me.fldSCSMei.Left = 4.055118!
        Me.fldSCSMei.MultiLine = False
        Me.fldSCSMei.Name = "fldSCSMei"
        Me.fldSCSMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11.5pt; vertical-align: middle"
        Me.fldSCSMei.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSCSMei.Top = 2.916536!
        Me.fldSCSMei.Width = 3.070866!
        '
        'Label4
        '
        Me.Label4.Height = 0.125!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.023622!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 9pt; vertical-align: top"
        Me.Label4.Text = "〒"
        Me.Label4.Top = 0.8740157!
        Me.Label4.Width = 0.1666667!
        '
        'fldJkyPostCD
        '
        Me.fldJkyPostCD.Height = 0.125!
        Me.fldJkyPostCD.Left = 1.188976!
        Me.fldJkyPostCD.Name = "fldJkyPostCD"
        Me.fldJkyPostCD.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; vertical-align: top"
        Me.fldJkyPostCD.Text = "999-9999"
        Me.fldJkyPostCD.Top = 0.8740157!
        Me.fldJkyPostCD.Width = 0.5729167!
        '
        'AReportSeikyu2Ren
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.4330709!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.7083335!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.5!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bol" &
            "d; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'Times New Roman'; font-style: italic; font-variant: inherit; font-weight: " &
            "bold; font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; fo" &
            "nt-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("", "Heading4", "Normal"))
        CType(Me.fldTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJyukyuusyaNM1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShienhiTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShienhigaiTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHiyouGoukeiTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRslSkyGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyousyaZip1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyTel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyousyaTel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyPostCD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyousyaIn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInf11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRiyouKikan1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldFromDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEqual1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldInfMsg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDateTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHiyouMei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSouHiyou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShienhi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSCSeikyuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHiyou1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoZeiNuki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoZeiKomi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKei1No, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHkfKeiGak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHkfScsGak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHkfRfnGak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyKanriMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShiki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyTelephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFtnMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAGen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJoseiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSCSMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyPostCD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents Shape1 As DataDynamics.ActiveReports.Shape
    Private WithEvents linCutLine As DataDynamics.ActiveReports.Line
    Private WithEvents fldTitle As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblJyukyuusyaNM1 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJkyMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblShienhiTitle1 As DataDynamics.ActiveReports.Label
    Private WithEvents lblShienhigaiTitle1 As DataDynamics.ActiveReports.Label
    Private WithEvents lblHiyouGoukeiTitle1 As DataDynamics.ActiveReports.Label
    Private WithEvents fldRslSkyGaku As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblJigyousyaZip1 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyAddress As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyTel As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblJigyousyaTel1 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyPostCD As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblJigyousyaIn1 As DataDynamics.ActiveReports.Label
    Private WithEvents fldDate As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblInf11 As DataDynamics.ActiveReports.Label
    Private WithEvents lblRiyouKikan1 As DataDynamics.ActiveReports.Label
    Private WithEvents fldFromDay As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblEqual1 As DataDynamics.ActiveReports.Label
    Private WithEvents fldInfMsg As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDateTitle As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblHiyouMei1 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSouHiyou As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblShienhi1 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSCSeikyuu As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblHiyou1 As DataDynamics.ActiveReports.Label
    Private WithEvents lblZei1 As DataDynamics.ActiveReports.Label
    Private WithEvents lblKei1 As DataDynamics.ActiveReports.Label
    Private WithEvents fldHyoZeiNuki As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoZei As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoZeiKomi As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblKei1No As DataDynamics.ActiveReports.Label
    Private WithEvents Label45 As DataDynamics.ActiveReports.Label
    Private WithEvents Label29 As DataDynamics.ActiveReports.Label
    Private WithEvents Label11 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJoseiGaku As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label42 As DataDynamics.ActiveReports.Label
    Private WithEvents Label46 As DataDynamics.ActiveReports.Label
    Private WithEvents Label47 As DataDynamics.ActiveReports.Label
    Private WithEvents fldHkfKeiGak As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label48 As DataDynamics.ActiveReports.Label
    Private WithEvents fldHkfScsGak As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label49 As DataDynamics.ActiveReports.Label
    Private WithEvents fldHkfRfnGak As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label51 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyKanriMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblShiki As DataDynamics.ActiveReports.Label
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJkyAddress As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJkyTelephone As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents lblFtnMei As DataDynamics.ActiveReports.Label
    Private WithEvents fldAGen As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    Private WithEvents Label7 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSCSMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJkyPostCD As DataDynamics.ActiveReports.TextBox
End Class
