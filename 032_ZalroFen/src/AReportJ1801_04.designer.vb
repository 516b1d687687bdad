Partial Public Class AReportJ1801_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AReportJ1801_04))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.fldDay = New DataDynamics.ActiveReports.TextBox
        Me.fldWDay = New DataDynamics.ActiveReports.TextBox
        Me.fldSrvJyokyo = New DataDynamics.ActiveReports.TextBox
        Me.fldBousai = New DataDynamics.ActiveReports.TextBox
        Me.fldNyuinSien = New DataDynamics.ActiveReports.TextBox
        Me.fldKitakuSien = New DataDynamics.ActiveReports.TextBox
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
        Me.Label96 = New DataDynamics.ActiveReports.Label
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.fldJgyMei = New DataDynamics.ActiveReports.TextBox
        Me.Label98 = New DataDynamics.ActiveReports.Label
        Me.Label20 = New DataDynamics.ActiveReports.Label
        Me.Label21 = New DataDynamics.ActiveReports.Label
        Me.Label99 = New DataDynamics.ActiveReports.Label
        Me.Label27 = New DataDynamics.ActiveReports.Label
        Me.Label28 = New DataDynamics.ActiveReports.Label
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.Label97 = New DataDynamics.ActiveReports.Label
        Me.Label32 = New DataDynamics.ActiveReports.Label
        Me.fldBousaiSum = New DataDynamics.ActiveReports.TextBox
        Me.Label100 = New DataDynamics.ActiveReports.Label
        Me.fldNyuinSienSum = New DataDynamics.ActiveReports.TextBox
        Me.Label92 = New DataDynamics.ActiveReports.Label
        Me.fldKitakuSienSum = New DataDynamics.ActiveReports.TextBox
        Me.Label93 = New DataDynamics.ActiveReports.Label
        Me.fldNtKaigoSum = New DataDynamics.ActiveReports.TextBox
        Me.Label101 = New DataDynamics.ActiveReports.Label
        Me.Label70 = New DataDynamics.ActiveReports.Label
        Me.Line13 = New DataDynamics.ActiveReports.Line
        Me.Label149 = New DataDynamics.ActiveReports.Label
        Me.Label150 = New DataDynamics.ActiveReports.Label
        Me.fldTINyuSanY = New DataDynamics.ActiveReports.TextBox
        Me.Label151 = New DataDynamics.ActiveReports.Label
        Me.fldTINyuSanM = New DataDynamics.ActiveReports.TextBox
        Me.Label152 = New DataDynamics.ActiveReports.Label
        Me.fldTINyuSanD = New DataDynamics.ActiveReports.TextBox
        Me.Label153 = New DataDynamics.ActiveReports.Label
        Me.Label154 = New DataDynamics.ActiveReports.Label
        Me.Label155 = New DataDynamics.ActiveReports.Label
        Me.Label156 = New DataDynamics.ActiveReports.Label
        Me.fldTITaiY = New DataDynamics.ActiveReports.TextBox
        Me.Label157 = New DataDynamics.ActiveReports.Label
        Me.fldTITaiM = New DataDynamics.ActiveReports.TextBox
        Me.Label158 = New DataDynamics.ActiveReports.Label
        Me.fldTITaiD = New DataDynamics.ActiveReports.TextBox
        Me.Label159 = New DataDynamics.ActiveReports.Label
        Me.Label160 = New DataDynamics.ActiveReports.Label
        Me.Label161 = New DataDynamics.ActiveReports.Label
        Me.Label162 = New DataDynamics.ActiveReports.Label
        Me.fldTITaiSanD = New DataDynamics.ActiveReports.TextBox
        Me.Label163 = New DataDynamics.ActiveReports.Label
        Me.Label164 = New DataDynamics.ActiveReports.Label
        Me.Label165 = New DataDynamics.ActiveReports.Label
        Me.Label166 = New DataDynamics.ActiveReports.Label
        Me.Label167 = New DataDynamics.ActiveReports.Label
        Me.fldTITaiSanY = New DataDynamics.ActiveReports.TextBox
        Me.fldTITaiSanM = New DataDynamics.ActiveReports.TextBox
        CType(Me.fldDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldWDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSrvJyokyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldBousai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNyuinSien, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKitakuSien, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldBousaiSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNyuinSienSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKitakuSienSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNtKaigoSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTINyuSanY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTINyuSanM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTINyuSanD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTITaiY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTITaiM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTITaiD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTITaiSanD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTITaiSanY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTITaiSanM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.fldDay, Me.fldWDay, Me.fldSrvJyokyo, Me.fldBousai, Me.fldNyuinSien, Me.fldKitakuSien, Me.fldNtKaigo, Me.Label29, Me.fldBikou})
        Me.Detail.Height = 0.26!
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
        Me.fldDay.Height = 0.26!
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
        Me.fldWDay.Height = 0.26!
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
        Me.fldSrvJyokyo.Height = 0.26!
        Me.fldSrvJyokyo.Left = 0.7500001!
        Me.fldSrvJyokyo.Name = "fldSrvJyokyo"
        Me.fldSrvJyokyo.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.fldSrvJyokyo.Text = Nothing
        Me.fldSrvJyokyo.Top = 0.0!
        Me.fldSrvJyokyo.Width = 0.6979167!
        '
        'fldBousai
        '
        Me.fldBousai.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldBousai.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldBousai.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldBousai.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldBousai.CanGrow = False
        Me.fldBousai.Height = 0.26!
        Me.fldBousai.Left = 1.448032!
        Me.fldBousai.Name = "fldBousai"
        Me.fldBousai.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldBousai.Text = Nothing
        Me.fldBousai.Top = 0.0!
        Me.fldBousai.Width = 0.5833333!
        '
        'fldNyuinSien
        '
        Me.fldNyuinSien.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuinSien.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNyuinSien.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuinSien.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNyuinSien.CanGrow = False
        Me.fldNyuinSien.Height = 0.26!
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
        Me.fldKitakuSien.Height = 0.26!
        Me.fldKitakuSien.Left = 2.614567!
        Me.fldKitakuSien.MultiLine = False
        Me.fldKitakuSien.Name = "fldKitakuSien"
        Me.fldKitakuSien.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldKitakuSien.Text = Nothing
        Me.fldKitakuSien.Top = 0.0!
        Me.fldKitakuSien.Width = 0.5833333!
        '
        'fldNtKaigo
        '
        Me.fldNtKaigo.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNtKaigo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNtKaigo.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNtKaigo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNtKaigo.CanGrow = False
        Me.fldNtKaigo.Height = 0.26!
        Me.fldNtKaigo.Left = 3.211!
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
        Me.Label29.Height = 0.26!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 3.794!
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
        Me.fldBikou.Height = 0.26!
        Me.fldBikou.Left = 4.263!
        Me.fldBikou.Name = "fldBikou"
        Me.fldBikou.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle"
        Me.fldBikou.Text = Nothing
        Me.fldBikou.Top = 0.0!
        Me.fldBikou.Width = 2.66889!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label8, Me.Label6, Me.Label2, Me.fldJkyNo_01, Me.fldJkyNo_02, Me.fldJkyNo_03, Me.fldJkyNo_04, Me.fldJkyNo_05, Me.fldJkyNo_06, Me.fldJkyNo_07, Me.fldJkyNo_08, Me.fldJkyNo_09, Me.fldJkyNo_10, Me.Label3, Me.fldJkyMei, Me.Label4, Me.fldJgyNo_01, Me.fldJgyNo_02, Me.fldJgyNo_03, Me.fldJgyNo_04, Me.fldJgyNo_05, Me.fldJgyNo_06, Me.fldJgyNo_07, Me.fldJgyNo_08, Me.fldJgyNo_09, Me.fldJgyNo_10, Me.Label1, Me.Label7, Me.fldTopMonth, Me.fldTopYear, Me.Label9, Me.Label10, Me.Label13, Me.Label19, Me.Label96, Me.Label5, Me.fldJgyMei, Me.Label98, Me.Label20, Me.Label21, Me.Label99, Me.Label27, Me.Label28})
        Me.PageHeader.Height = 1.732283!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label8
        '
        Me.Label8.Height = 0.1968504!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.2708662!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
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
        Me.Label6.Text = "共同生活援助サービス提供実績記録票"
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
        Me.fldJkyNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid" & _
            "dle"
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
        Me.fldJkyNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid" & _
            "dle"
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
        Me.fldJkyNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid" & _
            "dle"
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
        Me.fldJkyNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid" & _
            "dle"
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
        Me.fldJkyNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid" & _
            "dle"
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
        Me.fldJkyNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid" & _
            "dle"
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
        Me.fldJkyNo_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid" & _
            "dle"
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
        Me.fldJkyNo_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid" & _
            "dle"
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
        Me.fldJkyNo_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid" & _
            "dle"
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
        Me.fldJkyNo_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid" & _
            "dle"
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
        Me.Label3.Text = "支給決定障害者氏名"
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
        Me.fldJgyNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle"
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
        Me.fldJgyNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle"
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
        Me.fldJgyNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle"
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
        Me.fldJgyNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle"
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
        Me.fldJgyNo_05.Left = 6.248032!
        Me.fldJgyNo_05.MultiLine = False
        Me.fldJgyNo_05.Name = "fldJgyNo_05"
        Me.fldJgyNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle"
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
        Me.fldJgyNo_06.Left = 6.362205!
        Me.fldJgyNo_06.MultiLine = False
        Me.fldJgyNo_06.Name = "fldJgyNo_06"
        Me.fldJgyNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle"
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
        Me.fldJgyNo_07.Left = 6.476378!
        Me.fldJgyNo_07.MultiLine = False
        Me.fldJgyNo_07.Name = "fldJgyNo_07"
        Me.fldJgyNo_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle"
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
        Me.fldJgyNo_08.Left = 6.590552!
        Me.fldJgyNo_08.MultiLine = False
        Me.fldJgyNo_08.Name = "fldJgyNo_08"
        Me.fldJgyNo_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle"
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
        Me.fldJgyNo_09.Left = 6.704725!
        Me.fldJgyNo_09.MultiLine = False
        Me.fldJgyNo_09.Name = "fldJgyNo_09"
        Me.fldJgyNo_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle"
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
        Me.fldJgyNo_10.Left = 6.818898!
        Me.fldJgyNo_10.MultiLine = False
        Me.fldJgyNo_10.Name = "fldJgyNo_10"
        Me.fldJgyNo_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle"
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
        Me.Label1.Height = 0.3858268!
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
        Me.Label7.Text = "（様式18-1）"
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
        Me.fldTopYear.Left = 0.5625985!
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
        Me.Label9.Top = 1.051575!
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
        Me.Label10.Top = 1.051575!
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
        Me.Label13.Top = 1.051575!
        Me.Label13.Width = 3.031!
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
        Me.Label19.Top = 1.259843!
        Me.Label19.Width = 0.6979167!
        '
        'Label96
        '
        Me.Label96.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label96.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label96.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label96.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label96.Height = 0.3858268!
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
        Me.Label5.Height = 0.503937!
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
        Me.fldJgyMei.Height = 0.503937!
        Me.fldJgyMei.Left = 5.187402!
        Me.fldJgyMei.Name = "fldJgyMei"
        Me.fldJgyMei.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle"
        Me.fldJgyMei.Text = Nothing
        Me.fldJgyMei.Top = 0.468504!
        Me.fldJgyMei.Width = 1.744094!
        '
        'Label98
        '
        Me.Label98.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label98.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label98.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label98.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label98.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label98.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label98.Height = 0.4606299!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 1.448032!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "font-size: 7.75pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label98.Text = "夜間支援等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "体制加算"
        Me.Label98.Top = 1.259843!
        Me.Label98.Width = 0.5833333!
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
        Me.Label20.Top = 1.259843!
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
        Me.Label21.Top = 1.259843!
        Me.Label21.Width = 0.5833333!
        '
        'Label99
        '
        Me.Label99.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label99.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label99.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label99.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label99.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label99.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label99.Height = 0.4606299!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 3.211!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label99.Text = "日中支援" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "加算"
        Me.Label99.Top = 1.26!
        Me.Label99.Width = 0.5833333!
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
        Me.Label27.Left = 3.794!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label27.Text = "利用者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認印"
        Me.Label27.Top = 1.051!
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
        Me.Label28.Left = 4.263!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label28.Text = "備考"
        Me.Label28.Top = 1.051181!
        Me.Label28.Width = 2.66889!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label97, Me.Label32, Me.fldBousaiSum, Me.Label100, Me.fldNyuinSienSum, Me.Label92, Me.fldKitakuSienSum, Me.Label93, Me.fldNtKaigoSum, Me.Label101, Me.Label70, Me.Line13, Me.Label149, Me.Label150, Me.fldTINyuSanY, Me.Label151, Me.fldTINyuSanM, Me.Label152, Me.fldTINyuSanD, Me.Label153, Me.Label154, Me.Label155, Me.Label156, Me.fldTITaiY, Me.Label157, Me.fldTITaiM, Me.Label158, Me.fldTITaiD, Me.Label159, Me.Label160, Me.Label161, Me.Label162, Me.fldTITaiSanD, Me.Label163, Me.Label164, Me.Label165, Me.Label166, Me.Label167, Me.fldTITaiSanY, Me.fldTITaiSanM})
        Me.PageFooter.Height = 0.6175002!
        Me.PageFooter.Name = "PageFooter"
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
        Me.Label97.Width = 6.913386!
        '
        'Label32
        '
        Me.Label32.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label32.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label32.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label32.Height = 0.2834646!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.02086614!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label32.Text = "合計"
        Me.Label32.Top = 0.01181102!
        Me.Label32.Width = 1.427083!
        '
        'fldBousaiSum
        '
        Me.fldBousaiSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldBousaiSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldBousaiSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldBousaiSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldBousaiSum.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldBousaiSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldBousaiSum.CanGrow = False
        Me.fldBousaiSum.Height = 0.2834646!
        Me.fldBousaiSum.Left = 1.448032!
        Me.fldBousaiSum.MultiLine = False
        Me.fldBousaiSum.Name = "fldBousaiSum"
        Me.fldBousaiSum.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: right; vertical-align: mid" & _
            "dle"
        Me.fldBousaiSum.Text = Nothing
        Me.fldBousaiSum.Top = 0.01181102!
        Me.fldBousaiSum.Width = 0.4582673!
        '
        'Label100
        '
        Me.Label100.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label100.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label100.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label100.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Height = 0.2834646!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 1.906299!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label100.Text = "回"
        Me.Label100.Top = 0.01181102!
        Me.Label100.Width = 0.1249998!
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
        Me.fldNyuinSienSum.Height = 0.2834646!
        Me.fldNyuinSienSum.Left = 2.031102!
        Me.fldNyuinSienSum.MultiLine = False
        Me.fldNyuinSienSum.Name = "fldNyuinSienSum"
        Me.fldNyuinSienSum.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: right; vertical-align: mid" & _
            "dle"
        Me.fldNyuinSienSum.Text = Nothing
        Me.fldNyuinSienSum.Top = 0.01181102!
        Me.fldNyuinSienSum.Width = 0.4583333!
        '
        'Label92
        '
        Me.Label92.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label92.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label92.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label92.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label92.Height = 0.2834646!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 2.489764!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label92.Text = "回"
        Me.Label92.Top = 0.01181102!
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
        Me.fldKitakuSienSum.Height = 0.2834646!
        Me.fldKitakuSienSum.Left = 2.614567!
        Me.fldKitakuSienSum.MultiLine = False
        Me.fldKitakuSienSum.Name = "fldKitakuSienSum"
        Me.fldKitakuSienSum.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: right; vertical-align: mid" & _
            "dle"
        Me.fldKitakuSienSum.Text = Nothing
        Me.fldKitakuSienSum.Top = 0.01181102!
        Me.fldKitakuSienSum.Width = 0.4583333!
        '
        'Label93
        '
        Me.Label93.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label93.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label93.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label93.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label93.Height = 0.2834646!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 3.072835!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label93.Text = "回"
        Me.Label93.Top = 0.01181102!
        Me.Label93.Width = 0.125!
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
        Me.fldNtKaigoSum.Height = 0.2834646!
        Me.fldNtKaigoSum.Left = 3.211!
        Me.fldNtKaigoSum.MultiLine = False
        Me.fldNtKaigoSum.Name = "fldNtKaigoSum"
        Me.fldNtKaigoSum.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: right; vertical-align: mid" & _
            "dle"
        Me.fldNtKaigoSum.Text = Nothing
        Me.fldNtKaigoSum.Top = 0.012!
        Me.fldNtKaigoSum.Width = 0.4583333!
        '
        'Label101
        '
        Me.Label101.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label101.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label101.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label101.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label101.Height = 0.2834646!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 3.656!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label101.Text = "回"
        Me.Label101.Top = 0.012!
        Me.Label101.Width = 0.125!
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
        Me.Label70.Height = 0.2834646!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 3.794!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label70.Text = Nothing
        Me.Label70.Top = 0.01181102!
        Me.Label70.Width = 3.137496!
        '
        'Line13
        '
        Me.Line13.Height = 0.268189!
        Me.Line13.Left = 3.794!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 0.01181102!
        Me.Line13.Width = 3.139071!
        Me.Line13.X1 = 3.794!
        Me.Line13.X2 = 6.933071!
        Me.Line13.Y1 = 0.28!
        Me.Line13.Y2 = 0.01181102!
        '
        'Label149
        '
        Me.Label149.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label149.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label149.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label149.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label149.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label149.Height = 0.21875!
        Me.Label149.HyperLink = Nothing
        Me.Label149.Left = 0.021!
        Me.Label149.Name = "Label149"
        Me.Label149.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.Label149.Text = "自立生活支援加算"
        Me.Label149.Top = 0.349!
        Me.Label149.Width = 0.9569167!
        '
        'Label150
        '
        Me.Label150.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label150.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label150.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label150.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label150.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label150.Height = 0.21875!
        Me.Label150.HyperLink = Nothing
        Me.Label150.Left = 0.9780318!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.Label150.Text = "入居中算定日"
        Me.Label150.Top = 0.349!
        Me.Label150.Width = 0.8020833!
        '
        'fldTINyuSanY
        '
        Me.fldTINyuSanY.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTINyuSanY.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTINyuSanY.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTINyuSanY.CanGrow = False
        Me.fldTINyuSanY.Height = 0.21875!
        Me.fldTINyuSanY.Left = 1.894566!
        Me.fldTINyuSanY.MultiLine = False
        Me.fldTINyuSanY.Name = "fldTINyuSanY"
        Me.fldTINyuSanY.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertic" & _
            "al-align: middle"
        Me.fldTINyuSanY.Text = "99"
        Me.fldTINyuSanY.Top = 0.349!
        Me.fldTINyuSanY.Width = 0.1666667!
        '
        'Label151
        '
        Me.Label151.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label151.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label151.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label151.Height = 0.21875!
        Me.Label151.HyperLink = Nothing
        Me.Label151.Left = 2.061103!
        Me.Label151.Name = "Label151"
        Me.Label151.Style = "color: Black; font-size: 8.5pt; text-align: center; vertical-align: middle"
        Me.Label151.Text = "年"
        Me.Label151.Top = 0.349!
        Me.Label151.Width = 0.1458333!
        '
        'fldTINyuSanM
        '
        Me.fldTINyuSanM.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTINyuSanM.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTINyuSanM.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTINyuSanM.CanGrow = False
        Me.fldTINyuSanM.Height = 0.21875!
        Me.fldTINyuSanM.Left = 2.207166!
        Me.fldTINyuSanM.MultiLine = False
        Me.fldTINyuSanM.Name = "fldTINyuSanM"
        Me.fldTINyuSanM.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertic" & _
            "al-align: middle"
        Me.fldTINyuSanM.Text = "99"
        Me.fldTINyuSanM.Top = 0.349!
        Me.fldTINyuSanM.Width = 0.1666667!
        '
        'Label152
        '
        Me.Label152.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label152.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label152.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label152.Height = 0.21875!
        Me.Label152.HyperLink = Nothing
        Me.Label152.Left = 2.373701!
        Me.Label152.Name = "Label152"
        Me.Label152.Style = "color: Black; font-size: 8.5pt; text-align: center; vertical-align: middle"
        Me.Label152.Text = "月"
        Me.Label152.Top = 0.349!
        Me.Label152.Width = 0.1458333!
        '
        'fldTINyuSanD
        '
        Me.fldTINyuSanD.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTINyuSanD.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTINyuSanD.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTINyuSanD.CanGrow = False
        Me.fldTINyuSanD.Height = 0.21875!
        Me.fldTINyuSanD.Left = 2.519371!
        Me.fldTINyuSanD.MultiLine = False
        Me.fldTINyuSanD.Name = "fldTINyuSanD"
        Me.fldTINyuSanD.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertic" & _
            "al-align: middle"
        Me.fldTINyuSanD.Text = "99"
        Me.fldTINyuSanD.Top = 0.349!
        Me.fldTINyuSanD.Width = 0.1666667!
        '
        'Label153
        '
        Me.Label153.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label153.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label153.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label153.Height = 0.21875!
        Me.Label153.HyperLink = Nothing
        Me.Label153.Left = 2.6863!
        Me.Label153.Name = "Label153"
        Me.Label153.Style = "color: Black; font-size: 8.5pt; vertical-align: middle"
        Me.Label153.Text = "日"
        Me.Label153.Top = 0.349!
        Me.Label153.Width = 0.1458333!
        '
        'Label154
        '
        Me.Label154.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label154.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label154.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label154.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label154.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label154.Height = 0.21875!
        Me.Label154.HyperLink = Nothing
        Me.Label154.Left = 1.78!
        Me.Label154.Name = "Label154"
        Me.Label154.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.Label154.Text = Nothing
        Me.Label154.Top = 0.349!
        Me.Label154.Width = 0.1145833!
        '
        'Label155
        '
        Me.Label155.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label155.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label155.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label155.Height = 0.21875!
        Me.Label155.HyperLink = Nothing
        Me.Label155.Left = 2.831969!
        Me.Label155.Name = "Label155"
        Me.Label155.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.Label155.Text = Nothing
        Me.Label155.Top = 0.349!
        Me.Label155.Width = 0.125!
        '
        'Label156
        '
        Me.Label156.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label156.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label156.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label156.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label156.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label156.Height = 0.21875!
        Me.Label156.HyperLink = Nothing
        Me.Label156.Left = 2.957166!
        Me.Label156.Name = "Label156"
        Me.Label156.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.Label156.Text = "退居日"
        Me.Label156.Top = 0.349!
        Me.Label156.Width = 0.8020833!
        '
        'fldTITaiY
        '
        Me.fldTITaiY.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTITaiY.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTITaiY.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTITaiY.CanGrow = False
        Me.fldTITaiY.Height = 0.21875!
        Me.fldTITaiY.Left = 3.873701!
        Me.fldTITaiY.MultiLine = False
        Me.fldTITaiY.Name = "fldTITaiY"
        Me.fldTITaiY.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertic" & _
            "al-align: middle"
        Me.fldTITaiY.Text = "99"
        Me.fldTITaiY.Top = 0.349!
        Me.fldTITaiY.Width = 0.1666667!
        '
        'Label157
        '
        Me.Label157.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label157.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label157.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label157.Height = 0.21875!
        Me.Label157.HyperLink = Nothing
        Me.Label157.Left = 4.040238!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "color: Black; font-size: 8.5pt; text-align: center; vertical-align: middle"
        Me.Label157.Text = "年"
        Me.Label157.Top = 0.349!
        Me.Label157.Width = 0.1458333!
        '
        'fldTITaiM
        '
        Me.fldTITaiM.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTITaiM.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTITaiM.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTITaiM.CanGrow = False
        Me.fldTITaiM.Height = 0.21875!
        Me.fldTITaiM.Left = 4.186301!
        Me.fldTITaiM.MultiLine = False
        Me.fldTITaiM.Name = "fldTITaiM"
        Me.fldTITaiM.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertic" & _
            "al-align: middle"
        Me.fldTITaiM.Text = "99"
        Me.fldTITaiM.Top = 0.349!
        Me.fldTITaiM.Width = 0.1666667!
        '
        'Label158
        '
        Me.Label158.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label158.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label158.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label158.Height = 0.21875!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 4.352836!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "color: Black; font-size: 8.5pt; text-align: center; vertical-align: middle"
        Me.Label158.Text = "月"
        Me.Label158.Top = 0.349!
        Me.Label158.Width = 0.1458333!
        '
        'fldTITaiD
        '
        Me.fldTITaiD.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTITaiD.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTITaiD.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTITaiD.CanGrow = False
        Me.fldTITaiD.Height = 0.21875!
        Me.fldTITaiD.Left = 4.498899!
        Me.fldTITaiD.MultiLine = False
        Me.fldTITaiD.Name = "fldTITaiD"
        Me.fldTITaiD.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertic" & _
            "al-align: middle"
        Me.fldTITaiD.Text = "99"
        Me.fldTITaiD.Top = 0.349!
        Me.fldTITaiD.Width = 0.1666667!
        '
        'Label159
        '
        Me.Label159.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label159.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label159.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label159.Height = 0.21875!
        Me.Label159.HyperLink = Nothing
        Me.Label159.Left = 4.665435!
        Me.Label159.Name = "Label159"
        Me.Label159.Style = "color: Black; font-size: 8.5pt; vertical-align: middle"
        Me.Label159.Text = "日"
        Me.Label159.Top = 0.349!
        Me.Label159.Width = 0.1458333!
        '
        'Label160
        '
        Me.Label160.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label160.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label160.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label160.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label160.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label160.Height = 0.21875!
        Me.Label160.HyperLink = Nothing
        Me.Label160.Left = 3.759134!
        Me.Label160.Name = "Label160"
        Me.Label160.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.Label160.Text = Nothing
        Me.Label160.Top = 0.349!
        Me.Label160.Width = 0.1145833!
        '
        'Label161
        '
        Me.Label161.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label161.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label161.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label161.Height = 0.21875!
        Me.Label161.HyperLink = Nothing
        Me.Label161.Left = 4.811103!
        Me.Label161.Name = "Label161"
        Me.Label161.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.Label161.Text = Nothing
        Me.Label161.Top = 0.349!
        Me.Label161.Width = 0.125!
        '
        'Label162
        '
        Me.Label162.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label162.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label162.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label162.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label162.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label162.Height = 0.21875!
        Me.Label162.HyperLink = Nothing
        Me.Label162.Left = 4.936301!
        Me.Label162.Name = "Label162"
        Me.Label162.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.Label162.Text = "退居後算定日"
        Me.Label162.Top = 0.349!
        Me.Label162.Width = 0.8020833!
        '
        'fldTITaiSanD
        '
        Me.fldTITaiSanD.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTITaiSanD.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTITaiSanD.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTITaiSanD.CanGrow = False
        Me.fldTITaiSanD.Height = 0.21875!
        Me.fldTITaiSanD.Left = 6.478033!
        Me.fldTITaiSanD.MultiLine = False
        Me.fldTITaiSanD.Name = "fldTITaiSanD"
        Me.fldTITaiSanD.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertic" & _
            "al-align: middle"
        Me.fldTITaiSanD.Text = "99"
        Me.fldTITaiSanD.Top = 0.349!
        Me.fldTITaiSanD.Width = 0.1666667!
        '
        'Label163
        '
        Me.Label163.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label163.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label163.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label163.Height = 0.21875!
        Me.Label163.HyperLink = Nothing
        Me.Label163.Left = 6.644569!
        Me.Label163.Name = "Label163"
        Me.Label163.Style = "color: Black; font-size: 8.5pt; vertical-align: middle"
        Me.Label163.Text = "日"
        Me.Label163.Top = 0.349!
        Me.Label163.Width = 0.1458333!
        '
        'Label164
        '
        Me.Label164.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label164.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label164.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label164.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label164.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label164.Height = 0.21875!
        Me.Label164.HyperLink = Nothing
        Me.Label164.Left = 6.790237!
        Me.Label164.Name = "Label164"
        Me.Label164.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.Label164.Text = Nothing
        Me.Label164.Top = 0.349!
        Me.Label164.Width = 0.1407629!
        '
        'Label165
        '
        Me.Label165.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label165.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label165.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label165.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label165.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label165.Height = 0.21875!
        Me.Label165.HyperLink = Nothing
        Me.Label165.Left = 5.738269!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = "color: Black; font-size: 9pt; ddo-char-set: 1"
        Me.Label165.Text = Nothing
        Me.Label165.Top = 0.349!
        Me.Label165.Width = 0.1145833!
        '
        'Label166
        '
        Me.Label166.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label166.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label166.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label166.Height = 0.21875!
        Me.Label166.HyperLink = Nothing
        Me.Label166.Left = 6.019372!
        Me.Label166.Name = "Label166"
        Me.Label166.Style = "color: Black; font-size: 8.5pt; text-align: center; vertical-align: middle"
        Me.Label166.Text = "年"
        Me.Label166.Top = 0.349!
        Me.Label166.Width = 0.1458333!
        '
        'Label167
        '
        Me.Label167.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label167.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label167.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label167.Height = 0.21875!
        Me.Label167.HyperLink = Nothing
        Me.Label167.Left = 6.33197!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "color: Black; font-size: 8.5pt; text-align: center; vertical-align: middle"
        Me.Label167.Text = "月"
        Me.Label167.Top = 0.349!
        Me.Label167.Width = 0.1458333!
        '
        'fldTITaiSanY
        '
        Me.fldTITaiSanY.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTITaiSanY.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTITaiSanY.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTITaiSanY.CanGrow = False
        Me.fldTITaiSanY.Height = 0.21875!
        Me.fldTITaiSanY.Left = 5.852836!
        Me.fldTITaiSanY.Name = "fldTITaiSanY"
        Me.fldTITaiSanY.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertic" & _
            "al-align: middle"
        Me.fldTITaiSanY.Text = "99"
        Me.fldTITaiSanY.Top = 0.349!
        Me.fldTITaiSanY.Width = 0.1666667!
        '
        'fldTITaiSanM
        '
        Me.fldTITaiSanM.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTITaiSanM.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTITaiSanM.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTITaiSanM.CanGrow = False
        Me.fldTITaiSanM.Height = 0.21875!
        Me.fldTITaiSanM.Left = 6.165435!
        Me.fldTITaiSanM.Name = "fldTITaiSanM"
        Me.fldTITaiSanM.Style = "color: Black; font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertic" & _
            "al-align: middle"
        Me.fldTITaiSanM.Text = "99"
        Me.fldTITaiSanM.Top = 0.349!
        Me.fldTITaiSanM.Width = 0.1666667!
        '
        'AReportJ1801_04
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.7874016!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.5905512!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 6.958333!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; fo" & _
                    "nt-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'Times New Roman'; font-style: italic; font-variant: inherit; font-we" & _
                    "ight: bold; font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; fo" & _
                    "nt-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("", "Heading4", "Normal"))
        CType(Me.fldDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldWDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSrvJyokyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldBousai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNyuinSien, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKitakuSien, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldBousaiSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNyuinSienSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKitakuSienSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNtKaigoSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTINyuSanY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTINyuSanM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTINyuSanD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label153, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label154, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label155, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label156, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTITaiY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTITaiM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTITaiD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label159, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label160, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label161, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTITaiSanD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label163, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label166, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTITaiSanY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTITaiSanM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
