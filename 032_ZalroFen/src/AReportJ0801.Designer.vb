<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportJ0801
    Inherits DataDynamics.ActiveReports.ActiveReport

    Const MAX_ROWS As Long = 31

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the ActiveReports Designer
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    'Required by the ActiveReports Designer
    Private WithEvents fldDay As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents fldWDay As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents fldSrvJyokyo As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents fldYakanSien As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents fldNyuinSien As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents fldKitakuSien As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents fldJirituSk As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents fldNtKaigo As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents Label29 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents fldBikou As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    'Required by the ActiveReports Designer
    Private WithEvents Label8 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents fldJkyNo_01 As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents fldJkyNo_02 As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents fldJkyNo_03 As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents fldJkyNo_04 As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents fldJkyNo_05 As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents fldJkyNo_06 As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents fldJkyNo_07 As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents fldJkyNo_08 As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents fldJkyNo_09 As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents fldJkyNo_10 As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents fldJkyMei As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents fldJgyNo_01 As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents fldJgyNo_02 As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents fldJgyNo_03 As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents fldJgyNo_04 As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents fldJgyNo_05 As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents fldJgyNo_06 As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents fldJgyNo_07 As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents fldJgyNo_08 As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents fldJgyNo_09 As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents fldJgyNo_10 As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents Label7 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents fldTopMonth As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents fldTopYear As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents Label9 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents Label10 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents Label13 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents Label19 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents Label22 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents Label20 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents Label21 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents Label23 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents Label24 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents Label27 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents Label28 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents Label96 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents fldJgyMei As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    'Required by the ActiveReports Designer
    Private WithEvents Label32 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents fldYakanSienSum As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents Label95 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents Label94 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents fldNyuinSienSum As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents Label92 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents fldKitakuSienSum As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents Label93 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents fldJirituSkSum As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents Label91 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents fldNtKaigoSum As DataDynamics.ActiveReports.TextBox
    'Required by the ActiveReports Designer
    Private WithEvents Label70 As DataDynamics.ActiveReports.Label
    'Required by the ActiveReports Designer
    Private WithEvents Line13 As DataDynamics.ActiveReports.Line
    'Required by the ActiveReports Designer
    Private WithEvents Label97 As DataDynamics.ActiveReports.Label
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AReportJ0801))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.fldDay = New DataDynamics.ActiveReports.TextBox
        Me.fldWDay = New DataDynamics.ActiveReports.TextBox
        Me.fldSrvJyokyo = New DataDynamics.ActiveReports.TextBox
        Me.fldYakanSien = New DataDynamics.ActiveReports.TextBox
        Me.fldNyuinSien = New DataDynamics.ActiveReports.TextBox
        Me.fldKitakuSien = New DataDynamics.ActiveReports.TextBox
        Me.fldJirituSk = New DataDynamics.ActiveReports.TextBox
        Me.fldNtKaigo = New DataDynamics.ActiveReports.TextBox
        Me.Label29 = New DataDynamics.ActiveReports.Label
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
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.fldTopMonth = New DataDynamics.ActiveReports.TextBox
        Me.fldTopYear = New DataDynamics.ActiveReports.TextBox
        Me.Label9 = New DataDynamics.ActiveReports.Label
        Me.Label10 = New DataDynamics.ActiveReports.Label
        Me.Label13 = New DataDynamics.ActiveReports.Label
        Me.Label19 = New DataDynamics.ActiveReports.Label
        Me.Label22 = New DataDynamics.ActiveReports.Label
        Me.Label20 = New DataDynamics.ActiveReports.Label
        Me.Label21 = New DataDynamics.ActiveReports.Label
        Me.Label23 = New DataDynamics.ActiveReports.Label
        Me.Label24 = New DataDynamics.ActiveReports.Label
        Me.Label27 = New DataDynamics.ActiveReports.Label
        Me.Label28 = New DataDynamics.ActiveReports.Label
        Me.Label96 = New DataDynamics.ActiveReports.Label
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.fldJgyMei = New DataDynamics.ActiveReports.TextBox
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.Label32 = New DataDynamics.ActiveReports.Label
        Me.fldYakanSienSum = New DataDynamics.ActiveReports.TextBox
        Me.Label95 = New DataDynamics.ActiveReports.Label
        Me.Label94 = New DataDynamics.ActiveReports.Label
        Me.fldNyuinSienSum = New DataDynamics.ActiveReports.TextBox
        Me.Label92 = New DataDynamics.ActiveReports.Label
        Me.fldKitakuSienSum = New DataDynamics.ActiveReports.TextBox
        Me.Label93 = New DataDynamics.ActiveReports.Label
        Me.fldJirituSkSum = New DataDynamics.ActiveReports.TextBox
        Me.Label91 = New DataDynamics.ActiveReports.Label
        Me.fldNtKaigoSum = New DataDynamics.ActiveReports.TextBox
        Me.Label70 = New DataDynamics.ActiveReports.Label
        Me.Line13 = New DataDynamics.ActiveReports.Line
        Me.Label97 = New DataDynamics.ActiveReports.Label
        CType(Me.fldDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldWDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSrvJyokyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYakanSien, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNyuinSien, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKitakuSien, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJirituSk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNtKaigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTopMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTopYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYakanSienSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNyuinSienSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKitakuSienSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJirituSkSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNtKaigoSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.fldDay, Me.fldWDay, Me.fldSrvJyokyo, Me.fldYakanSien, Me.fldNyuinSien, Me.fldKitakuSien, Me.fldJirituSk, Me.fldNtKaigo, Me.Label29, Me.fldBikou})
        Me.Detail.Height = 0.2604167!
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
        Me.fldDay.Height = 0.2604167!
        Me.fldDay.Left = 0.02086614!
        Me.fldDay.MultiLine = False
        Me.fldDay.Name = "fldDay"
        Me.fldDay.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldDay.Text = Nothing
        Me.fldDay.Top = 0.0!
        Me.fldDay.Width = 0.3645833!
        '
        'fldWDay
        '
        Me.fldWDay.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldWDay.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldWDay.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldWDay.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldWDay.CanGrow = False
        Me.fldWDay.Height = 0.2604167!
        Me.fldWDay.Left = 0.3854331!
        Me.fldWDay.MultiLine = False
        Me.fldWDay.Name = "fldWDay"
        Me.fldWDay.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldWDay.Text = Nothing
        Me.fldWDay.Top = 0.0!
        Me.fldWDay.Width = 0.3645833!
        '
        'fldSrvJyokyo
        '
        Me.fldSrvJyokyo.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSrvJyokyo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSrvJyokyo.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSrvJyokyo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSrvJyokyo.CanGrow = False
        Me.fldSrvJyokyo.Height = 0.2604167!
        Me.fldSrvJyokyo.Left = 0.7500001!
        Me.fldSrvJyokyo.Name = "fldSrvJyokyo"
        Me.fldSrvJyokyo.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: center; vertical-align: " & _
            "middle"
        Me.fldSrvJyokyo.Text = Nothing
        Me.fldSrvJyokyo.Top = 0.0!
        Me.fldSrvJyokyo.Width = 0.6979167!
        '
        'fldYakanSien
        '
        Me.fldYakanSien.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYakanSien.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYakanSien.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYakanSien.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYakanSien.CanGrow = False
        Me.fldYakanSien.Height = 0.2604167!
        Me.fldYakanSien.Left = 1.448032!
        Me.fldYakanSien.MultiLine = False
        Me.fldYakanSien.Name = "fldYakanSien"
        Me.fldYakanSien.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldYakanSien.Text = Nothing
        Me.fldYakanSien.Top = 0.0!
        Me.fldYakanSien.Width = 0.5833333!
        '
        'fldNyuinSien
        '
        Me.fldNyuinSien.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuinSien.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNyuinSien.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuinSien.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNyuinSien.CanGrow = False
        Me.fldNyuinSien.Height = 0.2604167!
        Me.fldNyuinSien.Left = 2.031102!
        Me.fldNyuinSien.MultiLine = False
        Me.fldNyuinSien.Name = "fldNyuinSien"
        Me.fldNyuinSien.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldNyuinSien.Text = Nothing
        Me.fldNyuinSien.Top = 0.0!
        Me.fldNyuinSien.Width = 0.5833333!
        '
        'fldKitakuSien
        '
        Me.fldKitakuSien.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKitakuSien.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKitakuSien.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKitakuSien.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKitakuSien.CanGrow = False
        Me.fldKitakuSien.Height = 0.2604167!
        Me.fldKitakuSien.Left = 2.614567!
        Me.fldKitakuSien.MultiLine = False
        Me.fldKitakuSien.Name = "fldKitakuSien"
        Me.fldKitakuSien.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldKitakuSien.Text = Nothing
        Me.fldKitakuSien.Top = 0.0!
        Me.fldKitakuSien.Width = 0.5833333!
        '
        'fldJirituSk
        '
        Me.fldJirituSk.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJirituSk.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJirituSk.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJirituSk.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJirituSk.CanGrow = False
        Me.fldJirituSk.Height = 0.2604167!
        Me.fldJirituSk.Left = 3.198032!
        Me.fldJirituSk.MultiLine = False
        Me.fldJirituSk.Name = "fldJirituSk"
        Me.fldJirituSk.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldJirituSk.Text = Nothing
        Me.fldJirituSk.Top = 0.0!
        Me.fldJirituSk.Width = 0.5833333!
        '
        'fldNtKaigo
        '
        Me.fldNtKaigo.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNtKaigo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNtKaigo.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNtKaigo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNtKaigo.CanGrow = False
        Me.fldNtKaigo.Height = 0.2604167!
        Me.fldNtKaigo.Left = 3.781103!
        Me.fldNtKaigo.MultiLine = False
        Me.fldNtKaigo.Name = "fldNtKaigo"
        Me.fldNtKaigo.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldNtKaigo.Text = Nothing
        Me.fldNtKaigo.Top = 0.0!
        Me.fldNtKaigo.Width = 0.5833333!
        '
        'Label29
        '
        Me.Label29.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label29.Height = 0.2604167!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 4.364567!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label29.Text = Nothing
        Me.Label29.Top = 0.0!
        Me.Label29.Width = 0.46875!
        '
        'fldBikou
        '
        Me.fldBikou.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldBikou.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldBikou.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldBikou.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldBikou.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldBikou.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldBikou.CanGrow = False
        Me.fldBikou.Height = 0.2604167!
        Me.fldBikou.Left = 4.833858!
        Me.fldBikou.MultiLine = False
        Me.fldBikou.Name = "fldBikou"
        Me.fldBikou.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; white-space: " & _
            "inherit"
        Me.fldBikou.Text = Nothing
        Me.fldBikou.Top = 0.0!
        Me.fldBikou.Width = 2.104167!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label8, Me.Label6, Me.Label2, Me.fldJkyNo_01, Me.fldJkyNo_02, Me.fldJkyNo_03, Me.fldJkyNo_04, Me.fldJkyNo_05, Me.fldJkyNo_06, Me.fldJkyNo_07, Me.fldJkyNo_08, Me.fldJkyNo_09, Me.fldJkyNo_10, Me.Label3, Me.fldJkyMei, Me.Label4, Me.fldJgyNo_01, Me.fldJgyNo_02, Me.fldJgyNo_03, Me.fldJgyNo_04, Me.fldJgyNo_05, Me.fldJgyNo_06, Me.fldJgyNo_07, Me.fldJgyNo_08, Me.fldJgyNo_09, Me.fldJgyNo_10, Me.Label1, Me.Label7, Me.fldTopMonth, Me.fldTopYear, Me.Label9, Me.Label10, Me.Label13, Me.Label19, Me.Label22, Me.Label20, Me.Label21, Me.Label23, Me.Label24, Me.Label27, Me.Label28, Me.Label96, Me.Label5, Me.fldJgyMei})
        Me.PageHeader.Height = 1.732283!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label8
        '
        Me.Label8.Height = 0.1968504!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.2708662!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: " & _
            "middle; ddo-char-set: 1"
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
        Me.Label6.Text = "共同生活介護サービス実績記録票"
        Me.Label6.Top = 0.003937006!
        Me.Label6.Width = 2.958333!
        '
        'Label2
        '
        Me.Label2.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label2.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label2.Height = 0.3958333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.02086614!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label2.Text = "受給者証" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "番　　　号"
        Me.Label2.Top = 0.1874016!
        Me.Label2.Width = 0.7395833!
        '
        'fldJkyNo_01
        '
        Me.fldJkyNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_01.CanGrow = False
        Me.fldJkyNo_01.Height = 0.3958333!
        Me.fldJkyNo_01.Left = 0.7602363!
        Me.fldJkyNo_01.MultiLine = False
        Me.fldJkyNo_01.Name = "fldJkyNo_01"
        Me.fldJkyNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: " & _
            "middle"
        Me.fldJkyNo_01.Text = Nothing
        Me.fldJkyNo_01.Top = 0.1874016!
        Me.fldJkyNo_01.Width = 0.1145833!
        '
        'fldJkyNo_02
        '
        Me.fldJkyNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_02.CanGrow = False
        Me.fldJkyNo_02.Height = 0.3958333!
        Me.fldJkyNo_02.Left = 0.8748032!
        Me.fldJkyNo_02.MultiLine = False
        Me.fldJkyNo_02.Name = "fldJkyNo_02"
        Me.fldJkyNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: " & _
            "middle"
        Me.fldJkyNo_02.Text = Nothing
        Me.fldJkyNo_02.Top = 0.1874016!
        Me.fldJkyNo_02.Width = 0.1145833!
        '
        'fldJkyNo_03
        '
        Me.fldJkyNo_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_03.CanGrow = False
        Me.fldJkyNo_03.Height = 0.3958333!
        Me.fldJkyNo_03.Left = 0.9897639!
        Me.fldJkyNo_03.MultiLine = False
        Me.fldJkyNo_03.Name = "fldJkyNo_03"
        Me.fldJkyNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: " & _
            "middle"
        Me.fldJkyNo_03.Text = Nothing
        Me.fldJkyNo_03.Top = 0.1874016!
        Me.fldJkyNo_03.Width = 0.1145833!
        '
        'fldJkyNo_04
        '
        Me.fldJkyNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_04.CanGrow = False
        Me.fldJkyNo_04.Height = 0.3958333!
        Me.fldJkyNo_04.Left = 1.104331!
        Me.fldJkyNo_04.MultiLine = False
        Me.fldJkyNo_04.Name = "fldJkyNo_04"
        Me.fldJkyNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: " & _
            "middle"
        Me.fldJkyNo_04.Text = Nothing
        Me.fldJkyNo_04.Top = 0.1874016!
        Me.fldJkyNo_04.Width = 0.1145833!
        '
        'fldJkyNo_05
        '
        Me.fldJkyNo_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_05.CanGrow = False
        Me.fldJkyNo_05.Height = 0.3958333!
        Me.fldJkyNo_05.Left = 1.218898!
        Me.fldJkyNo_05.MultiLine = False
        Me.fldJkyNo_05.Name = "fldJkyNo_05"
        Me.fldJkyNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: " & _
            "middle"
        Me.fldJkyNo_05.Text = Nothing
        Me.fldJkyNo_05.Top = 0.1874016!
        Me.fldJkyNo_05.Width = 0.1145833!
        '
        'fldJkyNo_06
        '
        Me.fldJkyNo_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_06.CanGrow = False
        Me.fldJkyNo_06.Height = 0.3958333!
        Me.fldJkyNo_06.Left = 1.333465!
        Me.fldJkyNo_06.MultiLine = False
        Me.fldJkyNo_06.Name = "fldJkyNo_06"
        Me.fldJkyNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: " & _
            "middle"
        Me.fldJkyNo_06.Text = Nothing
        Me.fldJkyNo_06.Top = 0.1874016!
        Me.fldJkyNo_06.Width = 0.1145833!
        '
        'fldJkyNo_07
        '
        Me.fldJkyNo_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_07.CanGrow = False
        Me.fldJkyNo_07.Height = 0.3958333!
        Me.fldJkyNo_07.Left = 1.448032!
        Me.fldJkyNo_07.MultiLine = False
        Me.fldJkyNo_07.Name = "fldJkyNo_07"
        Me.fldJkyNo_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: " & _
            "middle"
        Me.fldJkyNo_07.Text = Nothing
        Me.fldJkyNo_07.Top = 0.1874016!
        Me.fldJkyNo_07.Width = 0.1145833!
        '
        'fldJkyNo_08
        '
        Me.fldJkyNo_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_08.CanGrow = False
        Me.fldJkyNo_08.Height = 0.3958333!
        Me.fldJkyNo_08.Left = 1.562599!
        Me.fldJkyNo_08.MultiLine = False
        Me.fldJkyNo_08.Name = "fldJkyNo_08"
        Me.fldJkyNo_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: " & _
            "middle"
        Me.fldJkyNo_08.Text = Nothing
        Me.fldJkyNo_08.Top = 0.1874016!
        Me.fldJkyNo_08.Width = 0.1145833!
        '
        'fldJkyNo_09
        '
        Me.fldJkyNo_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_09.CanGrow = False
        Me.fldJkyNo_09.Height = 0.3958333!
        Me.fldJkyNo_09.Left = 1.677166!
        Me.fldJkyNo_09.MultiLine = False
        Me.fldJkyNo_09.Name = "fldJkyNo_09"
        Me.fldJkyNo_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: " & _
            "middle"
        Me.fldJkyNo_09.Text = Nothing
        Me.fldJkyNo_09.Top = 0.1874016!
        Me.fldJkyNo_09.Width = 0.1145833!
        '
        'fldJkyNo_10
        '
        Me.fldJkyNo_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_10.CanGrow = False
        Me.fldJkyNo_10.Height = 0.3958333!
        Me.fldJkyNo_10.Left = 1.791732!
        Me.fldJkyNo_10.MultiLine = False
        Me.fldJkyNo_10.Name = "fldJkyNo_10"
        Me.fldJkyNo_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: " & _
            "middle"
        Me.fldJkyNo_10.Text = Nothing
        Me.fldJkyNo_10.Top = 0.1874016!
        Me.fldJkyNo_10.Width = 0.1145833!
        '
        'Label3
        '
        Me.Label3.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label3.Height = 0.3958333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.906299!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label3.Text = "支給決定障害者等氏名"
        Me.Label3.Top = 0.1874016!
        Me.Label3.Width = 1.291667!
        '
        'fldJkyMei
        '
        Me.fldJkyMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyMei.CanGrow = False
        Me.fldJkyMei.Height = 0.3958333!
        Me.fldJkyMei.Left = 3.198032!
        Me.fldJkyMei.Name = "fldJkyMei"
        Me.fldJkyMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; vertical-align: middle"
        Me.fldJkyMei.Text = Nothing
        Me.fldJkyMei.Top = 0.1874016!
        Me.fldJkyMei.Width = 1.28125!
        '
        'Label4
        '
        Me.Label4.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label4.Height = 0.28125!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.479134!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label4.Text = "事業所番号"
        Me.Label4.Top = 0.1874016!
        Me.Label4.Width = 1.3125!
        '
        'fldJgyNo_01
        '
        Me.fldJgyNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_01.CanGrow = False
        Me.fldJgyNo_01.Height = 0.28125!
        Me.fldJgyNo_01.Left = 5.791733!
        Me.fldJgyNo_01.MultiLine = False
        Me.fldJgyNo_01.Name = "fldJgyNo_01"
        Me.fldJgyNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: " & _
            "middle"
        Me.fldJgyNo_01.Text = Nothing
        Me.fldJgyNo_01.Top = 0.1874016!
        Me.fldJgyNo_01.Width = 0.1145833!
        '
        'fldJgyNo_02
        '
        Me.fldJgyNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_02.CanGrow = False
        Me.fldJgyNo_02.Height = 0.28125!
        Me.fldJgyNo_02.Left = 5.9063!
        Me.fldJgyNo_02.MultiLine = False
        Me.fldJgyNo_02.Name = "fldJgyNo_02"
        Me.fldJgyNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: " & _
            "middle"
        Me.fldJgyNo_02.Text = Nothing
        Me.fldJgyNo_02.Top = 0.1874016!
        Me.fldJgyNo_02.Width = 0.1145833!
        '
        'fldJgyNo_03
        '
        Me.fldJgyNo_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_03.CanGrow = False
        Me.fldJgyNo_03.Height = 0.28125!
        Me.fldJgyNo_03.Left = 6.020866!
        Me.fldJgyNo_03.MultiLine = False
        Me.fldJgyNo_03.Name = "fldJgyNo_03"
        Me.fldJgyNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: " & _
            "middle"
        Me.fldJgyNo_03.Text = Nothing
        Me.fldJgyNo_03.Top = 0.1874016!
        Me.fldJgyNo_03.Width = 0.1145833!
        '
        'fldJgyNo_04
        '
        Me.fldJgyNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_04.CanGrow = False
        Me.fldJgyNo_04.Height = 0.28125!
        Me.fldJgyNo_04.Left = 6.135434!
        Me.fldJgyNo_04.MultiLine = False
        Me.fldJgyNo_04.Name = "fldJgyNo_04"
        Me.fldJgyNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: " & _
            "middle"
        Me.fldJgyNo_04.Text = Nothing
        Me.fldJgyNo_04.Top = 0.1874016!
        Me.fldJgyNo_04.Width = 0.1145833!
        '
        'fldJgyNo_05
        '
        Me.fldJgyNo_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_05.CanGrow = False
        Me.fldJgyNo_05.Height = 0.28125!
        Me.fldJgyNo_05.Left = 6.25!
        Me.fldJgyNo_05.MultiLine = False
        Me.fldJgyNo_05.Name = "fldJgyNo_05"
        Me.fldJgyNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: " & _
            "middle"
        Me.fldJgyNo_05.Text = Nothing
        Me.fldJgyNo_05.Top = 0.1874016!
        Me.fldJgyNo_05.Width = 0.1145833!
        '
        'fldJgyNo_06
        '
        Me.fldJgyNo_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_06.CanGrow = False
        Me.fldJgyNo_06.Height = 0.28125!
        Me.fldJgyNo_06.Left = 6.364567!
        Me.fldJgyNo_06.MultiLine = False
        Me.fldJgyNo_06.Name = "fldJgyNo_06"
        Me.fldJgyNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: " & _
            "middle"
        Me.fldJgyNo_06.Text = Nothing
        Me.fldJgyNo_06.Top = 0.1874016!
        Me.fldJgyNo_06.Width = 0.1145833!
        '
        'fldJgyNo_07
        '
        Me.fldJgyNo_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_07.CanGrow = False
        Me.fldJgyNo_07.Height = 0.28125!
        Me.fldJgyNo_07.Left = 6.479134!
        Me.fldJgyNo_07.MultiLine = False
        Me.fldJgyNo_07.Name = "fldJgyNo_07"
        Me.fldJgyNo_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: " & _
            "middle"
        Me.fldJgyNo_07.Text = Nothing
        Me.fldJgyNo_07.Top = 0.1874016!
        Me.fldJgyNo_07.Width = 0.1145833!
        '
        'fldJgyNo_08
        '
        Me.fldJgyNo_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_08.CanGrow = False
        Me.fldJgyNo_08.Height = 0.28125!
        Me.fldJgyNo_08.Left = 6.593701!
        Me.fldJgyNo_08.MultiLine = False
        Me.fldJgyNo_08.Name = "fldJgyNo_08"
        Me.fldJgyNo_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: " & _
            "middle"
        Me.fldJgyNo_08.Text = Nothing
        Me.fldJgyNo_08.Top = 0.1874016!
        Me.fldJgyNo_08.Width = 0.1145833!
        '
        'fldJgyNo_09
        '
        Me.fldJgyNo_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_09.CanGrow = False
        Me.fldJgyNo_09.Height = 0.28125!
        Me.fldJgyNo_09.Left = 6.708268!
        Me.fldJgyNo_09.MultiLine = False
        Me.fldJgyNo_09.Name = "fldJgyNo_09"
        Me.fldJgyNo_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: " & _
            "middle"
        Me.fldJgyNo_09.Text = Nothing
        Me.fldJgyNo_09.Top = 0.1874016!
        Me.fldJgyNo_09.Width = 0.1145833!
        '
        'fldJgyNo_10
        '
        Me.fldJgyNo_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_10.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_10.CanGrow = False
        Me.fldJgyNo_10.Height = 0.28125!
        Me.fldJgyNo_10.Left = 6.823623!
        Me.fldJgyNo_10.MultiLine = False
        Me.fldJgyNo_10.Name = "fldJgyNo_10"
        Me.fldJgyNo_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: " & _
            "middle"
        Me.fldJgyNo_10.Text = Nothing
        Me.fldJgyNo_10.Top = 0.1874016!
        Me.fldJgyNo_10.Width = 0.1145833!
        '
        'Label1
        '
        Me.Label1.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label1.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.3818898!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.02086614!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label1.Text = Nothing
        Me.Label1.Top = 0.5866142!
        Me.Label1.Width = 0.7395833!
        '
        'Label7
        '
        Me.Label7.Height = 0.1968504!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 5.864567!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label7.Text = "（様式８）"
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
        'Label9
        '
        Me.Label9.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label9.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label9.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label9.Height = 0.6692914!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.02086614!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label9.Text = "日" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "付"
        Me.Label9.Top = 1.051181!
        Me.Label9.Width = 0.3645833!
        '
        'Label10
        '
        Me.Label10.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label10.Height = 0.6692914!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.3854331!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label10.Text = "曜" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "日"
        Me.Label10.Top = 1.051181!
        Me.Label10.Width = 0.3645833!
        '
        'Label13
        '
        Me.Label13.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label13.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label13.Height = 0.2083333!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.7500001!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label13.Text = "支援実績"
        Me.Label13.Top = 1.051181!
        Me.Label13.Width = 3.614583!
        '
        'Label19
        '
        Me.Label19.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label19.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label19.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Height = 0.4606299!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.7500001!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label19.Text = "ｻｰﾋﾞｽ提供の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "状況"
        Me.Label19.Top = 1.259449!
        Me.Label19.Width = 0.6979167!
        '
        'Label22
        '
        Me.Label22.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label22.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Height = 0.4606299!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 1.448032!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label22.Text = "夜間支援" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "体制加算"
        Me.Label22.Top = 1.259449!
        Me.Label22.Width = 0.5833333!
        '
        'Label20
        '
        Me.Label20.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label20.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Height = 0.4606299!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 2.031102!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-size: 7.75pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label20.Text = "入院時支援" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "特別加算"
        Me.Label20.Top = 1.259449!
        Me.Label20.Width = 0.5833333!
        '
        'Label21
        '
        Me.Label21.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label21.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Height = 0.4606299!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 2.614567!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-size: 7.75pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label21.Text = "帰宅時支援" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "加算"
        Me.Label21.Top = 1.259449!
        Me.Label21.Width = 0.5833333!
        '
        'Label23
        '
        Me.Label23.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label23.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Height = 0.4606299!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 3.198032!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label23.Text = "自立生活" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "支援加算"
        Me.Label23.Top = 1.259449!
        Me.Label23.Width = 0.5833333!
        '
        'Label24
        '
        Me.Label24.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label24.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Height = 0.4606299!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 3.781103!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-size: 7.75pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label24.Text = "日中介護等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "支援加算"
        Me.Label24.Top = 1.259449!
        Me.Label24.Width = 0.5833333!
        '
        'Label27
        '
        Me.Label27.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label27.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label27.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label27.Height = 0.6692914!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 4.364567!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label27.Text = "利用者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認印"
        Me.Label27.Top = 1.050787!
        Me.Label27.Width = 0.46875!
        '
        'Label28
        '
        Me.Label28.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label28.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label28.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label28.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label28.Height = 0.6692914!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 4.833858!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label28.Text = "備考"
        Me.Label28.Top = 1.050787!
        Me.Label28.Width = 2.104167!
        '
        'Label96
        '
        Me.Label96.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label96.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label96.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label96.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label96.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label96.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label96.Height = 0.3818898!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 0.7602363!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label96.Text = Nothing
        Me.Label96.Top = 0.5866142!
        Me.Label96.Width = 3.71875!
        '
        'Label5
        '
        Me.Label5.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label5.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.5!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.479134!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label5.Text = "事業者及び" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その事業所"
        Me.Label5.Top = 0.468504!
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
        Me.fldJgyMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMei.CanGrow = False
        Me.fldJgyMei.Height = 0.5!
        Me.fldJgyMei.Left = 5.190158!
        Me.fldJgyMei.Name = "fldJgyMei"
        Me.fldJgyMei.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle"
        Me.fldJgyMei.Text = Nothing
        Me.fldJgyMei.Top = 0.468504!
        Me.fldJgyMei.Width = 1.748031!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label32, Me.fldYakanSienSum, Me.Label95, Me.Label94, Me.fldNyuinSienSum, Me.Label92, Me.fldKitakuSienSum, Me.Label93, Me.fldJirituSkSum, Me.Label91, Me.fldNtKaigoSum, Me.Label70, Me.Line13, Me.Label97})
        Me.PageFooter.Height = 0.3333333!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label32
        '
        Me.Label32.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label32.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label32.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label32.Height = 0.2716535!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.02086614!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label32.Text = "合計"
        Me.Label32.Top = 0.01181103!
        Me.Label32.Width = 1.427083!
        '
        'fldYakanSienSum
        '
        Me.fldYakanSienSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYakanSienSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYakanSienSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYakanSienSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYakanSienSum.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYakanSienSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYakanSienSum.CanGrow = False
        Me.fldYakanSienSum.Height = 0.2716535!
        Me.fldYakanSienSum.Left = 1.448032!
        Me.fldYakanSienSum.MultiLine = False
        Me.fldYakanSienSum.Name = "fldYakanSienSum"
        Me.fldYakanSienSum.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.fldYakanSienSum.Text = Nothing
        Me.fldYakanSienSum.Top = 0.01181103!
        Me.fldYakanSienSum.Width = 0.4583333!
        '
        'Label95
        '
        Me.Label95.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label95.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label95.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label95.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label95.Height = 0.2716535!
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 4.239764!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label95.Text = "回"
        Me.Label95.Top = 0.01181103!
        Me.Label95.Width = 0.125!
        '
        'Label94
        '
        Me.Label94.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label94.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label94.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label94.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label94.Height = 0.2716535!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 1.906299!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label94.Text = "回"
        Me.Label94.Top = 0.01181103!
        Me.Label94.Width = 0.125!
        '
        'fldNyuinSienSum
        '
        Me.fldNyuinSienSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuinSienSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNyuinSienSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuinSienSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNyuinSienSum.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuinSienSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNyuinSienSum.CanGrow = False
        Me.fldNyuinSienSum.Height = 0.2716535!
        Me.fldNyuinSienSum.Left = 2.031102!
        Me.fldNyuinSienSum.MultiLine = False
        Me.fldNyuinSienSum.Name = "fldNyuinSienSum"
        Me.fldNyuinSienSum.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.fldNyuinSienSum.Text = Nothing
        Me.fldNyuinSienSum.Top = 0.01181103!
        Me.fldNyuinSienSum.Width = 0.4583333!
        '
        'Label92
        '
        Me.Label92.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label92.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label92.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label92.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label92.Height = 0.2716535!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 2.489764!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label92.Text = "回"
        Me.Label92.Top = 0.01181103!
        Me.Label92.Width = 0.125!
        '
        'fldKitakuSienSum
        '
        Me.fldKitakuSienSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKitakuSienSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKitakuSienSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKitakuSienSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKitakuSienSum.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKitakuSienSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKitakuSienSum.CanGrow = False
        Me.fldKitakuSienSum.Height = 0.2716535!
        Me.fldKitakuSienSum.Left = 2.614567!
        Me.fldKitakuSienSum.MultiLine = False
        Me.fldKitakuSienSum.Name = "fldKitakuSienSum"
        Me.fldKitakuSienSum.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.fldKitakuSienSum.Text = Nothing
        Me.fldKitakuSienSum.Top = 0.01181103!
        Me.fldKitakuSienSum.Width = 0.4583333!
        '
        'Label93
        '
        Me.Label93.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label93.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label93.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label93.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label93.Height = 0.2716535!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 3.072835!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label93.Text = "回"
        Me.Label93.Top = 0.01181103!
        Me.Label93.Width = 0.125!
        '
        'fldJirituSkSum
        '
        Me.fldJirituSkSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJirituSkSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJirituSkSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJirituSkSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJirituSkSum.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJirituSkSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJirituSkSum.CanGrow = False
        Me.fldJirituSkSum.Height = 0.2716535!
        Me.fldJirituSkSum.Left = 3.198032!
        Me.fldJirituSkSum.MultiLine = False
        Me.fldJirituSkSum.Name = "fldJirituSkSum"
        Me.fldJirituSkSum.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.fldJirituSkSum.Text = Nothing
        Me.fldJirituSkSum.Top = 0.01181103!
        Me.fldJirituSkSum.Width = 0.4583333!
        '
        'Label91
        '
        Me.Label91.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label91.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label91.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label91.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label91.Height = 0.2716535!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 3.656299!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label91.Text = "回"
        Me.Label91.Top = 0.01181103!
        Me.Label91.Width = 0.125!
        '
        'fldNtKaigoSum
        '
        Me.fldNtKaigoSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNtKaigoSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNtKaigoSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNtKaigoSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNtKaigoSum.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNtKaigoSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNtKaigoSum.CanGrow = False
        Me.fldNtKaigoSum.Height = 0.2716535!
        Me.fldNtKaigoSum.Left = 3.781103!
        Me.fldNtKaigoSum.MultiLine = False
        Me.fldNtKaigoSum.Name = "fldNtKaigoSum"
        Me.fldNtKaigoSum.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.fldNtKaigoSum.Text = Nothing
        Me.fldNtKaigoSum.Top = 0.01181103!
        Me.fldNtKaigoSum.Width = 0.4583333!
        '
        'Label70
        '
        Me.Label70.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label70.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label70.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label70.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label70.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label70.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label70.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label70.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Height = 0.2716535!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 4.367323!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label70.Text = Nothing
        Me.Label70.Top = 0.01181102!
        Me.Label70.Width = 2.570866!
        '
        'Line13
        '
        Me.Line13.Height = 0.2716536!
        Me.Line13.Left = 4.364583!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 0.01181102!
        Me.Line13.Width = 2.572917!
        Me.Line13.X1 = 4.364583!
        Me.Line13.X2 = 6.9375!
        Me.Line13.Y1 = 0.2834646!
        Me.Line13.Y2 = 0.01181102!
        '
        'Label97
        '
        Me.Label97.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label97.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label97.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label97.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label97.Height = 0.01181102!
        Me.Label97.HyperLink = Nothing
        Me.Label97.Left = 0.02086614!
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "font-size: 9pt; ddo-char-set: 1"
        Me.Label97.Text = Nothing
        Me.Label97.Top = 0.0!
        Me.Label97.Width = 6.917323!
        '
        'AReportJ0801
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.7677166!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.7677166!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 6.958333!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold" & _
                    "; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'Times New Roman'; font-style: italic; font-variant: inherit; font-weight: " & _
                    "bold; font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold" & _
                    "; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("", "Heading4", "Normal"))
        CType(Me.fldDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldWDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSrvJyokyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYakanSien, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNyuinSien, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKitakuSien, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJirituSk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNtKaigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTopMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTopYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYakanSienSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNyuinSienSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKitakuSienSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJirituSkSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNtKaigoSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
