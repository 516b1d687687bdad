<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class AReportJ1802
    Inherits DataDynamics.ActiveReports.ActiveReport

    'ActiveReport はコンポーネント デザイナで編集できます。
    '手動による編集には、メソッド本体内にある、このメソッドのコード エディタを使います。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents fldDay As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldWDay As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKFrom As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKTo As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKTime As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJFrom As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJTo As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJTime As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label30 As DataDynamics.ActiveReports.Label
    Private WithEvents fldBikou As DataDynamics.ActiveReports.TextBox
    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使って変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AReportJ1802))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.fldDay = New DataDynamics.ActiveReports.TextBox
        Me.fldWDay = New DataDynamics.ActiveReports.TextBox
        Me.fldKFrom = New DataDynamics.ActiveReports.TextBox
        Me.fldKTo = New DataDynamics.ActiveReports.TextBox
        Me.fldKTime = New DataDynamics.ActiveReports.TextBox
        Me.fldJFrom = New DataDynamics.ActiveReports.TextBox
        Me.fldJTo = New DataDynamics.ActiveReports.TextBox
        Me.fldJTime = New DataDynamics.ActiveReports.TextBox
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
        Me.Label52 = New DataDynamics.ActiveReports.TextBox
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.fldJgyMei = New DataDynamics.ActiveReports.TextBox
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.fldTopMonth = New DataDynamics.ActiveReports.TextBox
        Me.fldTopYear = New DataDynamics.ActiveReports.TextBox
        Me.Label9 = New DataDynamics.ActiveReports.Label
        Me.Label10 = New DataDynamics.ActiveReports.Label
        Me.Label13 = New DataDynamics.ActiveReports.Label
        Me.Label14 = New DataDynamics.ActiveReports.Label
        Me.Label15 = New DataDynamics.ActiveReports.Label
        Me.Label16 = New DataDynamics.ActiveReports.Label
        Me.Label19 = New DataDynamics.ActiveReports.Label
        Me.Label20 = New DataDynamics.ActiveReports.Label
        Me.Label21 = New DataDynamics.ActiveReports.Label
        Me.Label22 = New DataDynamics.ActiveReports.Label
        Me.Label27 = New DataDynamics.ActiveReports.Label
        Me.Label28 = New DataDynamics.ActiveReports.Label
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.Label42 = New DataDynamics.ActiveReports.Label
        Me.Label32 = New DataDynamics.ActiveReports.Label
        Me.Line14 = New DataDynamics.ActiveReports.Line
        Me.fldPageCnt = New DataDynamics.ActiveReports.TextBox
        Me.Label61 = New DataDynamics.ActiveReports.Label
        Me.fldPageNo = New DataDynamics.ActiveReports.TextBox
        Me.Label62 = New DataDynamics.ActiveReports.Label
        Me.fldKTimeSum1 = New DataDynamics.ActiveReports.TextBox
        Me.Label50 = New DataDynamics.ActiveReports.TextBox
        Me.Label51 = New DataDynamics.ActiveReports.TextBox
        Me.fldJTimeSum1 = New DataDynamics.ActiveReports.TextBox
        Me.Label63 = New DataDynamics.ActiveReports.Label
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.Line2 = New DataDynamics.ActiveReports.Line
        CType(Me.fldDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldWDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJTime, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTopMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTopYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldPageCnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldPageNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKTimeSum1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJTimeSum1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.fldDay, Me.fldWDay, Me.fldKFrom, Me.fldKTo, Me.fldKTime, Me.fldJFrom, Me.fldJTo, Me.fldJTime, Me.Label30, Me.fldBikou})
        Me.Detail.Height = 0.25!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'fldDay
        '
        Me.fldDay.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDay.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDay.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDay.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldDay.CanGrow = False
        Me.fldDay.Height = 0.25!
        Me.fldDay.Left = 0.02086614!
        Me.fldDay.MultiLine = False
        Me.fldDay.Name = "fldDay"
        Me.fldDay.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldDay.Text = Nothing
        Me.fldDay.Top = 0.0!
        Me.fldDay.Width = 0.21875!
        '
        'fldWDay
        '
        Me.fldWDay.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldWDay.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldWDay.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldWDay.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldWDay.CanGrow = False
        Me.fldWDay.Height = 0.25!
        Me.fldWDay.Left = 0.2397638!
        Me.fldWDay.MultiLine = False
        Me.fldWDay.Name = "fldWDay"
        Me.fldWDay.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldWDay.Text = Nothing
        Me.fldWDay.Top = 0.0!
        Me.fldWDay.Width = 0.21875!
        '
        'fldKFrom
        '
        Me.fldKFrom.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKFrom.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKFrom.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKFrom.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldKFrom.CanGrow = False
        Me.fldKFrom.Height = 0.25!
        Me.fldKFrom.Left = 0.458!
        Me.fldKFrom.MultiLine = False
        Me.fldKFrom.Name = "fldKFrom"
        Me.fldKFrom.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldKFrom.Text = Nothing
        Me.fldKFrom.Top = 0.0!
        Me.fldKFrom.Width = 0.5625!
        '
        'fldKTo
        '
        Me.fldKTo.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKTo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKTo.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKTo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKTo.CanGrow = False
        Me.fldKTo.Height = 0.25!
        Me.fldKTo.Left = 1.031!
        Me.fldKTo.MultiLine = False
        Me.fldKTo.Name = "fldKTo"
        Me.fldKTo.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldKTo.Text = Nothing
        Me.fldKTo.Top = 0.0!
        Me.fldKTo.Width = 0.5625!
        '
        'fldKTime
        '
        Me.fldKTime.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKTime.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKTime.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKTime.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKTime.CanGrow = False
        Me.fldKTime.Height = 0.25!
        Me.fldKTime.Left = 1.583!
        Me.fldKTime.MultiLine = False
        Me.fldKTime.Name = "fldKTime"
        Me.fldKTime.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: " & _
            "middle"
        Me.fldKTime.Text = Nothing
        Me.fldKTime.Top = 0.0!
        Me.fldKTime.Width = 0.4583333!
        '
        'fldJFrom
        '
        Me.fldJFrom.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJFrom.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJFrom.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJFrom.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJFrom.CanGrow = False
        Me.fldJFrom.Height = 0.25!
        Me.fldJFrom.Left = 2.041!
        Me.fldJFrom.MultiLine = False
        Me.fldJFrom.Name = "fldJFrom"
        Me.fldJFrom.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldJFrom.Text = Nothing
        Me.fldJFrom.Top = 0.0!
        Me.fldJFrom.Width = 0.657!
        '
        'fldJTo
        '
        Me.fldJTo.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJTo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJTo.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJTo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJTo.CanGrow = False
        Me.fldJTo.Height = 0.25!
        Me.fldJTo.Left = 2.698!
        Me.fldJTo.MultiLine = False
        Me.fldJTo.Name = "fldJTo"
        Me.fldJTo.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldJTo.Text = Nothing
        Me.fldJTo.Top = 0.0!
        Me.fldJTo.Width = 0.6559999!
        '
        'fldJTime
        '
        Me.fldJTime.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJTime.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJTime.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJTime.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJTime.CanGrow = False
        Me.fldJTime.Height = 0.25!
        Me.fldJTime.Left = 3.354!
        Me.fldJTime.MultiLine = False
        Me.fldJTime.Name = "fldJTime"
        Me.fldJTime.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: " & _
            "middle"
        Me.fldJTime.Text = Nothing
        Me.fldJTime.Top = 0.0!
        Me.fldJTime.Width = 0.666!
        '
        'Label30
        '
        Me.Label30.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label30.Height = 0.25!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 4.021!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label30.Text = Nothing
        Me.Label30.Top = 0.0!
        Me.Label30.Width = 0.4583333!
        '
        'fldBikou
        '
        Me.fldBikou.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldBikou.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldBikou.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldBikou.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldBikou.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldBikou.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldBikou.CanGrow = False
        Me.fldBikou.Height = 0.25!
        Me.fldBikou.Left = 4.479!
        Me.fldBikou.MultiLine = False
        Me.fldBikou.Name = "fldBikou"
        Me.fldBikou.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7.75pt; vertical-align: middle; white-space" & _
            ": inherit"
        Me.fldBikou.Text = Nothing
        Me.fldBikou.Top = 0.0!
        Me.fldBikou.Width = 2.414701!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label8, Me.Label6, Me.Label2, Me.fldJkyNo_01, Me.fldJkyNo_02, Me.fldJkyNo_03, Me.fldJkyNo_04, Me.fldJkyNo_05, Me.fldJkyNo_06, Me.fldJkyNo_07, Me.fldJkyNo_08, Me.fldJkyNo_09, Me.fldJkyNo_10, Me.Label3, Me.fldJkyMei, Me.Label4, Me.fldJgyNo_01, Me.fldJgyNo_02, Me.fldJgyNo_03, Me.fldJgyNo_04, Me.fldJgyNo_05, Me.fldJgyNo_06, Me.fldJgyNo_07, Me.fldJgyNo_08, Me.fldJgyNo_09, Me.fldJgyNo_10, Me.Label1, Me.Label52, Me.Label5, Me.fldJgyMei, Me.Label7, Me.fldTopMonth, Me.fldTopYear, Me.Label9, Me.Label10, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label19, Me.Label20, Me.Label21, Me.Label22, Me.Label27, Me.Label28})
        Me.PageHeader.Height = 1.642!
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
        Me.Label6.Height = 0.197!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 2.062598!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label6.Text = "共同生活援助サービス提供実績記録票"
        Me.Label6.Top = 0.003937006!
        Me.Label6.Width = 2.958!
        '
        'Label2
        '
        Me.Label2.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label2.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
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
        Me.fldJkyNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJkyNo_01.CanGrow = False
        Me.fldJkyNo_01.Height = 0.4270833!
        Me.fldJkyNo_01.Left = 0.8019686!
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
        Me.fldJkyNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJkyNo_02.CanGrow = False
        Me.fldJkyNo_02.Height = 0.4270833!
        Me.fldJkyNo_02.Left = 0.9165355!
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
        Me.fldJkyNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJkyNo_03.CanGrow = False
        Me.fldJkyNo_03.Height = 0.4270833!
        Me.fldJkyNo_03.Left = 1.031102!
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
        Me.fldJkyNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJkyNo_04.CanGrow = False
        Me.fldJkyNo_04.Height = 0.4270833!
        Me.fldJkyNo_04.Left = 1.145669!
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
        Me.fldJkyNo_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJkyNo_05.CanGrow = False
        Me.fldJkyNo_05.Height = 0.4270833!
        Me.fldJkyNo_05.Left = 1.260236!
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
        Me.fldJkyNo_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJkyNo_06.CanGrow = False
        Me.fldJkyNo_06.Height = 0.4270833!
        Me.fldJkyNo_06.Left = 1.374803!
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
        Me.fldJkyNo_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJkyNo_07.CanGrow = False
        Me.fldJkyNo_07.Height = 0.4270833!
        Me.fldJkyNo_07.Left = 1.489764!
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
        Me.fldJkyNo_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJkyNo_08.CanGrow = False
        Me.fldJkyNo_08.Height = 0.4270833!
        Me.fldJkyNo_08.Left = 1.604331!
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
        Me.fldJkyNo_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJkyNo_09.CanGrow = False
        Me.fldJkyNo_09.Height = 0.4270833!
        Me.fldJkyNo_09.Left = 1.718898!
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
        Me.fldJkyNo_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJkyNo_10.CanGrow = False
        Me.fldJkyNo_10.Height = 0.4270833!
        Me.fldJkyNo_10.Left = 1.833465!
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
        Me.Label3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label3.Height = 0.4270833!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.948032!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label3.Text = "支給決定障害者氏名"
        Me.Label3.Top = 0.1874016!
        Me.Label3.Width = 1.260417!
        '
        'fldJkyMei
        '
        Me.fldJkyMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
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
        Me.Label4.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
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
        Me.fldJgyNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJgyNo_01.CanGrow = False
        Me.fldJgyNo_01.Height = 0.21875!
        Me.fldJgyNo_01.Left = 5.75!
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
        Me.fldJgyNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJgyNo_02.CanGrow = False
        Me.fldJgyNo_02.Height = 0.21875!
        Me.fldJgyNo_02.Left = 5.864567!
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
        Me.fldJgyNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJgyNo_03.CanGrow = False
        Me.fldJgyNo_03.Height = 0.21875!
        Me.fldJgyNo_03.Left = 5.979134!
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
        Me.fldJgyNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJgyNo_04.CanGrow = False
        Me.fldJgyNo_04.Height = 0.21875!
        Me.fldJgyNo_04.Left = 6.093701!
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
        Me.fldJgyNo_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJgyNo_05.CanGrow = False
        Me.fldJgyNo_05.Height = 0.21875!
        Me.fldJgyNo_05.Left = 6.208268!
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
        Me.fldJgyNo_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJgyNo_06.CanGrow = False
        Me.fldJgyNo_06.Height = 0.21875!
        Me.fldJgyNo_06.Left = 6.322835!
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
        Me.fldJgyNo_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJgyNo_07.CanGrow = False
        Me.fldJgyNo_07.Height = 0.21875!
        Me.fldJgyNo_07.Left = 6.437402!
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
        Me.fldJgyNo_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJgyNo_08.CanGrow = False
        Me.fldJgyNo_08.Height = 0.21875!
        Me.fldJgyNo_08.Left = 6.551969!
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
        Me.fldJgyNo_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJgyNo_09.CanGrow = False
        Me.fldJgyNo_09.Height = 0.21875!
        Me.fldJgyNo_09.Left = 6.666536!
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
        Me.fldJgyNo_10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJgyNo_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJgyNo_10.CanGrow = False
        Me.fldJgyNo_10.Height = 0.21875!
        Me.fldJgyNo_10.Left = 6.781103!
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
        Me.Label1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label1.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.3937008!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.02086614!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label1.Text = ""
        Me.Label1.Top = 0.614567!
        Me.Label1.Width = 0.78125!
        '
        'Label52
        '
        Me.Label52.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label52.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label52.CanGrow = False
        Me.Label52.Height = 0.3937008!
        Me.Label52.Left = 0.8019686!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.Label52.Text = Nothing
        Me.Label52.Top = 0.614567!
        Me.Label52.Width = 3.677083!
        '
        'Label5
        '
        Me.Label5.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label5.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.602!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.479134!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label5.Text = "事業者及び" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その事業所"
        Me.Label5.Top = 0.4062992!
        Me.Label5.Width = 0.688!
        '
        'fldJgyMei
        '
        Me.fldJgyMei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJgyMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJgyMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMei.CanGrow = False
        Me.fldJgyMei.Height = 0.602!
        Me.fldJgyMei.Left = 5.166536!
        Me.fldJgyMei.Name = "fldJgyMei"
        Me.fldJgyMei.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle"
        Me.fldJgyMei.Text = Nothing
        Me.fldJgyMei.Top = 0.4062992!
        Me.fldJgyMei.Width = 1.729!
        '
        'Label7
        '
        Me.Label7.Height = 0.197!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 5.867!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label7.Text = "（様式18-2）"
        Me.Label7.Top = 0.003937006!
        Me.Label7.Width = 0.792!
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
        Me.Label9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label9.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label9.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label9.Height = 0.5433071!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.02086614!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label9.Text = "日" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "付"
        Me.Label9.Top = 1.086614!
        Me.Label9.Width = 0.21875!
        '
        'Label10
        '
        Me.Label10.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label10.Height = 0.5433071!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.2397638!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label10.Text = "曜" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "日"
        Me.Label10.Top = 1.086614!
        Me.Label10.Width = 0.21875!
        '
        'Label13
        '
        Me.Label13.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label13.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label13.Height = 0.271!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.458!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label13.Text = "外部サービス利用型" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "共同生活援助計画"
        Me.Label13.Top = 1.087!
        Me.Label13.Width = 1.583!
        '
        'Label14
        '
        Me.Label14.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label14.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label14.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.272!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.458!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label14.Text = "開始時間"
        Me.Label14.Top = 1.358!
        Me.Label14.Width = 0.563!
        '
        'Label15
        '
        Me.Label15.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label15.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.272!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 1.02!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label15.Text = "終了時間"
        Me.Label15.Top = 1.358!
        Me.Label15.Width = 0.563!
        '
        'Label16
        '
        Me.Label16.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label16.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Height = 0.272!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 1.583!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-char" & _
            "-set: 1"
        Me.Label16.Text = "計画" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "時間数"
        Me.Label16.Top = 1.358!
        Me.Label16.Width = 0.458!
        '
        'Label19
        '
        Me.Label19.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label19.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label19.Height = 0.271!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 2.041!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label19.Text = "サービス提供時間"
        Me.Label19.Top = 1.087!
        Me.Label19.Width = 1.313!
        '
        'Label20
        '
        Me.Label20.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label20.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label20.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Height = 0.272!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 2.041!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label20.Text = "開始時間"
        Me.Label20.Top = 1.358!
        Me.Label20.Width = 0.657!
        '
        'Label21
        '
        Me.Label21.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label21.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Height = 0.272!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 2.698!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label21.Text = "終了時間"
        Me.Label21.Top = 1.358!
        Me.Label21.Width = 0.656!
        '
        'Label22
        '
        Me.Label22.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label22.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label22.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label22.Height = 0.543!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 3.354!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label22.Text = "算定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "時間数"
        Me.Label22.Top = 1.087!
        Me.Label22.Width = 0.666!
        '
        'Label27
        '
        Me.Label27.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label27.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label27.Height = 0.5433071!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 4.021!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-char" & _
            "-set: 1"
        Me.Label27.Text = "利用者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認印"
        Me.Label27.Top = 1.087!
        Me.Label27.Width = 0.4583333!
        '
        'Label28
        '
        Me.Label28.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label28.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label28.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label28.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label28.Height = 0.5433072!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 4.479!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; ddo-char" & _
            "-set: 1"
        Me.Label28.Text = "備考"
        Me.Label28.Top = 1.086614!
        Me.Label28.Width = 2.414701!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label42, Me.Label32, Me.Line14, Me.fldPageCnt, Me.Label61, Me.fldPageNo, Me.Label62, Me.fldKTimeSum1, Me.Label50, Me.Label51, Me.fldJTimeSum1, Me.Label63, Me.Line1, Me.Line2})
        Me.PageFooter.Height = 0.6770833!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label42
        '
        Me.Label42.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label42.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label42.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label42.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Height = 0.250189!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 4.021!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label42.Text = Nothing
        Me.Label42.Top = 0.01181102!
        Me.Label42.Width = 2.874784!
        '
        'Label32
        '
        Me.Label32.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label32.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label32.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label32.Height = 0.250189!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.02086614!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label32.Text = "合計"
        Me.Label32.Top = 0.01181103!
        Me.Label32.Width = 1.562134!
        '
        'Line14
        '
        Me.Line14.Height = 0.238189!
        Me.Line14.Left = 4.021!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 0.01181102!
        Me.Line14.Width = 2.872701!
        Me.Line14.X1 = 4.021!
        Me.Line14.X2 = 6.893701!
        Me.Line14.Y1 = 0.25!
        Me.Line14.Y2 = 0.01181102!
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
        Me.fldPageCnt.Height = 0.1875!
        Me.fldPageCnt.Left = 5.524!
        Me.fldPageCnt.MultiLine = False
        Me.fldPageCnt.Name = "fldPageCnt"
        Me.fldPageCnt.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldPageCnt.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.fldPageCnt.Text = Nothing
        Me.fldPageCnt.Top = 0.424!
        Me.fldPageCnt.Width = 0.34375!
        '
        'Label61
        '
        Me.Label61.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Height = 0.1875!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 5.864944!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label61.Text = "枚中"
        Me.Label61.Top = 0.424!
        Me.Label61.Width = 0.34375!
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
        Me.fldPageNo.Height = 0.1875!
        Me.fldPageNo.Left = 6.208645!
        Me.fldPageNo.MultiLine = False
        Me.fldPageNo.Name = "fldPageNo"
        Me.fldPageNo.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldPageNo.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
        Me.fldPageNo.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.fldPageNo.Text = Nothing
        Me.fldPageNo.Top = 0.424!
        Me.fldPageNo.Width = 0.34375!
        '
        'Label62
        '
        Me.Label62.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Height = 0.1875!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 6.552346!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label62.Text = "枚"
        Me.Label62.Top = 0.424!
        Me.Label62.Width = 0.34375!
        '
        'fldKTimeSum1
        '
        Me.fldKTimeSum1.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKTimeSum1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldKTimeSum1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKTimeSum1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKTimeSum1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKTimeSum1.CanGrow = False
        Me.fldKTimeSum1.Height = 0.25!
        Me.fldKTimeSum1.Left = 1.583!
        Me.fldKTimeSum1.MultiLine = False
        Me.fldKTimeSum1.Name = "fldKTimeSum1"
        Me.fldKTimeSum1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: " & _
            "middle"
        Me.fldKTimeSum1.Text = Nothing
        Me.fldKTimeSum1.Top = 0.01199999!
        Me.fldKTimeSum1.Width = 0.4583333!
        '
        'Label50
        '
        Me.Label50.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label50.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label50.CanGrow = False
        Me.Label50.Height = 0.25!
        Me.Label50.Left = 2.041!
        Me.Label50.MultiLine = False
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-family: 'ＭＳ ゴシック'; font-size: 6pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.Label50.Text = Nothing
        Me.Label50.Top = 0.01199999!
        Me.Label50.Width = 0.657!
        '
        'Label51
        '
        Me.Label51.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label51.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label51.CanGrow = False
        Me.Label51.Height = 0.25!
        Me.Label51.Left = 2.698!
        Me.Label51.MultiLine = False
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "font-family: 'ＭＳ ゴシック'; font-size: 6pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.Label51.Text = Nothing
        Me.Label51.Top = 0.012!
        Me.Label51.Width = 0.6559999!
        '
        'fldJTimeSum1
        '
        Me.fldJTimeSum1.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJTimeSum1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJTimeSum1.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJTimeSum1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.fldJTimeSum1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJTimeSum1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJTimeSum1.CanGrow = False
        Me.fldJTimeSum1.Height = 0.25!
        Me.fldJTimeSum1.Left = 3.354!
        Me.fldJTimeSum1.MultiLine = False
        Me.fldJTimeSum1.Name = "fldJTimeSum1"
        Me.fldJTimeSum1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: " & _
            "middle"
        Me.fldJTimeSum1.Text = Nothing
        Me.fldJTimeSum1.Top = 0.012!
        Me.fldJTimeSum1.Width = 0.6670001!
        '
        'Label63
        '
        Me.Label63.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label63.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.DoubleLine
        Me.Label63.Height = 0.01181102!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 0.02086614!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "font-size: 9pt; ddo-char-set: 1"
        Me.Label63.Text = Nothing
        Me.Label63.Top = 0.0!
        Me.Label63.Width = 6.875!
        '
        'Line1
        '
        Me.Line1.Height = 0.238!
        Me.Line1.Left = 2.041!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.01199999!
        Me.Line1.Width = 0.6570001!
        Me.Line1.X1 = 2.041!
        Me.Line1.X2 = 2.698!
        Me.Line1.Y1 = 0.25!
        Me.Line1.Y2 = 0.01199999!
        '
        'Line2
        '
        Me.Line2.Height = 0.238!
        Me.Line2.Left = 2.698!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.01199999!
        Me.Line2.Width = 0.6560001!
        Me.Line2.X1 = 2.698!
        Me.Line2.X2 = 3.354!
        Me.Line2.Y1 = 0.25!
        Me.Line2.Y2 = 0.01199999!
        '
        'AReportJ1802
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.7952756!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.7401575!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 6.916667!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-we" & _
            "ight: bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'Times New Roman'; font-style: italic; font-variant: inherit; f" & _
            "ont-weight: bold; font-size: 14pt; font-size-adjust: inherit; font-stretch: inhe" & _
            "rit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-we" & _
            "ight: bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("", "Heading4", "Normal"))
        CType(Me.fldDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldWDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJTime, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTopMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTopYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldPageCnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldPageNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKTimeSum1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJTimeSum1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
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
    Private WithEvents Label52 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label7 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTopMonth As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTopYear As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label9 As DataDynamics.ActiveReports.Label
    Private WithEvents Label10 As DataDynamics.ActiveReports.Label
    Private WithEvents Label13 As DataDynamics.ActiveReports.Label
    Private WithEvents Label14 As DataDynamics.ActiveReports.Label
    Private WithEvents Label15 As DataDynamics.ActiveReports.Label
    Private WithEvents Label16 As DataDynamics.ActiveReports.Label
    Private WithEvents Label19 As DataDynamics.ActiveReports.Label
    Private WithEvents Label20 As DataDynamics.ActiveReports.Label
    Private WithEvents Label21 As DataDynamics.ActiveReports.Label
    Private WithEvents Label22 As DataDynamics.ActiveReports.Label
    Private WithEvents Label27 As DataDynamics.ActiveReports.Label
    Private WithEvents Label28 As DataDynamics.ActiveReports.Label
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents Label32 As DataDynamics.ActiveReports.Label
    Private WithEvents Line14 As DataDynamics.ActiveReports.Line
    Private WithEvents fldPageCnt As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label61 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPageNo As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label62 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKTimeSum1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label50 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label51 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJTimeSum1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label42 As DataDynamics.ActiveReports.Label
    Private WithEvents Label63 As DataDynamics.ActiveReports.Label
    Private WithEvents Line1 As DataDynamics.ActiveReports.Line
    Private WithEvents Line2 As DataDynamics.ActiveReports.Line
End Class
