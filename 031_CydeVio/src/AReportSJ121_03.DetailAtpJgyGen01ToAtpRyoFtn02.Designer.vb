Partial Public Class AReportSJ121_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        '
        'Label190
        '
        Me.Label190.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label190.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label190.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label190.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label190.Height = 0.375!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 0.3955052!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle; d"& _ 
    "do-char-set: 1"
        Me.Label190.Text = "Ａ型減免"
        Me.Label190.Top = 4.740551!
        Me.Label190.Width = 0.4164371!
        '
        'Label171
        '
        Me.Label171.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label171.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label171.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label171.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label171.Height = 0.1875!
        Me.Label171.HyperLink = Nothing
        Me.Label171.Left = 0.7913386!
        Me.Label171.Name = "Label171"
        Me.Label171.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label171.Text = "事業者減免額"
        Me.Label171.Top = 4.740551!
        Me.Label171.Width = 0.65625!
        '
        'Label172
        '
        Me.Label172.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label172.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label172.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label172.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label172.Height = 0.1875!
        Me.Label172.HyperLink = Nothing
        Me.Label172.Left = 0.7913386!
        Me.Label172.Name = "Label172"
        Me.Label172.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: left; vertical-align: middle"
        Me.Label172.Text = "減免後利用者負担額"
        Me.Label172.Top = 4.928051!
        Me.Label172.Width = 0.6666667!
        '
        'Label173
        '
        Me.Label173.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label173.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label173.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label173.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label173.Height = 0.1875!
        Me.Label173.HyperLink = Nothing
        Me.Label173.Left = 0.3952756!
        Me.Label173.Name = "Label173"
        Me.Label173.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label173.Text = "調整後利用者負担額"
        Me.Label173.Top = 5.115355!
        Me.Label173.Width = 1.052083!
        '
        'Label174
        '
        Me.Label174.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label174.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label174.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label174.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label174.Height = 0.1875!
        Me.Label174.HyperLink = Nothing
        Me.Label174.Left = 0.3952756!
        Me.Label174.Name = "Label174"
        Me.Label174.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 6pt; text-align: center; vertical-align: middle"
        Me.Label174.Text = "上限額管理後利用者負担額"
        Me.Label174.Top = 5.302855!
        Me.Label174.Width = 1.052083!
        '
        'Label186
        '
        Me.Label186.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label186.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label186.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label186.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label186.Height = 0.1875!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 0.3952756!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label186.Text = "決定利用者負担額"
        Me.Label186.Top = 5.490158!
        Me.Label186.Width = 1.052083!
        '
        'Label189
        '
        Me.Label189.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label189.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label189.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label189.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label189.Height = 0.375!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 0.3952756!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label189.Text = "請求額"
        Me.Label189.Top = 5.677658!
        Me.Label189.Width = 0.3958333!
        '
        'Label175
        '
        Me.Label175.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label175.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label175.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label175.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label175.Height = 0.1875!
        Me.Label175.HyperLink = Nothing
        Me.Label175.Left = 0.791109!
        Me.Label175.Name = "Label175"
        Me.Label175.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label175.Text = "給付費"
        Me.Label175.Top = 5.677658!
        Me.Label175.Width = 0.65625!
        '
        'Label176
        '
        Me.Label176.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label176.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label176.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label176.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label176.Height = 0.1875!
        Me.Label176.HyperLink = Nothing
        Me.Label176.Left = 0.791109!
        Me.Label176.Name = "Label176"
        Me.Label176.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label176.Text = "特別対策費"
        Me.Label176.Top = 5.865158!
        Me.Label176.Width = 0.65625!
        '
        'Label177
        '
        Me.Label177.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label177.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label177.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label177.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label177.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label177.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label177.Height = 0.1875!
        Me.Label177.HyperLink = Nothing
        Me.Label177.Left = 0.3952756!
        Me.Label177.Name = "Label177"
        Me.Label177.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label177.Text = "自治体助成分請求額"
        Me.Label177.Top = 6.052756!
        Me.Label177.Width = 1.052083!
        '
        'fldAtpJgyGen01_02
        '
        Me.fldAtpJgyGen01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGen01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGen01_02.CanGrow = False
        Me.fldAtpJgyGen01_02.Height = 0.1875!
        Me.fldAtpJgyGen01_02.Left = 1.624672!
        Me.fldAtpJgyGen01_02.MultiLine = False
        Me.fldAtpJgyGen01_02.Name = "fldAtpJgyGen01_02"
        Me.fldAtpJgyGen01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGen01_02.Text = Nothing
        Me.fldAtpJgyGen01_02.Top = 4.740551!
        Me.fldAtpJgyGen01_02.Width = 0.1770833!
        '
        'fldAtpJgyGen01_03
        '
        Me.fldAtpJgyGen01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGen01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGen01_03.CanGrow = False
        Me.fldAtpJgyGen01_03.Height = 0.1875!
        Me.fldAtpJgyGen01_03.Left = 1.801755!
        Me.fldAtpJgyGen01_03.MultiLine = False
        Me.fldAtpJgyGen01_03.Name = "fldAtpJgyGen01_03"
        Me.fldAtpJgyGen01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGen01_03.Text = Nothing
        Me.fldAtpJgyGen01_03.Top = 4.740551!
        Me.fldAtpJgyGen01_03.Width = 0.1770833!
        '
        'fldAtpJgyGen01_04
        '
        Me.fldAtpJgyGen01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGen01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGen01_04.CanGrow = False
        Me.fldAtpJgyGen01_04.Height = 0.1875!
        Me.fldAtpJgyGen01_04.Left = 1.978839!
        Me.fldAtpJgyGen01_04.MultiLine = False
        Me.fldAtpJgyGen01_04.Name = "fldAtpJgyGen01_04"
        Me.fldAtpJgyGen01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGen01_04.Text = Nothing
        Me.fldAtpJgyGen01_04.Top = 4.740551!
        Me.fldAtpJgyGen01_04.Width = 0.1770833!
        '
        'fldAtpJgyGen01_05
        '
        Me.fldAtpJgyGen01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGen01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGen01_05.CanGrow = False
        Me.fldAtpJgyGen01_05.Height = 0.1875!
        Me.fldAtpJgyGen01_05.Left = 2.155922!
        Me.fldAtpJgyGen01_05.MultiLine = False
        Me.fldAtpJgyGen01_05.Name = "fldAtpJgyGen01_05"
        Me.fldAtpJgyGen01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGen01_05.Text = Nothing
        Me.fldAtpJgyGen01_05.Top = 4.740551!
        Me.fldAtpJgyGen01_05.Width = 0.1770833!
        '
        'fldAtpJgyGen01_06
        '
        Me.fldAtpJgyGen01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGen01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGen01_06.CanGrow = False
        Me.fldAtpJgyGen01_06.Height = 0.1875!
        Me.fldAtpJgyGen01_06.Left = 2.333005!
        Me.fldAtpJgyGen01_06.MultiLine = False
        Me.fldAtpJgyGen01_06.Name = "fldAtpJgyGen01_06"
        Me.fldAtpJgyGen01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGen01_06.Text = Nothing
        Me.fldAtpJgyGen01_06.Top = 4.740551!
        Me.fldAtpJgyGen01_06.Width = 0.1770833!
        '
        'fldAtpJgyGen02_01
        '
        Me.fldAtpJgyGen02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGen02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGen02_01.CanGrow = False
        Me.fldAtpJgyGen02_01.Height = 0.1875!
        Me.fldAtpJgyGen02_01.Left = 2.510089!
        Me.fldAtpJgyGen02_01.MultiLine = False
        Me.fldAtpJgyGen02_01.Name = "fldAtpJgyGen02_01"
        Me.fldAtpJgyGen02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGen02_01.Text = Nothing
        Me.fldAtpJgyGen02_01.Top = 4.740551!
        Me.fldAtpJgyGen02_01.Width = 0.1876801!
        '
        'fldAtpJgyGen02_02
        '
        Me.fldAtpJgyGen02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGen02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGen02_02.CanGrow = False
        Me.fldAtpJgyGen02_02.Height = 0.1875!
        Me.fldAtpJgyGen02_02.Left = 2.687172!
        Me.fldAtpJgyGen02_02.MultiLine = False
        Me.fldAtpJgyGen02_02.Name = "fldAtpJgyGen02_02"
        Me.fldAtpJgyGen02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGen02_02.Text = Nothing
        Me.fldAtpJgyGen02_02.Top = 4.740551!
        Me.fldAtpJgyGen02_02.Width = 0.1770833!
        '
        'fldAtpJgyGen02_03
        '
        Me.fldAtpJgyGen02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGen02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGen02_03.CanGrow = False
        Me.fldAtpJgyGen02_03.Height = 0.1875!
        Me.fldAtpJgyGen02_03.Left = 2.864255!
        Me.fldAtpJgyGen02_03.MultiLine = False
        Me.fldAtpJgyGen02_03.Name = "fldAtpJgyGen02_03"
        Me.fldAtpJgyGen02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGen02_03.Text = Nothing
        Me.fldAtpJgyGen02_03.Top = 4.740551!
        Me.fldAtpJgyGen02_03.Width = 0.1770833!
        '
        'fldAtpJgyGen02_04
        '
        Me.fldAtpJgyGen02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGen02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGen02_04.CanGrow = False
        Me.fldAtpJgyGen02_04.Height = 0.1875!
        Me.fldAtpJgyGen02_04.Left = 3.041339!
        Me.fldAtpJgyGen02_04.MultiLine = False
        Me.fldAtpJgyGen02_04.Name = "fldAtpJgyGen02_04"
        Me.fldAtpJgyGen02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGen02_04.Text = Nothing
        Me.fldAtpJgyGen02_04.Top = 4.740551!
        Me.fldAtpJgyGen02_04.Width = 0.1770833!
        '
        'fldAtpJgyGen02_05
        '
        Me.fldAtpJgyGen02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGen02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGen02_05.CanGrow = False
        Me.fldAtpJgyGen02_05.Height = 0.1875!
        Me.fldAtpJgyGen02_05.Left = 3.218422!
        Me.fldAtpJgyGen02_05.MultiLine = False
        Me.fldAtpJgyGen02_05.Name = "fldAtpJgyGen02_05"
        Me.fldAtpJgyGen02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGen02_05.Text = Nothing
        Me.fldAtpJgyGen02_05.Top = 4.740551!
        Me.fldAtpJgyGen02_05.Width = 0.1770833!
        '
        'fldAtpJgyGen02_06
        '
        Me.fldAtpJgyGen02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGen02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGen02_06.CanGrow = False
        Me.fldAtpJgyGen02_06.Height = 0.1875!
        Me.fldAtpJgyGen02_06.Left = 3.395505!
        Me.fldAtpJgyGen02_06.MultiLine = False
        Me.fldAtpJgyGen02_06.Name = "fldAtpJgyGen02_06"
        Me.fldAtpJgyGen02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGen02_06.Text = Nothing
        Me.fldAtpJgyGen02_06.Top = 4.740551!
        Me.fldAtpJgyGen02_06.Width = 0.1770833!
        '
        'fldAtpJgyGen03_01
        '
        Me.fldAtpJgyGen03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGen03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGen03_01.CanGrow = False
        Me.fldAtpJgyGen03_01.Height = 0.1875!
        Me.fldAtpJgyGen03_01.Left = 3.572589!
        Me.fldAtpJgyGen03_01.MultiLine = False
        Me.fldAtpJgyGen03_01.Name = "fldAtpJgyGen03_01"
        Me.fldAtpJgyGen03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGen03_01.Text = Nothing
        Me.fldAtpJgyGen03_01.Top = 4.740551!
        Me.fldAtpJgyGen03_01.Width = 0.1873849!
        '
        'fldAtpJgyGen03_02
        '
        Me.fldAtpJgyGen03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGen03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGen03_02.CanGrow = False
        Me.fldAtpJgyGen03_02.Height = 0.1875!
        Me.fldAtpJgyGen03_02.Left = 3.749672!
        Me.fldAtpJgyGen03_02.MultiLine = False
        Me.fldAtpJgyGen03_02.Name = "fldAtpJgyGen03_02"
        Me.fldAtpJgyGen03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGen03_02.Text = Nothing
        Me.fldAtpJgyGen03_02.Top = 4.740551!
        Me.fldAtpJgyGen03_02.Width = 0.1770833!
        '
        'fldAtpJgyGen03_03
        '
        Me.fldAtpJgyGen03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGen03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGen03_03.CanGrow = False
        Me.fldAtpJgyGen03_03.Height = 0.1875!
        Me.fldAtpJgyGen03_03.Left = 3.926755!
        Me.fldAtpJgyGen03_03.MultiLine = False
        Me.fldAtpJgyGen03_03.Name = "fldAtpJgyGen03_03"
        Me.fldAtpJgyGen03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGen03_03.Text = Nothing
        Me.fldAtpJgyGen03_03.Top = 4.740551!
        Me.fldAtpJgyGen03_03.Width = 0.1770833!
        '
        'fldAtpJgyGen03_04
        '
        Me.fldAtpJgyGen03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGen03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGen03_04.CanGrow = False
        Me.fldAtpJgyGen03_04.Height = 0.1875!
        Me.fldAtpJgyGen03_04.Left = 4.103839!
        Me.fldAtpJgyGen03_04.MultiLine = False
        Me.fldAtpJgyGen03_04.Name = "fldAtpJgyGen03_04"
        Me.fldAtpJgyGen03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGen03_04.Text = Nothing
        Me.fldAtpJgyGen03_04.Top = 4.740551!
        Me.fldAtpJgyGen03_04.Width = 0.1770833!
        '
        'fldAtpJgyGen03_05
        '
        Me.fldAtpJgyGen03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGen03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGen03_05.CanGrow = False
        Me.fldAtpJgyGen03_05.Height = 0.1875!
        Me.fldAtpJgyGen03_05.Left = 4.280922!
        Me.fldAtpJgyGen03_05.MultiLine = False
        Me.fldAtpJgyGen03_05.Name = "fldAtpJgyGen03_05"
        Me.fldAtpJgyGen03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGen03_05.Text = Nothing
        Me.fldAtpJgyGen03_05.Top = 4.740551!
        Me.fldAtpJgyGen03_05.Width = 0.1770833!
        '
        'fldAtpJgyGen03_06
        '
        Me.fldAtpJgyGen03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGen03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGen03_06.CanGrow = False
        Me.fldAtpJgyGen03_06.Height = 0.1875!
        Me.fldAtpJgyGen03_06.Left = 4.458005!
        Me.fldAtpJgyGen03_06.MultiLine = False
        Me.fldAtpJgyGen03_06.Name = "fldAtpJgyGen03_06"
        Me.fldAtpJgyGen03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGen03_06.Text = Nothing
        Me.fldAtpJgyGen03_06.Top = 4.740551!
        Me.fldAtpJgyGen03_06.Width = 0.1770833!
        '
        'fldAtpJgyGen04_01
        '
        Me.fldAtpJgyGen04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGen04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGen04_01.CanGrow = False
        Me.fldAtpJgyGen04_01.Height = 0.1875!
        Me.fldAtpJgyGen04_01.Left = 4.635089!
        Me.fldAtpJgyGen04_01.MultiLine = False
        Me.fldAtpJgyGen04_01.Name = "fldAtpJgyGen04_01"
        Me.fldAtpJgyGen04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGen04_01.Text = Nothing
        Me.fldAtpJgyGen04_01.Top = 4.740551!
        Me.fldAtpJgyGen04_01.Width = 0.1874831!
        '
        'fldAtpJgyGen04_02
        '
        Me.fldAtpJgyGen04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGen04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGen04_02.CanGrow = False
        Me.fldAtpJgyGen04_02.Height = 0.1875!
        Me.fldAtpJgyGen04_02.Left = 4.812172!
        Me.fldAtpJgyGen04_02.MultiLine = False
        Me.fldAtpJgyGen04_02.Name = "fldAtpJgyGen04_02"
        Me.fldAtpJgyGen04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGen04_02.Text = Nothing
        Me.fldAtpJgyGen04_02.Top = 4.740551!
        Me.fldAtpJgyGen04_02.Width = 0.1770833!
        '
        'fldAtpJgyGen04_03
        '
        Me.fldAtpJgyGen04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGen04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGen04_03.CanGrow = False
        Me.fldAtpJgyGen04_03.Height = 0.1875!
        Me.fldAtpJgyGen04_03.Left = 4.989255!
        Me.fldAtpJgyGen04_03.MultiLine = False
        Me.fldAtpJgyGen04_03.Name = "fldAtpJgyGen04_03"
        Me.fldAtpJgyGen04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGen04_03.Text = Nothing
        Me.fldAtpJgyGen04_03.Top = 4.740551!
        Me.fldAtpJgyGen04_03.Width = 0.1770833!
        '
        'fldAtpJgyGen04_04
        '
        Me.fldAtpJgyGen04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGen04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGen04_04.CanGrow = False
        Me.fldAtpJgyGen04_04.Height = 0.1875!
        Me.fldAtpJgyGen04_04.Left = 5.166339!
        Me.fldAtpJgyGen04_04.MultiLine = False
        Me.fldAtpJgyGen04_04.Name = "fldAtpJgyGen04_04"
        Me.fldAtpJgyGen04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGen04_04.Text = Nothing
        Me.fldAtpJgyGen04_04.Top = 4.740551!
        Me.fldAtpJgyGen04_04.Width = 0.1770833!
        '
        'fldAtpJgyGen04_05
        '
        Me.fldAtpJgyGen04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGen04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGen04_05.CanGrow = False
        Me.fldAtpJgyGen04_05.Height = 0.1875!
        Me.fldAtpJgyGen04_05.Left = 5.343422!
        Me.fldAtpJgyGen04_05.MultiLine = False
        Me.fldAtpJgyGen04_05.Name = "fldAtpJgyGen04_05"
        Me.fldAtpJgyGen04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGen04_05.Text = Nothing
        Me.fldAtpJgyGen04_05.Top = 4.740551!
        Me.fldAtpJgyGen04_05.Width = 0.1770833!
        '
        'fldAtpJgyGen04_06
        '
        Me.fldAtpJgyGen04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGen04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGen04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGen04_06.CanGrow = False
        Me.fldAtpJgyGen04_06.Height = 0.1875!
        Me.fldAtpJgyGen04_06.Left = 5.520505!
        Me.fldAtpJgyGen04_06.MultiLine = False
        Me.fldAtpJgyGen04_06.Name = "fldAtpJgyGen04_06"
        Me.fldAtpJgyGen04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGen04_06.Text = Nothing
        Me.fldAtpJgyGen04_06.Top = 4.740551!
        Me.fldAtpJgyGen04_06.Width = 0.1770833!
        '
        'fldAtpJgyGenSum_01
        '
        Me.fldAtpJgyGenSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGenSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGenSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGenSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGenSum_01.CanGrow = False
        Me.fldAtpJgyGenSum_01.Height = 0.1875!
        Me.fldAtpJgyGenSum_01.Left = 5.697589!
        Me.fldAtpJgyGenSum_01.MultiLine = False
        Me.fldAtpJgyGenSum_01.Name = "fldAtpJgyGenSum_01"
        Me.fldAtpJgyGenSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGenSum_01.Text = Nothing
        Me.fldAtpJgyGenSum_01.Top = 4.740551!
        Me.fldAtpJgyGenSum_01.Width = 0.1875818!
        '
        'fldAtpJgyGenSum_02
        '
        Me.fldAtpJgyGenSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGenSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGenSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGenSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGenSum_02.CanGrow = False
        Me.fldAtpJgyGenSum_02.Height = 0.1875!
        Me.fldAtpJgyGenSum_02.Left = 5.874672!
        Me.fldAtpJgyGenSum_02.MultiLine = False
        Me.fldAtpJgyGenSum_02.Name = "fldAtpJgyGenSum_02"
        Me.fldAtpJgyGenSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGenSum_02.Text = Nothing
        Me.fldAtpJgyGenSum_02.Top = 4.740551!
        Me.fldAtpJgyGenSum_02.Width = 0.1770833!
        '
        'fldAtpJgyGenSum_03
        '
        Me.fldAtpJgyGenSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGenSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGenSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGenSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGenSum_03.CanGrow = False
        Me.fldAtpJgyGenSum_03.Height = 0.1875!
        Me.fldAtpJgyGenSum_03.Left = 6.051755!
        Me.fldAtpJgyGenSum_03.MultiLine = False
        Me.fldAtpJgyGenSum_03.Name = "fldAtpJgyGenSum_03"
        Me.fldAtpJgyGenSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGenSum_03.Text = Nothing
        Me.fldAtpJgyGenSum_03.Top = 4.740551!
        Me.fldAtpJgyGenSum_03.Width = 0.1770833!
        '
        'fldAtpJgyGenSum_04
        '
        Me.fldAtpJgyGenSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGenSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGenSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGenSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGenSum_04.CanGrow = False
        Me.fldAtpJgyGenSum_04.Height = 0.1875!
        Me.fldAtpJgyGenSum_04.Left = 6.228839!
        Me.fldAtpJgyGenSum_04.MultiLine = False
        Me.fldAtpJgyGenSum_04.Name = "fldAtpJgyGenSum_04"
        Me.fldAtpJgyGenSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGenSum_04.Text = Nothing
        Me.fldAtpJgyGenSum_04.Top = 4.740551!
        Me.fldAtpJgyGenSum_04.Width = 0.1770833!
        '
        'fldAtpJgyGenSum_05
        '
        Me.fldAtpJgyGenSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGenSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGenSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGenSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGenSum_05.CanGrow = False
        Me.fldAtpJgyGenSum_05.Height = 0.1875!
        Me.fldAtpJgyGenSum_05.Left = 6.405922!
        Me.fldAtpJgyGenSum_05.MultiLine = False
        Me.fldAtpJgyGenSum_05.Name = "fldAtpJgyGenSum_05"
        Me.fldAtpJgyGenSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGenSum_05.Text = Nothing
        Me.fldAtpJgyGenSum_05.Top = 4.740551!
        Me.fldAtpJgyGenSum_05.Width = 0.1770833!
        '
        'fldAtpJgyGenSum_06
        '
        Me.fldAtpJgyGenSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGenSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGenSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGenSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGenSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpJgyGenSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpJgyGenSum_06.CanGrow = False
        Me.fldAtpJgyGenSum_06.Height = 0.1875!
        Me.fldAtpJgyGenSum_06.Left = 6.583005!
        Me.fldAtpJgyGenSum_06.MultiLine = False
        Me.fldAtpJgyGenSum_06.Name = "fldAtpJgyGenSum_06"
        Me.fldAtpJgyGenSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpJgyGenSum_06.Text = Nothing
        Me.fldAtpJgyGenSum_06.Top = 4.740551!
        Me.fldAtpJgyGenSum_06.Width = 0.1770833!
        '
        'fldAtpRyoFtn01_02
        '
        Me.fldAtpRyoFtn01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpRyoFtn01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpRyoFtn01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn01_02.CanGrow = False
        Me.fldAtpRyoFtn01_02.Height = 0.1875!
        Me.fldAtpRyoFtn01_02.Left = 1.624672!
        Me.fldAtpRyoFtn01_02.MultiLine = False
        Me.fldAtpRyoFtn01_02.Name = "fldAtpRyoFtn01_02"
        Me.fldAtpRyoFtn01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpRyoFtn01_02.Text = Nothing
        Me.fldAtpRyoFtn01_02.Top = 4.928051!
        Me.fldAtpRyoFtn01_02.Width = 0.1770833!
        '
        'fldAtpRyoFtn01_03
        '
        Me.fldAtpRyoFtn01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpRyoFtn01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpRyoFtn01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn01_03.CanGrow = False
        Me.fldAtpRyoFtn01_03.Height = 0.1875!
        Me.fldAtpRyoFtn01_03.Left = 1.801755!
        Me.fldAtpRyoFtn01_03.MultiLine = False
        Me.fldAtpRyoFtn01_03.Name = "fldAtpRyoFtn01_03"
        Me.fldAtpRyoFtn01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpRyoFtn01_03.Text = Nothing
        Me.fldAtpRyoFtn01_03.Top = 4.928051!
        Me.fldAtpRyoFtn01_03.Width = 0.1770833!
        '
        'fldAtpRyoFtn01_04
        '
        Me.fldAtpRyoFtn01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpRyoFtn01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpRyoFtn01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn01_04.CanGrow = False
        Me.fldAtpRyoFtn01_04.Height = 0.1875!
        Me.fldAtpRyoFtn01_04.Left = 1.978839!
        Me.fldAtpRyoFtn01_04.MultiLine = False
        Me.fldAtpRyoFtn01_04.Name = "fldAtpRyoFtn01_04"
        Me.fldAtpRyoFtn01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpRyoFtn01_04.Text = Nothing
        Me.fldAtpRyoFtn01_04.Top = 4.928051!
        Me.fldAtpRyoFtn01_04.Width = 0.1770833!
        '
        'fldAtpRyoFtn01_05
        '
        Me.fldAtpRyoFtn01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpRyoFtn01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpRyoFtn01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn01_05.CanGrow = False
        Me.fldAtpRyoFtn01_05.Height = 0.1875!
        Me.fldAtpRyoFtn01_05.Left = 2.155922!
        Me.fldAtpRyoFtn01_05.MultiLine = False
        Me.fldAtpRyoFtn01_05.Name = "fldAtpRyoFtn01_05"
        Me.fldAtpRyoFtn01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpRyoFtn01_05.Text = Nothing
        Me.fldAtpRyoFtn01_05.Top = 4.928051!
        Me.fldAtpRyoFtn01_05.Width = 0.1770833!
        '
        'fldAtpRyoFtn01_06
        '
        Me.fldAtpRyoFtn01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpRyoFtn01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpRyoFtn01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn01_06.CanGrow = False
        Me.fldAtpRyoFtn01_06.Height = 0.1875!
        Me.fldAtpRyoFtn01_06.Left = 2.333005!
        Me.fldAtpRyoFtn01_06.MultiLine = False
        Me.fldAtpRyoFtn01_06.Name = "fldAtpRyoFtn01_06"
        Me.fldAtpRyoFtn01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldAtpRyoFtn01_06.Text = Nothing
        Me.fldAtpRyoFtn01_06.Top = 4.928051!
        Me.fldAtpRyoFtn01_06.Width = 0.1770833!
        '
        'fldAtpRyoFtn02_01
        '
        Me.fldAtpRyoFtn02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpRyoFtn02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldAtpRyoFtn02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldAtpRyoFtn02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn02_01.CanGrow = False
        Me.fldAtpRyoFtn02_01.Height = 0.1875!
        Me.fldAtpRyoFtn02_01.Left = 2.510089!
        Me.fldAtpRyoFtn02_01.MultiLine = False
    End Sub
End Class
