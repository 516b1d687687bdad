<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportIryouKoujo
    Inherits DataDynamics.ActiveReports.ActiveReport
    'メモ:  以下のプロシージャは Dynamic Reports Designer で必要です。
    '修正するには、Dynamic Reports Designer を使用して変更してください。

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャは Dynamic Reports Designer で必要です。'
    '修正するには、Dynamic Reports Designer を使用して変更してください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AReportIryouKoujo))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.Shape1 = New DataDynamics.ActiveReports.Shape
        Me.Label81 = New DataDynamics.ActiveReports.Label
        Me.Label59 = New DataDynamics.ActiveReports.Label
        Me.Label60 = New DataDynamics.ActiveReports.Label
        Me.Label61 = New DataDynamics.ActiveReports.Label
        Me.Label62 = New DataDynamics.ActiveReports.Label
        Me.Label63 = New DataDynamics.ActiveReports.Label
        Me.Label64 = New DataDynamics.ActiveReports.Label
        Me.Label65 = New DataDynamics.ActiveReports.Label
        Me.Label67 = New DataDynamics.ActiveReports.Label
        Me.Label66 = New DataDynamics.ActiveReports.Label
        Me.Label68 = New DataDynamics.ActiveReports.Label
        Me.Label69 = New DataDynamics.ActiveReports.Label
        Me.Label70 = New DataDynamics.ActiveReports.Label
        Me.fldRyoMei = New DataDynamics.ActiveReports.TextBox
        Me.Label71 = New DataDynamics.ActiveReports.Label
        Me.Label72 = New DataDynamics.ActiveReports.Label
        Me.shpMale = New DataDynamics.ActiveReports.Shape
        Me.shpFemale = New DataDynamics.ActiveReports.Shape
        Me.fldRyoAddress = New DataDynamics.ActiveReports.TextBox
        Me.Label73 = New DataDynamics.ActiveReports.Label
        Me.shpMeiji = New DataDynamics.ActiveReports.Shape
        Me.shpTaisyou = New DataDynamics.ActiveReports.Shape
        Me.shpHeisei = New DataDynamics.ActiveReports.Shape
        Me.shpSyouwa = New DataDynamics.ActiveReports.Shape
        Me.fldBirthYear = New DataDynamics.ActiveReports.TextBox
        Me.Label74 = New DataDynamics.ActiveReports.Label
        Me.fldBirthMonth = New DataDynamics.ActiveReports.TextBox
        Me.Label75 = New DataDynamics.ActiveReports.Label
        Me.fldBirthDay = New DataDynamics.ActiveReports.TextBox
        Me.Label76 = New DataDynamics.ActiveReports.Label
        Me.Label77 = New DataDynamics.ActiveReports.Label
        Me.fldAge = New DataDynamics.ActiveReports.TextBox
        Me.Label78 = New DataDynamics.ActiveReports.Label
        Me.fldFtnMei = New DataDynamics.ActiveReports.TextBox
        Me.Label79 = New DataDynamics.ActiveReports.Label
        Me.fldFtnZokugara = New DataDynamics.ActiveReports.TextBox
        Me.fldFtnAddress = New DataDynamics.ActiveReports.TextBox
        Me.fldIryMei = New DataDynamics.ActiveReports.TextBox
        Me.fldIryAddress = New DataDynamics.ActiveReports.TextBox
        Me.fldIshiMei = New DataDynamics.ActiveReports.TextBox
        Me.Label80 = New DataDynamics.ActiveReports.Label
        Me.Label82 = New DataDynamics.ActiveReports.Label
        Me.Label84 = New DataDynamics.ActiveReports.Label
        Me.Label83 = New DataDynamics.ActiveReports.Label
        Me.Label85 = New DataDynamics.ActiveReports.Label
        Me.Label86 = New DataDynamics.ActiveReports.Label
        Me.Label87 = New DataDynamics.ActiveReports.Label
        Me.Label88 = New DataDynamics.ActiveReports.Label
        Me.Label89 = New DataDynamics.ActiveReports.Label
        Me.fldFromYear = New DataDynamics.ActiveReports.TextBox
        Me.Label90 = New DataDynamics.ActiveReports.Label
        Me.fldFromMonth = New DataDynamics.ActiveReports.TextBox
        Me.Label91 = New DataDynamics.ActiveReports.Label
        Me.fldFromDay = New DataDynamics.ActiveReports.TextBox
        Me.Label92 = New DataDynamics.ActiveReports.Label
        Me.Label96 = New DataDynamics.ActiveReports.Label
        Me.fldToYear = New DataDynamics.ActiveReports.TextBox
        Me.Label97 = New DataDynamics.ActiveReports.Label
        Me.fldToMonth = New DataDynamics.ActiveReports.TextBox
        Me.Label98 = New DataDynamics.ActiveReports.Label
        Me.fldToDay = New DataDynamics.ActiveReports.TextBox
        Me.Label99 = New DataDynamics.ActiveReports.Label
        Me.Label100 = New DataDynamics.ActiveReports.Label
        Me.Label102 = New DataDynamics.ActiveReports.Label
        Me.fldRyoFtnGak = New DataDynamics.ActiveReports.TextBox
        Me.Label101 = New DataDynamics.ActiveReports.Label
        Me.Label103 = New DataDynamics.ActiveReports.Label
        Me.Label104 = New DataDynamics.ActiveReports.Label
        Me.Label105 = New DataDynamics.ActiveReports.Label
        Me.Label106 = New DataDynamics.ActiveReports.Label
        Me.fldPrtYear = New DataDynamics.ActiveReports.TextBox
        Me.Label108 = New DataDynamics.ActiveReports.Label
        Me.fldPrtMonth = New DataDynamics.ActiveReports.TextBox
        Me.Label109 = New DataDynamics.ActiveReports.Label
        Me.fldPrtDay = New DataDynamics.ActiveReports.TextBox
        Me.Label110 = New DataDynamics.ActiveReports.Label
        Me.Label111 = New DataDynamics.ActiveReports.Label
        Me.Label112 = New DataDynamics.ActiveReports.Label
        Me.Label113 = New DataDynamics.ActiveReports.Label
        Me.Label114 = New DataDynamics.ActiveReports.Label
        Me.fldJgyMei = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyAddress = New DataDynamics.ActiveReports.TextBox
        Me.fldDaihyouMei = New DataDynamics.ActiveReports.TextBox
        Me.Label115 = New DataDynamics.ActiveReports.Label
        Me.shpA = New DataDynamics.ActiveReports.Shape
        Me.shpI = New DataDynamics.ActiveReports.Shape
        Me.shpE = New DataDynamics.ActiveReports.Shape
        Me.shpU = New DataDynamics.ActiveReports.Shape
        Me.fldPrtNengou = New DataDynamics.ActiveReports.TextBox
        Me.fldFromNengou = New DataDynamics.ActiveReports.TextBox
        Me.fldToNengou = New DataDynamics.ActiveReports.TextBox
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldBirthYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldBirthMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldBirthDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldFtnMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldFtnZokugara, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldFtnAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldIryMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldIryAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldIshiMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldFromYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldFromMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldFromDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldToYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldToMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldToDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtnGak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldPrtYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldPrtMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldPrtDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDaihyouMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldPrtNengou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldFromNengou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldToNengou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Shape1, Me.Label81, Me.Label59, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label64, Me.Label65, Me.Label67, Me.Label66, Me.Label68, Me.Label69, Me.Label70, Me.fldRyoMei, Me.Label71, Me.Label72, Me.shpMale, Me.shpFemale, Me.fldRyoAddress, Me.Label73, Me.shpMeiji, Me.shpTaisyou, Me.shpHeisei, Me.shpSyouwa, Me.fldBirthYear, Me.Label74, Me.fldBirthMonth, Me.Label75, Me.fldBirthDay, Me.Label76, Me.Label77, Me.fldAge, Me.Label78, Me.fldFtnMei, Me.Label79, Me.fldFtnZokugara, Me.fldFtnAddress, Me.fldIryMei, Me.fldIryAddress, Me.fldIshiMei, Me.Label80, Me.Label82, Me.Label84, Me.Label83, Me.Label85, Me.Label86, Me.Label87, Me.Label88, Me.Label89, Me.fldFromYear, Me.Label90, Me.fldFromMonth, Me.Label91, Me.fldFromDay, Me.Label92, Me.Label96, Me.fldToYear, Me.Label97, Me.fldToMonth, Me.Label98, Me.fldToDay, Me.Label99, Me.Label100, Me.Label102, Me.fldRyoFtnGak, Me.Label101, Me.Label103, Me.Label104, Me.Label105, Me.Label106, Me.fldPrtYear, Me.Label108, Me.fldPrtMonth, Me.Label109, Me.fldPrtDay, Me.Label110, Me.Label111, Me.Label112, Me.Label113, Me.Label114, Me.fldJgyMei, Me.fldJgyAddress, Me.fldDaihyouMei, Me.Label115, Me.shpA, Me.shpI, Me.shpE, Me.shpU, Me.fldPrtNengou, Me.fldFromNengou, Me.fldToNengou})
        Me.Detail.Height = 9.822917!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Shape1
        '
        Me.Shape1.Height = 0.496063!
        Me.Shape1.Left = 0.05511811!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = 30.0!
        Me.Shape1.Style = DataDynamics.ActiveReports.ShapeType.RoundRect
        Me.Shape1.Top = 5.992126!
        Me.Shape1.Width = 1.251969!
        '
        'Label81
        '
        Me.Label81.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label81.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Height = 0.46875!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 0.02083333!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; text-align: left; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.Label81.Text = " 該当するものに" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ○をつける。"
        Me.Label81.Top = 6.003937!
        Me.Label81.Width = 1.322835!
        '
        'Label59
        '
        Me.Label59.Height = 0.2083333!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 0.02083333!
        Me.Label59.MultiLine = False
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; font-weight: bold; text-align: cent" & _
            "er; vertical-align: middle"
        Me.Label59.Text = "障害福祉サービス利用者負担額証明書"
        Me.Label59.Top = 0.02083333!
        Me.Label59.Width = 6.259842!
        '
        'Label60
        '
        Me.Label60.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label60.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label60.Height = 1.216535!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.02086614!
        Me.Label60.MultiLine = False
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.Label60.Text = "利　用　者"
        Me.Label60.Top = 2.322835!
        Me.Label60.Width = 1.322835!
        '
        'Label61
        '
        Me.Label61.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Height = 0.8125!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0.02083333!
        Me.Label61.MultiLine = False
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 128"
        Me.Label61.Text = "費用負担者"
        Me.Label61.Top = 3.53937!
        Me.Label61.Width = 1.322917!
        '
        'Label62
        '
        Me.Label62.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Height = 1.216535!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 0.02083333!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 128"
        Me.Label62.Text = "主治医又は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "協力医療機関"
        Me.Label62.Top = 4.350394!
        Me.Label62.Width = 1.322917!
        '
        'Label63
        '
        Me.Label63.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label63.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label63.Height = 0.40625!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 1.343701!
        Me.Label63.MultiLine = False
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.Label63.Text = "氏　　　名"
        Me.Label63.Top = 2.322047!
        Me.Label63.Width = 1.177083!
        '
        'Label64
        '
        Me.Label64.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label64.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label64.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Height = 0.40625!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 1.343701!
        Me.Label64.MultiLine = False
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 128"
        Me.Label64.Text = "住　　　所"
        Me.Label64.Top = 2.729134!
        Me.Label64.Width = 1.177083!
        '
        'Label65
        '
        Me.Label65.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label65.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label65.Height = 0.40625!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 1.343701!
        Me.Label65.MultiLine = False
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.Label65.Text = "生 年 月 日"
        Me.Label65.Top = 3.135433!
        Me.Label65.Width = 1.177083!
        '
        'Label67
        '
        Me.Label67.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label67.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label67.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Height = 0.40625!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 1.34375!
        Me.Label67.MultiLine = False
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 128"
        Me.Label67.Text = "氏　　　名"
        Me.Label67.Top = 3.53937!
        Me.Label67.Width = 1.177083!
        '
        'Label66
        '
        Me.Label66.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label66.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label66.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Height = 0.40625!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 1.34375!
        Me.Label66.MultiLine = False
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 128"
        Me.Label66.Text = "住　　　所"
        Me.Label66.Top = 3.944882!
        Me.Label66.Width = 1.177083!
        '
        'Label68
        '
        Me.Label68.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label68.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label68.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Height = 0.40625!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 1.34375!
        Me.Label68.MultiLine = False
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 128"
        Me.Label68.Text = "医 療 機 関 名"
        Me.Label68.Top = 4.350394!
        Me.Label68.Width = 1.177083!
        '
        'Label69
        '
        Me.Label69.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Height = 0.40625!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 1.34375!
        Me.Label69.MultiLine = False
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 128"
        Me.Label69.Text = "所在地（住所）"
        Me.Label69.Top = 4.755906!
        Me.Label69.Width = 1.177083!
        '
        'Label70
        '
        Me.Label70.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label70.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label70.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Height = 0.40625!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 1.34375!
        Me.Label70.MultiLine = False
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 128"
        Me.Label70.Text = "医 師 氏 名"
        Me.Label70.Top = 5.161417!
        Me.Label70.Width = 1.177083!
        '
        'fldRyoMei
        '
        Me.fldRyoMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoMei.CanGrow = False
        Me.fldRyoMei.Height = 0.4055118!
        Me.fldRyoMei.Left = 2.520866!
        Me.fldRyoMei.Name = "fldRyoMei"
        Me.fldRyoMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle"
        Me.fldRyoMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４"
        Me.fldRyoMei.Top = 2.322047!
        Me.fldRyoMei.Width = 2.083333!
        '
        'Label71
        '
        Me.Label71.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label71.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label71.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label71.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label71.Height = 0.40625!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 4.602362!
        Me.Label71.MultiLine = False
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.Label71.Text = "性別"
        Me.Label71.Top = 2.322835!
        Me.Label71.Width = 0.5625!
        '
        'Label72
        '
        Me.Label72.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label72.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label72.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label72.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Height = 0.40625!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 5.166536!
        Me.Label72.MultiLine = False
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 128"
        Me.Label72.Text = "男　　女"
        Me.Label72.Top = 2.32126!
        Me.Label72.Width = 1.0625!
        '
        'shpMale
        '
        Me.shpMale.Height = 0.3229167!
        Me.shpMale.Left = 5.287402!
        Me.shpMale.LineWeight = 3.0!
        Me.shpMale.Name = "shpMale"
        Me.shpMale.RoundingRadius = 9.999999!
        Me.shpMale.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.shpMale.Top = 2.354331!
        Me.shpMale.Visible = False
        Me.shpMale.Width = 0.3229167!
        '
        'shpFemale
        '
        Me.shpFemale.Height = 0.3229167!
        Me.shpFemale.Left = 5.787402!
        Me.shpFemale.LineWeight = 3.0!
        Me.shpFemale.Name = "shpFemale"
        Me.shpFemale.RoundingRadius = 9.999999!
        Me.shpFemale.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.shpFemale.Top = 2.354331!
        Me.shpFemale.Visible = False
        Me.shpFemale.Width = 0.3229167!
        '
        'fldRyoAddress
        '
        Me.fldRyoAddress.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoAddress.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoAddress.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoAddress.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoAddress.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoAddress.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoAddress.CanGrow = False
        Me.fldRyoAddress.Height = 0.40625!
        Me.fldRyoAddress.Left = 2.520866!
        Me.fldRyoAddress.Name = "fldRyoAddress"
        Me.fldRyoAddress.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle"
        Me.fldRyoAddress.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４"
        Me.fldRyoAddress.Top = 2.729134!
        Me.fldRyoAddress.Width = 3.708333!
        '
        'Label73
        '
        Me.Label73.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label73.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label73.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Height = 0.40625!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 2.520833!
        Me.Label73.MultiLine = False
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 128"
        Me.Label73.Text = "明 大 昭 平"
        Me.Label73.Top = 3.135417!
        Me.Label73.Width = 0.9133858!
        '
        'shpMeiji
        '
        Me.shpMeiji.Height = 0.2083333!
        Me.shpMeiji.Left = 2.547244!
        Me.shpMeiji.LineWeight = 3.0!
        Me.shpMeiji.Name = "shpMeiji"
        Me.shpMeiji.RoundingRadius = 9.999999!
        Me.shpMeiji.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.shpMeiji.Top = 3.224409!
        Me.shpMeiji.Visible = False
        Me.shpMeiji.Width = 0.2083333!
        '
        'shpTaisyou
        '
        Me.shpTaisyou.Height = 0.2083333!
        Me.shpTaisyou.Left = 2.76378!
        Me.shpTaisyou.LineWeight = 3.0!
        Me.shpTaisyou.Name = "shpTaisyou"
        Me.shpTaisyou.RoundingRadius = 9.999999!
        Me.shpTaisyou.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.shpTaisyou.Top = 3.224409!
        Me.shpTaisyou.Visible = False
        Me.shpTaisyou.Width = 0.2083333!
        '
        'shpHeisei
        '
        Me.shpHeisei.Height = 0.2083333!
        Me.shpHeisei.Left = 3.188977!
        Me.shpHeisei.LineWeight = 3.0!
        Me.shpHeisei.Name = "shpHeisei"
        Me.shpHeisei.RoundingRadius = 9.999999!
        Me.shpHeisei.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.shpHeisei.Top = 3.224409!
        Me.shpHeisei.Visible = False
        Me.shpHeisei.Width = 0.2083333!
        '
        'shpSyouwa
        '
        Me.shpSyouwa.Height = 0.2083333!
        Me.shpSyouwa.Left = 2.972441!
        Me.shpSyouwa.LineWeight = 3.0!
        Me.shpSyouwa.Name = "shpSyouwa"
        Me.shpSyouwa.RoundingRadius = 9.999999!
        Me.shpSyouwa.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.shpSyouwa.Top = 3.224409!
        Me.shpSyouwa.Visible = False
        Me.shpSyouwa.Width = 0.2083333!
        '
        'fldBirthYear
        '
        Me.fldBirthYear.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldBirthYear.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldBirthYear.CanGrow = False
        Me.fldBirthYear.Height = 0.40625!
        Me.fldBirthYear.Left = 3.433071!
        Me.fldBirthYear.Name = "fldBirthYear"
        Me.fldBirthYear.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: mid" & _
            "dle"
        Me.fldBirthYear.Text = "99"
        Me.fldBirthYear.Top = 3.135417!
        Me.fldBirthYear.Width = 0.2125984!
        '
        'Label74
        '
        Me.Label74.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label74.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label74.Height = 0.40625!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 3.645669!
        Me.Label74.MultiLine = False
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.Label74.Text = "年"
        Me.Label74.Top = 3.135417!
        Me.Label74.Width = 0.1771654!
        '
        'fldBirthMonth
        '
        Me.fldBirthMonth.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldBirthMonth.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldBirthMonth.CanGrow = False
        Me.fldBirthMonth.Height = 0.40625!
        Me.fldBirthMonth.Left = 3.822835!
        Me.fldBirthMonth.Name = "fldBirthMonth"
        Me.fldBirthMonth.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: mid" & _
            "dle"
        Me.fldBirthMonth.Text = "99"
        Me.fldBirthMonth.Top = 3.135417!
        Me.fldBirthMonth.Width = 0.2125984!
        '
        'Label75
        '
        Me.Label75.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label75.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label75.Height = 0.40625!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 4.035433!
        Me.Label75.MultiLine = False
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.Label75.Text = "月"
        Me.Label75.Top = 3.135417!
        Me.Label75.Width = 0.1771654!
        '
        'fldBirthDay
        '
        Me.fldBirthDay.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldBirthDay.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldBirthDay.CanGrow = False
        Me.fldBirthDay.Height = 0.40625!
        Me.fldBirthDay.Left = 4.212598!
        Me.fldBirthDay.Name = "fldBirthDay"
        Me.fldBirthDay.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: mid" & _
            "dle"
        Me.fldBirthDay.Text = "99"
        Me.fldBirthDay.Top = 3.135417!
        Me.fldBirthDay.Width = 0.2125984!
        '
        'Label76
        '
        Me.Label76.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label76.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Height = 0.40625!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 4.425197!
        Me.Label76.MultiLine = False
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.Label76.Text = "日"
        Me.Label76.Top = 3.135417!
        Me.Label76.Width = 0.1770339!
        '
        'Label77
        '
        Me.Label77.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label77.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label77.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Height = 0.40625!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 4.604167!
        Me.Label77.MultiLine = False
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.Label77.Text = "年齢"
        Me.Label77.Top = 3.135417!
        Me.Label77.Width = 0.5625!
        '
        'fldAge
        '
        Me.fldAge.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAge.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAge.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAge.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAge.CanGrow = False
        Me.fldAge.Height = 0.40625!
        Me.fldAge.Left = 5.166667!
        Me.fldAge.Name = "fldAge"
        Me.fldAge.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: mid" & _
            "dle"
        Me.fldAge.Text = "９９９"
        Me.fldAge.Top = 3.135417!
        Me.fldAge.Width = 0.6666667!
        '
        'Label78
        '
        Me.Label78.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Height = 0.40625!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 5.832677!
        Me.Label78.MultiLine = False
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.Label78.Text = "歳"
        Me.Label78.Top = 3.135433!
        Me.Label78.Width = 0.3958333!
        '
        'fldFtnMei
        '
        Me.fldFtnMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFtnMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFtnMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFtnMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFtnMei.CanGrow = False
        Me.fldFtnMei.Height = 0.40625!
        Me.fldFtnMei.Left = 2.520833!
        Me.fldFtnMei.Name = "fldFtnMei"
        Me.fldFtnMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle"
        Me.fldFtnMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４"
        Me.fldFtnMei.Top = 3.53937!
        Me.fldFtnMei.Width = 2.083333!
        '
        'Label79
        '
        Me.Label79.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Height = 0.40625!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 4.604167!
        Me.Label79.MultiLine = False
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 128"
        Me.Label79.Text = "続柄"
        Me.Label79.Top = 3.53937!
        Me.Label79.Width = 0.5625!
        '
        'fldFtnZokugara
        '
        Me.fldFtnZokugara.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFtnZokugara.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFtnZokugara.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFtnZokugara.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFtnZokugara.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFtnZokugara.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFtnZokugara.CanGrow = False
        Me.fldFtnZokugara.Height = 0.40625!
        Me.fldFtnZokugara.Left = 5.166667!
        Me.fldFtnZokugara.Name = "fldFtnZokugara"
        Me.fldFtnZokugara.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldFtnZokugara.Text = "１２３４５６７８９●１２"
        Me.fldFtnZokugara.Top = 3.53937!
        Me.fldFtnZokugara.Width = 1.0625!
        '
        'fldFtnAddress
        '
        Me.fldFtnAddress.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFtnAddress.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFtnAddress.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFtnAddress.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFtnAddress.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFtnAddress.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFtnAddress.CanGrow = False
        Me.fldFtnAddress.Height = 0.40625!
        Me.fldFtnAddress.Left = 2.520833!
        Me.fldFtnAddress.Name = "fldFtnAddress"
        Me.fldFtnAddress.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle"
        Me.fldFtnAddress.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４"
        Me.fldFtnAddress.Top = 3.944882!
        Me.fldFtnAddress.Width = 3.708333!
        '
        'fldIryMei
        '
        Me.fldIryMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldIryMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldIryMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldIryMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldIryMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldIryMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldIryMei.CanGrow = False
        Me.fldIryMei.Height = 0.40625!
        Me.fldIryMei.Left = 2.520833!
        Me.fldIryMei.Name = "fldIryMei"
        Me.fldIryMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle"
        Me.fldIryMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４"
        Me.fldIryMei.Top = 4.350394!
        Me.fldIryMei.Width = 3.708333!
        '
        'fldIryAddress
        '
        Me.fldIryAddress.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldIryAddress.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldIryAddress.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldIryAddress.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldIryAddress.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldIryAddress.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldIryAddress.CanGrow = False
        Me.fldIryAddress.Height = 0.40625!
        Me.fldIryAddress.Left = 2.520833!
        Me.fldIryAddress.Name = "fldIryAddress"
        Me.fldIryAddress.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle"
        Me.fldIryAddress.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４"
        Me.fldIryAddress.Top = 4.755906!
        Me.fldIryAddress.Width = 3.708333!
        '
        'fldIshiMei
        '
        Me.fldIshiMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldIshiMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldIshiMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldIshiMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldIshiMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldIshiMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldIshiMei.CanGrow = False
        Me.fldIshiMei.Height = 0.40625!
        Me.fldIshiMei.Left = 2.520833!
        Me.fldIshiMei.Name = "fldIshiMei"
        Me.fldIshiMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle"
        Me.fldIshiMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４"
        Me.fldIshiMei.Top = 5.161417!
        Me.fldIshiMei.Width = 3.708333!
        '
        'Label80
        '
        Me.Label80.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label80.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label80.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label80.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label80.Height = 0.4375!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 0.02083333!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "background-color: White; font-family: ＭＳ ゴシック; font-size: 12pt; text-align: cen" & _
            "ter; vertical-align: bottom; ddo-char-set: 1"
        Me.Label80.Text = "サービス内容"
        Me.Label80.Top = 5.566929!
        Me.Label80.Width = 1.322917!
        '
        'Label82
        '
        Me.Label82.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label82.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label82.Height = 0.8854167!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 0.02086614!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "background-color: White; font-size: 11pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.Label82.Text = Nothing
        Me.Label82.Top = 6.472835!
        Me.Label82.Width = 1.322917!
        '
        'Label84
        '
        Me.Label84.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label84.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label84.Height = 1.479167!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 1.34375!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.Label84.Text = Nothing
        Me.Label84.Top = 5.877953!
        Me.Label84.Width = 0.3385827!
        '
        'Label83
        '
        Me.Label83.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label83.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label83.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label83.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Height = 0.3125!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 1.34375!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; vertical-align: bottom; ddo-char-set:" & _
            " 128"
        Me.Label83.Text = "　障害福祉サービス"
        Me.Label83.Top = 5.566929!
        Me.Label83.Width = 4.885417!
        '
        'Label85
        '
        Me.Label85.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label85.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label85.Height = 0.3425197!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 1.681103!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "color: Black; font-family: ＭＳ ゴシック; font-size: 12pt; ddo-char-set: 1"
        Me.Label85.Text = "ア 居宅介護(身体介護、通院介助(身体介護を伴う場合)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　 及び乗降介助に限る。)"
        Me.Label85.Top = 5.879528!
        Me.Label85.Width = 4.547244!
        '
        'Label86
        '
        Me.Label86.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label86.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label86.Height = 0.3425197!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 1.681102!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "color: Black; font-family: ＭＳ ゴシック; font-size: 12pt; ddo-char-set: 128"
        Me.Label86.Text = "イ 重度訪問介護(アと同様の内容に限る。)又は居宅介護(日" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　 常生活支援(身体介護に係る部分に限る。))"
        Me.Label86.Top = 6.220473!
        Me.Label86.Width = 4.547244!
        '
        'Label87
        '
        Me.Label87.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label87.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label87.Height = 0.3425197!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 1.681102!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "color: Black; font-family: ＭＳ ゴシック; font-size: 12pt; ddo-char-set: 1"
        Me.Label87.Text = "ウ 短期入所(ただし、市町村により遷延性意識障害者等と" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　 して支給決定を受けたものに限る。)"
        Me.Label87.Top = 6.562992!
        Me.Label87.Width = 4.547244!
        '
        'Label88
        '
        Me.Label88.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label88.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label88.Height = 0.4527559!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 1.681102!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "color: Black; font-family: ＭＳ ゴシック; font-size: 12pt; ddo-char-set: 128"
        Me.Label88.Text = "エ 重度障害者等包括支援(アからウまでと同様の内容に限" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　 る。)"
        Me.Label88.Top = 6.905512!
        Me.Label88.Width = 4.547244!
        '
        'Label89
        '
        Me.Label89.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label89.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label89.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label89.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label89.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label89.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label89.Height = 1.0!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 0.02083333!
        Me.Label89.MultiLine = False
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.Label89.Text = "利用者負担額"
        Me.Label89.Top = 7.358268!
        Me.Label89.Width = 1.322917!
        '
        'fldFromYear
        '
        Me.fldFromYear.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFromYear.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFromYear.CanGrow = False
        Me.fldFromYear.Height = 0.3125!
        Me.fldFromYear.Left = 1.866142!
        Me.fldFromYear.Name = "fldFromYear"
        Me.fldFromYear.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: bot" & _
            "tom"
        Me.fldFromYear.Text = "９９"
        Me.fldFromYear.Top = 7.358268!
        Me.fldFromYear.Width = 0.3661417!
        '
        'Label90
        '
        Me.Label90.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label90.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label90.Height = 0.3125!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 2.232284!
        Me.Label90.MultiLine = False
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; text-align: center; vertical-align: bot" & _
            "tom; ddo-char-set: 1"
        Me.Label90.Text = "年"
        Me.Label90.Top = 7.358268!
        Me.Label90.Width = 0.1889764!
        '
        'fldFromMonth
        '
        Me.fldFromMonth.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFromMonth.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFromMonth.CanGrow = False
        Me.fldFromMonth.Height = 0.3125!
        Me.fldFromMonth.Left = 2.42126!
        Me.fldFromMonth.Name = "fldFromMonth"
        Me.fldFromMonth.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: bot" & _
            "tom"
        Me.fldFromMonth.Text = "９９"
        Me.fldFromMonth.Top = 7.358268!
        Me.fldFromMonth.Width = 0.3661417!
        '
        'Label91
        '
        Me.Label91.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label91.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label91.Height = 0.3125!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 2.787402!
        Me.Label91.MultiLine = False
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; text-align: center; vertical-align: bot" & _
            "tom; ddo-char-set: 1"
        Me.Label91.Text = "月"
        Me.Label91.Top = 7.358268!
        Me.Label91.Width = 0.1889764!
        '
        'fldFromDay
        '
        Me.fldFromDay.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFromDay.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFromDay.CanGrow = False
        Me.fldFromDay.Height = 0.3125!
        Me.fldFromDay.Left = 2.976378!
        Me.fldFromDay.Name = "fldFromDay"
        Me.fldFromDay.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: bot" & _
            "tom"
        Me.fldFromDay.Text = "９９"
        Me.fldFromDay.Top = 7.358268!
        Me.fldFromDay.Width = 0.3661417!
        '
        'Label92
        '
        Me.Label92.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label92.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label92.Height = 0.3125!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 3.34252!
        Me.Label92.MultiLine = False
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; text-align: left; vertical-align: bot" & _
            "tom; ddo-char-set: 128"
        Me.Label92.Text = "日から"
        Me.Label92.Top = 7.358268!
        Me.Label92.Width = 0.5!
        '
        'Label96
        '
        Me.Label96.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label96.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label96.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label96.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label96.Height = 0.3125!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 1.343701!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; text-align: right; vertical-align: bot" & _
            "tom; ddo-char-set: 128"
        Me.Label96.Text = ""
        Me.Label96.Top = 7.358268!
        Me.Label96.Width = 0.1574803!
        '
        'fldToYear
        '
        Me.fldToYear.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldToYear.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldToYear.CanGrow = False
        Me.fldToYear.Height = 0.3125!
        Me.fldToYear.Left = 4.208661!
        Me.fldToYear.Name = "fldToYear"
        Me.fldToYear.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: bot" & _
            "tom"
        Me.fldToYear.Text = "９９"
        Me.fldToYear.Top = 7.358268!
        Me.fldToYear.Width = 0.3661417!
        '
        'Label97
        '
        Me.Label97.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label97.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label97.Height = 0.3125!
        Me.Label97.HyperLink = Nothing
        Me.Label97.Left = 4.574803!
        Me.Label97.MultiLine = False
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; text-align: center; vertical-align: bot" & _
            "tom; ddo-char-set: 1"
        Me.Label97.Text = "年"
        Me.Label97.Top = 7.358268!
        Me.Label97.Width = 0.1889764!
        '
        'fldToMonth
        '
        Me.fldToMonth.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldToMonth.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldToMonth.CanGrow = False
        Me.fldToMonth.Height = 0.3125!
        Me.fldToMonth.Left = 4.76378!
        Me.fldToMonth.Name = "fldToMonth"
        Me.fldToMonth.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: bot" & _
            "tom"
        Me.fldToMonth.Text = "９９"
        Me.fldToMonth.Top = 7.358268!
        Me.fldToMonth.Width = 0.3661417!
        '
        'Label98
        '
        Me.Label98.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label98.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label98.Height = 0.3125!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 5.129921!
        Me.Label98.MultiLine = False
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; text-align: center; vertical-align: bot" & _
            "tom; ddo-char-set: 1"
        Me.Label98.Text = "月"
        Me.Label98.Top = 7.358268!
        Me.Label98.Width = 0.1875!
        '
        'fldToDay
        '
        Me.fldToDay.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldToDay.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldToDay.CanGrow = False
        Me.fldToDay.Height = 0.3125!
        Me.fldToDay.Left = 5.318898!
        Me.fldToDay.Name = "fldToDay"
        Me.fldToDay.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: bot" & _
            "tom"
        Me.fldToDay.Text = "９９"
        Me.fldToDay.Top = 7.358268!
        Me.fldToDay.Width = 0.3661417!
        '
        'Label99
        '
        Me.Label99.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label99.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label99.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label99.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label99.Height = 0.3125!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 5.68504!
        Me.Label99.MultiLine = False
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; text-align: left; vertical-align: bot" & _
            "tom; ddo-char-set: 128"
        Me.Label99.Text = "日まで"
        Me.Label99.Top = 7.358268!
        Me.Label99.Width = 0.5433071!
        '
        'Label100
        '
        Me.Label100.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label100.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label100.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Height = 0.2007874!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 1.34375!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; text-justify: auto; vertical-align: b" & _
            "ottom; ddo-char-set: 128"
        Me.Label100.Text = " の間に領収した金額の合計額（上記サービスに係るものに限る。）"
        Me.Label100.Top = 7.669291!
        Me.Label100.Width = 4.885417!
        '
        'Label102
        '
        Me.Label102.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label102.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label102.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label102.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label102.Height = 0.488189!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 1.34375!
        Me.Label102.MultiLine = False
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label102.Text = Nothing
        Me.Label102.Top = 7.870079!
        Me.Label102.Width = 2.885417!
        '
        'fldRyoFtnGak
        '
        Me.fldRyoFtnGak.CanGrow = False
        Me.fldRyoFtnGak.Height = 0.3228346!
        Me.fldRyoFtnGak.Left = 4.229167!
        Me.fldRyoFtnGak.Name = "fldRyoFtnGak"
        Me.fldRyoFtnGak.OutputFormat = resources.GetString("fldRyoFtnGak.OutputFormat")
        Me.fldRyoFtnGak.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 5, 0)
        Me.fldRyoFtnGak.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: right; vertical-align: bot" & _
            "tom"
        Me.fldRyoFtnGak.Text = "99,999,999,999"
        Me.fldRyoFtnGak.Top = 7.870079!
        Me.fldRyoFtnGak.Width = 1.666667!
        '
        'Label101
        '
        Me.Label101.Height = 0.3228346!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 5.895833!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; text-align: center; vertical-align: bot" & _
            "tom; ddo-char-set: 1"
        Me.Label101.Text = "円"
        Me.Label101.Top = 7.870079!
        Me.Label101.Width = 0.2083333!
        '
        'Label103
        '
        Me.Label103.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label103.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label103.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label103.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label103.Height = 0.488189!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 6.104167!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "font-size: 12pt; text-align: right; vertical-align: bottom; ddo-char-set: 1"
        Me.Label103.Text = Nothing
        Me.Label103.Top = 7.870079!
        Me.Label103.Width = 0.125!
        '
        'Label104
        '
        Me.Label104.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label104.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label104.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label104.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label104.Height = 0.1653543!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 4.229167!
        Me.Label104.MultiLine = False
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label104.Text = Nothing
        Me.Label104.Top = 8.192913!
        Me.Label104.Width = 1.875!
        '
        'Label105
        '
        Me.Label105.Height = 1.416667!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 0.02083333!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; ddo-char-set: 1"
        Me.Label105.Text = resources.GetString("Label105.Text")
        Me.Label105.Top = 8.385417!
        Me.Label105.Width = 6.208333!
        '
        'Label106
        '
        Me.Label106.Height = 0.3333333!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 0.02083333!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; ddo-char-set: 128"
        Me.Label106.Text = "　下記の内容により、医師との連携の下に在宅療養のための障害福祉サービスを提供し、" & _
            " その費用を領収したことを証明する。"
        Me.Label106.Top = 0.3541667!
        Me.Label106.Width = 6.259842!
        '
        'fldPrtYear
        '
        Me.fldPrtYear.CanGrow = False
        Me.fldPrtYear.Height = 0.2291667!
        Me.fldPrtYear.Left = 4.53937!
        Me.fldPrtYear.Name = "fldPrtYear"
        Me.fldPrtYear.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: right; vertical-align: mid" & _
            "dle"
        Me.fldPrtYear.Text = "９９"
        Me.fldPrtYear.Top = 0.7916667!
        Me.fldPrtYear.Width = 0.3543307!
        '
        'Label108
        '
        Me.Label108.Height = 0.2291667!
        Me.Label108.HyperLink = Nothing
        Me.Label108.Left = 4.893701!
        Me.Label108.MultiLine = False
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "font-family: ＭＳ ゴシック; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 128"
        Me.Label108.Text = "年"
        Me.Label108.Top = 0.7916667!
        Me.Label108.Width = 0.2083333!
        '
        'fldPrtMonth
        '
        Me.fldPrtMonth.CanGrow = False
        Me.fldPrtMonth.Height = 0.2291667!
        Me.fldPrtMonth.Left = 5.104167!
        Me.fldPrtMonth.Name = "fldPrtMonth"
        Me.fldPrtMonth.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: right; vertical-align: mid" & _
            "dle"
        Me.fldPrtMonth.Text = "９９"
        Me.fldPrtMonth.Top = 0.7916667!
        Me.fldPrtMonth.Width = 0.3541667!
        '
        'Label109
        '
        Me.Label109.Height = 0.2291667!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 5.458333!
        Me.Label109.MultiLine = False
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "font-family: ＭＳ ゴシック; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 128"
        Me.Label109.Text = "月"
        Me.Label109.Top = 0.7916667!
        Me.Label109.Width = 0.2083333!
        '
        'fldPrtDay
        '
        Me.fldPrtDay.CanGrow = False
        Me.fldPrtDay.Height = 0.2291667!
        Me.fldPrtDay.Left = 5.666667!
        Me.fldPrtDay.Name = "fldPrtDay"
        Me.fldPrtDay.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: right; vertical-align: mid" & _
            "dle"
        Me.fldPrtDay.Text = "９９"
        Me.fldPrtDay.Top = 0.7916667!
        Me.fldPrtDay.Width = 0.3541667!
        '
        'Label110
        '
        Me.Label110.Height = 0.2291667!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 6.020833!
        Me.Label110.MultiLine = False
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "font-family: ＭＳ ゴシック; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 128"
        Me.Label110.Text = "日"
        Me.Label110.Top = 0.7916667!
        Me.Label110.Width = 0.2083333!
        '
        'Label111
        '
        Me.Label111.Height = 0.2291667!
        Me.Label111.HyperLink = Nothing
        Me.Label111.Left = 0.3503937!
        Me.Label111.MultiLine = False
        Me.Label111.Name = "Label111"
        Me.Label111.Style = "font-family: ＭＳ ゴシック; font-size: 11pt; vertical-align: middle; ddo-char-set: " & _
            "128"
        Me.Label111.Text = "事業者名"
        Me.Label111.Top = 1.041667!
        Me.Label111.Width = 0.9791667!
        '
        'Label112
        '
        Me.Label112.Height = 0.3779528!
        Me.Label112.HyperLink = Nothing
        Me.Label112.Left = 0.3503937!
        Me.Label112.MultiLine = False
        Me.Label112.Name = "Label112"
        Me.Label112.Style = "font-family: ＭＳ ゴシック; font-size: 11pt; vertical-align: middle; ddo-char-set: " & _
            "128"
        Me.Label112.Text = "所在地(住所)"
        Me.Label112.Top = 1.270833!
        Me.Label112.Width = 0.979298!
        '
        'Label113
        '
        Me.Label113.Height = 0.2291667!
        Me.Label113.HyperLink = Nothing
        Me.Label113.Left = 0.3503937!
        Me.Label113.MultiLine = False
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "font-family: ＭＳ ゴシック; font-size: 11pt; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.Label113.Text = "代表者名"
        Me.Label113.Top = 1.649606!
        Me.Label113.Width = 0.9791667!
        '
        'Label114
        '
        Me.Label114.Height = 0.2291667!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 3.751968!
        Me.Label114.MultiLine = False
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "font-size: 11pt; vertical-align: middle; ddo-char-set: 1"
        Me.Label114.Text = "印"
        Me.Label114.Top = 1.649606!
        Me.Label114.Width = 0.2083333!
        '
        'fldJgyMei
        '
        Me.fldJgyMei.CanGrow = False
        Me.fldJgyMei.Height = 0.2291667!
        Me.fldJgyMei.Left = 1.330709!
        Me.fldJgyMei.MultiLine = False
        Me.fldJgyMei.Name = "fldJgyMei"
        Me.fldJgyMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle"
        Me.fldJgyMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９"
        Me.fldJgyMei.Top = 1.041667!
        Me.fldJgyMei.Width = 4.895833!
        '
        'fldJgyAddress
        '
        Me.fldJgyAddress.CanGrow = False
        Me.fldJgyAddress.Height = 0.3779528!
        Me.fldJgyAddress.Left = 1.330709!
        Me.fldJgyAddress.Name = "fldJgyAddress"
        Me.fldJgyAddress.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle"
        Me.fldJgyAddress.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldJgyAddress.Top = 1.270833!
        Me.fldJgyAddress.Width = 4.895833!
        '
        'fldDaihyouMei
        '
        Me.fldDaihyouMei.CanGrow = False
        Me.fldDaihyouMei.Height = 0.2291667!
        Me.fldDaihyouMei.Left = 1.330709!
        Me.fldDaihyouMei.MultiLine = False
        Me.fldDaihyouMei.Name = "fldDaihyouMei"
        Me.fldDaihyouMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle"
        Me.fldDaihyouMei.Text = "１２３４５６７８９●１２３４"
        Me.fldDaihyouMei.Top = 1.649606!
        Me.fldDaihyouMei.Width = 2.395833!
        '
        'Label115
        '
        Me.Label115.Height = 0.2291667!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 3.051181!
        Me.Label115.MultiLine = False
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "font-family: ＭＳ ゴシック; font-size: 11pt; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.Label115.Text = "記"
        Me.Label115.Top = 1.958333!
        Me.Label115.Width = 0.1968504!
        '
        'shpA
        '
        Me.shpA.Height = 0.2083333!
        Me.shpA.Left = 1.673228!
        Me.shpA.LineWeight = 3.0!
        Me.shpA.Name = "shpA"
        Me.shpA.RoundingRadius = 9.999999!
        Me.shpA.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.shpA.Top = 5.862205!
        Me.shpA.Visible = False
        Me.shpA.Width = 0.2083333!
        '
        'shpI
        '
        Me.shpI.Height = 0.2083333!
        Me.shpI.Left = 1.673228!
        Me.shpI.LineWeight = 3.0!
        Me.shpI.Name = "shpI"
        Me.shpI.RoundingRadius = 9.999999!
        Me.shpI.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.shpI.Top = 6.204725!
        Me.shpI.Visible = False
        Me.shpI.Width = 0.2083333!
        '
        'shpE
        '
        Me.shpE.Height = 0.2083333!
        Me.shpE.Left = 1.673228!
        Me.shpE.LineWeight = 3.0!
        Me.shpE.Name = "shpE"
        Me.shpE.RoundingRadius = 9.999999!
        Me.shpE.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.shpE.Top = 6.893701!
        Me.shpE.Visible = False
        Me.shpE.Width = 0.2083333!
        '
        'shpU
        '
        Me.shpU.Height = 0.2083333!
        Me.shpU.Left = 1.673228!
        Me.shpU.LineWeight = 3.0!
        Me.shpU.Name = "shpU"
        Me.shpU.RoundingRadius = 9.999999!
        Me.shpU.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.shpU.Top = 6.547244!
        Me.shpU.Visible = False
        Me.shpU.Width = 0.2083333!
        '
        'fldPrtNengou
        '
        Me.fldPrtNengou.CanGrow = False
        Me.fldPrtNengou.Height = 0.2291667!
        Me.fldPrtNengou.Left = 4.18504!
        Me.fldPrtNengou.Name = "fldPrtNengou"
        Me.fldPrtNengou.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: mi" & _
            "ddle"
        Me.fldPrtNengou.Text = "平成"
        Me.fldPrtNengou.Top = 0.7917323!
        Me.fldPrtNengou.Width = 0.3543307!
        '
        'fldFromNengou
        '
        Me.fldFromNengou.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldFromNengou.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldFromNengou.CanGrow = False
        Me.fldFromNengou.Height = 0.3125!
        Me.fldFromNengou.Left = 1.501181!
        Me.fldFromNengou.Name = "fldFromNengou"
        Me.fldFromNengou.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: bot" & _
            "tom"
        Me.fldFromNengou.Text = "平成"
        Me.fldFromNengou.Top = 7.358268!
        Me.fldFromNengou.Width = 0.3661417!
        '
        'fldToNengou
        '
        Me.fldToNengou.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldToNengou.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldToNengou.CanGrow = False
        Me.fldToNengou.Height = 0.3125!
        Me.fldToNengou.Left = 3.84252!
        Me.fldToNengou.Name = "fldToNengou"
        Me.fldToNengou.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: bot" & _
            "tom"
        Me.fldToNengou.Text = "平成"
        Me.fldToNengou.Top = 7.358268!
        Me.fldToNengou.Width = 0.3661417!
        '
        'AReportIryouKoujo
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = CType(0, Single)
        Me.PageSettings.Margins.Left = 0.9055118!
        Me.PageSettings.Margins.Right = CType(0, Single)
        Me.PageSettings.Margins.Top = 0.9055118!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 6.299212!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bo" & _
                    "ld; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'Times New Roman'; font-style: italic; font-variant: inherit; font-we" & _
                    "ight: bold; font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bo" & _
                    "ld; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("", "Heading4", "Normal"))
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldBirthYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldBirthMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldBirthDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldFtnMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldFtnZokugara, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldFtnAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldIryMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldIryAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldIshiMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldFromYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldFromMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldFromDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldToYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldToMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldToDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtnGak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldPrtYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldPrtMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldPrtDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDaihyouMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldPrtNengou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldFromNengou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldToNengou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents Label81 As DataDynamics.ActiveReports.Label
    Private WithEvents Shape1 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label59 As DataDynamics.ActiveReports.Label
    Private WithEvents Label60 As DataDynamics.ActiveReports.Label
    Private WithEvents Label61 As DataDynamics.ActiveReports.Label
    Private WithEvents Label62 As DataDynamics.ActiveReports.Label
    Private WithEvents Label63 As DataDynamics.ActiveReports.Label
    Private WithEvents Label64 As DataDynamics.ActiveReports.Label
    Private WithEvents Label65 As DataDynamics.ActiveReports.Label
    Private WithEvents Label67 As DataDynamics.ActiveReports.Label
    Private WithEvents Label66 As DataDynamics.ActiveReports.Label
    Private WithEvents Label68 As DataDynamics.ActiveReports.Label
    Private WithEvents Label69 As DataDynamics.ActiveReports.Label
    Private WithEvents Label70 As DataDynamics.ActiveReports.Label
    Private WithEvents fldRyoMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label71 As DataDynamics.ActiveReports.Label
    Private WithEvents Label72 As DataDynamics.ActiveReports.Label
    Private WithEvents shpMale As DataDynamics.ActiveReports.Shape
    Private WithEvents shpFemale As DataDynamics.ActiveReports.Shape
    Private WithEvents fldRyoAddress As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label73 As DataDynamics.ActiveReports.Label
    Private WithEvents shpMeiji As DataDynamics.ActiveReports.Shape
    Private WithEvents shpTaisyou As DataDynamics.ActiveReports.Shape
    Private WithEvents shpHeisei As DataDynamics.ActiveReports.Shape
    Private WithEvents shpSyouwa As DataDynamics.ActiveReports.Shape
    Private WithEvents fldBirthYear As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label74 As DataDynamics.ActiveReports.Label
    Private WithEvents fldBirthMonth As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label75 As DataDynamics.ActiveReports.Label
    Private WithEvents fldBirthDay As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label76 As DataDynamics.ActiveReports.Label
    Private WithEvents Label77 As DataDynamics.ActiveReports.Label
    Private WithEvents fldAge As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label78 As DataDynamics.ActiveReports.Label
    Private WithEvents fldFtnMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label79 As DataDynamics.ActiveReports.Label
    Private WithEvents fldFtnZokugara As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldFtnAddress As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldIryMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldIryAddress As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldIshiMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label80 As DataDynamics.ActiveReports.Label
    Private WithEvents Label82 As DataDynamics.ActiveReports.Label
    Private WithEvents Label84 As DataDynamics.ActiveReports.Label
    Private WithEvents Label83 As DataDynamics.ActiveReports.Label
    Private WithEvents Label85 As DataDynamics.ActiveReports.Label
    Private WithEvents Label86 As DataDynamics.ActiveReports.Label
    Private WithEvents Label87 As DataDynamics.ActiveReports.Label
    Private WithEvents Label88 As DataDynamics.ActiveReports.Label
    Private WithEvents Label89 As DataDynamics.ActiveReports.Label
    Private WithEvents fldFromYear As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label90 As DataDynamics.ActiveReports.Label
    Private WithEvents fldFromMonth As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label91 As DataDynamics.ActiveReports.Label
    Private WithEvents fldFromDay As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label92 As DataDynamics.ActiveReports.Label
    Private WithEvents Label96 As DataDynamics.ActiveReports.Label
    Private WithEvents fldToYear As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label97 As DataDynamics.ActiveReports.Label
    Private WithEvents fldToMonth As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label98 As DataDynamics.ActiveReports.Label
    Private WithEvents fldToDay As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label99 As DataDynamics.ActiveReports.Label
    Private WithEvents Label100 As DataDynamics.ActiveReports.Label
    Private WithEvents Label102 As DataDynamics.ActiveReports.Label
    Private WithEvents fldRyoFtnGak As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label101 As DataDynamics.ActiveReports.Label
    Private WithEvents Label103 As DataDynamics.ActiveReports.Label
    Private WithEvents Label104 As DataDynamics.ActiveReports.Label
    Private WithEvents Label105 As DataDynamics.ActiveReports.Label
    Private WithEvents Label106 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPrtYear As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label108 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPrtMonth As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label109 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPrtDay As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label110 As DataDynamics.ActiveReports.Label
    Private WithEvents Label111 As DataDynamics.ActiveReports.Label
    Private WithEvents Label112 As DataDynamics.ActiveReports.Label
    Private WithEvents Label113 As DataDynamics.ActiveReports.Label
    Private WithEvents Label114 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyAddress As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDaihyouMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label115 As DataDynamics.ActiveReports.Label
    Private WithEvents shpA As DataDynamics.ActiveReports.Shape
    Private WithEvents shpI As DataDynamics.ActiveReports.Shape
    Private WithEvents shpE As DataDynamics.ActiveReports.Shape
    Private WithEvents shpU As DataDynamics.ActiveReports.Shape
    Private WithEvents fldPrtNengou As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldFromNengou As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldToNengou As DataDynamics.ActiveReports.TextBox
End Class
