Partial Public Class AReportMeisai
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは、DataDynamics ActiveReports デザイナで必要です。
    'DataDynamics ActiveReports デザイナを使用して変更できます。
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AReportMeisai))
        Me.Detail = New DataDynamics.ActiveReports.Detail()
        Me.fldNo = New DataDynamics.ActiveReports.TextBox()
        Me.fldDay = New DataDynamics.ActiveReports.TextBox()
        Me.fldSvcMei = New DataDynamics.ActiveReports.TextBox()
        Me.fldTanka = New DataDynamics.ActiveReports.TextBox()
        Me.fldSuuryou = New DataDynamics.ActiveReports.TextBox()
        Me.fldHkfSyk = New DataDynamics.ActiveReports.TextBox()
        Me.fldHkfKns = New DataDynamics.ActiveReports.TextBox()
        Me.fldHkfKei = New DataDynamics.ActiveReports.TextBox()
        Me.fldThyKgk = New DataDynamics.ActiveReports.TextBox()
        Me.fldThyZei = New DataDynamics.ActiveReports.TextBox()
        Me.fldThyKei = New DataDynamics.ActiveReports.TextBox()
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader()
        Me.lblJigyousyaZip = New DataDynamics.ActiveReports.Label()
        Me.lblJyukyuusyaNM = New DataDynamics.ActiveReports.Label()
        Me.lblRiyouKikan = New DataDynamics.ActiveReports.Label()
        Me.lblRiyouGakuKei1 = New DataDynamics.ActiveReports.Label()
        Me.lblTitle1 = New DataDynamics.ActiveReports.Label()
        Me.fldSeikyuubi = New DataDynamics.ActiveReports.TextBox()
        Me.fldJgyMei = New DataDynamics.ActiveReports.TextBox()
        Me.fldJgyAddress = New DataDynamics.ActiveReports.TextBox()
        Me.fldJgyTelephone = New DataDynamics.ActiveReports.TextBox()
        Me.fldJkyMei = New DataDynamics.ActiveReports.TextBox()
        Me.fldSvcDay = New DataDynamics.ActiveReports.TextBox()
        Me.fldRyoSeikyuu1 = New DataDynamics.ActiveReports.TextBox()
        Me.lblNo = New DataDynamics.ActiveReports.Label()
        Me.lblRiyoubi = New DataDynamics.ActiveReports.Label()
        Me.lblRiyouNaiyou = New DataDynamics.ActiveReports.Label()
        Me.lblTanka = New DataDynamics.ActiveReports.Label()
        Me.lblShienhiTitle = New DataDynamics.ActiveReports.Label()
        Me.lblRiyouTitle = New DataDynamics.ActiveReports.Label()
        Me.lblJigyousyaTel = New DataDynamics.ActiveReports.Label()
        Me.fldJgyPostCD = New DataDynamics.ActiveReports.TextBox()
        Me.lblSuuryou = New DataDynamics.ActiveReports.Label()
        Me.lblRiyouGaku = New DataDynamics.ActiveReports.Label()
        Me.lblZei = New DataDynamics.ActiveReports.Label()
        Me.lblRiyouKei = New DataDynamics.ActiveReports.Label()
        Me.Label9 = New DataDynamics.ActiveReports.Label()
        Me.Label10 = New DataDynamics.ActiveReports.Label()
        Me.Label11 = New DataDynamics.ActiveReports.Label()
        Me.fldJgyKanriMei = New DataDynamics.ActiveReports.TextBox()
        Me.lblSyoukan = New DataDynamics.ActiveReports.Label()
        Me.Label1 = New DataDynamics.ActiveReports.Label()
        Me.fldCityMei = New DataDynamics.ActiveReports.TextBox()
        Me.Label2 = New DataDynamics.ActiveReports.Label()
        Me.fldJkyTelephone = New DataDynamics.ActiveReports.TextBox()
        Me.Label3 = New DataDynamics.ActiveReports.Label()
        Me.fldJkyAddress = New DataDynamics.ActiveReports.TextBox()
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter()
        Me.lblRiyouKeiTotalNo = New DataDynamics.ActiveReports.Label()
        Me.Label5 = New DataDynamics.ActiveReports.Label()
        Me.lblGoukei = New DataDynamics.ActiveReports.Label()
        Me.fldHkfSyhSum = New DataDynamics.ActiveReports.TextBox()
        Me.fldHkfKnsSum = New DataDynamics.ActiveReports.TextBox()
        Me.fldHkfKeiSum = New DataDynamics.ActiveReports.TextBox()
        Me.fldTkhKngSum = New DataDynamics.ActiveReports.TextBox()
        Me.fldTktZeiSum = New DataDynamics.ActiveReports.TextBox()
        Me.fldTkhKeiSm1 = New DataDynamics.ActiveReports.TextBox()
        Me.lblJikoHutanTotalNo = New DataDynamics.ActiveReports.Label()
        Me.fldPageCnt = New DataDynamics.ActiveReports.TextBox()
        Me.Label8 = New DataDynamics.ActiveReports.Label()
        Me.fldPageNo = New DataDynamics.ActiveReports.TextBox()
        Me.Label7 = New DataDynamics.ActiveReports.Label()
        Me.Label12 = New DataDynamics.ActiveReports.Label()
        Me.Label13 = New DataDynamics.ActiveReports.Label()
        Me.Label17 = New DataDynamics.ActiveReports.Label()
        Me.fldHkfKeiGak = New DataDynamics.ActiveReports.TextBox()
        Me.Label18 = New DataDynamics.ActiveReports.Label()
        Me.fldHkfScsGk1 = New DataDynamics.ActiveReports.TextBox()
        Me.Label19 = New DataDynamics.ActiveReports.Label()
        Me.fldHkfRfnSum = New DataDynamics.ActiveReports.TextBox()
        Me.Label20 = New DataDynamics.ActiveReports.Label()
        Me.fldTkhKeiSm2 = New DataDynamics.ActiveReports.TextBox()
        Me.Label26 = New DataDynamics.ActiveReports.Label()
        Me.fldRfnJgnGak = New DataDynamics.ActiveReports.TextBox()
        Me.Label30 = New DataDynamics.ActiveReports.Label()
        Me.fldAllRfnSum = New DataDynamics.ActiveReports.TextBox()
        Me.Label31 = New DataDynamics.ActiveReports.Label()
        Me.Label32 = New DataDynamics.ActiveReports.Label()
        Me.Label33 = New DataDynamics.ActiveReports.Label()
        Me.fldKfhKeiGk1 = New DataDynamics.ActiveReports.TextBox()
        Me.fldKfhScsGk1 = New DataDynamics.ActiveReports.TextBox()
        Me.Label37 = New DataDynamics.ActiveReports.Label()
        Me.Label42 = New DataDynamics.ActiveReports.Label()
        Me.Label46 = New DataDynamics.ActiveReports.Label()
        Me.Label48 = New DataDynamics.ActiveReports.Label()
        Me.lblSkgAgn = New DataDynamics.ActiveReports.Label()
        Me.Label15 = New DataDynamics.ActiveReports.Label()
        Me.fldKfhAgnGak = New DataDynamics.ActiveReports.TextBox()
        Me.fldKfhJjsGk1 = New DataDynamics.ActiveReports.TextBox()
        Me.Label16 = New DataDynamics.ActiveReports.Label()
        Me.Label6 = New DataDynamics.ActiveReports.Label()
        Me.fldKfhRfnGak = New DataDynamics.ActiveReports.TextBox()
        Me.Label14 = New DataDynamics.ActiveReports.Label()
        Me.Label21 = New DataDynamics.ActiveReports.Label()
        Me.fldHkfRfnGak = New DataDynamics.ActiveReports.TextBox()
        Me.Label23 = New DataDynamics.ActiveReports.Label()
        Me.fldAllRfnSm1 = New DataDynamics.ActiveReports.TextBox()
        Me.Label25 = New DataDynamics.ActiveReports.Label()
        Me.Label27 = New DataDynamics.ActiveReports.Label()
        Me.fldTkhKeiGak = New DataDynamics.ActiveReports.TextBox()
        Me.Label22 = New DataDynamics.ActiveReports.Label()
        Me.fldKfhRfnSum = New DataDynamics.ActiveReports.TextBox()
        Me.Label4 = New DataDynamics.ActiveReports.Label()
        Me.Label28 = New DataDynamics.ActiveReports.Label()
        Me.Label24 = New DataDynamics.ActiveReports.Label()
        Me.fldKfhScsGk2 = New DataDynamics.ActiveReports.TextBox()
        Me.Label29 = New DataDynamics.ActiveReports.Label()
        Me.Label34 = New DataDynamics.ActiveReports.Label()
        Me.fldKfhJjsGk2 = New DataDynamics.ActiveReports.TextBox()
        Me.Label35 = New DataDynamics.ActiveReports.Label()
        Me.fldAllRfnSm2 = New DataDynamics.ActiveReports.TextBox()
        Me.Label36 = New DataDynamics.ActiveReports.Label()
        Me.fldHkfScsGk2 = New DataDynamics.ActiveReports.TextBox()
        Me.Label39 = New DataDynamics.ActiveReports.Label()
        Me.Label40 = New DataDynamics.ActiveReports.Label()
        Me.Label38 = New DataDynamics.ActiveReports.Label()
        CType(Me.fldNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSuuryou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHkfSyk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHkfKns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHkfKei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldThyKgk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldThyZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldThyKei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyousyaZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJyukyuusyaNM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRiyouKikan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRiyouGakuKei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSeikyuubi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyTelephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoSeikyuu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRiyoubi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRiyouNaiyou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTanka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShienhiTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRiyouTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJigyousyaTel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyPostCD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSuuryou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRiyouGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRiyouKei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyKanriMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSyoukan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCityMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyTelephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRiyouKeiTotalNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGoukei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHkfSyhSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHkfKnsSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHkfKeiSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTkhKngSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTktZeiSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTkhKeiSm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJikoHutanTotalNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldPageCnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldPageNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHkfKeiGak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHkfScsGk1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHkfRfnSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTkhKeiSm2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRfnJgnGak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAllRfnSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKfhKeiGk1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKfhScsGk1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSkgAgn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKfhAgnGak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKfhJjsGk1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKfhRfnGak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHkfRfnGak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAllRfnSm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTkhKeiGak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKfhRfnSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKfhScsGk2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKfhJjsGk2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAllRfnSm2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHkfScsGk2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.fldNo, Me.fldDay, Me.fldSvcMei, Me.fldTanka, Me.fldSuuryou, Me.fldHkfSyk, Me.fldHkfKns, Me.fldHkfKei, Me.fldThyKgk, Me.fldThyZei, Me.fldThyKei})
        Me.Detail.Height = 0.2204724!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'fldNo
        '
        Me.fldNo.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNo.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNo.CanGrow = False
        Me.fldNo.Height = 0.21875!
        Me.fldNo.Left = 0.08333334!
        Me.fldNo.Name = "fldNo"
        Me.fldNo.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.fldNo.Text = Nothing
        Me.fldNo.Top = 0!
        Me.fldNo.Width = 0.2083333!
        '
        'fldDay
        '
        Me.fldDay.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDay.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDay.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDay.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDay.CanGrow = False
        Me.fldDay.Height = 0.21875!
        Me.fldDay.Left = 0.2916667!
        Me.fldDay.Name = "fldDay"
        Me.fldDay.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.fldDay.Text = Nothing
        Me.fldDay.Top = 0!
        Me.fldDay.Width = 0.5625!
        '
        'fldSvcMei
        '
        Me.fldSvcMei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMei.CanGrow = False
        Me.fldSvcMei.Height = 0.21875!
        Me.fldSvcMei.Left = 0.8541667!
        Me.fldSvcMei.Name = "fldSvcMei"
        Me.fldSvcMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7.5pt; vertical-align: middle"
        Me.fldSvcMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２"
        Me.fldSvcMei.Top = 0!
        Me.fldSvcMei.Width = 1.75!
        '
        'fldTanka
        '
        Me.fldTanka.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanka.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanka.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanka.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanka.CanGrow = False
        Me.fldTanka.Height = 0.21875!
        Me.fldTanka.Left = 2.604167!
        Me.fldTanka.Name = "fldTanka"
        Me.fldTanka.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.fldTanka.Text = Nothing
        Me.fldTanka.Top = 0!
        Me.fldTanka.Width = 0.625!
        '
        'fldSuuryou
        '
        Me.fldSuuryou.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSuuryou.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSuuryou.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSuuryou.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSuuryou.CanGrow = False
        Me.fldSuuryou.Height = 0.21875!
        Me.fldSuuryou.Left = 3.229167!
        Me.fldSuuryou.Name = "fldSuuryou"
        Me.fldSuuryou.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.fldSuuryou.Text = Nothing
        Me.fldSuuryou.Top = 0!
        Me.fldSuuryou.Width = 0.625!
        '
        'fldHkfSyk
        '
        Me.fldHkfSyk.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfSyk.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfSyk.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfSyk.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfSyk.CanGrow = False
        Me.fldHkfSyk.Height = 0.21875!
        Me.fldHkfSyk.Left = 3.854167!
        Me.fldHkfSyk.Name = "fldHkfSyk"
        Me.fldHkfSyk.OutputFormat = resources.GetString("fldHkfSyk.OutputFormat")
        Me.fldHkfSyk.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.fldHkfSyk.Text = Nothing
        Me.fldHkfSyk.Top = 0!
        Me.fldHkfSyk.Width = 0.625!
        '
        'fldHkfKns
        '
        Me.fldHkfKns.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfKns.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfKns.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfKns.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfKns.CanGrow = False
        Me.fldHkfKns.Height = 0.21875!
        Me.fldHkfKns.Left = 4.479167!
        Me.fldHkfKns.Name = "fldHkfKns"
        Me.fldHkfKns.OutputFormat = resources.GetString("fldHkfKns.OutputFormat")
        Me.fldHkfKns.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.fldHkfKns.Text = Nothing
        Me.fldHkfKns.Top = 0!
        Me.fldHkfKns.Width = 0.625!
        '
        'fldHkfKei
        '
        Me.fldHkfKei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfKei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfKei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfKei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfKei.CanGrow = False
        Me.fldHkfKei.Height = 0.21875!
        Me.fldHkfKei.Left = 5.104167!
        Me.fldHkfKei.Name = "fldHkfKei"
        Me.fldHkfKei.OutputFormat = resources.GetString("fldHkfKei.OutputFormat")
        Me.fldHkfKei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.fldHkfKei.Text = Nothing
        Me.fldHkfKei.Top = 0!
        Me.fldHkfKei.Width = 0.625!
        '
        'fldThyKgk
        '
        Me.fldThyKgk.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldThyKgk.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldThyKgk.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldThyKgk.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldThyKgk.CanGrow = False
        Me.fldThyKgk.Height = 0.21875!
        Me.fldThyKgk.Left = 5.729167!
        Me.fldThyKgk.Name = "fldThyKgk"
        Me.fldThyKgk.OutputFormat = resources.GetString("fldThyKgk.OutputFormat")
        Me.fldThyKgk.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.fldThyKgk.Text = Nothing
        Me.fldThyKgk.Top = 0!
        Me.fldThyKgk.Width = 0.625!
        '
        'fldThyZei
        '
        Me.fldThyZei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldThyZei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldThyZei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldThyZei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldThyZei.CanGrow = False
        Me.fldThyZei.Height = 0.21875!
        Me.fldThyZei.Left = 6.354167!
        Me.fldThyZei.Name = "fldThyZei"
        Me.fldThyZei.OutputFormat = resources.GetString("fldThyZei.OutputFormat")
        Me.fldThyZei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.fldThyZei.Text = Nothing
        Me.fldThyZei.Top = 0!
        Me.fldThyZei.Width = 0.625!
        '
        'fldThyKei
        '
        Me.fldThyKei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldThyKei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldThyKei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldThyKei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldThyKei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldThyKei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldThyKei.CanGrow = False
        Me.fldThyKei.Height = 0.21875!
        Me.fldThyKei.Left = 6.979167!
        Me.fldThyKei.Name = "fldThyKei"
        Me.fldThyKei.OutputFormat = resources.GetString("fldThyKei.OutputFormat")
        Me.fldThyKei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.fldThyKei.Text = Nothing
        Me.fldThyKei.Top = 0!
        Me.fldThyKei.Width = 0.625!
        '
        'PageHeader
        '
        Me.PageHeader.CanGrow = False
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.lblJigyousyaZip, Me.lblJyukyuusyaNM, Me.lblRiyouKikan, Me.lblRiyouGakuKei1, Me.lblTitle1, Me.fldSeikyuubi, Me.fldJgyMei, Me.fldJgyAddress, Me.fldJgyTelephone, Me.fldJkyMei, Me.fldSvcDay, Me.fldRyoSeikyuu1, Me.lblNo, Me.lblRiyoubi, Me.lblRiyouNaiyou, Me.lblTanka, Me.lblShienhiTitle, Me.lblRiyouTitle, Me.lblJigyousyaTel, Me.fldJgyPostCD, Me.lblSuuryou, Me.lblRiyouGaku, Me.lblZei, Me.lblRiyouKei, Me.Label9, Me.Label10, Me.Label11, Me.fldJgyKanriMei, Me.lblSyoukan, Me.Label1, Me.fldCityMei, Me.Label2, Me.fldJkyTelephone, Me.Label3, Me.fldJkyAddress})
        Me.PageHeader.Height = 2.169291!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblJigyousyaZip
        '
        Me.lblJigyousyaZip.Height = 0.1458333!
        Me.lblJigyousyaZip.HyperLink = Nothing
        Me.lblJigyousyaZip.Left = 4.9375!
        Me.lblJigyousyaZip.Name = "lblJigyousyaZip"
        Me.lblJigyousyaZip.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; vertical-align: top"
        Me.lblJigyousyaZip.Text = "〒"
        Me.lblJigyousyaZip.Top = 0.8333333!
        Me.lblJigyousyaZip.Width = 0.1666667!
        '
        'lblJyukyuusyaNM
        '
        Me.lblJyukyuusyaNM.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblJyukyuusyaNM.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblJyukyuusyaNM.Height = 0.1968504!
        Me.lblJyukyuusyaNM.HyperLink = Nothing
        Me.lblJyukyuusyaNM.Left = 0.07480315!
        Me.lblJyukyuusyaNM.Name = "lblJyukyuusyaNM"
        Me.lblJyukyuusyaNM.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11.5pt; vertical-align: middle"
        Me.lblJyukyuusyaNM.Text = "氏名：　　　　　　　　　　　様"
        Me.lblJyukyuusyaNM.Top = 0.4606299!
        Me.lblJyukyuusyaNM.Width = 2.445276!
        '
        'lblRiyouKikan
        '
        Me.lblRiyouKikan.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRiyouKikan.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRiyouKikan.Height = 0.1979167!
        Me.lblRiyouKikan.HyperLink = Nothing
        Me.lblRiyouKikan.Left = 0.07291666!
        Me.lblRiyouKikan.Name = "lblRiyouKikan"
        Me.lblRiyouKikan.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle"
        Me.lblRiyouKikan.Text = "ご利用期間："
        Me.lblRiyouKikan.Top = 1.177083!
        Me.lblRiyouKikan.Width = 2.916667!
        '
        'lblRiyouGakuKei1
        '
        Me.lblRiyouGakuKei1.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRiyouGakuKei1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRiyouGakuKei1.Height = 0.1979167!
        Me.lblRiyouGakuKei1.HyperLink = Nothing
        Me.lblRiyouGakuKei1.Left = 0.07291666!
        Me.lblRiyouGakuKei1.Name = "lblRiyouGakuKei1"
        Me.lblRiyouGakuKei1.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle"
        Me.lblRiyouGakuKei1.Text = "ご利用額：　　　　　　　　　　　　 円"
        Me.lblRiyouGakuKei1.Top = 1.395833!
        Me.lblRiyouGakuKei1.Width = 2.916667!
        '
        'lblTitle1
        '
        Me.lblTitle1.Height = 0.2287402!
        Me.lblTitle1.HyperLink = Nothing
        Me.lblTitle1.Left = 2.560236!
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14.5pt; text-align: center"
        Me.lblTitle1.Text = "１２３４５６７８９●１２３４５"
        Me.lblTitle1.Top = 0.01181102!
        Me.lblTitle1.Width = 2.364583!
        '
        'fldSeikyuubi
        '
        Me.fldSeikyuubi.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuubi.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuubi.CanGrow = False
        Me.fldSeikyuubi.Height = 0.1979167!
        Me.fldSeikyuubi.Left = 6.020833!
        Me.fldSeikyuubi.Name = "fldSeikyuubi"
        Me.fldSeikyuubi.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11.5pt; text-align: center; vertical-align: " & _
            "middle"
        Me.fldSeikyuubi.Text = "平成88年88月88日"
        Me.fldSeikyuubi.Top = 0.2519685!
        Me.fldSeikyuubi.Width = 1.375!
        '
        'fldJgyMei
        '
        Me.fldJgyMei.CanGrow = False
        Me.fldJgyMei.Height = 0.3022146!
        Me.fldJgyMei.Left = 4.9375!
        Me.fldJgyMei.Name = "fldJgyMei"
        Me.fldJgyMei.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: bottom"
        Me.fldJgyMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●"
        Me.fldJgyMei.Top = 0.53125!
        Me.fldJgyMei.Width = 2.549902!
        '
        'fldJgyAddress
        '
        Me.fldJgyAddress.CanGrow = False
        Me.fldJgyAddress.Height = 0.2916667!
        Me.fldJgyAddress.Left = 4.9375!
        Me.fldJgyAddress.Name = "fldJgyAddress"
        Me.fldJgyAddress.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; vertical-align: top"
        Me.fldJgyAddress.Text = "あいうえおかきくけこさしすせそたちつてとなにぬねのはひふへほまみむめもやいゆえよ"
        Me.fldJgyAddress.Top = 0.9791667!
        Me.fldJgyAddress.Width = 2.551083!
        '
        'fldJgyTelephone
        '
        Me.fldJgyTelephone.CanGrow = False
        Me.fldJgyTelephone.Height = 0.1666667!
        Me.fldJgyTelephone.Left = 5.291338!
        Me.fldJgyTelephone.Name = "fldJgyTelephone"
        Me.fldJgyTelephone.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle"
        Me.fldJgyTelephone.Text = "12345-6789-0123"
        Me.fldJgyTelephone.Top = 1.438189!
        Me.fldJgyTelephone.Width = 2.28125!
        '
        'fldJkyMei
        '
        Me.fldJkyMei.CanGrow = False
        Me.fldJkyMei.Height = 0.1968504!
        Me.fldJkyMei.Left = 0.5748032!
        Me.fldJkyMei.MultiLine = False
        Me.fldJkyMei.Name = "fldJkyMei"
        Me.fldJkyMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11.5pt; text-align: center"
        Me.fldJkyMei.Text = "１２３４５６７８９●１２３"
        Me.fldJkyMei.Top = 0.4606299!
        Me.fldJkyMei.Width = 1.692914!
        '
        'fldSvcDay
        '
        Me.fldSvcDay.CanGrow = False
        Me.fldSvcDay.Height = 0.1979167!
        Me.fldSvcDay.Left = 0.946063!
        Me.fldSvcDay.Name = "fldSvcDay"
        Me.fldSvcDay.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11.5pt; vertical-align: middle"
        Me.fldSvcDay.Text = "平成88年88月1日 ～ 30日"
        Me.fldSvcDay.Top = 1.177165!
        Me.fldSvcDay.Width = 2.012599!
        '
        'fldRyoSeikyuu1
        '
        Me.fldRyoSeikyuu1.CanGrow = False
        Me.fldRyoSeikyuu1.Height = 0.1979167!
        Me.fldRyoSeikyuu1.Left = 1.027165!
        Me.fldRyoSeikyuu1.Name = "fldRyoSeikyuu1"
        Me.fldRyoSeikyuu1.OutputFormat = resources.GetString("fldRyoSeikyuu1.OutputFormat")
        Me.fldRyoSeikyuu1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11.5pt; text-align: right; vertical-align: " & _
            "middle"
        Me.fldRyoSeikyuu1.Text = "999,999"
        Me.fldRyoSeikyuu1.Top = 1.395669!
        Me.fldRyoSeikyuu1.Width = 1.398032!
        '
        'lblNo
        '
        Me.lblNo.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNo.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNo.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNo.Height = 0.3022749!
        Me.lblNo.HyperLink = Nothing
        Me.lblNo.Left = 0.08333334!
        Me.lblNo.Name = "lblNo"
        Me.lblNo.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: center; " & _
            "vertical-align: middle"
        Me.lblNo.Text = "№"
        Me.lblNo.Top = 1.861111!
        Me.lblNo.Width = 0.2083333!
        '
        'lblRiyoubi
        '
        Me.lblRiyoubi.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRiyoubi.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRiyoubi.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRiyoubi.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRiyoubi.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRiyoubi.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRiyoubi.Height = 0.3022749!
        Me.lblRiyoubi.HyperLink = Nothing
        Me.lblRiyoubi.Left = 0.2916667!
        Me.lblRiyoubi.Name = "lblRiyoubi"
        Me.lblRiyoubi.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.lblRiyoubi.Text = "利用日"
        Me.lblRiyoubi.Top = 1.861111!
        Me.lblRiyoubi.Width = 0.5625!
        '
        'lblRiyouNaiyou
        '
        Me.lblRiyouNaiyou.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRiyouNaiyou.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRiyouNaiyou.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRiyouNaiyou.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRiyouNaiyou.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRiyouNaiyou.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRiyouNaiyou.Height = 0.3022749!
        Me.lblRiyouNaiyou.HyperLink = Nothing
        Me.lblRiyouNaiyou.Left = 0.8541667!
        Me.lblRiyouNaiyou.Name = "lblRiyouNaiyou"
        Me.lblRiyouNaiyou.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.lblRiyouNaiyou.Text = "利用内容"
        Me.lblRiyouNaiyou.Top = 1.861111!
        Me.lblRiyouNaiyou.Width = 1.75!
        '
        'lblTanka
        '
        Me.lblTanka.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTanka.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblTanka.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTanka.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblTanka.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTanka.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblTanka.Height = 0.3022749!
        Me.lblTanka.HyperLink = Nothing
        Me.lblTanka.Left = 2.604167!
        Me.lblTanka.Name = "lblTanka"
        Me.lblTanka.Style = "background-color: rgb(224,224,224); text-align: center; vertical-align: middle"
        Me.lblTanka.Text = "単価" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(単位数)"
        Me.lblTanka.Top = 1.861111!
        Me.lblTanka.Width = 0.625!
        '
        'lblShienhiTitle
        '
        Me.lblShienhiTitle.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblShienhiTitle.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblShienhiTitle.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblShienhiTitle.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblShienhiTitle.Height = 0.2083333!
        Me.lblShienhiTitle.HyperLink = Nothing
        Me.lblShienhiTitle.Left = 3.854167!
        Me.lblShienhiTitle.Name = "lblShienhiTitle"
        Me.lblShienhiTitle.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.lblShienhiTitle.Text = "補足給付対象費用"
        Me.lblShienhiTitle.Top = 1.645833!
        Me.lblShienhiTitle.Width = 1.875!
        '
        'lblRiyouTitle
        '
        Me.lblRiyouTitle.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRiyouTitle.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRiyouTitle.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRiyouTitle.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRiyouTitle.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRiyouTitle.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRiyouTitle.Height = 0.2083333!
        Me.lblRiyouTitle.HyperLink = Nothing
        Me.lblRiyouTitle.Left = 5.729167!
        Me.lblRiyouTitle.Name = "lblRiyouTitle"
        Me.lblRiyouTitle.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.lblRiyouTitle.Text = "特定費用・特定日常費"
        Me.lblRiyouTitle.Top = 1.645833!
        Me.lblRiyouTitle.Width = 1.875!
        '
        'lblJigyousyaTel
        '
        Me.lblJigyousyaTel.Height = 0.1666667!
        Me.lblJigyousyaTel.HyperLink = Nothing
        Me.lblJigyousyaTel.Left = 5.09375!
        Me.lblJigyousyaTel.Name = "lblJigyousyaTel"
        Me.lblJigyousyaTel.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle"
        Me.lblJigyousyaTel.Text = "℡"
        Me.lblJigyousyaTel.Top = 1.438189!
        Me.lblJigyousyaTel.Width = 0.1666667!
        '
        'fldJgyPostCD
        '
        Me.fldJgyPostCD.CanGrow = False
        Me.fldJgyPostCD.Height = 0.1458333!
        Me.fldJgyPostCD.Left = 5.09375!
        Me.fldJgyPostCD.Name = "fldJgyPostCD"
        Me.fldJgyPostCD.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; vertical-align: top"
        Me.fldJgyPostCD.Text = "999-9999"
        Me.fldJgyPostCD.Top = 0.8333333!
        Me.fldJgyPostCD.Width = 0.5729167!
        '
        'lblSuuryou
        '
        Me.lblSuuryou.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSuuryou.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSuuryou.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSuuryou.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSuuryou.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSuuryou.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSuuryou.Height = 0.3022749!
        Me.lblSuuryou.HyperLink = Nothing
        Me.lblSuuryou.Left = 3.229167!
        Me.lblSuuryou.Name = "lblSuuryou"
        Me.lblSuuryou.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.lblSuuryou.Text = "数量"
        Me.lblSuuryou.Top = 1.861111!
        Me.lblSuuryou.Width = 0.625!
        '
        'lblRiyouGaku
        '
        Me.lblRiyouGaku.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRiyouGaku.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRiyouGaku.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRiyouGaku.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRiyouGaku.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRiyouGaku.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRiyouGaku.Height = 0.3022749!
        Me.lblRiyouGaku.HyperLink = Nothing
        Me.lblRiyouGaku.Left = 3.854167!
        Me.lblRiyouGaku.Name = "lblRiyouGaku"
        Me.lblRiyouGaku.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.lblRiyouGaku.Text = "食費"
        Me.lblRiyouGaku.Top = 1.861111!
        Me.lblRiyouGaku.Width = 0.625!
        '
        'lblZei
        '
        Me.lblZei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblZei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblZei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblZei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblZei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblZei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblZei.Height = 0.3022749!
        Me.lblZei.HyperLink = Nothing
        Me.lblZei.Left = 4.479167!
        Me.lblZei.Name = "lblZei"
        Me.lblZei.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.lblZei.Text = "光熱水費"
        Me.lblZei.Top = 1.861111!
        Me.lblZei.Width = 0.625!
        '
        'lblRiyouKei
        '
        Me.lblRiyouKei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRiyouKei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRiyouKei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRiyouKei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRiyouKei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRiyouKei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRiyouKei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRiyouKei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRiyouKei.Height = 0.3022749!
        Me.lblRiyouKei.HyperLink = Nothing
        Me.lblRiyouKei.Left = 5.104167!
        Me.lblRiyouKei.Name = "lblRiyouKei"
        Me.lblRiyouKei.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.lblRiyouKei.Text = "計"
        Me.lblRiyouKei.Top = 1.861111!
        Me.lblRiyouKei.Width = 0.625!
        '
        'Label9
        '
        Me.Label9.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.3022749!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 5.729167!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.Label9.Text = "金額"
        Me.Label9.Top = 1.861111!
        Me.Label9.Width = 0.625!
        '
        'Label10
        '
        Me.Label10.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Height = 0.3022749!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 6.354167!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.Label10.Text = "消費税"
        Me.Label10.Top = 1.861111!
        Me.Label10.Width = 0.625!
        '
        'Label11
        '
        Me.Label11.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Height = 0.3022749!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 6.979167!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; text-align: cente" & _
            "r; vertical-align: middle"
        Me.Label11.Text = "計"
        Me.Label11.Top = 1.861111!
        Me.Label11.Width = 0.625!
        '
        'fldJgyKanriMei
        '
        Me.fldJgyKanriMei.CanGrow = False
        Me.fldJgyKanriMei.Height = 0.1666667!
        Me.fldJgyKanriMei.Left = 4.937402!
        Me.fldJgyKanriMei.Name = "fldJgyKanriMei"
        Me.fldJgyKanriMei.Style = "font-family: 'ＭＳ ゴシック'"
        Me.fldJgyKanriMei.Text = "あいうえおかきくけこさしすせそ"
        Me.fldJgyKanriMei.Top = 1.271654!
        Me.fldJgyKanriMei.Width = 1.916667!
        '
        'lblSyoukan
        '
        Me.lblSyoukan.Height = 0.1968504!
        Me.lblSyoukan.HyperLink = Nothing
        Me.lblSyoukan.Left = 2.560236!
        Me.lblSyoukan.Name = "lblSyoukan"
        Me.lblSyoukan.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 11.5pt; text-align: center; " & _
            "vertical-align: middle"
        Me.lblSyoukan.Text = "（償還払）"
        Me.lblSyoukan.Top = 0.2519685!
        Me.lblSyoukan.Width = 2.364583!
        '
        'Label1
        '
        Me.Label1.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.1979167!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.080709!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: 'ＭＳ ゴシック'; vertical-align: middle"
        Me.Label1.Text = "市町村："
        Me.Label1.Top = 1.177165!
        Me.Label1.Width = 1.759449!
        '
        'fldCityMei
        '
        Me.fldCityMei.CanGrow = False
        Me.fldCityMei.Height = 0.1979167!
        Me.fldCityMei.Left = 3.673229!
        Me.fldCityMei.Name = "fldCityMei"
        Me.fldCityMei.OutputFormat = resources.GetString("fldCityMei.OutputFormat")
        Me.fldCityMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11.5pt; text-align: left; text-justify: auto; " & _
            "vertical-align: middle; white-space: nowrap"
        Me.fldCityMei.Text = "１２３４５６７８"
        Me.fldCityMei.Top = 1.177165!
        Me.fldCityMei.Width = 1.166929!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.3956693!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 8.5pt; vertical-align: middle"
        Me.Label2.Text = "ＴＥＬ："
        Me.Label2.Top = 0.9448819!
        Me.Label2.Width = 0.5503938!
        '
        'fldJkyTelephone
        '
        Me.fldJkyTelephone.CanGrow = False
        Me.fldJkyTelephone.Height = 0.1666667!
        Me.fldJkyTelephone.Left = 0.9488189!
        Me.fldJkyTelephone.Name = "fldJkyTelephone"
        Me.fldJkyTelephone.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8.5pt; vertical-align: middle"
        Me.fldJkyTelephone.Text = "12345-6789-0123"
        Me.fldJkyTelephone.Top = 0.9448819!
        Me.fldJkyTelephone.Width = 2.043701!
        '
        'Label3
        '
        Me.Label3.Height = 0.2677166!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.3976378!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 8.5pt; vertical-align: middle"
        Me.Label3.Text = "ご住所："
        Me.Label3.Top = 0.6771654!
        Me.Label3.Width = 0.5503938!
        '
        'fldJkyAddress
        '
        Me.fldJkyAddress.CanGrow = False
        Me.fldJkyAddress.Height = 0.2677166!
        Me.fldJkyAddress.Left = 0.9488189!
        Me.fldJkyAddress.Name = "fldJkyAddress"
        Me.fldJkyAddress.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8.5pt; vertical-align: middle"
        Me.fldJkyAddress.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●"
        Me.fldJkyAddress.Top = 0.6771654!
        Me.fldJkyAddress.Width = 3.82874!
        '
        'PageFooter
        '
        Me.PageFooter.CanGrow = False
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.lblRiyouKeiTotalNo, Me.Label5, Me.lblGoukei, Me.fldHkfSyhSum, Me.fldHkfKnsSum, Me.fldHkfKeiSum, Me.fldTkhKngSum, Me.fldTktZeiSum, Me.fldTkhKeiSm1, Me.lblJikoHutanTotalNo, Me.fldPageCnt, Me.Label8, Me.fldPageNo, Me.Label7, Me.Label12, Me.Label13, Me.Label17, Me.fldHkfKeiGak, Me.Label18, Me.fldHkfScsGk1, Me.Label19, Me.fldHkfRfnSum, Me.Label20, Me.fldTkhKeiSm2, Me.Label26, Me.fldRfnJgnGak, Me.Label30, Me.fldAllRfnSum, Me.Label31, Me.Label32, Me.Label33, Me.fldKfhKeiGk1, Me.fldKfhScsGk1, Me.Label37, Me.Label42, Me.Label46, Me.Label48, Me.lblSkgAgn, Me.Label15, Me.fldKfhAgnGak, Me.fldKfhJjsGk1, Me.Label16, Me.Label6, Me.fldKfhRfnGak, Me.Label14, Me.Label21, Me.fldHkfRfnGak, Me.Label23, Me.fldAllRfnSm1, Me.Label25, Me.Label27, Me.fldTkhKeiGak, Me.Label22, Me.fldKfhRfnSum, Me.Label4, Me.Label28, Me.Label24, Me.fldKfhScsGk2, Me.Label29, Me.Label34, Me.fldKfhJjsGk2, Me.Label35, Me.fldAllRfnSm2, Me.Label36, Me.fldHkfScsGk2, Me.Label39, Me.Label40, Me.Label38})
        Me.PageFooter.Height = 1.4375!
        Me.PageFooter.Name = "PageFooter"
        '
        'lblRiyouKeiTotalNo
        '
        Me.lblRiyouKeiTotalNo.Height = 0.1041667!
        Me.lblRiyouKeiTotalNo.HyperLink = Nothing
        Me.lblRiyouKeiTotalNo.Left = 1.185039!
        Me.lblRiyouKeiTotalNo.Name = "lblRiyouKeiTotalNo"
        Me.lblRiyouKeiTotalNo.Style = "font-family: 'ＭＳ ゴシック'; font-size: 5.5pt; vertical-align: middle"
        Me.lblRiyouKeiTotalNo.Text = "④"
        Me.lblRiyouKeiTotalNo.Top = 0.4015748!
        Me.lblRiyouKeiTotalNo.Width = 0.1041667!
        '
        'Label5
        '
        Me.Label5.Height = 0.1041667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 1.185039!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: 'ＭＳ ゴシック'; font-size: 5.5pt; vertical-align: middle"
        Me.Label5.Text = "③"
        Me.Label5.Top = 0.2362205!
        Me.Label5.Width = 0.1041667!
        '
        'lblGoukei
        '
        Me.lblGoukei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblGoukei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblGoukei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblGoukei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblGoukei.Height = 0.1979167!
        Me.lblGoukei.HyperLink = Nothing
        Me.lblGoukei.Left = 2.604167!
        Me.lblGoukei.Name = "lblGoukei"
        Me.lblGoukei.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; font-size: 11.5pt" & _
            "; text-align: center; vertical-align: middle"
        Me.lblGoukei.Text = "合計"
        Me.lblGoukei.Top = 0!
        Me.lblGoukei.Width = 1.25!
        '
        'fldHkfSyhSum
        '
        Me.fldHkfSyhSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfSyhSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfSyhSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfSyhSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfSyhSum.Height = 0.1979167!
        Me.fldHkfSyhSum.Left = 3.854167!
        Me.fldHkfSyhSum.Name = "fldHkfSyhSum"
        Me.fldHkfSyhSum.OutputFormat = resources.GetString("fldHkfSyhSum.OutputFormat")
        Me.fldHkfSyhSum.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; font-size: 9pt; t" & _
            "ext-align: right; vertical-align: bottom"
        Me.fldHkfSyhSum.Text = Nothing
        Me.fldHkfSyhSum.Top = 0!
        Me.fldHkfSyhSum.Width = 0.625!
        '
        'fldHkfKnsSum
        '
        Me.fldHkfKnsSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfKnsSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfKnsSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfKnsSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfKnsSum.Height = 0.1979167!
        Me.fldHkfKnsSum.Left = 4.479167!
        Me.fldHkfKnsSum.Name = "fldHkfKnsSum"
        Me.fldHkfKnsSum.OutputFormat = resources.GetString("fldHkfKnsSum.OutputFormat")
        Me.fldHkfKnsSum.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; font-size: 9pt; t" & _
            "ext-align: right; vertical-align: bottom"
        Me.fldHkfKnsSum.Text = Nothing
        Me.fldHkfKnsSum.Top = 0!
        Me.fldHkfKnsSum.Width = 0.625!
        '
        'fldHkfKeiSum
        '
        Me.fldHkfKeiSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfKeiSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfKeiSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfKeiSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfKeiSum.Height = 0.1979167!
        Me.fldHkfKeiSum.Left = 5.104167!
        Me.fldHkfKeiSum.Name = "fldHkfKeiSum"
        Me.fldHkfKeiSum.OutputFormat = resources.GetString("fldHkfKeiSum.OutputFormat")
        Me.fldHkfKeiSum.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; font-size: 9pt; t" & _
            "ext-align: right; vertical-align: bottom"
        Me.fldHkfKeiSum.Text = Nothing
        Me.fldHkfKeiSum.Top = 0!
        Me.fldHkfKeiSum.Width = 0.625!
        '
        'fldTkhKngSum
        '
        Me.fldTkhKngSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkhKngSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkhKngSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkhKngSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkhKngSum.Height = 0.1979167!
        Me.fldTkhKngSum.Left = 5.729167!
        Me.fldTkhKngSum.Name = "fldTkhKngSum"
        Me.fldTkhKngSum.OutputFormat = resources.GetString("fldTkhKngSum.OutputFormat")
        Me.fldTkhKngSum.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; font-size: 9pt; t" & _
            "ext-align: right; vertical-align: bottom"
        Me.fldTkhKngSum.Text = Nothing
        Me.fldTkhKngSum.Top = 0!
        Me.fldTkhKngSum.Width = 0.625!
        '
        'fldTktZeiSum
        '
        Me.fldTktZeiSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTktZeiSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTktZeiSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTktZeiSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTktZeiSum.Height = 0.1979167!
        Me.fldTktZeiSum.Left = 6.354167!
        Me.fldTktZeiSum.Name = "fldTktZeiSum"
        Me.fldTktZeiSum.OutputFormat = resources.GetString("fldTktZeiSum.OutputFormat")
        Me.fldTktZeiSum.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; font-size: 9pt; t" & _
            "ext-align: right; vertical-align: bottom"
        Me.fldTktZeiSum.Text = Nothing
        Me.fldTktZeiSum.Top = 0!
        Me.fldTktZeiSum.Width = 0.625!
        '
        'fldTkhKeiSm1
        '
        Me.fldTkhKeiSm1.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkhKeiSm1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkhKeiSm1.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkhKeiSm1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkhKeiSm1.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkhKeiSm1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkhKeiSm1.Height = 0.1979167!
        Me.fldTkhKeiSm1.Left = 6.979167!
        Me.fldTkhKeiSm1.Name = "fldTkhKeiSm1"
        Me.fldTkhKeiSm1.OutputFormat = resources.GetString("fldTkhKeiSm1.OutputFormat")
        Me.fldTkhKeiSm1.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; font-size: 9pt; t" & _
            "ext-align: right; vertical-align: bottom"
        Me.fldTkhKeiSm1.Text = Nothing
        Me.fldTkhKeiSm1.Top = 0!
        Me.fldTkhKeiSm1.Width = 0.625!
        '
        'lblJikoHutanTotalNo
        '
        Me.lblJikoHutanTotalNo.Height = 0.1041667!
        Me.lblJikoHutanTotalNo.HyperLink = Nothing
        Me.lblJikoHutanTotalNo.Left = 6.979167!
        Me.lblJikoHutanTotalNo.Name = "lblJikoHutanTotalNo"
        Me.lblJikoHutanTotalNo.Style = "font-family: 'ＭＳ ゴシック'; font-size: 5.5pt; vertical-align: middle"
        Me.lblJikoHutanTotalNo.Text = "②"
        Me.lblJikoHutanTotalNo.Top = 0!
        Me.lblJikoHutanTotalNo.Width = 0.1041667!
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
        Me.fldPageCnt.Height = 0.1666667!
        Me.fldPageCnt.Left = 6.354233!
        Me.fldPageCnt.MultiLine = False
        Me.fldPageCnt.Name = "fldPageCnt"
        Me.fldPageCnt.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldPageCnt.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.fldPageCnt.Text = Nothing
        Me.fldPageCnt.Top = 1.25!
        Me.fldPageCnt.Width = 0.3125!
        '
        'Label8
        '
        Me.Label8.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 6.666733!
        Me.Label8.MultiLine = False
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8.5pt; text-align: center; vertical-align: " & _
            "middle"
        Me.Label8.Text = "枚中"
        Me.Label8.Top = 1.25!
        Me.Label8.Width = 0.3125!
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
        Me.fldPageNo.Height = 0.1666667!
        Me.fldPageNo.Left = 6.979233!
        Me.fldPageNo.MultiLine = False
        Me.fldPageNo.Name = "fldPageNo"
        Me.fldPageNo.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldPageNo.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
        Me.fldPageNo.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.fldPageNo.Text = Nothing
        Me.fldPageNo.Top = 1.25!
        Me.fldPageNo.Width = 0.3125!
        '
        'Label7
        '
        Me.Label7.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.1666667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 7.291733!
        Me.Label7.MultiLine = False
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8.5pt; text-align: center; vertical-align: " & _
            "middle"
        Me.Label7.Text = "枚目"
        Me.Label7.Top = 1.25!
        Me.Label7.Width = 0.3125!
        '
        'Label12
        '
        Me.Label12.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.1666667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.08333334!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: center; vertical-align: bo" & _
            "ttom"
        Me.Label12.Text = "給付費等合計額"
        Me.Label12.Top = 0.2362205!
        Me.Label12.Width = 1.102362!
        '
        'Label13
        '
        Me.Label13.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Height = 0.1666667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.08333334!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: center; vertical-align: bo" & _
            "ttom"
        Me.Label13.Text = "- 市町村請求額"
        Me.Label13.Top = 0.4015748!
        Me.Label13.Width = 1.102362!
        '
        'Label17
        '
        Me.Label17.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Height = 0.1666667!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 2.0!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: center; vertical-align: bo" & _
            "ttom"
        Me.Label17.Text = "補足給付対象費用額"
        Me.Label17.Top = 0.2362205!
        Me.Label17.Width = 1.102362!
        '
        'fldHkfKeiGak
        '
        Me.fldHkfKeiGak.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfKeiGak.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfKeiGak.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfKeiGak.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfKeiGak.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfKeiGak.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfKeiGak.CanGrow = False
        Me.fldHkfKeiGak.Height = 0.1666667!
        Me.fldHkfKeiGak.Left = 3.102362!
        Me.fldHkfKeiGak.Name = "fldHkfKeiGak"
        Me.fldHkfKeiGak.OutputFormat = resources.GetString("fldHkfKeiGak.OutputFormat")
        Me.fldHkfKeiGak.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: right; vertical-align: bo" & _
            "ttom"
        Me.fldHkfKeiGak.Text = Nothing
        Me.fldHkfKeiGak.Top = 0.2362205!
        Me.fldHkfKeiGak.Width = 0.6692914!
        '
        'Label18
        '
        Me.Label18.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Height = 0.1666667!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 2.0!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: center; vertical-align: bo" & _
            "ttom"
        Me.Label18.Text = "- 補足給付額"
        Me.Label18.Top = 0.4015748!
        Me.Label18.Width = 1.102362!
        '
        'fldHkfScsGk1
        '
        Me.fldHkfScsGk1.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfScsGk1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfScsGk1.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfScsGk1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfScsGk1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfScsGk1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfScsGk1.CanGrow = False
        Me.fldHkfScsGk1.Height = 0.1666667!
        Me.fldHkfScsGk1.Left = 3.102362!
        Me.fldHkfScsGk1.Name = "fldHkfScsGk1"
        Me.fldHkfScsGk1.OutputFormat = resources.GetString("fldHkfScsGk1.OutputFormat")
        Me.fldHkfScsGk1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: right; vertical-align: bo" & _
            "ttom"
        Me.fldHkfScsGk1.Text = Nothing
        Me.fldHkfScsGk1.Top = 0.4015748!
        Me.fldHkfScsGk1.Width = 0.6692914!
        '
        'Label19
        '
        Me.Label19.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.Label19.Height = 0.1666667!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 2.0!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; font-size: 8pt; te" & _
            "xt-align: center; vertical-align: bottom"
        Me.Label19.Text = "費用利用者負担額"
        Me.Label19.Top = 0.5708662!
        Me.Label19.Width = 1.102362!
        '
        'fldHkfRfnSum
        '
        Me.fldHkfRfnSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfRfnSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfRfnSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfRfnSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfRfnSum.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfRfnSum.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfRfnSum.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfRfnSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.fldHkfRfnSum.CanGrow = False
        Me.fldHkfRfnSum.Height = 0.1666667!
        Me.fldHkfRfnSum.Left = 3.102362!
        Me.fldHkfRfnSum.Name = "fldHkfRfnSum"
        Me.fldHkfRfnSum.OutputFormat = resources.GetString("fldHkfRfnSum.OutputFormat")
        Me.fldHkfRfnSum.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; font-size: 8pt; t" & _
            "ext-align: right; vertical-align: bottom"
        Me.fldHkfRfnSum.Text = Nothing
        Me.fldHkfRfnSum.Top = 0.5708662!
        Me.fldHkfRfnSum.Width = 0.6692914!
        '
        'Label20
        '
        Me.Label20.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Height = 0.1666667!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 2.0!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; font-size: 8pt; te" & _
            "xt-align: center; vertical-align: bottom"
        Me.Label20.Text = "特定費用額"
        Me.Label20.Top = 0.8976378!
        Me.Label20.Width = 1.102362!
        '
        'fldTkhKeiSm2
        '
        Me.fldTkhKeiSm2.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkhKeiSm2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkhKeiSm2.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkhKeiSm2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkhKeiSm2.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkhKeiSm2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkhKeiSm2.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkhKeiSm2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkhKeiSm2.CanGrow = False
        Me.fldTkhKeiSm2.Height = 0.1666667!
        Me.fldTkhKeiSm2.Left = 3.102362!
        Me.fldTkhKeiSm2.Name = "fldTkhKeiSm2"
        Me.fldTkhKeiSm2.OutputFormat = resources.GetString("fldTkhKeiSm2.OutputFormat")
        Me.fldTkhKeiSm2.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; font-size: 8pt; t" & _
            "ext-align: right; vertical-align: bottom"
        Me.fldTkhKeiSm2.Text = Nothing
        Me.fldTkhKeiSm2.Top = 0.8976378!
        Me.fldTkhKeiSm2.Width = 0.6692914!
        '
        'Label26
        '
        Me.Label26.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Height = 0.1666667!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.08333334!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: center; vertical-align: bo" & _
            "ttom"
        Me.Label26.Text = "利用者負担上限月額"
        Me.Label26.Top = 0.03149606!
        Me.Label26.Width = 1.102362!
        '
        'fldRfnJgnGak
        '
        Me.fldRfnJgnGak.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRfnJgnGak.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRfnJgnGak.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRfnJgnGak.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRfnJgnGak.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRfnJgnGak.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRfnJgnGak.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRfnJgnGak.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRfnJgnGak.CanGrow = False
        Me.fldRfnJgnGak.Height = 0.1666667!
        Me.fldRfnJgnGak.Left = 1.185039!
        Me.fldRfnJgnGak.Name = "fldRfnJgnGak"
        Me.fldRfnJgnGak.OutputFormat = resources.GetString("fldRfnJgnGak.OutputFormat")
        Me.fldRfnJgnGak.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: right; vertical-align: bo" & _
            "ttom"
        Me.fldRfnJgnGak.Text = Nothing
        Me.fldRfnJgnGak.Top = 0.03149606!
        Me.fldRfnJgnGak.Width = 0.6700789!
        '
        'Label30
        '
        Me.Label30.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label30.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label30.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label30.Height = 0.3333333!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 3.913386!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; font-size: 9pt; te" & _
            "xt-align: center; vertical-align: middle"
        Me.Label30.Text = "合計利用者請求額"
        Me.Label30.Top = 1.083465!
        Me.Label30.Width = 1.106299!
        '
        'fldAllRfnSum
        '
        Me.fldAllRfnSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAllRfnSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAllRfnSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAllRfnSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAllRfnSum.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAllRfnSum.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAllRfnSum.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAllRfnSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAllRfnSum.CanGrow = False
        Me.fldAllRfnSum.Height = 0.3333333!
        Me.fldAllRfnSum.Left = 5.019685!
        Me.fldAllRfnSum.Name = "fldAllRfnSum"
        Me.fldAllRfnSum.OutputFormat = resources.GetString("fldAllRfnSum.OutputFormat")
        Me.fldAllRfnSum.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; font-size: 9pt; t" & _
            "ext-align: right; vertical-align: middle"
        Me.fldAllRfnSum.Text = Nothing
        Me.fldAllRfnSum.Top = 1.083465!
        Me.fldAllRfnSum.Width = 0.6771654!
        '
        'Label31
        '
        Me.Label31.Height = 0.1041667!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 5.104167!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "font-family: 'ＭＳ ゴシック'; font-size: 5.5pt; vertical-align: middle"
        Me.Label31.Text = "①"
        Me.Label31.Top = 0!
        Me.Label31.Width = 0.1041667!
        '
        'Label32
        '
        Me.Label32.Height = 0.1041667!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 3.102362!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-family: 'ＭＳ ゴシック'; font-size: 5.5pt; vertical-align: middle"
        Me.Label32.Text = "①"
        Me.Label32.Top = 0.2362205!
        Me.Label32.Width = 0.1041667!
        '
        'Label33
        '
        Me.Label33.Height = 0.1041667!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 3.102362!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-family: 'ＭＳ ゴシック'; font-size: 5.5pt; vertical-align: middle"
        Me.Label33.Text = "②"
        Me.Label33.Top = 0.8976378!
        Me.Label33.Width = 0.1041667!
        '
        'fldKfhKeiGk1
        '
        Me.fldKfhKeiGk1.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKfhKeiGk1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKfhKeiGk1.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKfhKeiGk1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKfhKeiGk1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKfhKeiGk1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKfhKeiGk1.CanGrow = False
        Me.fldKfhKeiGk1.Height = 0.1666667!
        Me.fldKfhKeiGk1.Left = 1.185039!
        Me.fldKfhKeiGk1.Name = "fldKfhKeiGk1"
        Me.fldKfhKeiGk1.OutputFormat = resources.GetString("fldKfhKeiGk1.OutputFormat")
        Me.fldKfhKeiGk1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: right; vertical-align: bo" & _
            "ttom"
        Me.fldKfhKeiGk1.Text = Nothing
        Me.fldKfhKeiGk1.Top = 0.2362205!
        Me.fldKfhKeiGk1.Width = 0.6692914!
        '
        'fldKfhScsGk1
        '
        Me.fldKfhScsGk1.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKfhScsGk1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKfhScsGk1.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKfhScsGk1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKfhScsGk1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKfhScsGk1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKfhScsGk1.CanGrow = False
        Me.fldKfhScsGk1.Height = 0.1666667!
        Me.fldKfhScsGk1.Left = 1.185039!
        Me.fldKfhScsGk1.Name = "fldKfhScsGk1"
        Me.fldKfhScsGk1.OutputFormat = resources.GetString("fldKfhScsGk1.OutputFormat")
        Me.fldKfhScsGk1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: right; vertical-align: bo" & _
            "ttom"
        Me.fldKfhScsGk1.Text = Nothing
        Me.fldKfhScsGk1.Top = 0.4015748!
        Me.fldKfhScsGk1.Width = 0.6692914!
        '
        'Label37
        '
        Me.Label37.Height = 0.1041667!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 1.185039!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "font-family: 'ＭＳ ゴシック'; font-size: 5.5pt; vertical-align: middle"
        Me.Label37.Text = "⑤"
        Me.Label37.Top = 0.7322835!
        Me.Label37.Width = 0.1041667!
        '
        'Label42
        '
        Me.Label42.Height = 0.1041667!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 3.102362!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-family: 'ＭＳ ゴシック'; font-size: 5.5pt; vertical-align: middle"
        Me.Label42.Text = "⑧"
        Me.Label42.Top = 0.5708662!
        Me.Label42.Width = 0.1041667!
        '
        'Label46
        '
        Me.Label46.Height = 0.1041667!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 5.019685!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "font-family: 'ＭＳ ゴシック'; font-size: 5.5pt; vertical-align: middle"
        Me.Label46.Text = "⑨＋⑩"
        Me.Label46.Top = 1.083465!
        Me.Label46.Width = 0.4166667!
        '
        'Label48
        '
        Me.Label48.Height = 0.1041667!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 3.102362!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "font-family: 'ＭＳ ゴシック'; font-size: 5.5pt; vertical-align: middle"
        Me.Label48.Text = "⑦"
        Me.Label48.Top = 0.4015748!
        Me.Label48.Width = 0.1041667!
        '
        'lblSkgAgn
        '
        Me.lblSkgAgn.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSkgAgn.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSkgAgn.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSkgAgn.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSkgAgn.Height = 0.1666667!
        Me.lblSkgAgn.HyperLink = Nothing
        Me.lblSkgAgn.Left = 0.08346457!
        Me.lblSkgAgn.Name = "lblSkgAgn"
        Me.lblSkgAgn.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: center; vert" & _
            "ical-align: bottom"
        Me.lblSkgAgn.Text = "- Ａ型減免額"
        Me.lblSkgAgn.Top = 0.5669292!
        Me.lblSkgAgn.Width = 1.102362!
        '
        'Label15
        '
        Me.Label15.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.1666667!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.08333334!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: center; vertical-align: bo" & _
            "ttom"
        Me.Label15.Text = "- 自治体助成額"
        Me.Label15.Top = 0.7322835!
        Me.Label15.Width = 1.102362!
        '
        'fldKfhAgnGak
        '
        Me.fldKfhAgnGak.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKfhAgnGak.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKfhAgnGak.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKfhAgnGak.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKfhAgnGak.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKfhAgnGak.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKfhAgnGak.CanGrow = False
        Me.fldKfhAgnGak.Height = 0.1666667!
        Me.fldKfhAgnGak.Left = 1.185827!
        Me.fldKfhAgnGak.Name = "fldKfhAgnGak"
        Me.fldKfhAgnGak.OutputFormat = resources.GetString("fldKfhAgnGak.OutputFormat")
        Me.fldKfhAgnGak.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: right; vertical-align: bo" & _
            "ttom"
        Me.fldKfhAgnGak.Text = Nothing
        Me.fldKfhAgnGak.Top = 0.5669292!
        Me.fldKfhAgnGak.Width = 0.6692914!
        '
        'fldKfhJjsGk1
        '
        Me.fldKfhJjsGk1.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKfhJjsGk1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKfhJjsGk1.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKfhJjsGk1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKfhJjsGk1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKfhJjsGk1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKfhJjsGk1.CanGrow = False
        Me.fldKfhJjsGk1.Height = 0.1666667!
        Me.fldKfhJjsGk1.Left = 1.185827!
        Me.fldKfhJjsGk1.Name = "fldKfhJjsGk1"
        Me.fldKfhJjsGk1.OutputFormat = resources.GetString("fldKfhJjsGk1.OutputFormat")
        Me.fldKfhJjsGk1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: right; vertical-align: bo" & _
            "ttom"
        Me.fldKfhJjsGk1.Text = Nothing
        Me.fldKfhJjsGk1.Top = 0.7322835!
        Me.fldKfhJjsGk1.Width = 0.6692914!
        '
        'Label16
        '
        Me.Label16.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.Label16.Height = 0.1666667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.08333334!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; font-size: 8pt; te" & _
            "xt-align: center; vertical-align: bottom"
        Me.Label16.Text = "給付費利用者負担額"
        Me.Label16.Top = 0.9015748!
        Me.Label16.Width = 1.102362!
        '
        'Label6
        '
        Me.Label6.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.917323!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: center; vert" & _
            "ical-align: bottom"
        Me.Label6.Text = "給付費利用者負担額"
        Me.Label6.Top = 0.2362205!
        Me.Label6.Width = 1.102362!
        '
        'fldKfhRfnGak
        '
        Me.fldKfhRfnGak.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKfhRfnGak.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKfhRfnGak.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKfhRfnGak.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKfhRfnGak.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKfhRfnGak.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKfhRfnGak.CanGrow = False
        Me.fldKfhRfnGak.Height = 0.1666667!
        Me.fldKfhRfnGak.Left = 5.019685!
        Me.fldKfhRfnGak.Name = "fldKfhRfnGak"
        Me.fldKfhRfnGak.OutputFormat = resources.GetString("fldKfhRfnGak.OutputFormat")
        Me.fldKfhRfnGak.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: right; vertical-align: bo" & _
            "ttom"
        Me.fldKfhRfnGak.Text = Nothing
        Me.fldKfhRfnGak.Top = 0.2362205!
        Me.fldKfhRfnGak.Width = 0.6692915!
        '
        'Label14
        '
        Me.Label14.Height = 0.1041667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 5.019685!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 5.5pt; vertical-align: middle"
        Me.Label14.Text = "⑥"
        Me.Label14.Top = 0.2362205!
        Me.Label14.Width = 0.1041665!
        '
        'Label21
        '
        Me.Label21.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Height = 0.1666667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 3.917323!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: center; vert" & _
            "ical-align: bottom"
        Me.Label21.Text = "+ 費用利用者負担額"
        Me.Label21.Top = 0.4015748!
        Me.Label21.Width = 1.102362!
        '
        'fldHkfRfnGak
        '
        Me.fldHkfRfnGak.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfRfnGak.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfRfnGak.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfRfnGak.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfRfnGak.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfRfnGak.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfRfnGak.CanGrow = False
        Me.fldHkfRfnGak.Height = 0.1666667!
        Me.fldHkfRfnGak.Left = 5.019685!
        Me.fldHkfRfnGak.Name = "fldHkfRfnGak"
        Me.fldHkfRfnGak.OutputFormat = resources.GetString("fldHkfRfnGak.OutputFormat")
        Me.fldHkfRfnGak.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: right; vertical-align: bo" & _
            "ttom"
        Me.fldHkfRfnGak.Text = Nothing
        Me.fldHkfRfnGak.Top = 0.4015748!
        Me.fldHkfRfnGak.Width = 0.6692914!
        '
        'Label23
        '
        Me.Label23.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.Label23.Height = 0.1666667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 3.917323!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "background-color: rgb(224,224,224); color: Black; font-family: 'ＭＳ ゴシック'; font" & _
            "-size: 8pt; text-align: center; vertical-align: bottom"
        Me.Label23.Text = "利用者請求額"
        Me.Label23.Top = 0.7374016!
        Me.Label23.Width = 1.102362!
        '
        'fldAllRfnSm1
        '
        Me.fldAllRfnSm1.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAllRfnSm1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAllRfnSm1.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAllRfnSm1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAllRfnSm1.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAllRfnSm1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAllRfnSm1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAllRfnSm1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.fldAllRfnSm1.CanGrow = False
        Me.fldAllRfnSm1.Height = 0.1666667!
        Me.fldAllRfnSm1.Left = 5.019685!
        Me.fldAllRfnSm1.Name = "fldAllRfnSm1"
        Me.fldAllRfnSm1.OutputFormat = resources.GetString("fldAllRfnSm1.OutputFormat")
        Me.fldAllRfnSm1.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; font-size: 8pt; t" & _
            "ext-align: right; vertical-align: bottom"
        Me.fldAllRfnSm1.Text = Nothing
        Me.fldAllRfnSm1.Top = 0.7362205!
        Me.fldAllRfnSm1.Width = 0.6692914!
        '
        'Label25
        '
        Me.Label25.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Height = 0.1666667!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 3.917323!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: center; vert" & _
            "ical-align: bottom"
        Me.Label25.Text = "+ 特定費用額"
        Me.Label25.Top = 0.5669292!
        Me.Label25.Width = 1.102362!
        '
        'Label27
        '
        Me.Label27.Height = 0.1041667!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 5.019685!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 5.5pt; vertical-align: middle"
        Me.Label27.Text = "②"
        Me.Label27.Top = 0.5669292!
        Me.Label27.Width = 0.1041667!
        '
        'fldTkhKeiGak
        '
        Me.fldTkhKeiGak.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkhKeiGak.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkhKeiGak.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkhKeiGak.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkhKeiGak.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkhKeiGak.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkhKeiGak.CanGrow = False
        Me.fldTkhKeiGak.Height = 0.1666667!
        Me.fldTkhKeiGak.Left = 5.019685!
        Me.fldTkhKeiGak.Name = "fldTkhKeiGak"
        Me.fldTkhKeiGak.OutputFormat = resources.GetString("fldTkhKeiGak.OutputFormat")
        Me.fldTkhKeiGak.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: right; vertical-align: bo" & _
            "ttom"
        Me.fldTkhKeiGak.Text = Nothing
        Me.fldTkhKeiGak.Top = 0.5669292!
        Me.fldTkhKeiGak.Width = 0.6692915!
        '
        'Label22
        '
        Me.Label22.Height = 0.1041667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 5.019685!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 5.5pt; vertical-align: middle"
        Me.Label22.Text = "⑧"
        Me.Label22.Top = 0.4015748!
        Me.Label22.Width = 0.1041665!
        '
        'fldKfhRfnSum
        '
        Me.fldKfhRfnSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKfhRfnSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKfhRfnSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKfhRfnSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKfhRfnSum.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKfhRfnSum.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKfhRfnSum.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKfhRfnSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.fldKfhRfnSum.CanGrow = False
        Me.fldKfhRfnSum.Height = 0.1666667!
        Me.fldKfhRfnSum.Left = 1.185039!
        Me.fldKfhRfnSum.Name = "fldKfhRfnSum"
        Me.fldKfhRfnSum.OutputFormat = resources.GetString("fldKfhRfnSum.OutputFormat")
        Me.fldKfhRfnSum.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; font-size: 8pt; te" & _
            "xt-align: right; vertical-align: bottom"
        Me.fldKfhRfnSum.Text = Nothing
        Me.fldKfhRfnSum.Top = 0.9015749!
        Me.fldKfhRfnSum.Width = 0.6692914!
        '
        'Label4
        '
        Me.Label4.Height = 0.1041667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.185827!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 5.5pt; vertical-align: middle"
        Me.Label4.Text = "⑥"
        Me.Label4.Top = 0.9015748!
        Me.Label4.Width = 0.1041667!
        '
        'Label28
        '
        Me.Label28.Height = 0.1041667!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 5.019685!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 5.5pt; vertical-align: middle"
        Me.Label28.Text = "⑨"
        Me.Label28.Top = 0.7362205!
        Me.Label28.Width = 0.1041667!
        '
        'Label24
        '
        Me.Label24.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Height = 0.1666667!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 5.832677!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: center; vert" & _
            "ical-align: bottom"
        Me.Label24.Text = "市町村請求額"
        Me.Label24.Top = 0.2362205!
        Me.Label24.Width = 1.102362!
        '
        'fldKfhScsGk2
        '
        Me.fldKfhScsGk2.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKfhScsGk2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKfhScsGk2.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKfhScsGk2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKfhScsGk2.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKfhScsGk2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKfhScsGk2.CanGrow = False
        Me.fldKfhScsGk2.Height = 0.1666667!
        Me.fldKfhScsGk2.Left = 6.93504!
        Me.fldKfhScsGk2.Name = "fldKfhScsGk2"
        Me.fldKfhScsGk2.OutputFormat = resources.GetString("fldKfhScsGk2.OutputFormat")
        Me.fldKfhScsGk2.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: right; vertical-align: bo" & _
            "ttom"
        Me.fldKfhScsGk2.Text = Nothing
        Me.fldKfhScsGk2.Top = 0.2362205!
        Me.fldKfhScsGk2.Width = 0.6692915!
        '
        'Label29
        '
        Me.Label29.Height = 0.1041667!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 6.93504!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 5.5pt; vertical-align: middle"
        Me.Label29.Text = "④"
        Me.Label29.Top = 0.2362205!
        Me.Label29.Width = 0.1041665!
        '
        'Label34
        '
        Me.Label34.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Height = 0.1666667!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 5.832677!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: center; vert" & _
            "ical-align: bottom"
        Me.Label34.Text = "+ 自治体助成額"
        Me.Label34.Top = 0.4015748!
        Me.Label34.Width = 1.102362!
        '
        'fldKfhJjsGk2
        '
        Me.fldKfhJjsGk2.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKfhJjsGk2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKfhJjsGk2.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKfhJjsGk2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKfhJjsGk2.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKfhJjsGk2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKfhJjsGk2.CanGrow = False
        Me.fldKfhJjsGk2.Height = 0.1666667!
        Me.fldKfhJjsGk2.Left = 6.93504!
        Me.fldKfhJjsGk2.Name = "fldKfhJjsGk2"
        Me.fldKfhJjsGk2.OutputFormat = resources.GetString("fldKfhJjsGk2.OutputFormat")
        Me.fldKfhJjsGk2.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: right; vertical-align: bo" & _
            "ttom"
        Me.fldKfhJjsGk2.Text = Nothing
        Me.fldKfhJjsGk2.Top = 0.4015748!
        Me.fldKfhJjsGk2.Width = 0.6692914!
        '
        'Label35
        '
        Me.Label35.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.Label35.Height = 0.1666667!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 5.832677!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "background-color: rgb(224,224,224); color: Black; font-family: 'ＭＳ ゴシック'; fon" & _
            "t-size: 8pt; text-align: center; vertical-align: bottom"
        Me.Label35.Text = "利用者立替分請求額"
        Me.Label35.Top = 0.7362205!
        Me.Label35.Width = 1.102362!
        '
        'fldAllRfnSm2
        '
        Me.fldAllRfnSm2.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAllRfnSm2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAllRfnSm2.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAllRfnSm2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAllRfnSm2.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAllRfnSm2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAllRfnSm2.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAllRfnSm2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.fldAllRfnSm2.CanGrow = False
        Me.fldAllRfnSm2.Height = 0.1666667!
        Me.fldAllRfnSm2.Left = 6.93504!
        Me.fldAllRfnSm2.Name = "fldAllRfnSm2"
        Me.fldAllRfnSm2.OutputFormat = resources.GetString("fldAllRfnSm2.OutputFormat")
        Me.fldAllRfnSm2.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ ゴシック'; font-size: 8pt; t" & _
            "ext-align: right; vertical-align: bottom"
        Me.fldAllRfnSm2.Text = Nothing
        Me.fldAllRfnSm2.Top = 0.7362205!
        Me.fldAllRfnSm2.Width = 0.6692914!
        '
        'Label36
        '
        Me.Label36.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Height = 0.1666667!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 5.832677!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: center; vert" & _
            "ical-align: bottom"
        Me.Label36.Text = "+ 補足給付額"
        Me.Label36.Top = 0.5669292!
        Me.Label36.Width = 1.102362!
        '
        'fldHkfScsGk2
        '
        Me.fldHkfScsGk2.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfScsGk2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfScsGk2.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfScsGk2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfScsGk2.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHkfScsGk2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHkfScsGk2.CanGrow = False
        Me.fldHkfScsGk2.Height = 0.1666667!
        Me.fldHkfScsGk2.Left = 6.93504!
        Me.fldHkfScsGk2.Name = "fldHkfScsGk2"
        Me.fldHkfScsGk2.OutputFormat = resources.GetString("fldHkfScsGk2.OutputFormat")
        Me.fldHkfScsGk2.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: right; vertical-align: bo" & _
            "ttom"
        Me.fldHkfScsGk2.Text = Nothing
        Me.fldHkfScsGk2.Top = 0.5669292!
        Me.fldHkfScsGk2.Width = 0.6692915!
        '
        'Label39
        '
        Me.Label39.Height = 0.1041667!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 6.93504!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 5.5pt; vertical-align: middle"
        Me.Label39.Text = "⑤"
        Me.Label39.Top = 0.4015748!
        Me.Label39.Width = 0.1041665!
        '
        'Label40
        '
        Me.Label40.Height = 0.1041667!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 6.93504!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 5.5pt; vertical-align: middle"
        Me.Label40.Text = "⑩"
        Me.Label40.Top = 0.7362205!
        Me.Label40.Width = 0.1041667!
        '
        'Label38
        '
        Me.Label38.Height = 0.1041667!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 6.93504!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 5.5pt; vertical-align: middle"
        Me.Label38.Text = "⑦"
        Me.Label38.Top = 0.5669292!
        Me.Label38.Width = 0.1041667!
        '
        'AReportMeisai
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.3149606!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.5905512!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.708333!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bo" & _
                    "ld; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'Times New Roman'; font-style: italic; font-variant: inherit; font-weight" & _
                    ": bold; font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bo" & _
                    "ld; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("", "Heading4", "Normal"))
        CType(Me.fldNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSuuryou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHkfSyk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHkfKns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHkfKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldThyKgk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldThyZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldThyKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyousyaZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJyukyuusyaNM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRiyouKikan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRiyouGakuKei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuubi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyTelephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoSeikyuu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRiyoubi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRiyouNaiyou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTanka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShienhiTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRiyouTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJigyousyaTel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyPostCD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSuuryou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRiyouGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRiyouKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyKanriMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSyoukan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCityMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyTelephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRiyouKeiTotalNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGoukei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHkfSyhSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHkfKnsSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHkfKeiSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTkhKngSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTktZeiSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTkhKeiSm1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJikoHutanTotalNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldPageCnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldPageNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHkfKeiGak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHkfScsGk1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHkfRfnSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTkhKeiSm2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRfnJgnGak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAllRfnSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKfhKeiGk1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKfhScsGk1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSkgAgn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKfhAgnGak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKfhJjsGk1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKfhRfnGak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHkfRfnGak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAllRfnSm1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTkhKeiGak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKfhRfnSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKfhScsGk2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKfhJjsGk2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAllRfnSm2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHkfScsGk2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
