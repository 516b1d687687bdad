<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AReportSeikyuA5
    Inherits DataDynamics.ActiveReports.ActiveReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Note: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer. 
    'Do not modify it using the code editor.
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents fldSvcName As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanka As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKaisuu As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldZeikgk As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKgkSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents lblTitle As DataDynamics.ActiveReports.Label
    Private WithEvents lblSkyKgk As DataDynamics.ActiveReports.Label
    Private WithEvents fldSkyKgk As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblRyoFtn As DataDynamics.ActiveReports.Label
    Private WithEvents fldRyoFtn As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJihSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldZeiSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    Private WithEvents Label7 As DataDynamics.ActiveReports.Label
    Private WithEvents Label8 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJkyMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSkyYear As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSkyMonth As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSkyDay As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcYear As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcMonth As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblSvcDay01 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay02 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay03 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay04 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay05 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay06 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay07 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay08 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay09 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay10 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay11 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay12 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay13 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay14 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay15 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay16 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay17 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay18 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay19 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay20 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay21 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay22 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay23 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay24 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay25 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay26 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay27 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay28 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay29 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay30 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcDay31 As DataDynamics.ActiveReports.Label
    Private WithEvents Label9 As DataDynamics.ActiveReports.Label
    Private WithEvents Label11 As DataDynamics.ActiveReports.Label
    Private WithEvents Label12 As DataDynamics.ActiveReports.Label
    Private WithEvents Label13 As DataDynamics.ActiveReports.Label
    Private WithEvents Label14 As DataDynamics.ActiveReports.Label
    Private WithEvents Label15 As DataDynamics.ActiveReports.Label
    Private WithEvents Label16 As DataDynamics.ActiveReports.Label
    Private WithEvents Label17 As DataDynamics.ActiveReports.Label
    Private WithEvents Label18 As DataDynamics.ActiveReports.Label
    Private WithEvents Label19 As DataDynamics.ActiveReports.Label
    Private WithEvents lblHskFtn As DataDynamics.ActiveReports.Label
    Private WithEvents fldHskFtn As DataDynamics.ActiveReports.TextBox
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents fldJgyPostCD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label20 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyAddress As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyName As DataDynamics.ActiveReports.TextBox
    Private WithEvents imgStamp As DataDynamics.ActiveReports.Picture
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSyoukan As DataDynamics.ActiveReports.Label
    Private WithEvents lblAllFtn As DataDynamics.ActiveReports.Label
    Private WithEvents fldAllFtn As DataDynamics.ActiveReports.TextBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AReportSeikyuA5))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.fldSvcName = New DataDynamics.ActiveReports.TextBox
        Me.fldTanka = New DataDynamics.ActiveReports.TextBox
        Me.fldKaisuu = New DataDynamics.ActiveReports.TextBox
        Me.fldZeikgk = New DataDynamics.ActiveReports.TextBox
        Me.fldKgkSum = New DataDynamics.ActiveReports.TextBox
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.lblTitle = New DataDynamics.ActiveReports.Label
        Me.lblSkyKgk = New DataDynamics.ActiveReports.Label
        Me.fldSkyKgk = New DataDynamics.ActiveReports.TextBox
        Me.lblRyoFtn = New DataDynamics.ActiveReports.Label
        Me.fldRyoFtn = New DataDynamics.ActiveReports.TextBox
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.fldJihSum = New DataDynamics.ActiveReports.TextBox
        Me.fldZeiSum = New DataDynamics.ActiveReports.TextBox
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.Label8 = New DataDynamics.ActiveReports.Label
        Me.fldJkyMei = New DataDynamics.ActiveReports.TextBox
        Me.fldSkyYear = New DataDynamics.ActiveReports.TextBox
        Me.fldSkyMonth = New DataDynamics.ActiveReports.TextBox
        Me.fldSkyDay = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcYear = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcMonth = New DataDynamics.ActiveReports.TextBox
        Me.lblSvcDay01 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay02 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay03 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay04 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay05 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay06 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay07 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay08 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay09 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay10 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay11 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay12 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay13 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay14 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay15 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay16 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay17 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay18 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay19 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay20 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay21 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay22 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay23 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay24 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay25 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay26 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay27 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay28 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay29 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay30 = New DataDynamics.ActiveReports.Label
        Me.lblSvcDay31 = New DataDynamics.ActiveReports.Label
        Me.Label9 = New DataDynamics.ActiveReports.Label
        Me.Label11 = New DataDynamics.ActiveReports.Label
        Me.Label12 = New DataDynamics.ActiveReports.Label
        Me.Label13 = New DataDynamics.ActiveReports.Label
        Me.Label14 = New DataDynamics.ActiveReports.Label
        Me.Label15 = New DataDynamics.ActiveReports.Label
        Me.Label16 = New DataDynamics.ActiveReports.Label
        Me.Label17 = New DataDynamics.ActiveReports.Label
        Me.Label18 = New DataDynamics.ActiveReports.Label
        Me.Label19 = New DataDynamics.ActiveReports.Label
        Me.lblHskFtn = New DataDynamics.ActiveReports.Label
        Me.fldHskFtn = New DataDynamics.ActiveReports.TextBox
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.fldJgyPostCD = New DataDynamics.ActiveReports.TextBox
        Me.Label20 = New DataDynamics.ActiveReports.Label
        Me.fldJgyAddress = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyName = New DataDynamics.ActiveReports.TextBox
        Me.imgStamp = New DataDynamics.ActiveReports.Picture
        Me.lblSyoukan = New DataDynamics.ActiveReports.Label
        Me.lblAllFtn = New DataDynamics.ActiveReports.Label
        Me.fldAllFtn = New DataDynamics.ActiveReports.TextBox
        CType(Me.fldSvcName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKaisuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldZeikgk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKgkSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSkyKgk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSkyKgk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRyoFtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJihSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldZeiSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSkyYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSkyMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSkyDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSvcDay31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHskFtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHskFtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyPostCD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgStamp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSyoukan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAllFtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAllFtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnCount = 2
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.fldSvcName, Me.fldTanka, Me.fldKaisuu, Me.fldZeikgk, Me.fldKgkSum})
        Me.Detail.Height = 0.1666667!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'fldSvcName
        '
        Me.fldSvcName.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcName.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcName.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcName.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcName.CanGrow = False
        Me.fldSvcName.Height = 0.1666667!
        Me.fldSvcName.Left = 0.125!
        Me.fldSvcName.Name = "fldSvcName"
        Me.fldSvcName.Style = "font-family: 'ＭＳ 明朝'; font-size: 8.5pt; vertical-align: middle"
        Me.fldSvcName.Text = "あいうえおかきくけこさしすせ"
        Me.fldSvcName.Top = 0.0!
        Me.fldSvcName.Width = 1.729167!
        '
        'fldTanka
        '
        Me.fldTanka.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanka.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanka.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanka.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanka.CanGrow = False
        Me.fldTanka.Height = 0.1666667!
        Me.fldTanka.Left = 1.854167!
        Me.fldTanka.Name = "fldTanka"
        Me.fldTanka.OutputFormat = resources.GetString("fldTanka.OutputFormat")
        Me.fldTanka.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: right; vertical-align: middl" & _
            "e"
        Me.fldTanka.Text = "9,999"
        Me.fldTanka.Top = 0.0!
        Me.fldTanka.Width = 0.4375!
        '
        'fldKaisuu
        '
        Me.fldKaisuu.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKaisuu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKaisuu.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKaisuu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKaisuu.CanGrow = False
        Me.fldKaisuu.Height = 0.1666667!
        Me.fldKaisuu.Left = 2.291667!
        Me.fldKaisuu.Name = "fldKaisuu"
        Me.fldKaisuu.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: right; vertical-align: middl" & _
            "e"
        Me.fldKaisuu.Text = "99"
        Me.fldKaisuu.Top = 0.0!
        Me.fldKaisuu.Width = 0.3541667!
        '
        'fldZeikgk
        '
        Me.fldZeikgk.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldZeikgk.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldZeikgk.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldZeikgk.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldZeikgk.CanGrow = False
        Me.fldZeikgk.Height = 0.1666667!
        Me.fldZeikgk.Left = 2.645833!
        Me.fldZeikgk.Name = "fldZeikgk"
        Me.fldZeikgk.OutputFormat = resources.GetString("fldZeikgk.OutputFormat")
        Me.fldZeikgk.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: right; vertical-align: middl" & _
            "e"
        Me.fldZeikgk.Text = "9,999"
        Me.fldZeikgk.Top = 0.0!
        Me.fldZeikgk.Width = 0.3958333!
        '
        'fldKgkSum
        '
        Me.fldKgkSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKgkSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKgkSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKgkSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKgkSum.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKgkSum.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKgkSum.CanGrow = False
        Me.fldKgkSum.Height = 0.1666667!
        Me.fldKgkSum.Left = 3.041667!
        Me.fldKgkSum.Name = "fldKgkSum"
        Me.fldKgkSum.OutputFormat = resources.GetString("fldKgkSum.OutputFormat")
        Me.fldKgkSum.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: right; vertical-align: middl" & _
            "e"
        Me.fldKgkSum.Text = "999,999"
        Me.fldKgkSum.Top = 0.0!
        Me.fldKgkSum.Width = 0.5416667!
        '
        'PageHeader
        '
        Me.PageHeader.CanGrow = False
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.lblTitle, Me.lblSkyKgk, Me.fldSkyKgk, Me.lblRyoFtn, Me.fldRyoFtn, Me.Label2, Me.Label3, Me.fldJihSum, Me.fldZeiSum, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.fldJkyMei, Me.fldSkyYear, Me.fldSkyMonth, Me.fldSkyDay, Me.fldSvcYear, Me.fldSvcMonth, Me.lblSvcDay01, Me.lblSvcDay02, Me.lblSvcDay03, Me.lblSvcDay04, Me.lblSvcDay05, Me.lblSvcDay06, Me.lblSvcDay07, Me.lblSvcDay08, Me.lblSvcDay09, Me.lblSvcDay10, Me.lblSvcDay11, Me.lblSvcDay12, Me.lblSvcDay13, Me.lblSvcDay14, Me.lblSvcDay15, Me.lblSvcDay16, Me.lblSvcDay17, Me.lblSvcDay18, Me.lblSvcDay19, Me.lblSvcDay20, Me.lblSvcDay21, Me.lblSvcDay22, Me.lblSvcDay23, Me.lblSvcDay24, Me.lblSvcDay25, Me.lblSvcDay26, Me.lblSvcDay27, Me.lblSvcDay28, Me.lblSvcDay29, Me.lblSvcDay30, Me.lblSvcDay31, Me.Label9, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Label18, Me.Label19, Me.lblHskFtn, Me.fldHskFtn, Me.Label1, Me.lblSyoukan, Me.lblAllFtn, Me.fldAllFtn})
        Me.PageHeader.Height = 2.5625!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.2083333!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0.02362205!
        Me.lblTitle.MultiLine = False
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "font-family: 'ＭＳ 明朝'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblTitle.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４"
        Me.lblTitle.Top = 0.1043307!
        Me.lblTitle.Width = 7.361418!
        '
        'lblSkyKgk
        '
        Me.lblSkyKgk.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSkyKgk.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSkyKgk.Height = 0.2291667!
        Me.lblSkyKgk.HyperLink = Nothing
        Me.lblSkyKgk.Left = 0.125!
        Me.lblSkyKgk.Name = "lblSkyKgk"
        Me.lblSkyKgk.Style = "color: Black; font-family: 'ＭＳ 明朝'; font-size: 12pt; font-weight: bold; vertic" & _
            "al-align: middle"
        Me.lblSkyKgk.Text = "請求金額"
        Me.lblSkyKgk.Top = 0.8125!
        Me.lblSkyKgk.Width = 2.75!
        '
        'fldSkyKgk
        '
        Me.fldSkyKgk.CanGrow = False
        Me.fldSkyKgk.Height = 0.2291667!
        Me.fldSkyKgk.Left = 1.104167!
        Me.fldSkyKgk.Name = "fldSkyKgk"
        Me.fldSkyKgk.OutputFormat = resources.GetString("fldSkyKgk.OutputFormat")
        Me.fldSkyKgk.Style = "font-family: 'ＭＳ 明朝'; font-size: 12pt; font-weight: bold; text-align: right; v" & _
            "ertical-align: middle"
        Me.fldSkyKgk.Text = "99,999"
        Me.fldSkyKgk.Top = 0.8125!
        Me.fldSkyKgk.Width = 1.397802!
        '
        'lblRyoFtn
        '
        Me.lblRyoFtn.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRyoFtn.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRyoFtn.Height = 0.1875!
        Me.lblRyoFtn.HyperLink = Nothing
        Me.lblRyoFtn.Left = 0.125!
        Me.lblRyoFtn.Name = "lblRyoFtn"
        Me.lblRyoFtn.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; vertical-align: middle"
        Me.lblRyoFtn.Text = "利用者負担額"
        Me.lblRyoFtn.Top = 1.125!
        Me.lblRyoFtn.Width = 2.3125!
        '
        'fldRyoFtn
        '
        Me.fldRyoFtn.CanGrow = False
        Me.fldRyoFtn.Height = 0.1875!
        Me.fldRyoFtn.Left = 1.104167!
        Me.fldRyoFtn.Name = "fldRyoFtn"
        Me.fldRyoFtn.OutputFormat = resources.GetString("fldRyoFtn.OutputFormat")
        Me.fldRyoFtn.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: right; vertical-align: middl" & _
            "e"
        Me.fldRyoFtn.Text = "99,999"
        Me.fldRyoFtn.Top = 1.125!
        Me.fldRyoFtn.Width = 1.333333!
        '
        'Label2
        '
        Me.Label2.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.125!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; vertical-align: middle"
        Me.Label2.Text = "自費分合計"
        Me.Label2.Top = 1.9375!
        Me.Label2.Width = 1.25!
        '
        'Label3
        '
        Me.Label3.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Height = 0.1666667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.125!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; vertical-align: middle"
        Me.Label3.Text = "消費税合計"
        Me.Label3.Top = 2.104167!
        Me.Label3.Width = 1.25!
        '
        'fldJihSum
        '
        Me.fldJihSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJihSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJihSum.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJihSum.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJihSum.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJihSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJihSum.CanGrow = False
        Me.fldJihSum.Height = 0.1666667!
        Me.fldJihSum.Left = 1.375!
        Me.fldJihSum.Name = "fldJihSum"
        Me.fldJihSum.OutputFormat = resources.GetString("fldJihSum.OutputFormat")
        Me.fldJihSum.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: right; vertical-align: middl" & _
            "e"
        Me.fldJihSum.Text = "99,999"
        Me.fldJihSum.Top = 1.9375!
        Me.fldJihSum.Width = 1.041667!
        '
        'fldZeiSum
        '
        Me.fldZeiSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldZeiSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldZeiSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldZeiSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldZeiSum.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldZeiSum.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldZeiSum.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldZeiSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldZeiSum.CanGrow = False
        Me.fldZeiSum.Height = 0.1666667!
        Me.fldZeiSum.Left = 1.375!
        Me.fldZeiSum.Name = "fldZeiSum"
        Me.fldZeiSum.OutputFormat = resources.GetString("fldZeiSum.OutputFormat")
        Me.fldZeiSum.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: right; vertical-align: middl" & _
            "e"
        Me.fldZeiSum.Text = "99,999"
        Me.fldZeiSum.Top = 2.104167!
        Me.fldZeiSum.Width = 1.041667!
        '
        'Label4
        '
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.791667!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: 'ＭＳ 明朝'; font-size: 11.5pt"
        Me.Label4.Text = "氏　　名 　　　　　　　　　　　　　　　様"
        Me.Label4.Top = 0.5833333!
        Me.Label4.Width = 3.4375!
        '
        'Label5
        '
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 3.791667!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; vertical-align: middle"
        Me.Label5.Text = "発行日　　　　　　　年　　月　　日"
        Me.Label5.Top = 1.0625!
        Me.Label5.Width = 2.1875!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.791667!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; vertical-align: middle"
        Me.Label6.Text = "提供月　　　　　　　年　　月"
        Me.Label6.Top = 1.270833!
        Me.Label6.Width = 1.8125!
        '
        'Label7
        '
        Me.Label7.Height = 0.1666667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 3.791667!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; vertical-align: middle"
        Me.Label7.Text = "サービス"
        Me.Label7.Top = 1.583333!
        Me.Label7.Width = 0.625!
        '
        'Label8
        '
        Me.Label8.Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 3.791667!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; vertical-align: middle"
        Me.Label8.Text = "　提供日"
        Me.Label8.Top = 1.729167!
        Me.Label8.Width = 0.625!
        '
        'fldJkyMei
        '
        Me.fldJkyMei.CanGrow = False
        Me.fldJkyMei.Height = 0.1666667!
        Me.fldJkyMei.Left = 4.791667!
        Me.fldJkyMei.Name = "fldJkyMei"
        Me.fldJkyMei.Style = "font-family: 'ＭＳ 明朝'; font-size: 11.5pt; text-align: right"
        Me.fldJkyMei.Text = "あいう　えおか"
        Me.fldJkyMei.Top = 0.5833333!
        Me.fldJkyMei.Width = 2.0!
        '
        'fldSkyYear
        '
        Me.fldSkyYear.CanGrow = False
        Me.fldSkyYear.Height = 0.1666667!
        Me.fldSkyYear.Left = 4.416667!
        Me.fldSkyYear.Name = "fldSkyYear"
        Me.fldSkyYear.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.fldSkyYear.Text = "平成 99"
        Me.fldSkyYear.Top = 1.0625!
        Me.fldSkyYear.Width = 0.6041994!
        '
        'fldSkyMonth
        '
        Me.fldSkyMonth.CanGrow = False
        Me.fldSkyMonth.Height = 0.1666667!
        Me.fldSkyMonth.Left = 5.208333!
        Me.fldSkyMonth.Name = "fldSkyMonth"
        Me.fldSkyMonth.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.fldSkyMonth.Text = "99"
        Me.fldSkyMonth.Top = 1.0625!
        Me.fldSkyMonth.Width = 0.1877301!
        '
        'fldSkyDay
        '
        Me.fldSkyDay.CanGrow = False
        Me.fldSkyDay.Height = 0.1666667!
        Me.fldSkyDay.Left = 5.5625!
        Me.fldSkyDay.Name = "fldSkyDay"
        Me.fldSkyDay.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.fldSkyDay.Text = "99"
        Me.fldSkyDay.Top = 1.0625!
        Me.fldSkyDay.Width = 0.1875003!
        '
        'fldSvcYear
        '
        Me.fldSvcYear.CanGrow = False
        Me.fldSvcYear.Height = 0.1666667!
        Me.fldSvcYear.Left = 4.416667!
        Me.fldSvcYear.Name = "fldSvcYear"
        Me.fldSvcYear.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.fldSvcYear.Text = "平成 99"
        Me.fldSvcYear.Top = 1.270833!
        Me.fldSvcYear.Width = 0.6041994!
        '
        'fldSvcMonth
        '
        Me.fldSvcMonth.CanGrow = False
        Me.fldSvcMonth.Height = 0.1666667!
        Me.fldSvcMonth.Left = 5.208333!
        Me.fldSvcMonth.Name = "fldSvcMonth"
        Me.fldSvcMonth.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.fldSvcMonth.Text = "99"
        Me.fldSvcMonth.Top = 1.270833!
        Me.fldSvcMonth.Width = 0.1877301!
        '
        'lblSvcDay01
        '
        Me.lblSvcDay01.Height = 0.1875!
        Me.lblSvcDay01.HyperLink = Nothing
        Me.lblSvcDay01.Left = 4.458333!
        Me.lblSvcDay01.Name = "lblSvcDay01"
        Me.lblSvcDay01.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay01.Text = "1"
        Me.lblSvcDay01.Top = 1.583333!
        Me.lblSvcDay01.Width = 0.1875!
        '
        'lblSvcDay02
        '
        Me.lblSvcDay02.Height = 0.1875!
        Me.lblSvcDay02.HyperLink = Nothing
        Me.lblSvcDay02.Left = 4.708333!
        Me.lblSvcDay02.Name = "lblSvcDay02"
        Me.lblSvcDay02.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay02.Text = "2"
        Me.lblSvcDay02.Top = 1.583333!
        Me.lblSvcDay02.Width = 0.1875!
        '
        'lblSvcDay03
        '
        Me.lblSvcDay03.Height = 0.1875!
        Me.lblSvcDay03.HyperLink = Nothing
        Me.lblSvcDay03.Left = 4.958333!
        Me.lblSvcDay03.Name = "lblSvcDay03"
        Me.lblSvcDay03.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay03.Text = "3"
        Me.lblSvcDay03.Top = 1.583333!
        Me.lblSvcDay03.Width = 0.1875!
        '
        'lblSvcDay04
        '
        Me.lblSvcDay04.Height = 0.1875!
        Me.lblSvcDay04.HyperLink = Nothing
        Me.lblSvcDay04.Left = 5.208333!
        Me.lblSvcDay04.Name = "lblSvcDay04"
        Me.lblSvcDay04.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay04.Text = "4"
        Me.lblSvcDay04.Top = 1.583333!
        Me.lblSvcDay04.Width = 0.1875!
        '
        'lblSvcDay05
        '
        Me.lblSvcDay05.Height = 0.1875!
        Me.lblSvcDay05.HyperLink = Nothing
        Me.lblSvcDay05.Left = 5.458333!
        Me.lblSvcDay05.Name = "lblSvcDay05"
        Me.lblSvcDay05.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay05.Text = "5"
        Me.lblSvcDay05.Top = 1.583333!
        Me.lblSvcDay05.Width = 0.1875!
        '
        'lblSvcDay06
        '
        Me.lblSvcDay06.Height = 0.1875!
        Me.lblSvcDay06.HyperLink = Nothing
        Me.lblSvcDay06.Left = 5.708333!
        Me.lblSvcDay06.Name = "lblSvcDay06"
        Me.lblSvcDay06.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay06.Text = "6"
        Me.lblSvcDay06.Top = 1.583333!
        Me.lblSvcDay06.Width = 0.1875!
        '
        'lblSvcDay07
        '
        Me.lblSvcDay07.Height = 0.1875!
        Me.lblSvcDay07.HyperLink = Nothing
        Me.lblSvcDay07.Left = 5.958333!
        Me.lblSvcDay07.Name = "lblSvcDay07"
        Me.lblSvcDay07.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay07.Text = "7"
        Me.lblSvcDay07.Top = 1.583333!
        Me.lblSvcDay07.Width = 0.1875!
        '
        'lblSvcDay08
        '
        Me.lblSvcDay08.Height = 0.1875!
        Me.lblSvcDay08.HyperLink = Nothing
        Me.lblSvcDay08.Left = 6.208333!
        Me.lblSvcDay08.Name = "lblSvcDay08"
        Me.lblSvcDay08.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay08.Text = "8"
        Me.lblSvcDay08.Top = 1.583333!
        Me.lblSvcDay08.Width = 0.1875!
        '
        'lblSvcDay09
        '
        Me.lblSvcDay09.Height = 0.1875!
        Me.lblSvcDay09.HyperLink = Nothing
        Me.lblSvcDay09.Left = 6.458333!
        Me.lblSvcDay09.Name = "lblSvcDay09"
        Me.lblSvcDay09.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay09.Text = "9"
        Me.lblSvcDay09.Top = 1.583333!
        Me.lblSvcDay09.Width = 0.1875!
        '
        'lblSvcDay10
        '
        Me.lblSvcDay10.Height = 0.1875!
        Me.lblSvcDay10.HyperLink = Nothing
        Me.lblSvcDay10.Left = 6.708333!
        Me.lblSvcDay10.Name = "lblSvcDay10"
        Me.lblSvcDay10.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay10.Text = "10"
        Me.lblSvcDay10.Top = 1.583333!
        Me.lblSvcDay10.Width = 0.1875!
        '
        'lblSvcDay11
        '
        Me.lblSvcDay11.Height = 0.1875!
        Me.lblSvcDay11.HyperLink = Nothing
        Me.lblSvcDay11.Left = 4.458333!
        Me.lblSvcDay11.Name = "lblSvcDay11"
        Me.lblSvcDay11.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay11.Text = "11"
        Me.lblSvcDay11.Top = 1.833333!
        Me.lblSvcDay11.Width = 0.1875!
        '
        'lblSvcDay12
        '
        Me.lblSvcDay12.Height = 0.1875!
        Me.lblSvcDay12.HyperLink = Nothing
        Me.lblSvcDay12.Left = 4.708333!
        Me.lblSvcDay12.Name = "lblSvcDay12"
        Me.lblSvcDay12.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay12.Text = "12"
        Me.lblSvcDay12.Top = 1.833333!
        Me.lblSvcDay12.Width = 0.1875!
        '
        'lblSvcDay13
        '
        Me.lblSvcDay13.Height = 0.1875!
        Me.lblSvcDay13.HyperLink = Nothing
        Me.lblSvcDay13.Left = 4.958333!
        Me.lblSvcDay13.Name = "lblSvcDay13"
        Me.lblSvcDay13.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay13.Text = "13"
        Me.lblSvcDay13.Top = 1.833333!
        Me.lblSvcDay13.Width = 0.1875!
        '
        'lblSvcDay14
        '
        Me.lblSvcDay14.Height = 0.1875!
        Me.lblSvcDay14.HyperLink = Nothing
        Me.lblSvcDay14.Left = 5.208333!
        Me.lblSvcDay14.Name = "lblSvcDay14"
        Me.lblSvcDay14.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay14.Text = "14"
        Me.lblSvcDay14.Top = 1.833333!
        Me.lblSvcDay14.Width = 0.1875!
        '
        'lblSvcDay15
        '
        Me.lblSvcDay15.Height = 0.1875!
        Me.lblSvcDay15.HyperLink = Nothing
        Me.lblSvcDay15.Left = 5.458333!
        Me.lblSvcDay15.Name = "lblSvcDay15"
        Me.lblSvcDay15.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay15.Text = "15"
        Me.lblSvcDay15.Top = 1.833333!
        Me.lblSvcDay15.Width = 0.1875!
        '
        'lblSvcDay16
        '
        Me.lblSvcDay16.Height = 0.1875!
        Me.lblSvcDay16.HyperLink = Nothing
        Me.lblSvcDay16.Left = 5.708333!
        Me.lblSvcDay16.Name = "lblSvcDay16"
        Me.lblSvcDay16.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay16.Text = "16"
        Me.lblSvcDay16.Top = 1.833333!
        Me.lblSvcDay16.Width = 0.1875!
        '
        'lblSvcDay17
        '
        Me.lblSvcDay17.Height = 0.1875!
        Me.lblSvcDay17.HyperLink = Nothing
        Me.lblSvcDay17.Left = 5.958333!
        Me.lblSvcDay17.Name = "lblSvcDay17"
        Me.lblSvcDay17.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay17.Text = "17"
        Me.lblSvcDay17.Top = 1.833333!
        Me.lblSvcDay17.Width = 0.1875!
        '
        'lblSvcDay18
        '
        Me.lblSvcDay18.Height = 0.1875!
        Me.lblSvcDay18.HyperLink = Nothing
        Me.lblSvcDay18.Left = 6.208333!
        Me.lblSvcDay18.Name = "lblSvcDay18"
        Me.lblSvcDay18.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay18.Text = "18"
        Me.lblSvcDay18.Top = 1.833333!
        Me.lblSvcDay18.Width = 0.1875!
        '
        'lblSvcDay19
        '
        Me.lblSvcDay19.Height = 0.1875!
        Me.lblSvcDay19.HyperLink = Nothing
        Me.lblSvcDay19.Left = 6.458333!
        Me.lblSvcDay19.Name = "lblSvcDay19"
        Me.lblSvcDay19.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay19.Text = "19"
        Me.lblSvcDay19.Top = 1.833333!
        Me.lblSvcDay19.Width = 0.1875!
        '
        'lblSvcDay20
        '
        Me.lblSvcDay20.Height = 0.1875!
        Me.lblSvcDay20.HyperLink = Nothing
        Me.lblSvcDay20.Left = 6.708333!
        Me.lblSvcDay20.Name = "lblSvcDay20"
        Me.lblSvcDay20.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay20.Text = "20"
        Me.lblSvcDay20.Top = 1.833333!
        Me.lblSvcDay20.Width = 0.1875!
        '
        'lblSvcDay21
        '
        Me.lblSvcDay21.Height = 0.1875!
        Me.lblSvcDay21.HyperLink = Nothing
        Me.lblSvcDay21.Left = 4.458333!
        Me.lblSvcDay21.Name = "lblSvcDay21"
        Me.lblSvcDay21.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay21.Text = "21"
        Me.lblSvcDay21.Top = 2.083333!
        Me.lblSvcDay21.Width = 0.1875!
        '
        'lblSvcDay22
        '
        Me.lblSvcDay22.Height = 0.1875!
        Me.lblSvcDay22.HyperLink = Nothing
        Me.lblSvcDay22.Left = 4.708333!
        Me.lblSvcDay22.Name = "lblSvcDay22"
        Me.lblSvcDay22.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay22.Text = "22"
        Me.lblSvcDay22.Top = 2.083333!
        Me.lblSvcDay22.Width = 0.1875!
        '
        'lblSvcDay23
        '
        Me.lblSvcDay23.Height = 0.1875!
        Me.lblSvcDay23.HyperLink = Nothing
        Me.lblSvcDay23.Left = 4.958333!
        Me.lblSvcDay23.Name = "lblSvcDay23"
        Me.lblSvcDay23.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay23.Text = "23"
        Me.lblSvcDay23.Top = 2.083333!
        Me.lblSvcDay23.Width = 0.1875!
        '
        'lblSvcDay24
        '
        Me.lblSvcDay24.Height = 0.1875!
        Me.lblSvcDay24.HyperLink = Nothing
        Me.lblSvcDay24.Left = 5.208333!
        Me.lblSvcDay24.Name = "lblSvcDay24"
        Me.lblSvcDay24.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay24.Text = "24"
        Me.lblSvcDay24.Top = 2.083333!
        Me.lblSvcDay24.Width = 0.1875!
        '
        'lblSvcDay25
        '
        Me.lblSvcDay25.Height = 0.1875!
        Me.lblSvcDay25.HyperLink = Nothing
        Me.lblSvcDay25.Left = 5.458333!
        Me.lblSvcDay25.Name = "lblSvcDay25"
        Me.lblSvcDay25.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay25.Text = "25"
        Me.lblSvcDay25.Top = 2.083333!
        Me.lblSvcDay25.Width = 0.1875!
        '
        'lblSvcDay26
        '
        Me.lblSvcDay26.Height = 0.1875!
        Me.lblSvcDay26.HyperLink = Nothing
        Me.lblSvcDay26.Left = 5.708333!
        Me.lblSvcDay26.Name = "lblSvcDay26"
        Me.lblSvcDay26.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay26.Text = "26"
        Me.lblSvcDay26.Top = 2.083333!
        Me.lblSvcDay26.Width = 0.1875!
        '
        'lblSvcDay27
        '
        Me.lblSvcDay27.Height = 0.1875!
        Me.lblSvcDay27.HyperLink = Nothing
        Me.lblSvcDay27.Left = 5.958333!
        Me.lblSvcDay27.Name = "lblSvcDay27"
        Me.lblSvcDay27.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay27.Text = "27"
        Me.lblSvcDay27.Top = 2.083333!
        Me.lblSvcDay27.Width = 0.1875!
        '
        'lblSvcDay28
        '
        Me.lblSvcDay28.Height = 0.1875!
        Me.lblSvcDay28.HyperLink = Nothing
        Me.lblSvcDay28.Left = 6.208333!
        Me.lblSvcDay28.Name = "lblSvcDay28"
        Me.lblSvcDay28.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay28.Text = "28"
        Me.lblSvcDay28.Top = 2.083333!
        Me.lblSvcDay28.Width = 0.1875!
        '
        'lblSvcDay29
        '
        Me.lblSvcDay29.Height = 0.1875!
        Me.lblSvcDay29.HyperLink = Nothing
        Me.lblSvcDay29.Left = 6.458333!
        Me.lblSvcDay29.Name = "lblSvcDay29"
        Me.lblSvcDay29.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay29.Text = "29"
        Me.lblSvcDay29.Top = 2.083333!
        Me.lblSvcDay29.Width = 0.1875!
        '
        'lblSvcDay30
        '
        Me.lblSvcDay30.Height = 0.1875!
        Me.lblSvcDay30.HyperLink = Nothing
        Me.lblSvcDay30.Left = 6.708333!
        Me.lblSvcDay30.Name = "lblSvcDay30"
        Me.lblSvcDay30.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay30.Text = "30"
        Me.lblSvcDay30.Top = 2.083333!
        Me.lblSvcDay30.Width = 0.1875!
        '
        'lblSvcDay31
        '
        Me.lblSvcDay31.Height = 0.1875!
        Me.lblSvcDay31.HyperLink = Nothing
        Me.lblSvcDay31.Left = 6.958333!
        Me.lblSvcDay31.Name = "lblSvcDay31"
        Me.lblSvcDay31.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.lblSvcDay31.Text = "31"
        Me.lblSvcDay31.Top = 2.083333!
        Me.lblSvcDay31.Width = 0.1875!
        '
        'Label9
        '
        Me.Label9.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.1666667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.125!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ 明朝'; font-size: 9pt; text" & _
            "-align: center; vertical-align: middle"
        Me.Label9.Text = "項　目　名"
        Me.Label9.Top = 2.388889!
        Me.Label9.Width = 1.729167!
        '
        'Label11
        '
        Me.Label11.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Height = 0.1666667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 1.854167!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ 明朝'; font-size: 9pt; text" & _
            "-align: center; vertical-align: middle"
        Me.Label11.Text = "単価"
        Me.Label11.Top = 2.388889!
        Me.Label11.Width = 0.4583333!
        '
        'Label12
        '
        Me.Label12.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.1666667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 2.291667!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ 明朝'; font-size: 9pt; text" & _
            "-align: center; vertical-align: middle"
        Me.Label12.Text = "回数"
        Me.Label12.Top = 2.388889!
        Me.Label12.Width = 0.3541667!
        '
        'Label13
        '
        Me.Label13.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Height = 0.1666667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 2.645833!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ 明朝'; font-size: 9pt; text" & _
            "-align: center; vertical-align: middle"
        Me.Label13.Text = "税"
        Me.Label13.Top = 2.388889!
        Me.Label13.Width = 0.3958333!
        '
        'Label14
        '
        Me.Label14.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.1666667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 3.041667!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ 明朝'; font-size: 9pt; text" & _
            "-align: center; vertical-align: middle"
        Me.Label14.Text = "合計"
        Me.Label14.Top = 2.388889!
        Me.Label14.Width = 0.5416667!
        '
        'Label15
        '
        Me.Label15.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.1666667!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 3.833333!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ 明朝'; font-size: 9pt; text" & _
            "-align: center; vertical-align: middle"
        Me.Label15.Text = "項　目　名"
        Me.Label15.Top = 2.388889!
        Me.Label15.Width = 1.729167!
        '
        'Label16
        '
        Me.Label16.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Height = 0.1666667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 5.5625!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ 明朝'; font-size: 9pt; text" & _
            "-align: center; vertical-align: middle"
        Me.Label16.Text = "単価"
        Me.Label16.Top = 2.388889!
        Me.Label16.Width = 0.4375!
        '
        'Label17
        '
        Me.Label17.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Height = 0.1666667!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 6.0!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ 明朝'; font-size: 9pt; text" & _
            "-align: center; vertical-align: middle"
        Me.Label17.Text = "回数"
        Me.Label17.Top = 2.388889!
        Me.Label17.Width = 0.3541667!
        '
        'Label18
        '
        Me.Label18.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Height = 0.1666667!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 6.354167!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ 明朝'; font-size: 9pt; text" & _
            "-align: center; vertical-align: middle"
        Me.Label18.Text = "税"
        Me.Label18.Top = 2.388889!
        Me.Label18.Width = 0.3958333!
        '
        'Label19
        '
        Me.Label19.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Height = 0.1666667!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 6.75!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "background-color: rgb(224,224,224); font-family: 'ＭＳ 明朝'; font-size: 9pt; text" & _
            "-align: center; vertical-align: middle"
        Me.Label19.Text = "合計"
        Me.Label19.Top = 2.388889!
        Me.Label19.Width = 0.5416667!
        '
        'lblHskFtn
        '
        Me.lblHskFtn.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHskFtn.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblHskFtn.Height = 0.1875!
        Me.lblHskFtn.HyperLink = Nothing
        Me.lblHskFtn.Left = 0.125!
        Me.lblHskFtn.Name = "lblHskFtn"
        Me.lblHskFtn.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; vertical-align: middle"
        Me.lblHskFtn.Text = "食費等負担額"
        Me.lblHskFtn.Top = 1.395833!
        Me.lblHskFtn.Width = 2.3125!
        '
        'fldHskFtn
        '
        Me.fldHskFtn.CanGrow = False
        Me.fldHskFtn.Height = 0.1875!
        Me.fldHskFtn.Left = 1.104167!
        Me.fldHskFtn.Name = "fldHskFtn"
        Me.fldHskFtn.OutputFormat = resources.GetString("fldHskFtn.OutputFormat")
        Me.fldHskFtn.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: right; vertical-align: middl" & _
            "e"
        Me.fldHskFtn.Text = "99,999"
        Me.fldHskFtn.Top = 1.395833!
        Me.fldHskFtn.Width = 1.333333!
        '
        'Label1
        '
        Me.Label1.Height = 0.2291339!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 2.582677!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 12pt; font-weight: bold; vertical-align: middl" & _
            "e"
        Me.Label1.Text = "円"
        Me.Label1.Top = 0.8122048!
        Me.Label1.Width = 0.2188978!
        '
        'PageFooter
        '
        Me.PageFooter.CanGrow = False
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.fldJgyPostCD, Me.Label20, Me.fldJgyAddress, Me.fldJgyName, Me.imgStamp})
        Me.PageFooter.Height = 0.947917!
        Me.PageFooter.Name = "PageFooter"
        '
        'fldJgyPostCD
        '
        Me.fldJgyPostCD.CanGrow = False
        Me.fldJgyPostCD.Height = 0.1458333!
        Me.fldJgyPostCD.Left = 4.048032!
        Me.fldJgyPostCD.Name = "fldJgyPostCD"
        Me.fldJgyPostCD.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; vertical-align: top"
        Me.fldJgyPostCD.Text = "999-9999"
        Me.fldJgyPostCD.Top = 0.06259843!
        Me.fldJgyPostCD.Width = 0.6666667!
        '
        'Label20
        '
        Me.Label20.Height = 0.1458333!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 3.860532!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; vertical-align: top"
        Me.Label20.Text = "〒"
        Me.Label20.Top = 0.06259843!
        Me.Label20.Width = 0.1875!
        '
        'fldJgyAddress
        '
        Me.fldJgyAddress.CanGrow = False
        Me.fldJgyAddress.Height = 0.301542!
        Me.fldJgyAddress.Left = 3.860532!
        Me.fldJgyAddress.Name = "fldJgyAddress"
        Me.fldJgyAddress.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; vertical-align: middle"
        Me.fldJgyAddress.Text = "あいうえおかきくけこさしすせそたちつてとなにぬねのはひふへほまみむめもやいゆえよ"
        Me.fldJgyAddress.Top = 0.2292651!
        Me.fldJgyAddress.Width = 2.556004!
        '
        'fldJgyName
        '
        Me.fldJgyName.CanGrow = False
        Me.fldJgyName.Height = 0.2916667!
        Me.fldJgyName.Left = 3.860499!
        Me.fldJgyName.Name = "fldJgyName"
        Me.fldJgyName.Style = "font-family: 'ＭＳ 明朝'"
        Me.fldJgyName.Text = "あいうえおかきくけこさしすせそたちつてとなにぬねのはひふへほまみむめも"
        Me.fldJgyName.Top = 0.5410433!
        Me.fldJgyName.Width = 2.556004!
        '
        'imgStamp
        '
        Me.imgStamp.Height = 0.8333333!
        Me.imgStamp.HyperLink = Nothing
        Me.imgStamp.ImageData = Nothing
        Me.imgStamp.Left = 6.458333!
        Me.imgStamp.LineWeight = 1.0!
        Me.imgStamp.Name = "imgStamp"
        Me.imgStamp.SizeMode = DataDynamics.ActiveReports.SizeModes.Zoom
        Me.imgStamp.Top = 0.04166667!
        Me.imgStamp.Width = 0.8333333!
        '
        'lblSyoukan
        '
        Me.lblSyoukan.Height = 0.2083333!
        Me.lblSyoukan.HyperLink = Nothing
        Me.lblSyoukan.Left = 3.216536!
        Me.lblSyoukan.Name = "lblSyoukan"
        Me.lblSyoukan.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 11.5pt; text-align: center; vertic" & _
            "al-align: middle"
        Me.lblSyoukan.Text = "（償還払）"
        Me.lblSyoukan.Top = 0.3125984!
        Me.lblSyoukan.Width = 0.9834645!
        '
        'lblAllFtn
        '
        Me.lblAllFtn.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAllFtn.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAllFtn.Height = 0.1875!
        Me.lblAllFtn.HyperLink = Nothing
        Me.lblAllFtn.Left = 0.1248032!
        Me.lblAllFtn.Name = "lblAllFtn"
        Me.lblAllFtn.Style = "color: Black; font-family: 'ＭＳ 明朝'; font-size: 9pt; vertical-align: middle"
        Me.lblAllFtn.Text = "立替分請求額"
        Me.lblAllFtn.Top = 1.669291!
        Me.lblAllFtn.Width = 2.3125!
        '
        'fldAllFtn
        '
        Me.fldAllFtn.CanGrow = False
        Me.fldAllFtn.Height = 0.1875!
        Me.fldAllFtn.Left = 1.10397!
        Me.fldAllFtn.Name = "fldAllFtn"
        Me.fldAllFtn.OutputFormat = resources.GetString("fldAllFtn.OutputFormat")
        Me.fldAllFtn.Style = "font-family: 'ＭＳ 明朝'; font-size: 9pt; text-align: right; vertical-align: middl" & _
            "e"
        Me.fldAllFtn.Text = "99,999"
        Me.fldAllFtn.Top = 1.669291!
        Me.fldAllFtn.Width = 1.333333!
        '
        'AReportSeikyuA5
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.3937007!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.3149606!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.416667!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; " & _
                    "font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'Times New Roman'; font-style: italic; font-variant: inherit; font-weight:" & _
                    " bold; font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; " & _
                    "font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("", "Heading4", "Normal"))
        CType(Me.fldSvcName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKaisuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldZeikgk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKgkSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSkyKgk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSkyKgk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRyoFtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJihSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldZeiSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSkyYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSkyMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSkyDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSvcDay31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHskFtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHskFtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyPostCD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgStamp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSyoukan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAllFtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAllFtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
