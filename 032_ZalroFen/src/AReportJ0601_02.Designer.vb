<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportJ0601_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents fldDay As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldWDay As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDay2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldWDay2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSanNissu As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSyokuTk As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label30 As DataDynamics.ActiveReports.Label
    Private WithEvents fldBikou As DataDynamics.ActiveReports.TextBox
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Label8 As DataDynamics.ActiveReports.Label
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJkyNo_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJkyMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyNo_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKeiyakuRyou As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label7 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTopMonth As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTopYear As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label13 As DataDynamics.ActiveReports.Label
    Private WithEvents Label14 As DataDynamics.ActiveReports.Label
    Private WithEvents Label15 As DataDynamics.ActiveReports.Label
    Private WithEvents Label20 As DataDynamics.ActiveReports.Label
    Private WithEvents Label81 As DataDynamics.ActiveReports.Label
    Private WithEvents Label82 As DataDynamics.ActiveReports.Label
    Private WithEvents Label83 As DataDynamics.ActiveReports.Label
    Private WithEvents Label84 As DataDynamics.ActiveReports.Label
    Private WithEvents Label27 As DataDynamics.ActiveReports.Label
    Private WithEvents Label28 As DataDynamics.ActiveReports.Label
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents Label32 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPageCnt As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label61 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPageNo As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label62 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSyokuTkSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label70 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSanNissuSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line15 As DataDynamics.ActiveReports.Line
    Private WithEvents Label80 As DataDynamics.ActiveReports.Label
    Private WithEvents Label94 As DataDynamics.ActiveReports.Label
    Private WithEvents Label95 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSogeiO As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSogeiH As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label9 As DataDynamics.ActiveReports.Label
    Private WithEvents Label10 As DataDynamics.ActiveReports.Label
    Private WithEvents Label11 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSogeiSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label12 As DataDynamics.ActiveReports.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AReportJ0601_02))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.fldDay = New DataDynamics.ActiveReports.TextBox
        Me.fldWDay = New DataDynamics.ActiveReports.TextBox
        Me.fldDay2 = New DataDynamics.ActiveReports.TextBox
        Me.fldWDay2 = New DataDynamics.ActiveReports.TextBox
        Me.fldSanNissu = New DataDynamics.ActiveReports.TextBox
        Me.fldSogeiO = New DataDynamics.ActiveReports.TextBox
        Me.fldSogeiH = New DataDynamics.ActiveReports.TextBox
        Me.fldSyokuTk = New DataDynamics.ActiveReports.TextBox
        Me.Label30 = New DataDynamics.ActiveReports.Label
        Me.fldBikou = New DataDynamics.ActiveReports.TextBox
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
        Me.Label4 = New DataDynamics.ActiveReports.Label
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
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.fldKeiyakuRyou = New DataDynamics.ActiveReports.TextBox
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.fldJgyMei = New DataDynamics.ActiveReports.TextBox
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.fldTopMonth = New DataDynamics.ActiveReports.TextBox
        Me.fldTopYear = New DataDynamics.ActiveReports.TextBox
        Me.Label13 = New DataDynamics.ActiveReports.Label
        Me.Label14 = New DataDynamics.ActiveReports.Label
        Me.Label15 = New DataDynamics.ActiveReports.Label
        Me.Label81 = New DataDynamics.ActiveReports.Label
        Me.Label82 = New DataDynamics.ActiveReports.Label
        Me.Label83 = New DataDynamics.ActiveReports.Label
        Me.Label20 = New DataDynamics.ActiveReports.Label
        Me.Label9 = New DataDynamics.ActiveReports.Label
        Me.Label10 = New DataDynamics.ActiveReports.Label
        Me.Label11 = New DataDynamics.ActiveReports.Label
        Me.Label84 = New DataDynamics.ActiveReports.Label
        Me.Label27 = New DataDynamics.ActiveReports.Label
        Me.Label28 = New DataDynamics.ActiveReports.Label
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.fldPageCnt = New DataDynamics.ActiveReports.TextBox
        Me.Label61 = New DataDynamics.ActiveReports.Label
        Me.fldPageNo = New DataDynamics.ActiveReports.TextBox
        Me.Label62 = New DataDynamics.ActiveReports.Label
        Me.Label80 = New DataDynamics.ActiveReports.Label
        Me.Label32 = New DataDynamics.ActiveReports.Label
        Me.fldSanNissuSum = New DataDynamics.ActiveReports.TextBox
        Me.Label94 = New DataDynamics.ActiveReports.Label
        Me.fldSogeiSum = New DataDynamics.ActiveReports.TextBox
        Me.Label12 = New DataDynamics.ActiveReports.Label
        Me.fldSyokuTkSum = New DataDynamics.ActiveReports.TextBox
        Me.Label95 = New DataDynamics.ActiveReports.Label
        Me.Label70 = New DataDynamics.ActiveReports.Label
        Me.Line15 = New DataDynamics.ActiveReports.Line
        CType(Me.fldDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldWDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldWDay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSanNissu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSogeiO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSogeiH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSyokuTk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldBikou, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKeiyakuRyou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTopMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTopYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldPageCnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldPageNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSanNissuSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSogeiSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSyokuTkSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.fldDay, Me.fldWDay, Me.fldDay2, Me.fldWDay2, Me.fldSanNissu, Me.fldSogeiO, Me.fldSogeiH, Me.fldSyokuTk, Me.Label30, Me.fldBikou})
        Me.Detail.Height = 0.3854167!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'fldDay
        '
        Me.fldDay.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldDay.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDay.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldDay.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDay.CanGrow = False
        Me.fldDay.Height = 0.3854167!
        Me.fldDay.Left = 0.02086614!
        Me.fldDay.MultiLine = False
        Me.fldDay.Name = "fldDay"
        Me.fldDay.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldDay.Text = Nothing
        Me.fldDay.Top = 0.0!
        Me.fldDay.Width = 0.4791667!
        '
        'fldWDay
        '
        Me.fldWDay.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldWDay.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldWDay.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldWDay.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldWDay.CanGrow = False
        Me.fldWDay.Height = 0.3854167!
        Me.fldWDay.Left = 0.5000001!
        Me.fldWDay.MultiLine = False
        Me.fldWDay.Name = "fldWDay"
        Me.fldWDay.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldWDay.Text = Nothing
        Me.fldWDay.Top = 0.0!
        Me.fldWDay.Width = 0.4791667!
        '
        'fldDay2
        '
        Me.fldDay2.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldDay2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDay2.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldDay2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDay2.CanGrow = False
        Me.fldDay2.Height = 0.3854167!
        Me.fldDay2.Left = 0.9791339!
        Me.fldDay2.MultiLine = False
        Me.fldDay2.Name = "fldDay2"
        Me.fldDay2.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldDay2.Text = Nothing
        Me.fldDay2.Top = 0.0!
        Me.fldDay2.Width = 0.4791667!
        '
        'fldWDay2
        '
        Me.fldWDay2.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldWDay2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldWDay2.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldWDay2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldWDay2.CanGrow = False
        Me.fldWDay2.Height = 0.3854167!
        Me.fldWDay2.Left = 1.458268!
        Me.fldWDay2.MultiLine = False
        Me.fldWDay2.Name = "fldWDay2"
        Me.fldWDay2.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.fldWDay2.Text = Nothing
        Me.fldWDay2.Top = 0.0!
        Me.fldWDay2.Width = 0.4791667!
        '
        'fldSanNissu
        '
        Me.fldSanNissu.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSanNissu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSanNissu.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSanNissu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSanNissu.CanGrow = False
        Me.fldSanNissu.Height = 0.3854167!
        Me.fldSanNissu.Left = 1.937402!
        Me.fldSanNissu.MultiLine = False
        Me.fldSanNissu.Name = "fldSanNissu"
        Me.fldSanNissu.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.fldSanNissu.Text = Nothing
        Me.fldSanNissu.Top = 0.0!
        Me.fldSanNissu.Width = 0.71875!
        '
        'fldSogeiO
        '
        Me.fldSogeiO.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSogeiO.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSogeiO.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSogeiO.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSogeiO.CanGrow = False
        Me.fldSogeiO.Height = 0.3854167!
        Me.fldSogeiO.Left = 2.656299!
        Me.fldSogeiO.MultiLine = False
        Me.fldSogeiO.Name = "fldSogeiO"
        Me.fldSogeiO.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldSogeiO.Text = Nothing
        Me.fldSogeiO.Top = 0.0!
        Me.fldSogeiO.Width = 0.2389765!
        '
        'fldSogeiH
        '
        Me.fldSogeiH.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSogeiH.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSogeiH.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSogeiH.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSogeiH.CanGrow = False
        Me.fldSogeiH.Height = 0.3854167!
        Me.fldSogeiH.Left = 2.896457!
        Me.fldSogeiH.MultiLine = False
        Me.fldSogeiH.Name = "fldSogeiH"
        Me.fldSogeiH.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldSogeiH.Text = Nothing
        Me.fldSogeiH.Top = 0.0!
        Me.fldSogeiH.Width = 0.2389762!
        '
        'fldSyokuTk
        '
        Me.fldSyokuTk.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSyokuTk.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSyokuTk.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSyokuTk.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSyokuTk.CanGrow = False
        Me.fldSyokuTk.Height = 0.3854167!
        Me.fldSyokuTk.Left = 3.135433!
        Me.fldSyokuTk.MultiLine = False
        Me.fldSyokuTk.Name = "fldSyokuTk"
        Me.fldSyokuTk.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldSyokuTk.Text = Nothing
        Me.fldSyokuTk.Top = 0.0!
        Me.fldSyokuTk.Width = 0.4791667!
        '
        'Label30
        '
        Me.Label30.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label30.Height = 0.3854167!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 3.614567!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label30.Text = Nothing
        Me.Label30.Top = 0.0!
        Me.Label30.Width = 0.8333333!
        '
        'fldBikou
        '
        Me.fldBikou.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldBikou.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldBikou.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldBikou.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldBikou.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldBikou.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldBikou.CanGrow = False
        Me.fldBikou.Height = 0.3854167!
        Me.fldBikou.Left = 4.448032!
        Me.fldBikou.Name = "fldBikou"
        Me.fldBikou.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7.75pt; vertical-align: middle; white-space: inherit"
        Me.fldBikou.Text = Nothing
        Me.fldBikou.Top = 0.0!
        Me.fldBikou.Width = 2.447949!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label8, Me.Label6, Me.Label2, Me.fldJkyNo_01, Me.fldJkyNo_02, Me.fldJkyNo_03, Me.fldJkyNo_04, Me.fldJkyNo_05, Me.fldJkyNo_06, Me.fldJkyNo_07, Me.fldJkyNo_08, Me.fldJkyNo_09, Me.fldJkyNo_10, Me.Label3, Me.fldJkyMei, Me.Label4, Me.fldJgyNo_01, Me.fldJgyNo_02, Me.fldJgyNo_03, Me.fldJgyNo_04, Me.fldJgyNo_05, Me.fldJgyNo_06, Me.fldJgyNo_07, Me.fldJgyNo_08, Me.fldJgyNo_09, Me.fldJgyNo_10, Me.Label1, Me.fldKeiyakuRyou, Me.Label5, Me.fldJgyMei, Me.Label7, Me.fldTopMonth, Me.fldTopYear, Me.Label13, Me.Label14, Me.Label15, Me.Label81, Me.Label82, Me.Label83, Me.Label20, Me.Label9, Me.Label10, Me.Label11, Me.Label84, Me.Label27, Me.Label28})
        Me.PageHeader.Height = 1.78125!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label8
        '
        Me.Label8.Height = 0.1968504!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.2708662!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label8.Text = "平成　 年　 月分"
        Me.Label8.Top = 0.003937006!
        Me.Label8.Width = 1.104167!
        '
        'Label6
        '
        Me.Label6.Height = 0.1968504!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 2.062598!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label6.Text = "短期入所サービス提供実績記録票"
        Me.Label6.Top = 0.003937006!
        Me.Label6.Width = 2.708333!
        '
        'Label2
        '
        Me.Label2.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label2.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label2.Height = 0.4270833!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.02086614!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label2.Text = "受給者証" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "番　　　号"
        Me.Label2.Top = 0.1874016!
        Me.Label2.Width = 0.78125!
        '
        'fldJkyNo_01
        '
        Me.fldJkyNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJkyNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJkyNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_01.CanGrow = False
        Me.fldJkyNo_01.Height = 0.4270833!
        Me.fldJkyNo_01.Left = 0.8019686!
        Me.fldJkyNo_01.MultiLine = False
        Me.fldJkyNo_01.Name = "fldJkyNo_01"
        Me.fldJkyNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle"
        Me.fldJkyNo_01.Text = Nothing
        Me.fldJkyNo_01.Top = 0.1874016!
        Me.fldJkyNo_01.Width = 0.1145833!
        '
        'fldJkyNo_02
        '
        Me.fldJkyNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJkyNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJkyNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_02.CanGrow = False
        Me.fldJkyNo_02.Height = 0.4270833!
        Me.fldJkyNo_02.Left = 0.9165355!
        Me.fldJkyNo_02.MultiLine = False
        Me.fldJkyNo_02.Name = "fldJkyNo_02"
        Me.fldJkyNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle"
        Me.fldJkyNo_02.Text = Nothing
        Me.fldJkyNo_02.Top = 0.1874016!
        Me.fldJkyNo_02.Width = 0.1145833!
        '
        'fldJkyNo_03
        '
        Me.fldJkyNo_03.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJkyNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_03.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJkyNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_03.CanGrow = False
        Me.fldJkyNo_03.Height = 0.4270833!
        Me.fldJkyNo_03.Left = 1.031102!
        Me.fldJkyNo_03.MultiLine = False
        Me.fldJkyNo_03.Name = "fldJkyNo_03"
        Me.fldJkyNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle"
        Me.fldJkyNo_03.Text = Nothing
        Me.fldJkyNo_03.Top = 0.1874016!
        Me.fldJkyNo_03.Width = 0.1145833!
        '
        'fldJkyNo_04
        '
        Me.fldJkyNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJkyNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_04.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJkyNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_04.CanGrow = False
        Me.fldJkyNo_04.Height = 0.4270833!
        Me.fldJkyNo_04.Left = 1.145669!
        Me.fldJkyNo_04.MultiLine = False
        Me.fldJkyNo_04.Name = "fldJkyNo_04"
        Me.fldJkyNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle"
        Me.fldJkyNo_04.Text = Nothing
        Me.fldJkyNo_04.Top = 0.1874016!
        Me.fldJkyNo_04.Width = 0.1145833!
        '
        'fldJkyNo_05
        '
        Me.fldJkyNo_05.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJkyNo_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_05.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJkyNo_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_05.CanGrow = False
        Me.fldJkyNo_05.Height = 0.4270833!
        Me.fldJkyNo_05.Left = 1.260236!
        Me.fldJkyNo_05.MultiLine = False
        Me.fldJkyNo_05.Name = "fldJkyNo_05"
        Me.fldJkyNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle"
        Me.fldJkyNo_05.Text = Nothing
        Me.fldJkyNo_05.Top = 0.1874016!
        Me.fldJkyNo_05.Width = 0.1145833!
        '
        'fldJkyNo_06
        '
        Me.fldJkyNo_06.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJkyNo_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_06.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJkyNo_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_06.CanGrow = False
        Me.fldJkyNo_06.Height = 0.4270833!
        Me.fldJkyNo_06.Left = 1.374803!
        Me.fldJkyNo_06.MultiLine = False
        Me.fldJkyNo_06.Name = "fldJkyNo_06"
        Me.fldJkyNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle"
        Me.fldJkyNo_06.Text = Nothing
        Me.fldJkyNo_06.Top = 0.1874016!
        Me.fldJkyNo_06.Width = 0.1145833!
        '
        'fldJkyNo_07
        '
        Me.fldJkyNo_07.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJkyNo_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_07.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJkyNo_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_07.CanGrow = False
        Me.fldJkyNo_07.Height = 0.4270833!
        Me.fldJkyNo_07.Left = 1.489764!
        Me.fldJkyNo_07.MultiLine = False
        Me.fldJkyNo_07.Name = "fldJkyNo_07"
        Me.fldJkyNo_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle"
        Me.fldJkyNo_07.Text = Nothing
        Me.fldJkyNo_07.Top = 0.1874016!
        Me.fldJkyNo_07.Width = 0.1145833!
        '
        'fldJkyNo_08
        '
        Me.fldJkyNo_08.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJkyNo_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_08.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJkyNo_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_08.CanGrow = False
        Me.fldJkyNo_08.Height = 0.4270833!
        Me.fldJkyNo_08.Left = 1.604331!
        Me.fldJkyNo_08.MultiLine = False
        Me.fldJkyNo_08.Name = "fldJkyNo_08"
        Me.fldJkyNo_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle"
        Me.fldJkyNo_08.Text = Nothing
        Me.fldJkyNo_08.Top = 0.1874016!
        Me.fldJkyNo_08.Width = 0.1145833!
        '
        'fldJkyNo_09
        '
        Me.fldJkyNo_09.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJkyNo_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_09.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJkyNo_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_09.CanGrow = False
        Me.fldJkyNo_09.Height = 0.4270833!
        Me.fldJkyNo_09.Left = 1.718898!
        Me.fldJkyNo_09.MultiLine = False
        Me.fldJkyNo_09.Name = "fldJkyNo_09"
        Me.fldJkyNo_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle"
        Me.fldJkyNo_09.Text = Nothing
        Me.fldJkyNo_09.Top = 0.1874016!
        Me.fldJkyNo_09.Width = 0.1145833!
        '
        'fldJkyNo_10
        '
        Me.fldJkyNo_10.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJkyNo_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_10.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJkyNo_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_10.CanGrow = False
        Me.fldJkyNo_10.Height = 0.4270833!
        Me.fldJkyNo_10.Left = 1.833465!
        Me.fldJkyNo_10.MultiLine = False
        Me.fldJkyNo_10.Name = "fldJkyNo_10"
        Me.fldJkyNo_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle"
        Me.fldJkyNo_10.Text = Nothing
        Me.fldJkyNo_10.Top = 0.1874016!
        Me.fldJkyNo_10.Width = 0.1145833!
        '
        'Label3
        '
        Me.Label3.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label3.Height = 0.4270833!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.948032!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label3.Text = "支給決定障害者等氏名" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（障害児氏名）"
        Me.Label3.Top = 0.1874016!
        Me.Label3.Width = 1.260417!
        '
        'fldJkyMei
        '
        Me.fldJkyMei.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJkyMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyMei.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJkyMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyMei.CanGrow = False
        Me.fldJkyMei.Height = 0.4270833!
        Me.fldJkyMei.Left = 3.208268!
        Me.fldJkyMei.Name = "fldJkyMei"
        Me.fldJkyMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; vertical-align: middle"
        Me.fldJkyMei.Text = Nothing
        Me.fldJkyMei.Top = 0.1874016!
        Me.fldJkyMei.Width = 1.270833!
        '
        'Label4
        '
        Me.Label4.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label4.Height = 0.21875!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.479134!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label4.Text = "事業所番号"
        Me.Label4.Top = 0.1874016!
        Me.Label4.Width = 1.270833!
        '
        'fldJgyNo_01
        '
        Me.fldJgyNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJgyNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJgyNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_01.CanGrow = False
        Me.fldJgyNo_01.Height = 0.21875!
        Me.fldJgyNo_01.Left = 5.75!
        Me.fldJgyNo_01.MultiLine = False
        Me.fldJgyNo_01.Name = "fldJgyNo_01"
        Me.fldJgyNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.fldJgyNo_01.Text = Nothing
        Me.fldJgyNo_01.Top = 0.1874016!
        Me.fldJgyNo_01.Width = 0.1145833!
        '
        'fldJgyNo_02
        '
        Me.fldJgyNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJgyNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJgyNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_02.CanGrow = False
        Me.fldJgyNo_02.Height = 0.21875!
        Me.fldJgyNo_02.Left = 5.864567!
        Me.fldJgyNo_02.MultiLine = False
        Me.fldJgyNo_02.Name = "fldJgyNo_02"
        Me.fldJgyNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.fldJgyNo_02.Text = Nothing
        Me.fldJgyNo_02.Top = 0.1874016!
        Me.fldJgyNo_02.Width = 0.1145833!
        '
        'fldJgyNo_03
        '
        Me.fldJgyNo_03.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJgyNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_03.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJgyNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_03.CanGrow = False
        Me.fldJgyNo_03.Height = 0.21875!
        Me.fldJgyNo_03.Left = 5.979134!
        Me.fldJgyNo_03.MultiLine = False
        Me.fldJgyNo_03.Name = "fldJgyNo_03"
        Me.fldJgyNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.fldJgyNo_03.Text = Nothing
        Me.fldJgyNo_03.Top = 0.1874016!
        Me.fldJgyNo_03.Width = 0.1145833!
        '
        'fldJgyNo_04
        '
        Me.fldJgyNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJgyNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_04.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJgyNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_04.CanGrow = False
        Me.fldJgyNo_04.Height = 0.21875!
        Me.fldJgyNo_04.Left = 6.093701!
        Me.fldJgyNo_04.MultiLine = False
        Me.fldJgyNo_04.Name = "fldJgyNo_04"
        Me.fldJgyNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.fldJgyNo_04.Text = Nothing
        Me.fldJgyNo_04.Top = 0.1874016!
        Me.fldJgyNo_04.Width = 0.1145833!
        '
        'fldJgyNo_05
        '
        Me.fldJgyNo_05.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJgyNo_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_05.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJgyNo_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_05.CanGrow = False
        Me.fldJgyNo_05.Height = 0.21875!
        Me.fldJgyNo_05.Left = 6.208268!
        Me.fldJgyNo_05.MultiLine = False
        Me.fldJgyNo_05.Name = "fldJgyNo_05"
        Me.fldJgyNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.fldJgyNo_05.Text = Nothing
        Me.fldJgyNo_05.Top = 0.1874016!
        Me.fldJgyNo_05.Width = 0.1145833!
        '
        'fldJgyNo_06
        '
        Me.fldJgyNo_06.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJgyNo_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_06.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJgyNo_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_06.CanGrow = False
        Me.fldJgyNo_06.Height = 0.21875!
        Me.fldJgyNo_06.Left = 6.322835!
        Me.fldJgyNo_06.MultiLine = False
        Me.fldJgyNo_06.Name = "fldJgyNo_06"
        Me.fldJgyNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.fldJgyNo_06.Text = Nothing
        Me.fldJgyNo_06.Top = 0.1874016!
        Me.fldJgyNo_06.Width = 0.1145833!
        '
        'fldJgyNo_07
        '
        Me.fldJgyNo_07.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJgyNo_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_07.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJgyNo_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_07.CanGrow = False
        Me.fldJgyNo_07.Height = 0.21875!
        Me.fldJgyNo_07.Left = 6.437402!
        Me.fldJgyNo_07.MultiLine = False
        Me.fldJgyNo_07.Name = "fldJgyNo_07"
        Me.fldJgyNo_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.fldJgyNo_07.Text = Nothing
        Me.fldJgyNo_07.Top = 0.1874016!
        Me.fldJgyNo_07.Width = 0.1145833!
        '
        'fldJgyNo_08
        '
        Me.fldJgyNo_08.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJgyNo_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_08.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJgyNo_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_08.CanGrow = False
        Me.fldJgyNo_08.Height = 0.21875!
        Me.fldJgyNo_08.Left = 6.551969!
        Me.fldJgyNo_08.MultiLine = False
        Me.fldJgyNo_08.Name = "fldJgyNo_08"
        Me.fldJgyNo_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.fldJgyNo_08.Text = Nothing
        Me.fldJgyNo_08.Top = 0.1874016!
        Me.fldJgyNo_08.Width = 0.1145833!
        '
        'fldJgyNo_09
        '
        Me.fldJgyNo_09.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJgyNo_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_09.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJgyNo_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_09.CanGrow = False
        Me.fldJgyNo_09.Height = 0.21875!
        Me.fldJgyNo_09.Left = 6.666536!
        Me.fldJgyNo_09.MultiLine = False
        Me.fldJgyNo_09.Name = "fldJgyNo_09"
        Me.fldJgyNo_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.fldJgyNo_09.Text = Nothing
        Me.fldJgyNo_09.Top = 0.1874016!
        Me.fldJgyNo_09.Width = 0.1145833!
        '
        'fldJgyNo_10
        '
        Me.fldJgyNo_10.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJgyNo_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_10.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJgyNo_10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_10.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJgyNo_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_10.CanGrow = False
        Me.fldJgyNo_10.Height = 0.21875!
        Me.fldJgyNo_10.Left = 6.781103!
        Me.fldJgyNo_10.MultiLine = False
        Me.fldJgyNo_10.Name = "fldJgyNo_10"
        Me.fldJgyNo_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.fldJgyNo_10.Text = Nothing
        Me.fldJgyNo_10.Top = 0.1874016!
        Me.fldJgyNo_10.Width = 0.1145833!
        '
        'Label1
        '
        Me.Label1.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label1.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label1.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.5433071!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.02086614!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label1.Text = "契約支給量"
        Me.Label1.Top = 0.614567!
        Me.Label1.Width = 0.78125!
        '
        'fldKeiyakuRyou
        '
        Me.fldKeiyakuRyou.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKeiyakuRyou.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKeiyakuRyou.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKeiyakuRyou.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKeiyakuRyou.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKeiyakuRyou.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKeiyakuRyou.CanGrow = False
        Me.fldKeiyakuRyou.Height = 0.5433071!
        Me.fldKeiyakuRyou.Left = 0.8019686!
        Me.fldKeiyakuRyou.Name = "fldKeiyakuRyou"
        Me.fldKeiyakuRyou.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldKeiyakuRyou.Text = Nothing
        Me.fldKeiyakuRyou.Top = 0.614567!
        Me.fldKeiyakuRyou.Width = 3.677083!
        '
        'Label5
        '
        Me.Label5.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label5.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.7480315!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.479134!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label5.Text = "事業者及び" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その事業所"
        Me.Label5.Top = 0.4098426!
        Me.Label5.Width = 0.6875!
        '
        'fldJgyMei
        '
        Me.fldJgyMei.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJgyMei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMei.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJgyMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMei.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJgyMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMei.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJgyMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMei.CanGrow = False
        Me.fldJgyMei.Height = 0.7480315!
        Me.fldJgyMei.Left = 5.166536!
        Me.fldJgyMei.Name = "fldJgyMei"
        Me.fldJgyMei.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle"
        Me.fldJgyMei.Text = Nothing
        Me.fldJgyMei.Top = 0.4098426!
        Me.fldJgyMei.Width = 1.729167!
        '
        'Label7
        '
        Me.Label7.Height = 0.1968504!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 5.864567!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label7.Text = "（様式６）"
        Me.Label7.Top = 0.003937006!
        Me.Label7.Width = 0.7916667!
        '
        'fldTopMonth
        '
        Me.fldTopMonth.CanGrow = False
        Me.fldTopMonth.Height = 0.1968504!
        Me.fldTopMonth.Left = 0.8854331!
        Me.fldTopMonth.MultiLine = False
        Me.fldTopMonth.Name = "fldTopMonth"
        Me.fldTopMonth.Style = "font-family: 'ＭＳ ゴシック'; text-align: right; vertical-align: middle"
        Me.fldTopMonth.Text = "99"
        Me.fldTopMonth.Top = 0.003937006!
        Me.fldTopMonth.Width = 0.1875!
        '
        'fldTopYear
        '
        Me.fldTopYear.CanGrow = False
        Me.fldTopYear.Height = 0.1968504!
        Me.fldTopYear.Left = 0.5629921!
        Me.fldTopYear.MultiLine = False
        Me.fldTopYear.Name = "fldTopYear"
        Me.fldTopYear.Style = "font-family: 'ＭＳ ゴシック'; text-align: right; vertical-align: middle"
        Me.fldTopYear.Text = "99"
        Me.fldTopYear.Top = 0.003937006!
        Me.fldTopYear.Width = 0.1875!
        '
        'Label13
        '
        Me.Label13.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label13.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label13.Height = 0.1770833!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.02086614!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label13.Text = "開始日"
        Me.Label13.Top = 1.229134!
        Me.Label13.Width = 0.9583333!
        '
        'Label14
        '
        Me.Label14.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label14.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label14.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.3661417!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.02086614!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label14.Text = "日付"
        Me.Label14.Top = 1.405906!
        Me.Label14.Width = 0.4791667!
        '
        'Label15
        '
        Me.Label15.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label15.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.3661417!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.5000001!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label15.Text = "曜日"
        Me.Label15.Top = 1.405906!
        Me.Label15.Width = 0.4791667!
        '
        'Label81
        '
        Me.Label81.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label81.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label81.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label81.Height = 0.1770833!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 0.9791667!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label81.Text = "終了日"
        Me.Label81.Top = 1.229167!
        Me.Label81.Width = 0.9583333!
        '
        'Label82
        '
        Me.Label82.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label82.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label82.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label82.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label82.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label82.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label82.Height = 0.3661417!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 0.9791339!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label82.Text = "日付"
        Me.Label82.Top = 1.405906!
        Me.Label82.Width = 0.4791667!
        '
        'Label83
        '
        Me.Label83.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label83.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label83.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label83.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label83.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Height = 0.3661417!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 1.458268!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label83.Text = "曜日"
        Me.Label83.Top = 1.405906!
        Me.Label83.Width = 0.4791667!
        '
        'Label20
        '
        Me.Label20.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label20.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label20.Height = 0.5433071!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 1.937402!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label20.Text = "算定日数"
        Me.Label20.Top = 1.229134!
        Me.Label20.Width = 0.71875!
        '
        'Label9
        '
        Me.Label9.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label9.Height = 0.3543308!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 2.656299!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label9.Text = "送迎加算"
        Me.Label9.Top = 1.22874!
        Me.Label9.Width = 0.480315!
        '
        'Label10
        '
        Me.Label10.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label10.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Height = 0.1889764!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 2.656299!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label10.Text = "往"
        Me.Label10.Top = 1.583071!
        Me.Label10.Width = 0.2401574!
        '
        'Label11
        '
        Me.Label11.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label11.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Height = 0.1893702!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 2.895276!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label11.Text = "復"
        Me.Label11.Top = 1.583071!
        Me.Label11.Width = 0.2401576!
        '
        'Label84
        '
        Me.Label84.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label84.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label84.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label84.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label84.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label84.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label84.Height = 0.5433071!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 3.135433!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label84.Text = "食事提供" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "加算"
        Me.Label84.Top = 1.22874!
        Me.Label84.Width = 0.4791667!
        '
        'Label27
        '
        Me.Label27.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label27.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label27.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label27.Height = 0.5433071!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 3.614567!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label27.Text = "利用者確認印"
        Me.Label27.Top = 1.22874!
        Me.Label27.Width = 0.8333333!
        '
        'Label28
        '
        Me.Label28.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label28.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label28.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label28.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label28.Height = 0.5433072!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 4.448032!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label28.Text = "備考"
        Me.Label28.Top = 1.229134!
        Me.Label28.Width = 2.447949!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.fldPageCnt, Me.Label61, Me.fldPageNo, Me.Label62, Me.Label80, Me.Label32, Me.fldSanNissuSum, Me.Label94, Me.fldSogeiSum, Me.Label12, Me.fldSyokuTkSum, Me.Label95, Me.Label70, Me.Line15})
        Me.PageFooter.Height = 0.8333333!
        Me.PageFooter.Name = "PageFooter"
        '
        'fldPageCnt
        '
        Me.fldPageCnt.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldPageCnt.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldPageCnt.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldPageCnt.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldPageCnt.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldPageCnt.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldPageCnt.CanGrow = False
        Me.fldPageCnt.Height = 0.1875!
        Me.fldPageCnt.Left = 5.523623!
        Me.fldPageCnt.MultiLine = False
        Me.fldPageCnt.Name = "fldPageCnt"
        Me.fldPageCnt.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldPageCnt.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.fldPageCnt.Text = Nothing
        Me.fldPageCnt.Top = 0.6259843!
        Me.fldPageCnt.Width = 0.34375!
        '
        'Label61
        '
        Me.Label61.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Height = 0.1875!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 5.864567!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label61.Text = "枚中"
        Me.Label61.Top = 0.6259843!
        Me.Label61.Width = 0.34375!
        '
        'fldPageNo
        '
        Me.fldPageNo.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldPageNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldPageNo.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldPageNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldPageNo.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldPageNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldPageNo.CanGrow = False
        Me.fldPageNo.Height = 0.1875!
        Me.fldPageNo.Left = 6.208268!
        Me.fldPageNo.MultiLine = False
        Me.fldPageNo.Name = "fldPageNo"
        Me.fldPageNo.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldPageNo.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
        Me.fldPageNo.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.fldPageNo.Text = Nothing
        Me.fldPageNo.Top = 0.6259843!
        Me.fldPageNo.Width = 0.34375!
        '
        'Label62
        '
        Me.Label62.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Height = 0.1875!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 6.551969!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label62.Text = "枚"
        Me.Label62.Top = 0.6259843!
        Me.Label62.Width = 0.34375!
        '
        'Label80
        '
        Me.Label80.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label80.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label80.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label80.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label80.Height = 0.01181102!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 0.02086614!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "font-size: 9pt; ddo-char-set: 1"
        Me.Label80.Text = Nothing
        Me.Label80.Top = 0.0!
        Me.Label80.Width = 6.874015!
        '
        'Label32
        '
        Me.Label32.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label32.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label32.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label32.Height = 0.4055118!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.02086614!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label32.Text = "合計"
        Me.Label32.Top = 0.01181102!
        Me.Label32.Width = 1.916667!
        '
        'fldSanNissuSum
        '
        Me.fldSanNissuSum.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSanNissuSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSanNissuSum.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSanNissuSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSanNissuSum.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSanNissuSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSanNissuSum.CanGrow = False
        Me.fldSanNissuSum.Height = 0.4055118!
        Me.fldSanNissuSum.Left = 1.937402!
        Me.fldSanNissuSum.MultiLine = False
        Me.fldSanNissuSum.Name = "fldSanNissuSum"
        Me.fldSanNissuSum.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.fldSanNissuSum.Text = Nothing
        Me.fldSanNissuSum.Top = 0.01181102!
        Me.fldSanNissuSum.Width = 0.59375!
        '
        'Label94
        '
        Me.Label94.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label94.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label94.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label94.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label94.Height = 0.4055118!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 2.531103!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label94.Text = "日"
        Me.Label94.Top = 0.01181102!
        Me.Label94.Width = 0.125!
        '
        'fldSogeiSum
        '
        Me.fldSogeiSum.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSogeiSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSogeiSum.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSogeiSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSogeiSum.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSogeiSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSogeiSum.CanGrow = False
        Me.fldSogeiSum.Height = 0.4055118!
        Me.fldSogeiSum.Left = 2.656299!
        Me.fldSogeiSum.MultiLine = False
        Me.fldSogeiSum.Name = "fldSogeiSum"
        Me.fldSogeiSum.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.fldSogeiSum.Text = Nothing
        Me.fldSogeiSum.Top = 0.01181102!
        Me.fldSogeiSum.Width = 0.3541667!
        '
        'Label12
        '
        Me.Label12.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label12.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.4055118!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 3.010237!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label12.Text = "回"
        Me.Label12.Top = 0.01181102!
        Me.Label12.Width = 0.125!
        '
        'fldSyokuTkSum
        '
        Me.fldSyokuTkSum.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSyokuTkSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSyokuTkSum.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSyokuTkSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSyokuTkSum.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSyokuTkSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSyokuTkSum.CanGrow = False
        Me.fldSyokuTkSum.Height = 0.4055118!
        Me.fldSyokuTkSum.Left = 3.135433!
        Me.fldSyokuTkSum.MultiLine = False
        Me.fldSyokuTkSum.Name = "fldSyokuTkSum"
        Me.fldSyokuTkSum.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.fldSyokuTkSum.Text = Nothing
        Me.fldSyokuTkSum.Top = 0.01181102!
        Me.fldSyokuTkSum.Width = 0.3541667!
        '
        'Label95
        '
        Me.Label95.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label95.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label95.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label95.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label95.Height = 0.4055118!
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 3.489371!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label95.Text = "回"
        Me.Label95.Top = 0.01181102!
        Me.Label95.Width = 0.125!
        '
        'Label70
        '
        Me.Label70.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label70.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label70.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label70.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label70.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label70.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label70.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label70.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Height = 0.4055118!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 3.614567!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label70.Text = Nothing
        Me.Label70.Top = 0.01181102!
        Me.Label70.Width = 3.281283!
        '
        'Line15
        '
        Me.Line15.Height = 0.4055119!
        Me.Line15.Left = 3.614567!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 0.01181102!
        Me.Line15.Width = 3.279134!
        Me.Line15.X1 = 3.614567!
        Me.Line15.X2 = 6.893701!
        Me.Line15.Y1 = 0.4173229!
        Me.Line15.Y2 = 0.01181102!
        '
        'AReportJ0601_02
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.7992126!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 1.059055!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 6.916667!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'Times New Roman'; font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("", "Heading4", "Normal"))
        CType(Me.fldDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldWDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldWDay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSanNissu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSogeiO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSogeiH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSyokuTk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldBikou, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKeiyakuRyou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTopMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTopYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldPageCnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldPageNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSanNissuSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSogeiSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSyokuTkSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
