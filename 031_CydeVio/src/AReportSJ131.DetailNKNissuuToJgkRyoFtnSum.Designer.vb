Partial Public Class AReportSJ131
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'fldNKNissuu_01
        '
        Me.fldNKNissuu_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldNKNissuu_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKNissuu_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldNKNissuu_01.CanGrow = False
        Me.fldNKNissuu_01.Height = 0.2083333!
        Me.fldNKNissuu_01.Left = 5.844079!
        Me.fldNKNissuu_01.MultiLine = False
        Me.fldNKNissuu_01.Name = "fldNKNissuu_01"
        Me.fldNKNissuu_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mi" &
    "ddle; ddo-char-set: 1"
        Me.fldNKNissuu_01.Text = Nothing
        Me.fldNKNissuu_01.Top = 2.979134!
        Me.fldNKNissuu_01.Width = 0.1770833!
        '
        'fldNKNissuu_02
        '
        Me.fldNKNissuu_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKNissuu_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKNissuu_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKNissuu_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldNKNissuu_02.CanGrow = False
        Me.fldNKNissuu_02.Height = 0.2083333!
        Me.fldNKNissuu_02.Left = 6.021161!
        Me.fldNKNissuu_02.MultiLine = False
        Me.fldNKNissuu_02.Name = "fldNKNissuu_02"
        Me.fldNKNissuu_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mi" &
    "ddle; ddo-char-set: 1"
        Me.fldNKNissuu_02.Text = Nothing
        Me.fldNKNissuu_02.Top = 2.979134!
        Me.fldNKNissuu_02.Width = 0.1770833!
        '
        'Label191
        '
        Me.Label191.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label191.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label191.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label191.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label191.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label191.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label191.Height = 0.2083333!
        Me.Label191.HyperLink = Nothing
        Me.Label191.Left = 6.198245!
        Me.Label191.Name = "Label191"
        Me.Label191.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label191.Text = Nothing
        Me.Label191.Top = 2.979134!
        Me.Label191.Width = 0.5625!
        '
        'Line30
        '
        Me.Line30.Height = 0.208333!
        Me.Line30.Left = 6.198245!
        Me.Line30.LineWeight = 2.0!
        Me.Line30.Name = "Line30"
        Me.Line30.Top = 2.979134!
        Me.Line30.Width = 0.5625!
        Me.Line30.X1 = 6.198245!
        Me.Line30.X2 = 6.760745!
        Me.Line30.Y1 = 3.187467!
        Me.Line30.Y2 = 2.979134!
        '
        'fldNKJgyMei
        '
        Me.fldNKJgyMei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyMei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldNKJgyMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldNKJgyMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldNKJgyMei.CanGrow = False
        Me.fldNKJgyMei.Height = 0.2083333!
        Me.fldNKJgyMei.Left = 2.239912!
        Me.fldNKJgyMei.MultiLine = False
        Me.fldNKJgyMei.Name = "fldNKJgyMei"
        Me.fldNKJgyMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldNKJgyMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２"
        Me.fldNKJgyMei.Top = 3.187467!
        Me.fldNKJgyMei.Width = 4.520833!
        '
        'Label144
        '
        Me.Label144.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label144.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label144.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label144.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label144.Height = 0.1875!
        Me.Label144.HyperLink = Nothing
        Me.Label144.Left = 3.573245!
        Me.Label144.Name = "Label144"
        Me.Label144.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label144.Text = Nothing
        Me.Label144.Top = 4.354134!
        Me.Label144.Width = 0.1770833!
        '
        'Label145
        '
        Me.Label145.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label145.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label145.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label145.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label145.Height = 0.1875!
        Me.Label145.HyperLink = Nothing
        Me.Label145.Left = 3.750328!
        Me.Label145.Name = "Label145"
        Me.Label145.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label145.Text = Nothing
        Me.Label145.Top = 4.354134!
        Me.Label145.Width = 0.1770833!
        '
        'Label146
        '
        Me.Label146.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label146.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label146.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label146.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label146.Height = 0.1875!
        Me.Label146.HyperLink = Nothing
        Me.Label146.Left = 3.927412!
        Me.Label146.Name = "Label146"
        Me.Label146.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label146.Text = Nothing
        Me.Label146.Top = 4.354134!
        Me.Label146.Width = 0.1770833!
        '
        'Label147
        '
        Me.Label147.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label147.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label147.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label147.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label147.Height = 0.1875!
        Me.Label147.HyperLink = Nothing
        Me.Label147.Left = 4.104495!
        Me.Label147.Name = "Label147"
        Me.Label147.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label147.Text = Nothing
        Me.Label147.Top = 4.354134!
        Me.Label147.Width = 0.1770833!
        '
        'Label148
        '
        Me.Label148.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label148.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label148.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label148.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label148.Height = 0.1875!
        Me.Label148.HyperLink = Nothing
        Me.Label148.Left = 4.281579!
        Me.Label148.Name = "Label148"
        Me.Label148.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label148.Text = Nothing
        Me.Label148.Top = 4.354134!
        Me.Label148.Width = 0.1770833!
        '
        'Label149
        '
        Me.Label149.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label149.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label149.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label149.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label149.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label149.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label149.Height = 0.1875!
        Me.Label149.HyperLink = Nothing
        Me.Label149.Left = 4.458661!
        Me.Label149.Name = "Label149"
        Me.Label149.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label149.Text = Nothing
        Me.Label149.Top = 4.354134!
        Me.Label149.Width = 0.1770833!
        '
        'fldHyoTtlSum_01
        '
        Me.fldHyoTtlSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldHyoTtlSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_01.CanGrow = False
        Me.fldHyoTtlSum_01.Height = 0.1875!
        Me.fldHyoTtlSum_01.Left = 3.573245!
        Me.fldHyoTtlSum_01.MultiLine = False
        Me.fldHyoTtlSum_01.Name = "fldHyoTtlSum_01"
        Me.fldHyoTtlSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtlSum_01.Text = "99"
        Me.fldHyoTtlSum_01.Top = 4.541634!
        Me.fldHyoTtlSum_01.Width = 0.1873851!
        '
        'fldHyoTtlSum_02
        '
        Me.fldHyoTtlSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_02.CanGrow = False
        Me.fldHyoTtlSum_02.Height = 0.1875!
        Me.fldHyoTtlSum_02.Left = 3.750328!
        Me.fldHyoTtlSum_02.MultiLine = False
        Me.fldHyoTtlSum_02.Name = "fldHyoTtlSum_02"
        Me.fldHyoTtlSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtlSum_02.Text = Nothing
        Me.fldHyoTtlSum_02.Top = 4.541634!
        Me.fldHyoTtlSum_02.Width = 0.1770833!
        '
        'fldHyoTtlSum_03
        '
        Me.fldHyoTtlSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_03.CanGrow = False
        Me.fldHyoTtlSum_03.Height = 0.1875!
        Me.fldHyoTtlSum_03.Left = 3.927412!
        Me.fldHyoTtlSum_03.MultiLine = False
        Me.fldHyoTtlSum_03.Name = "fldHyoTtlSum_03"
        Me.fldHyoTtlSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtlSum_03.Text = Nothing
        Me.fldHyoTtlSum_03.Top = 4.541634!
        Me.fldHyoTtlSum_03.Width = 0.1770833!
        '
        'fldHyoTtlSum_04
        '
        Me.fldHyoTtlSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_04.CanGrow = False
        Me.fldHyoTtlSum_04.Height = 0.1875!
        Me.fldHyoTtlSum_04.Left = 4.104495!
        Me.fldHyoTtlSum_04.MultiLine = False
        Me.fldHyoTtlSum_04.Name = "fldHyoTtlSum_04"
        Me.fldHyoTtlSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtlSum_04.Text = Nothing
        Me.fldHyoTtlSum_04.Top = 4.541634!
        Me.fldHyoTtlSum_04.Width = 0.1770833!
        '
        'fldHyoTtlSum_05
        '
        Me.fldHyoTtlSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_05.CanGrow = False
        Me.fldHyoTtlSum_05.Height = 0.1875!
        Me.fldHyoTtlSum_05.Left = 4.281579!
        Me.fldHyoTtlSum_05.MultiLine = False
        Me.fldHyoTtlSum_05.Name = "fldHyoTtlSum_05"
        Me.fldHyoTtlSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtlSum_05.Text = Nothing
        Me.fldHyoTtlSum_05.Top = 4.541634!
        Me.fldHyoTtlSum_05.Width = 0.1770833!
        '
        'fldHyoTtlSum_06
        '
        Me.fldHyoTtlSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldHyoTtlSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_06.CanGrow = False
        Me.fldHyoTtlSum_06.Height = 0.1875!
        Me.fldHyoTtlSum_06.Left = 4.458661!
        Me.fldHyoTtlSum_06.MultiLine = False
        Me.fldHyoTtlSum_06.Name = "fldHyoTtlSum_06"
        Me.fldHyoTtlSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtlSum_06.Text = Nothing
        Me.fldHyoTtlSum_06.Top = 4.541634!
        Me.fldHyoTtlSum_06.Width = 0.1770833!
        '
        'Label157
        '
        Me.Label157.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label157.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label157.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label157.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label157.Height = 0.1875!
        Me.Label157.HyperLink = Nothing
        Me.Label157.Left = 3.573245!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label157.Text = Nothing
        Me.Label157.Top = 4.729134!
        Me.Label157.Width = 0.1770833!
        '
        'Label158
        '
        Me.Label158.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label158.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label158.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label158.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label158.Height = 0.1875!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 3.750328!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label158.Text = Nothing
        Me.Label158.Top = 4.729134!
        Me.Label158.Width = 0.1770833!
        '
        'Label159
        '
        Me.Label159.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label159.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label159.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label159.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label159.Height = 0.1875!
        Me.Label159.HyperLink = Nothing
        Me.Label159.Left = 3.927412!
        Me.Label159.Name = "Label159"
        Me.Label159.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label159.Text = Nothing
        Me.Label159.Top = 4.729134!
        Me.Label159.Width = 0.1770833!
        '
        'Label160
        '
        Me.Label160.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label160.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label160.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label160.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label160.Height = 0.1875!
        Me.Label160.HyperLink = Nothing
        Me.Label160.Left = 4.104495!
        Me.Label160.Name = "Label160"
        Me.Label160.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label160.Text = Nothing
        Me.Label160.Top = 4.729134!
        Me.Label160.Width = 0.1770833!
        '
        'Label161
        '
        Me.Label161.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label161.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label161.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label161.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label161.Height = 0.1875!
        Me.Label161.HyperLink = Nothing
        Me.Label161.Left = 4.281579!
        Me.Label161.Name = "Label161"
        Me.Label161.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label161.Text = Nothing
        Me.Label161.Top = 4.729134!
        Me.Label161.Width = 0.1770833!
        '
        'Label162
        '
        Me.Label162.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label162.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label162.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label162.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label162.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label162.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label162.Height = 0.1875!
        Me.Label162.HyperLink = Nothing
        Me.Label162.Left = 4.458661!
        Me.Label162.Name = "Label162"
        Me.Label162.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label162.Text = Nothing
        Me.Label162.Top = 4.729134!
        Me.Label162.Width = 0.1770833!
        '
        'Label164
        '
        Me.Label164.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label164.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label164.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label164.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label164.Height = 0.1875!
        Me.Label164.HyperLink = Nothing
        Me.Label164.Left = 3.573245!
        Me.Label164.Name = "Label164"
        Me.Label164.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label164.Text = Nothing
        Me.Label164.Top = 4.916634!
        Me.Label164.Width = 0.1770833!
        '
        'Label165
        '
        Me.Label165.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label165.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label165.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label165.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label165.Height = 0.1875!
        Me.Label165.HyperLink = Nothing
        Me.Label165.Left = 3.750328!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label165.Text = Nothing
        Me.Label165.Top = 4.916634!
        Me.Label165.Width = 0.1770833!
        '
        'Label166
        '
        Me.Label166.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label166.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label166.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label166.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label166.Height = 0.1875!
        Me.Label166.HyperLink = Nothing
        Me.Label166.Left = 3.927412!
        Me.Label166.Name = "Label166"
        Me.Label166.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label166.Text = Nothing
        Me.Label166.Top = 4.916634!
        Me.Label166.Width = 0.1770833!
        '
        'Label167
        '
        Me.Label167.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label167.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label167.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label167.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label167.Height = 0.1875!
        Me.Label167.HyperLink = Nothing
        Me.Label167.Left = 4.104495!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label167.Text = Nothing
        Me.Label167.Top = 4.916634!
        Me.Label167.Width = 0.1770833!
        '
        'Label168
        '
        Me.Label168.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label168.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label168.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label168.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label168.Height = 0.1875!
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 4.281579!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label168.Text = Nothing
        Me.Label168.Top = 4.916634!
        Me.Label168.Width = 0.1770833!
        '
        'Label169
        '
        Me.Label169.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label169.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label169.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label169.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label169.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label169.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label169.Height = 0.1875!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 4.458661!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label169.Text = Nothing
        Me.Label169.Top = 4.916634!
        Me.Label169.Width = 0.1770833!
        '
        'fldJgnCyoSum_01
        '
        Me.fldJgnCyoSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgnCyoSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_01.CanGrow = False
        Me.fldJgnCyoSum_01.Height = 0.1875!
        Me.fldJgnCyoSum_01.Left = 3.573245!
        Me.fldJgnCyoSum_01.MultiLine = False
        Me.fldJgnCyoSum_01.Name = "fldJgnCyoSum_01"
        Me.fldJgnCyoSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldJgnCyoSum_01.Text = Nothing
        Me.fldJgnCyoSum_01.Top = 5.104134!
        Me.fldJgnCyoSum_01.Width = 0.1873851!
        '
        'fldJgnCyoSum_02
        '
        Me.fldJgnCyoSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_02.CanGrow = False
        Me.fldJgnCyoSum_02.Height = 0.1875!
        Me.fldJgnCyoSum_02.Left = 3.750328!
        Me.fldJgnCyoSum_02.MultiLine = False
        Me.fldJgnCyoSum_02.Name = "fldJgnCyoSum_02"
        Me.fldJgnCyoSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldJgnCyoSum_02.Text = Nothing
        Me.fldJgnCyoSum_02.Top = 5.104134!
        Me.fldJgnCyoSum_02.Width = 0.1770833!
        '
        'fldJgnCyoSum_03
        '
        Me.fldJgnCyoSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_03.CanGrow = False
        Me.fldJgnCyoSum_03.Height = 0.1875!
        Me.fldJgnCyoSum_03.Left = 3.927412!
        Me.fldJgnCyoSum_03.MultiLine = False
        Me.fldJgnCyoSum_03.Name = "fldJgnCyoSum_03"
        Me.fldJgnCyoSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldJgnCyoSum_03.Text = Nothing
        Me.fldJgnCyoSum_03.Top = 5.104134!
        Me.fldJgnCyoSum_03.Width = 0.1770833!
        '
        'fldJgnCyoSum_04
        '
        Me.fldJgnCyoSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_04.CanGrow = False
        Me.fldJgnCyoSum_04.Height = 0.1875!
        Me.fldJgnCyoSum_04.Left = 4.104495!
        Me.fldJgnCyoSum_04.MultiLine = False
        Me.fldJgnCyoSum_04.Name = "fldJgnCyoSum_04"
        Me.fldJgnCyoSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldJgnCyoSum_04.Text = Nothing
        Me.fldJgnCyoSum_04.Top = 5.104134!
        Me.fldJgnCyoSum_04.Width = 0.1770833!
        '
        'fldJgnCyoSum_05
        '
        Me.fldJgnCyoSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_05.CanGrow = False
        Me.fldJgnCyoSum_05.Height = 0.1875!
        Me.fldJgnCyoSum_05.Left = 4.281579!
        Me.fldJgnCyoSum_05.MultiLine = False
        Me.fldJgnCyoSum_05.Name = "fldJgnCyoSum_05"
        Me.fldJgnCyoSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldJgnCyoSum_05.Text = Nothing
        Me.fldJgnCyoSum_05.Top = 5.104134!
        Me.fldJgnCyoSum_05.Width = 0.1770833!
        '
        'fldJgnCyoSum_06
        '
        Me.fldJgnCyoSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgnCyoSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_06.CanGrow = False
        Me.fldJgnCyoSum_06.Height = 0.1875!
        Me.fldJgnCyoSum_06.Left = 4.458661!
        Me.fldJgnCyoSum_06.MultiLine = False
        Me.fldJgnCyoSum_06.Name = "fldJgnCyoSum_06"
        Me.fldJgnCyoSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldJgnCyoSum_06.Text = Nothing
        Me.fldJgnCyoSum_06.Top = 5.104134!
        Me.fldJgnCyoSum_06.Width = 0.1770833!
        '
        'fldCyoRyoFtnSum_01
        '
        Me.fldCyoRyoFtnSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldCyoRyoFtnSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldCyoRyoFtnSum_01.CanGrow = False
        Me.fldCyoRyoFtnSum_01.Height = 0.1875!
        Me.fldCyoRyoFtnSum_01.Left = 3.573245!
        Me.fldCyoRyoFtnSum_01.MultiLine = False
        Me.fldCyoRyoFtnSum_01.Name = "fldCyoRyoFtnSum_01"
        Me.fldCyoRyoFtnSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldCyoRyoFtnSum_01.Text = Nothing
        Me.fldCyoRyoFtnSum_01.Top = 5.291634!
        Me.fldCyoRyoFtnSum_01.Width = 0.1873851!
        '
        'fldCyoRyoFtnSum_02
        '
        Me.fldCyoRyoFtnSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtnSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldCyoRyoFtnSum_02.CanGrow = False
        Me.fldCyoRyoFtnSum_02.Height = 0.1875!
        Me.fldCyoRyoFtnSum_02.Left = 3.750328!
        Me.fldCyoRyoFtnSum_02.MultiLine = False
        Me.fldCyoRyoFtnSum_02.Name = "fldCyoRyoFtnSum_02"
        Me.fldCyoRyoFtnSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldCyoRyoFtnSum_02.Text = Nothing
        Me.fldCyoRyoFtnSum_02.Top = 5.291634!
        Me.fldCyoRyoFtnSum_02.Width = 0.1770833!
        '
        'fldCyoRyoFtnSum_03
        '
        Me.fldCyoRyoFtnSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtnSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldCyoRyoFtnSum_03.CanGrow = False
        Me.fldCyoRyoFtnSum_03.Height = 0.1875!
        Me.fldCyoRyoFtnSum_03.Left = 3.927412!
        Me.fldCyoRyoFtnSum_03.MultiLine = False
        Me.fldCyoRyoFtnSum_03.Name = "fldCyoRyoFtnSum_03"
        Me.fldCyoRyoFtnSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldCyoRyoFtnSum_03.Text = Nothing
        Me.fldCyoRyoFtnSum_03.Top = 5.291634!
        Me.fldCyoRyoFtnSum_03.Width = 0.1770833!
        '
        'fldCyoRyoFtnSum_04
        '
        Me.fldCyoRyoFtnSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtnSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldCyoRyoFtnSum_04.CanGrow = False
        Me.fldCyoRyoFtnSum_04.Height = 0.1875!
        Me.fldCyoRyoFtnSum_04.Left = 4.104495!
        Me.fldCyoRyoFtnSum_04.MultiLine = False
        Me.fldCyoRyoFtnSum_04.Name = "fldCyoRyoFtnSum_04"
        Me.fldCyoRyoFtnSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldCyoRyoFtnSum_04.Text = Nothing
        Me.fldCyoRyoFtnSum_04.Top = 5.291634!
        Me.fldCyoRyoFtnSum_04.Width = 0.1770833!
        '
        'fldCyoRyoFtnSum_05
        '
        Me.fldCyoRyoFtnSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtnSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldCyoRyoFtnSum_05.CanGrow = False
        Me.fldCyoRyoFtnSum_05.Height = 0.1875!
        Me.fldCyoRyoFtnSum_05.Left = 4.281579!
        Me.fldCyoRyoFtnSum_05.MultiLine = False
        Me.fldCyoRyoFtnSum_05.Name = "fldCyoRyoFtnSum_05"
        Me.fldCyoRyoFtnSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldCyoRyoFtnSum_05.Text = Nothing
        Me.fldCyoRyoFtnSum_05.Top = 5.291634!
        Me.fldCyoRyoFtnSum_05.Width = 0.1770833!
        '
        'fldCyoRyoFtnSum_06
        '
        Me.fldCyoRyoFtnSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtnSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldCyoRyoFtnSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldCyoRyoFtnSum_06.CanGrow = False
        Me.fldCyoRyoFtnSum_06.Height = 0.1875!
        Me.fldCyoRyoFtnSum_06.Left = 4.458661!
        Me.fldCyoRyoFtnSum_06.MultiLine = False
        Me.fldCyoRyoFtnSum_06.Name = "fldCyoRyoFtnSum_06"
        Me.fldCyoRyoFtnSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldCyoRyoFtnSum_06.Text = Nothing
        Me.fldCyoRyoFtnSum_06.Top = 5.291634!
        Me.fldCyoRyoFtnSum_06.Width = 0.1770833!
        '
        'fldJgkRyoFtnSum_01
        '
        Me.fldJgkRyoFtnSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgkRyoFtnSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgkRyoFtnSum_01.CanGrow = False
        Me.fldJgkRyoFtnSum_01.Height = 0.1875!
        Me.fldJgkRyoFtnSum_01.Left = 3.573245!
        Me.fldJgkRyoFtnSum_01.MultiLine = False
        Me.fldJgkRyoFtnSum_01.Name = "fldJgkRyoFtnSum_01"
        Me.fldJgkRyoFtnSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldJgkRyoFtnSum_01.Text = Nothing
        Me.fldJgkRyoFtnSum_01.Top = 5.479134!
        Me.fldJgkRyoFtnSum_01.Width = 0.1873851!
        '
        'fldJgkRyoFtnSum_02
        '
        Me.fldJgkRyoFtnSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtnSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgkRyoFtnSum_02.CanGrow = False
        Me.fldJgkRyoFtnSum_02.Height = 0.1875!
        Me.fldJgkRyoFtnSum_02.Left = 3.750328!
        Me.fldJgkRyoFtnSum_02.MultiLine = False
        Me.fldJgkRyoFtnSum_02.Name = "fldJgkRyoFtnSum_02"
        Me.fldJgkRyoFtnSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldJgkRyoFtnSum_02.Text = Nothing
        Me.fldJgkRyoFtnSum_02.Top = 5.479134!
        Me.fldJgkRyoFtnSum_02.Width = 0.1770833!
        '
        'fldJgkRyoFtnSum_03
        '
        Me.fldJgkRyoFtnSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtnSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgkRyoFtnSum_03.CanGrow = False
        Me.fldJgkRyoFtnSum_03.Height = 0.1875!
        Me.fldJgkRyoFtnSum_03.Left = 3.927412!
        Me.fldJgkRyoFtnSum_03.MultiLine = False
        Me.fldJgkRyoFtnSum_03.Name = "fldJgkRyoFtnSum_03"
        Me.fldJgkRyoFtnSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldJgkRyoFtnSum_03.Text = Nothing
        Me.fldJgkRyoFtnSum_03.Top = 5.479134!
        Me.fldJgkRyoFtnSum_03.Width = 0.1770833!
        '
        'fldJgkRyoFtnSum_04
        '
        Me.fldJgkRyoFtnSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtnSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgkRyoFtnSum_04.CanGrow = False
        Me.fldJgkRyoFtnSum_04.Height = 0.1875!
        Me.fldJgkRyoFtnSum_04.Left = 4.104495!
        Me.fldJgkRyoFtnSum_04.MultiLine = False
        Me.fldJgkRyoFtnSum_04.Name = "fldJgkRyoFtnSum_04"
        Me.fldJgkRyoFtnSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldJgkRyoFtnSum_04.Text = Nothing
        Me.fldJgkRyoFtnSum_04.Top = 5.479134!
        Me.fldJgkRyoFtnSum_04.Width = 0.1770833!
        '
        'fldJgkRyoFtnSum_05
        '
        Me.fldJgkRyoFtnSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtnSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJgkRyoFtnSum_05.CanGrow = False
        Me.fldJgkRyoFtnSum_05.Height = 0.1875!
        Me.fldJgkRyoFtnSum_05.Left = 4.281579!
        Me.fldJgkRyoFtnSum_05.MultiLine = False
    End Sub

End Class
