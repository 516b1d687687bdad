Partial Public Class AReportSJ131_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Me.fldJctNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctNo_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctNo_03.CanGrow = False
        Me.fldJctNo_03.Height = 0.2083333!
        Me.fldJctNo_03.Left = 1.686778!
        Me.fldJctNo_03.MultiLine = False
        Me.fldJctNo_03.Name = "fldJctNo_03"
        Me.fldJctNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldJctNo_03.Text = Nothing
        Me.fldJctNo_03.Top = 1.072917!
        Me.fldJctNo_03.Width = 0.2604167!
        '
        'fldJctNo_04
        '
        Me.fldJctNo_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctNo_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctNo_04.CanGrow = False
        Me.fldJctNo_04.Height = 0.2083333!
        Me.fldJctNo_04.Left = 1.947195!
        Me.fldJctNo_04.MultiLine = False
        Me.fldJctNo_04.Name = "fldJctNo_04"
        Me.fldJctNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldJctNo_04.Text = Nothing
        Me.fldJctNo_04.Top = 1.072917!
        Me.fldJctNo_04.Width = 0.2604167!
        '
        'fldJctNo_05
        '
        Me.fldJctNo_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctNo_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctNo_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctNo_05.CanGrow = False
        Me.fldJctNo_05.Height = 0.2083333!
        Me.fldJctNo_05.Left = 2.207612!
        Me.fldJctNo_05.MultiLine = False
        Me.fldJctNo_05.Name = "fldJctNo_05"
        Me.fldJctNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldJctNo_05.Text = Nothing
        Me.fldJctNo_05.Top = 1.072917!
        Me.fldJctNo_05.Width = 0.2604167!
        '
        'fldJctNo_06
        '
        Me.fldJctNo_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctNo_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctNo_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctNo_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctNo_06.CanGrow = False
        Me.fldJctNo_06.Height = 0.2083333!
        Me.fldJctNo_06.Left = 2.468028!
        Me.fldJctNo_06.MultiLine = False
        Me.fldJctNo_06.Name = "fldJctNo_06"
        Me.fldJctNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldJctNo_06.Text = Nothing
        Me.fldJctNo_06.Top = 1.072917!
        Me.fldJctNo_06.Width = 0.2604167!
        '
        'Label63
        '
        Me.Label63.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label63.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label63.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label63.Height = 0.2083333!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 4.665945!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label63.Text = "平成"
        Me.Label63.Top = 0.8645833!
        Me.Label63.Width = 0.4479167!
        '
        'fldYear_01
        '
        Me.fldYear_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldYear_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYear_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldYear_01.CanGrow = False
        Me.fldYear_01.Height = 0.2083333!
        Me.fldYear_01.Left = 5.113862!
        Me.fldYear_01.MultiLine = False
        Me.fldYear_01.Name = "fldYear_01"
        Me.fldYear_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: top;" & _
            " ddo-char-set: 1"
        Me.fldYear_01.Text = "8"
        Me.fldYear_01.Top = 0.8645833!
        Me.fldYear_01.Width = 0.2604167!
        '
        'fldYear_02
        '
        Me.fldYear_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldYear_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYear_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldYear_02.CanGrow = False
        Me.fldYear_02.Height = 0.2083333!
        Me.fldYear_02.Left = 5.374279!
        Me.fldYear_02.MultiLine = False
        Me.fldYear_02.Name = "fldYear_02"
        Me.fldYear_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: top;" & _
            " ddo-char-set: 1"
        Me.fldYear_02.Text = "8"
        Me.fldYear_02.Top = 0.8645833!
        Me.fldYear_02.Width = 0.2604167!
        '
        'Label64
        '
        Me.Label64.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label64.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label64.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label64.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label64.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label64.Height = 0.2083333!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 5.634695!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label64.Text = "年"
        Me.Label64.Top = 0.8645833!
        Me.Label64.Width = 0.2604167!
        '
        'fldMonth_01
        '
        Me.fldMonth_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldMonth_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonth_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldMonth_01.CanGrow = False
        Me.fldMonth_01.Height = 0.2083333!
        Me.fldMonth_01.Left = 5.895112!
        Me.fldMonth_01.MultiLine = False
        Me.fldMonth_01.Name = "fldMonth_01"
        Me.fldMonth_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: top;" & _
            " ddo-char-set: 1"
        Me.fldMonth_01.Text = "8"
        Me.fldMonth_01.Top = 0.8645833!
        Me.fldMonth_01.Width = 0.2604167!
        '
        'fldMonth_02
        '
        Me.fldMonth_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldMonth_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonth_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldMonth_02.CanGrow = False
        Me.fldMonth_02.Height = 0.2083333!
        Me.fldMonth_02.Left = 6.155529!
        Me.fldMonth_02.MultiLine = False
        Me.fldMonth_02.Name = "fldMonth_02"
        Me.fldMonth_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: top;" & _
            " ddo-char-set: 1"
        Me.fldMonth_02.Text = "8"
        Me.fldMonth_02.Top = 0.8645833!
        Me.fldMonth_02.Width = 0.2604167!
        '
        'Label65
        '
        Me.Label65.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label65.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label65.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label65.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label65.Height = 0.2083333!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 6.415945!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label65.Text = "月分"
        Me.Label65.Top = 0.8645833!
        Me.Label65.Width = 0.34375!
        '
        'Label66
        '
        Me.Label66.Height = 0.2916667!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 0.8326114!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle; " & _
            "ddo-char-set: 1"
        Me.Label66.Text = "（共同生活介護、共同生活援助）"
        Me.Label66.Top = 0.46875!
        Me.Label66.Width = 5.083333!
        '
        'Label67
        '
        Me.Label67.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label67.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label67.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label67.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label67.Height = 0.375!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 0.2076115!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label67.Text = "受 給 者 証 番 号"
        Me.Label67.Top = 1.572917!
        Me.Label67.Width = 1.104167!
        '
        'fldJkyNo_01
        '
        Me.fldJkyNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJkyNo_01.CanGrow = False
        Me.fldJkyNo_01.Height = 0.375!
        Me.fldJkyNo_01.Left = 1.311778!
        Me.fldJkyNo_01.MultiLine = False
        Me.fldJkyNo_01.Name = "fldJkyNo_01"
        Me.fldJkyNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJkyNo_01.Text = Nothing
        Me.fldJkyNo_01.Top = 1.572917!
        Me.fldJkyNo_01.Width = 0.1770833!
        '
        'fldJkyNo_02
        '
        Me.fldJkyNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJkyNo_02.CanGrow = False
        Me.fldJkyNo_02.Height = 0.375!
        Me.fldJkyNo_02.Left = 1.488862!
        Me.fldJkyNo_02.MultiLine = False
        Me.fldJkyNo_02.Name = "fldJkyNo_02"
        Me.fldJkyNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJkyNo_02.Text = Nothing
        Me.fldJkyNo_02.Top = 1.572917!
        Me.fldJkyNo_02.Width = 0.1770833!
        '
        'fldJkyNo_03
        '
        Me.fldJkyNo_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJkyNo_03.CanGrow = False
        Me.fldJkyNo_03.Height = 0.375!
        Me.fldJkyNo_03.Left = 1.665945!
        Me.fldJkyNo_03.MultiLine = False
        Me.fldJkyNo_03.Name = "fldJkyNo_03"
        Me.fldJkyNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJkyNo_03.Text = Nothing
        Me.fldJkyNo_03.Top = 1.572917!
        Me.fldJkyNo_03.Width = 0.1770833!
        '
        'fldJkyNo_04
        '
        Me.fldJkyNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJkyNo_04.CanGrow = False
        Me.fldJkyNo_04.Height = 0.375!
        Me.fldJkyNo_04.Left = 1.843028!
        Me.fldJkyNo_04.MultiLine = False
        Me.fldJkyNo_04.Name = "fldJkyNo_04"
        Me.fldJkyNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJkyNo_04.Text = Nothing
        Me.fldJkyNo_04.Top = 1.572917!
        Me.fldJkyNo_04.Width = 0.1770833!
        '
        'fldJkyNo_05
        '
        Me.fldJkyNo_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJkyNo_05.CanGrow = False
        Me.fldJkyNo_05.Height = 0.375!
        Me.fldJkyNo_05.Left = 2.020112!
        Me.fldJkyNo_05.MultiLine = False
        Me.fldJkyNo_05.Name = "fldJkyNo_05"
        Me.fldJkyNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJkyNo_05.Text = Nothing
        Me.fldJkyNo_05.Top = 1.572917!
        Me.fldJkyNo_05.Width = 0.1770833!
        '
        'fldJkyNo_06
        '
        Me.fldJkyNo_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJkyNo_06.CanGrow = False
        Me.fldJkyNo_06.Height = 0.375!
        Me.fldJkyNo_06.Left = 2.197195!
        Me.fldJkyNo_06.MultiLine = False
        Me.fldJkyNo_06.Name = "fldJkyNo_06"
        Me.fldJkyNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJkyNo_06.Text = Nothing
        Me.fldJkyNo_06.Top = 1.572917!
        Me.fldJkyNo_06.Width = 0.1770833!
        '
        'fldJkyNo_07
        '
        Me.fldJkyNo_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJkyNo_07.CanGrow = False
        Me.fldJkyNo_07.Height = 0.375!
        Me.fldJkyNo_07.Left = 2.374278!
        Me.fldJkyNo_07.MultiLine = False
        Me.fldJkyNo_07.Name = "fldJkyNo_07"
        Me.fldJkyNo_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJkyNo_07.Text = Nothing
        Me.fldJkyNo_07.Top = 1.572917!
        Me.fldJkyNo_07.Width = 0.1770833!
        '
        'fldJkyNo_08
        '
        Me.fldJkyNo_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJkyNo_08.CanGrow = False
        Me.fldJkyNo_08.Height = 0.375!
        Me.fldJkyNo_08.Left = 2.551362!
        Me.fldJkyNo_08.MultiLine = False
        Me.fldJkyNo_08.Name = "fldJkyNo_08"
        Me.fldJkyNo_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJkyNo_08.Text = Nothing
        Me.fldJkyNo_08.Top = 1.572917!
        Me.fldJkyNo_08.Width = 0.1770833!
        '
        'fldJkyNo_09
        '
        Me.fldJkyNo_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJkyNo_09.CanGrow = False
        Me.fldJkyNo_09.Height = 0.375!
        Me.fldJkyNo_09.Left = 2.728445!
        Me.fldJkyNo_09.MultiLine = False
        Me.fldJkyNo_09.Name = "fldJkyNo_09"
        Me.fldJkyNo_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJkyNo_09.Text = Nothing
        Me.fldJkyNo_09.Top = 1.572917!
        Me.fldJkyNo_09.Width = 0.1770833!
        '
        'fldJkyNo_10
        '
        Me.fldJkyNo_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_10.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJkyNo_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJkyNo_10.CanGrow = False
        Me.fldJkyNo_10.Height = 0.375!
        Me.fldJkyNo_10.Left = 2.905528!
        Me.fldJkyNo_10.MultiLine = False
        Me.fldJkyNo_10.Name = "fldJkyNo_10"
        Me.fldJkyNo_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJkyNo_10.Text = Nothing
        Me.fldJkyNo_10.Top = 1.572917!
        Me.fldJkyNo_10.Width = 0.1770833!
        '
        'Label68
        '
        Me.Label68.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label68.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label68.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label68.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Height = 0.375!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 0.2076115!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label68.Text = "支給決定障害者等 氏　　　　　　　　　名"
        Me.Label68.Top = 1.947917!
        Me.Label68.Width = 1.104167!
        '
        'fldJkyMei
        '
        Me.fldJkyMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJkyMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyMei.CanGrow = False
        Me.fldJkyMei.Height = 0.375!
        Me.fldJkyMei.Left = 1.311778!
        Me.fldJkyMei.MultiLine = False
        Me.fldJkyMei.Name = "fldJkyMei"
        Me.fldJkyMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldJkyMei.Text = "１２３４５６７８９●１２３４５６"
        Me.fldJkyMei.Top = 1.947917!
        Me.fldJkyMei.Width = 1.770833!
        '
        'Label69
        '
        Me.Label69.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label69.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label69.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Height = 0.375!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 0.2076115!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label69.Text = "支 給 決 定 に 係 る" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "障   害   児  氏   名"
        Me.Label69.Top = 2.322917!
        Me.Label69.Width = 1.114501!
        '
        'fldJidouMei
        '
        Me.fldJidouMei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJidouMei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJidouMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJidouMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJidouMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJidouMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJidouMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJidouMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJidouMei.CanGrow = False
        Me.fldJidouMei.Height = 0.375!
        Me.fldJidouMei.Left = 1.311778!
        Me.fldJidouMei.MultiLine = False
        Me.fldJidouMei.Name = "fldJidouMei"
        Me.fldJidouMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldJidouMei.Text = "１２３４５６７８９●１２３４５６"
        Me.fldJidouMei.Top = 2.322917!
        Me.fldJidouMei.Width = 1.770833!
        '
        'fldJgyNoS_01
        '
        Me.fldJgyNoS_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyNoS_01.CanGrow = False
        Me.fldJgyNoS_01.Height = 0.2916667!
        Me.fldJgyNoS_01.Left = 4.155529!
        Me.fldJgyNoS_01.MultiLine = False
        Me.fldJgyNoS_01.Name = "fldJgyNoS_01"
        Me.fldJgyNoS_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoS_01.Text = Nothing
        Me.fldJgyNoS_01.Top = 1.28125!
        Me.fldJgyNoS_01.Width = 0.2604167!
        '
        'fldJgyNoS_02
        '
        Me.fldJgyNoS_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyNoS_02.CanGrow = False
        Me.fldJgyNoS_02.Height = 0.2916667!
        Me.fldJgyNoS_02.Left = 4.415945!
        Me.fldJgyNoS_02.MultiLine = False
        Me.fldJgyNoS_02.Name = "fldJgyNoS_02"
        Me.fldJgyNoS_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoS_02.Text = Nothing
        Me.fldJgyNoS_02.Top = 1.28125!
        Me.fldJgyNoS_02.Width = 0.2604167!
        '
        'fldJgyNoS_03
        '
        Me.fldJgyNoS_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyNoS_03.CanGrow = False
        Me.fldJgyNoS_03.Height = 0.2916667!
        Me.fldJgyNoS_03.Left = 4.676362!
        Me.fldJgyNoS_03.MultiLine = False
        Me.fldJgyNoS_03.Name = "fldJgyNoS_03"
        Me.fldJgyNoS_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoS_03.Text = Nothing
        Me.fldJgyNoS_03.Top = 1.28125!
        Me.fldJgyNoS_03.Width = 0.2604167!
        '
        'fldJgyNoS_04
        '
        Me.fldJgyNoS_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyNoS_04.CanGrow = False
        Me.fldJgyNoS_04.Height = 0.2916667!
        Me.fldJgyNoS_04.Left = 4.936779!
        Me.fldJgyNoS_04.MultiLine = False
        Me.fldJgyNoS_04.Name = "fldJgyNoS_04"
        Me.fldJgyNoS_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoS_04.Text = Nothing
        Me.fldJgyNoS_04.Top = 1.28125!
        Me.fldJgyNoS_04.Width = 0.2604167!
        '
        'fldJgyNoS_05
        '
        Me.fldJgyNoS_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyNoS_05.CanGrow = False
        Me.fldJgyNoS_05.Height = 0.2916667!
        Me.fldJgyNoS_05.Left = 5.197195!
        Me.fldJgyNoS_05.MultiLine = False
        Me.fldJgyNoS_05.Name = "fldJgyNoS_05"
        Me.fldJgyNoS_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoS_05.Text = Nothing
        Me.fldJgyNoS_05.Top = 1.28125!
        Me.fldJgyNoS_05.Width = 0.2604167!
        '
        'fldJgyNoS_06
        '
        Me.fldJgyNoS_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyNoS_06.CanGrow = False
        Me.fldJgyNoS_06.Height = 0.2916667!
        Me.fldJgyNoS_06.Left = 5.457612!
        Me.fldJgyNoS_06.MultiLine = False
        Me.fldJgyNoS_06.Name = "fldJgyNoS_06"
        Me.fldJgyNoS_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoS_06.Text = Nothing
        Me.fldJgyNoS_06.Top = 1.28125!
        Me.fldJgyNoS_06.Width = 0.2604167!
        '
        'fldJgyNoS_07
        '
        Me.fldJgyNoS_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyNoS_07.CanGrow = False
        Me.fldJgyNoS_07.Height = 0.2916667!
        Me.fldJgyNoS_07.Left = 5.718029!
        Me.fldJgyNoS_07.MultiLine = False
        Me.fldJgyNoS_07.Name = "fldJgyNoS_07"
        Me.fldJgyNoS_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoS_07.Text = Nothing
        Me.fldJgyNoS_07.Top = 1.28125!
        Me.fldJgyNoS_07.Width = 0.2604167!
        '
        'fldJgyNoS_08
        '
        Me.fldJgyNoS_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyNoS_08.CanGrow = False
        Me.fldJgyNoS_08.Height = 0.2916667!
        Me.fldJgyNoS_08.Left = 5.978445!
        Me.fldJgyNoS_08.MultiLine = False
        Me.fldJgyNoS_08.Name = "fldJgyNoS_08"
        Me.fldJgyNoS_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoS_08.Text = Nothing
        Me.fldJgyNoS_08.Top = 1.28125!
        Me.fldJgyNoS_08.Width = 0.2604167!
        '
        'fldJgyNoS_09
        '
        Me.fldJgyNoS_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyNoS_09.CanGrow = False
        Me.fldJgyNoS_09.Height = 0.2916667!
        Me.fldJgyNoS_09.Left = 6.238862!
        Me.fldJgyNoS_09.MultiLine = False
        Me.fldJgyNoS_09.Name = "fldJgyNoS_09"
        Me.fldJgyNoS_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoS_09.Text = Nothing
        Me.fldJgyNoS_09.Top = 1.28125!
        Me.fldJgyNoS_09.Width = 0.2604167!
        '
        'fldJgyNoS_10
        '
        Me.fldJgyNoS_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_10.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyNoS_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyNoS_10.CanGrow = False
        Me.fldJgyNoS_10.Height = 0.2916667!
        Me.fldJgyNoS_10.Left = 6.499279!
        Me.fldJgyNoS_10.MultiLine = False
        Me.fldJgyNoS_10.Name = "fldJgyNoS_10"
        Me.fldJgyNoS_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoS_10.Text = Nothing
        Me.fldJgyNoS_10.Top = 1.28125!
        Me.fldJgyNoS_10.Width = 0.2604167!
        '
        'fldJgyMeiS
        '
        Me.fldJgyMeiS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMeiS.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgyMeiS.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMeiS.CanGrow = False
        Me.fldJgyMeiS.Height = 0.9375!
        Me.fldJgyMeiS.Left = 4.155529!
        Me.fldJgyMeiS.Name = "fldJgyMeiS"
        Me.fldJgyMeiS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgyMeiS.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●" & _
            "１２３４５６７８９●１２３４５６７８９●１２３４５"
        Me.fldJgyMeiS.Top = 1.572917!
        Me.fldJgyMeiS.Width = 2.604167!
        '
        'Label70
        '
        Me.Label70.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label70.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label70.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label70.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label70.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Height = 0.1875!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 4.155529!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label70.Text = "地域区分"
        Me.Label70.Top = 2.510417!
        Me.Label70.Width = 0.78125!
        '
        'fldChiikiKbn
        '
        Me.fldChiikiKbn.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldChiikiKbn.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldChiikiKbn.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldChiikiKbn.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldChiikiKbn.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldChiikiKbn.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldChiikiKbn.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldChiikiKbn.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldChiikiKbn.CanGrow = False
        Me.fldChiikiKbn.Height = 0.1875!
        Me.fldChiikiKbn.Left = 4.936779!
        Me.fldChiikiKbn.MultiLine = False
        Me.fldChiikiKbn.Name = "fldChiikiKbn"
        Me.fldChiikiKbn.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldChiikiKbn.Text = "１２３４５６７８９●１２"
        Me.fldChiikiKbn.Top = 2.510417!
        Me.fldChiikiKbn.Width = 1.822917!
        '
        'Label72
        '
        Me.Label72.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label72.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label72.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label72.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label72.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label72.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label72.Height = 0.2083333!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 0.2076115!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label72.Text = "利用者負担上限月額 ①"
        Me.Label72.Top = 2.90625!
        Me.Label72.Width = 1.458333!
        '
        'fldRyoFtnJgn_01
        '
        Me.fldRyoFtnJgn_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRyoFtnJgn_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnJgn_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRyoFtnJgn_01.CanGrow = False
        Me.fldRyoFtnJgn_01.Height = 0.2083333!
        Me.fldRyoFtnJgn_01.Left = 1.665945!
        Me.fldRyoFtnJgn_01.MultiLine = False
        Me.fldRyoFtnJgn_01.Name = "fldRyoFtnJgn_01"
        Me.fldRyoFtnJgn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldRyoFtnJgn_01.Text = "9"
        Me.fldRyoFtnJgn_01.Top = 2.90625!
        Me.fldRyoFtnJgn_01.Width = 0.1770833!
        '
        'fldRyoFtnJgn_02
        '
        Me.fldRyoFtnJgn_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRyoFtnJgn_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnJgn_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRyoFtnJgn_02.CanGrow = False
    End Sub

End Class
