Partial Public Class AReportSJ131_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは、ActiveReports デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        '
        'fldCyoRyoFtn01_05
        '
        Me.fldCyoRyoFtn01_05.Height = 0.1875!
        Me.fldCyoRyoFtn01_05.Left = 2.155922!
        Me.fldCyoRyoFtn01_05.MultiLine = False
        Me.fldCyoRyoFtn01_05.Name = "fldCyoRyoFtn01_05"
        Me.fldCyoRyoFtn01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn01_05.Text = Nothing
        Me.fldCyoRyoFtn01_05.Top = 5.103445!
        Me.fldCyoRyoFtn01_05.Width = 0.1770833!
        '
        'fldCyoRyoFtn01_06
        '
        Me.fldCyoRyoFtn01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldCyoRyoFtn01_06.CanGrow = False
        Me.fldCyoRyoFtn01_06.Height = 0.1875!
        Me.fldCyoRyoFtn01_06.Left = 2.333005!
        Me.fldCyoRyoFtn01_06.MultiLine = False
        Me.fldCyoRyoFtn01_06.Name = "fldCyoRyoFtn01_06"
        Me.fldCyoRyoFtn01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldCyoRyoFtn01_06.Text = Nothing
        Me.fldCyoRyoFtn01_06.Top = 5.103445!
        Me.fldCyoRyoFtn01_06.Width = 0.1770833!
        '
        'fldCyoRyoFtn02_01
        '
        Me.fldCyoRyoFtn02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldCyoRyoFtn02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldCyoRyoFtn02_01.CanGrow = False
        Me.fldCyoRyoFtn02_01.Height = 0.1875!
        Me.fldCyoRyoFtn02_01.Left = 2.510089!
        Me.fldCyoRyoFtn02_01.MultiLine = False
        Me.fldCyoRyoFtn02_01.Name = "fldCyoRyoFtn02_01"
        Me.fldCyoRyoFtn02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldCyoRyoFtn02_01.Text = Nothing
        Me.fldCyoRyoFtn02_01.Top = 5.103445!
        Me.fldCyoRyoFtn02_01.Width = 0.1876803!
        '
        'fldCyoRyoFtn02_02
        '
        Me.fldCyoRyoFtn02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldCyoRyoFtn02_02.CanGrow = False
        Me.fldCyoRyoFtn02_02.Height = 0.1875!
        Me.fldCyoRyoFtn02_02.Left = 2.687172!
        Me.fldCyoRyoFtn02_02.MultiLine = False
        Me.fldCyoRyoFtn02_02.Name = "fldCyoRyoFtn02_02"
        Me.fldCyoRyoFtn02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldCyoRyoFtn02_02.Text = Nothing
        Me.fldCyoRyoFtn02_02.Top = 5.103445!
        Me.fldCyoRyoFtn02_02.Width = 0.1770833!
        '
        'fldCyoRyoFtn02_03
        '
        Me.fldCyoRyoFtn02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldCyoRyoFtn02_03.CanGrow = False
        Me.fldCyoRyoFtn02_03.Height = 0.1875!
        Me.fldCyoRyoFtn02_03.Left = 2.864255!
        Me.fldCyoRyoFtn02_03.MultiLine = False
        Me.fldCyoRyoFtn02_03.Name = "fldCyoRyoFtn02_03"
        Me.fldCyoRyoFtn02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldCyoRyoFtn02_03.Text = Nothing
        Me.fldCyoRyoFtn02_03.Top = 5.103445!
        Me.fldCyoRyoFtn02_03.Width = 0.1770833!
        '
        'fldCyoRyoFtn02_04
        '
        Me.fldCyoRyoFtn02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldCyoRyoFtn02_04.CanGrow = False
        Me.fldCyoRyoFtn02_04.Height = 0.1875!
        Me.fldCyoRyoFtn02_04.Left = 3.041339!
        Me.fldCyoRyoFtn02_04.MultiLine = False
        Me.fldCyoRyoFtn02_04.Name = "fldCyoRyoFtn02_04"
        Me.fldCyoRyoFtn02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldCyoRyoFtn02_04.Text = Nothing
        Me.fldCyoRyoFtn02_04.Top = 5.103445!
        Me.fldCyoRyoFtn02_04.Width = 0.1770833!
        '
        'fldCyoRyoFtn02_05
        '
        Me.fldCyoRyoFtn02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldCyoRyoFtn02_05.CanGrow = False
        Me.fldCyoRyoFtn02_05.Height = 0.1875!
        Me.fldCyoRyoFtn02_05.Left = 3.218422!
        Me.fldCyoRyoFtn02_05.MultiLine = False
        Me.fldCyoRyoFtn02_05.Name = "fldCyoRyoFtn02_05"
        Me.fldCyoRyoFtn02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldCyoRyoFtn02_05.Text = Nothing
        Me.fldCyoRyoFtn02_05.Top = 5.103445!
        Me.fldCyoRyoFtn02_05.Width = 0.1770833!
        '
        'fldCyoRyoFtn02_06
        '
        Me.fldCyoRyoFtn02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldCyoRyoFtn02_06.CanGrow = False
        Me.fldCyoRyoFtn02_06.Height = 0.1875!
        Me.fldCyoRyoFtn02_06.Left = 3.395505!
        Me.fldCyoRyoFtn02_06.MultiLine = False
        Me.fldCyoRyoFtn02_06.Name = "fldCyoRyoFtn02_06"
        Me.fldCyoRyoFtn02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldCyoRyoFtn02_06.Text = Nothing
        Me.fldCyoRyoFtn02_06.Top = 5.103445!
        Me.fldCyoRyoFtn02_06.Width = 0.1770833!
        '
        'Label175
        '
        Me.Label175.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label175.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.Label175.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label175.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.Label175.Height = 0.1875!
        Me.Label175.HyperLink = Nothing
        Me.Label175.Left = 0.3955052!
        Me.Label175.Name = "Label175"
        Me.Label175.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 6pt; text-align: center; vertical-align: middle"
        Me.Label175.Text = "上限額管理後利用者負担額"
        Me.Label175.Top = 5.290945!
        Me.Label175.Width = 1.052083!
        '
        'fldJgkRyoFtn01_01
        '
        Me.fldJgkRyoFtn01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldJgkRyoFtn01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldJgkRyoFtn01_01.CanGrow = False
        Me.fldJgkRyoFtn01_01.Height = 0.1875!
        Me.fldJgkRyoFtn01_01.Left = 1.447589!
        Me.fldJgkRyoFtn01_01.MultiLine = False
        Me.fldJgkRyoFtn01_01.Name = "fldJgkRyoFtn01_01"
        Me.fldJgkRyoFtn01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldJgkRyoFtn01_01.Text = Nothing
        Me.fldJgkRyoFtn01_01.Top = 5.290945!
        Me.fldJgkRyoFtn01_01.Width = 0.1875817!
        '
        'fldJgkRyoFtn01_02
        '
        Me.fldJgkRyoFtn01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldJgkRyoFtn01_02.CanGrow = False
        Me.fldJgkRyoFtn01_02.Height = 0.1875!
        Me.fldJgkRyoFtn01_02.Left = 1.624672!
        Me.fldJgkRyoFtn01_02.MultiLine = False
        Me.fldJgkRyoFtn01_02.Name = "fldJgkRyoFtn01_02"
        Me.fldJgkRyoFtn01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldJgkRyoFtn01_02.Text = Nothing
        Me.fldJgkRyoFtn01_02.Top = 5.290945!
        Me.fldJgkRyoFtn01_02.Width = 0.1770833!
        '
        'fldJgkRyoFtn01_03
        '
        Me.fldJgkRyoFtn01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldJgkRyoFtn01_03.CanGrow = False
        Me.fldJgkRyoFtn01_03.Height = 0.1875!
        Me.fldJgkRyoFtn01_03.Left = 1.801755!
        Me.fldJgkRyoFtn01_03.MultiLine = False
        Me.fldJgkRyoFtn01_03.Name = "fldJgkRyoFtn01_03"
        Me.fldJgkRyoFtn01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldJgkRyoFtn01_03.Text = Nothing
        Me.fldJgkRyoFtn01_03.Top = 5.290945!
        Me.fldJgkRyoFtn01_03.Width = 0.1770833!
        '
        'fldJgkRyoFtn01_04
        '
        Me.fldJgkRyoFtn01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldJgkRyoFtn01_04.CanGrow = False
        Me.fldJgkRyoFtn01_04.Height = 0.1875!
        Me.fldJgkRyoFtn01_04.Left = 1.978839!
        Me.fldJgkRyoFtn01_04.MultiLine = False
        Me.fldJgkRyoFtn01_04.Name = "fldJgkRyoFtn01_04"
        Me.fldJgkRyoFtn01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldJgkRyoFtn01_04.Text = Nothing
        Me.fldJgkRyoFtn01_04.Top = 5.290945!
        Me.fldJgkRyoFtn01_04.Width = 0.1770833!
        '
        'fldJgkRyoFtn01_05
        '
        Me.fldJgkRyoFtn01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldJgkRyoFtn01_05.CanGrow = False
        Me.fldJgkRyoFtn01_05.Height = 0.1875!
        Me.fldJgkRyoFtn01_05.Left = 2.155922!
        Me.fldJgkRyoFtn01_05.MultiLine = False
        Me.fldJgkRyoFtn01_05.Name = "fldJgkRyoFtn01_05"
        Me.fldJgkRyoFtn01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldJgkRyoFtn01_05.Text = Nothing
        Me.fldJgkRyoFtn01_05.Top = 5.290945!
        Me.fldJgkRyoFtn01_05.Width = 0.1770833!
        '
        'fldJgkRyoFtn01_06
        '
        Me.fldJgkRyoFtn01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldJgkRyoFtn01_06.CanGrow = False
        Me.fldJgkRyoFtn01_06.Height = 0.1875!
        Me.fldJgkRyoFtn01_06.Left = 2.333005!
        Me.fldJgkRyoFtn01_06.MultiLine = False
        Me.fldJgkRyoFtn01_06.Name = "fldJgkRyoFtn01_06"
        Me.fldJgkRyoFtn01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldJgkRyoFtn01_06.Text = Nothing
        Me.fldJgkRyoFtn01_06.Top = 5.290945!
        Me.fldJgkRyoFtn01_06.Width = 0.1770833!
        '
        'fldJgkRyoFtn02_01
        '
        Me.fldJgkRyoFtn02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldJgkRyoFtn02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldJgkRyoFtn02_01.CanGrow = False
        Me.fldJgkRyoFtn02_01.Height = 0.1875!
        Me.fldJgkRyoFtn02_01.Left = 2.510089!
        Me.fldJgkRyoFtn02_01.MultiLine = False
        Me.fldJgkRyoFtn02_01.Name = "fldJgkRyoFtn02_01"
        Me.fldJgkRyoFtn02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldJgkRyoFtn02_01.Text = Nothing
        Me.fldJgkRyoFtn02_01.Top = 5.290945!
        Me.fldJgkRyoFtn02_01.Width = 0.1876803!
        '
        'fldJgkRyoFtn02_02
        '
        Me.fldJgkRyoFtn02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldJgkRyoFtn02_02.CanGrow = False
        Me.fldJgkRyoFtn02_02.Height = 0.1875!
        Me.fldJgkRyoFtn02_02.Left = 2.687172!
        Me.fldJgkRyoFtn02_02.MultiLine = False
        Me.fldJgkRyoFtn02_02.Name = "fldJgkRyoFtn02_02"
        Me.fldJgkRyoFtn02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldJgkRyoFtn02_02.Text = Nothing
        Me.fldJgkRyoFtn02_02.Top = 5.290945!
        Me.fldJgkRyoFtn02_02.Width = 0.1770833!
        '
        'fldJgkRyoFtn02_03
        '
        Me.fldJgkRyoFtn02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldJgkRyoFtn02_03.CanGrow = False
        Me.fldJgkRyoFtn02_03.Height = 0.1875!
        Me.fldJgkRyoFtn02_03.Left = 2.864255!
        Me.fldJgkRyoFtn02_03.MultiLine = False
        Me.fldJgkRyoFtn02_03.Name = "fldJgkRyoFtn02_03"
        Me.fldJgkRyoFtn02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldJgkRyoFtn02_03.Text = Nothing
        Me.fldJgkRyoFtn02_03.Top = 5.290945!
        Me.fldJgkRyoFtn02_03.Width = 0.1770833!
        '
        'fldJgkRyoFtn02_04
        '
        Me.fldJgkRyoFtn02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldJgkRyoFtn02_04.CanGrow = False
        Me.fldJgkRyoFtn02_04.Height = 0.1875!
        Me.fldJgkRyoFtn02_04.Left = 3.041339!
        Me.fldJgkRyoFtn02_04.MultiLine = False
        Me.fldJgkRyoFtn02_04.Name = "fldJgkRyoFtn02_04"
        Me.fldJgkRyoFtn02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldJgkRyoFtn02_04.Text = Nothing
        Me.fldJgkRyoFtn02_04.Top = 5.290945!
        Me.fldJgkRyoFtn02_04.Width = 0.1770833!
        '
        'fldJgkRyoFtn02_05
        '
        Me.fldJgkRyoFtn02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldJgkRyoFtn02_05.CanGrow = False
        Me.fldJgkRyoFtn02_05.Height = 0.1875!
        Me.fldJgkRyoFtn02_05.Left = 3.218422!
        Me.fldJgkRyoFtn02_05.MultiLine = False
        Me.fldJgkRyoFtn02_05.Name = "fldJgkRyoFtn02_05"
        Me.fldJgkRyoFtn02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldJgkRyoFtn02_05.Text = Nothing
        Me.fldJgkRyoFtn02_05.Top = 5.290945!
        Me.fldJgkRyoFtn02_05.Width = 0.1770833!
        '
        'fldJgkRyoFtn02_06
        '
        Me.fldJgkRyoFtn02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldJgkRyoFtn02_06.CanGrow = False
        Me.fldJgkRyoFtn02_06.Height = 0.1875!
        Me.fldJgkRyoFtn02_06.Left = 3.395505!
        Me.fldJgkRyoFtn02_06.MultiLine = False
        Me.fldJgkRyoFtn02_06.Name = "fldJgkRyoFtn02_06"
        Me.fldJgkRyoFtn02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldJgkRyoFtn02_06.Text = Nothing
        Me.fldJgkRyoFtn02_06.Top = 5.290945!
        Me.fldJgkRyoFtn02_06.Width = 0.1770833!
        '
        'fldCyoRyoFtnSum_01
        '
        Me.fldCyoRyoFtnSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldCyoRyoFtnSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldCyoRyoFtnSum_01.CanGrow = False
        Me.fldCyoRyoFtnSum_01.Height = 0.1875!
        Me.fldCyoRyoFtnSum_01.Left = 3.572589!
        Me.fldCyoRyoFtnSum_01.MultiLine = False
        Me.fldCyoRyoFtnSum_01.Name = "fldCyoRyoFtnSum_01"
        Me.fldCyoRyoFtnSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldCyoRyoFtnSum_01.Text = Nothing
        Me.fldCyoRyoFtnSum_01.Top = 5.103445!
        Me.fldCyoRyoFtnSum_01.Width = 0.1873851!
        '
        'fldCyoRyoFtnSum_02
        '
        Me.fldCyoRyoFtnSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtnSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldCyoRyoFtnSum_02.CanGrow = False
        Me.fldCyoRyoFtnSum_02.Height = 0.1875!
        Me.fldCyoRyoFtnSum_02.Left = 3.749672!
        Me.fldCyoRyoFtnSum_02.MultiLine = False
        Me.fldCyoRyoFtnSum_02.Name = "fldCyoRyoFtnSum_02"
        Me.fldCyoRyoFtnSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldCyoRyoFtnSum_02.Text = Nothing
        Me.fldCyoRyoFtnSum_02.Top = 5.103445!
        Me.fldCyoRyoFtnSum_02.Width = 0.1770833!
        '
        'fldCyoRyoFtnSum_03
        '
        Me.fldCyoRyoFtnSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtnSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldCyoRyoFtnSum_03.CanGrow = False
        Me.fldCyoRyoFtnSum_03.Height = 0.1875!
        Me.fldCyoRyoFtnSum_03.Left = 3.926755!
        Me.fldCyoRyoFtnSum_03.MultiLine = False
        Me.fldCyoRyoFtnSum_03.Name = "fldCyoRyoFtnSum_03"
        Me.fldCyoRyoFtnSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldCyoRyoFtnSum_03.Text = Nothing
        Me.fldCyoRyoFtnSum_03.Top = 5.103445!
        Me.fldCyoRyoFtnSum_03.Width = 0.1770833!
        '
        'fldCyoRyoFtnSum_04
        '
        Me.fldCyoRyoFtnSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtnSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldCyoRyoFtnSum_04.CanGrow = False
        Me.fldCyoRyoFtnSum_04.Height = 0.1875!
        Me.fldCyoRyoFtnSum_04.Left = 4.103839!
        Me.fldCyoRyoFtnSum_04.MultiLine = False
        Me.fldCyoRyoFtnSum_04.Name = "fldCyoRyoFtnSum_04"
        Me.fldCyoRyoFtnSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldCyoRyoFtnSum_04.Text = Nothing
        Me.fldCyoRyoFtnSum_04.Top = 5.103445!
        Me.fldCyoRyoFtnSum_04.Width = 0.1770833!
        '
        'fldCyoRyoFtnSum_05
        '
        Me.fldCyoRyoFtnSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtnSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldCyoRyoFtnSum_05.CanGrow = False
        Me.fldCyoRyoFtnSum_05.Height = 0.1875!
        Me.fldCyoRyoFtnSum_05.Left = 4.280922!
        Me.fldCyoRyoFtnSum_05.MultiLine = False
        Me.fldCyoRyoFtnSum_05.Name = "fldCyoRyoFtnSum_05"
        Me.fldCyoRyoFtnSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldCyoRyoFtnSum_05.Text = Nothing
        Me.fldCyoRyoFtnSum_05.Top = 5.103445!
        Me.fldCyoRyoFtnSum_05.Width = 0.1770833!
        '
        'fldCyoRyoFtnSum_06
        '
        Me.fldCyoRyoFtnSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtnSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldCyoRyoFtnSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldCyoRyoFtnSum_06.CanGrow = False
        Me.fldCyoRyoFtnSum_06.Height = 0.1875!
        Me.fldCyoRyoFtnSum_06.Left = 4.458005!
        Me.fldCyoRyoFtnSum_06.MultiLine = False
        Me.fldCyoRyoFtnSum_06.Name = "fldCyoRyoFtnSum_06"
        Me.fldCyoRyoFtnSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldCyoRyoFtnSum_06.Text = Nothing
        Me.fldCyoRyoFtnSum_06.Top = 5.103445!
        Me.fldCyoRyoFtnSum_06.Width = 0.1770833!
        '
        'fldJgkRyoFtnSum_01
        '
        Me.fldJgkRyoFtnSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldJgkRyoFtnSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldJgkRyoFtnSum_01.CanGrow = False
        Me.fldJgkRyoFtnSum_01.Height = 0.1875!
        Me.fldJgkRyoFtnSum_01.Left = 3.572589!
        Me.fldJgkRyoFtnSum_01.MultiLine = False
        Me.fldJgkRyoFtnSum_01.Name = "fldJgkRyoFtnSum_01"
        Me.fldJgkRyoFtnSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldJgkRyoFtnSum_01.Text = Nothing
        Me.fldJgkRyoFtnSum_01.Top = 5.290945!
        Me.fldJgkRyoFtnSum_01.Width = 0.1873851!
        '
        'fldJgkRyoFtnSum_02
        '
        Me.fldJgkRyoFtnSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtnSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldJgkRyoFtnSum_02.CanGrow = False
        Me.fldJgkRyoFtnSum_02.Height = 0.1875!
        Me.fldJgkRyoFtnSum_02.Left = 3.749672!
        Me.fldJgkRyoFtnSum_02.MultiLine = False
        Me.fldJgkRyoFtnSum_02.Name = "fldJgkRyoFtnSum_02"
        Me.fldJgkRyoFtnSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldJgkRyoFtnSum_02.Text = Nothing
        Me.fldJgkRyoFtnSum_02.Top = 5.290945!
        Me.fldJgkRyoFtnSum_02.Width = 0.1770833!
        '
        'fldJgkRyoFtnSum_03
        '
        Me.fldJgkRyoFtnSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtnSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldJgkRyoFtnSum_03.CanGrow = False
        Me.fldJgkRyoFtnSum_03.Height = 0.1875!
        Me.fldJgkRyoFtnSum_03.Left = 3.926755!
        Me.fldJgkRyoFtnSum_03.MultiLine = False
        Me.fldJgkRyoFtnSum_03.Name = "fldJgkRyoFtnSum_03"
        Me.fldJgkRyoFtnSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldJgkRyoFtnSum_03.Text = Nothing
        Me.fldJgkRyoFtnSum_03.Top = 5.290945!
        Me.fldJgkRyoFtnSum_03.Width = 0.1770833!
        '
        'fldJgkRyoFtnSum_04
        '
        Me.fldJgkRyoFtnSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtnSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldJgkRyoFtnSum_04.CanGrow = False
        Me.fldJgkRyoFtnSum_04.Height = 0.1875!
        Me.fldJgkRyoFtnSum_04.Left = 4.103839!
        Me.fldJgkRyoFtnSum_04.MultiLine = False
        Me.fldJgkRyoFtnSum_04.Name = "fldJgkRyoFtnSum_04"
        Me.fldJgkRyoFtnSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldJgkRyoFtnSum_04.Text = Nothing
        Me.fldJgkRyoFtnSum_04.Top = 5.290945!
        Me.fldJgkRyoFtnSum_04.Width = 0.1770833!
        '
        'fldJgkRyoFtnSum_05
        '
        Me.fldJgkRyoFtnSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtnSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldJgkRyoFtnSum_05.CanGrow = False
        Me.fldJgkRyoFtnSum_05.Height = 0.1875!
        Me.fldJgkRyoFtnSum_05.Left = 4.280922!
        Me.fldJgkRyoFtnSum_05.MultiLine = False
        Me.fldJgkRyoFtnSum_05.Name = "fldJgkRyoFtnSum_05"
        Me.fldJgkRyoFtnSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldJgkRyoFtnSum_05.Text = Nothing
        Me.fldJgkRyoFtnSum_05.Top = 5.290945!
        Me.fldJgkRyoFtnSum_05.Width = 0.1770833!
        '
        'fldJgkRyoFtnSum_06
        '
        Me.fldJgkRyoFtnSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtnSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldJgkRyoFtnSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldJgkRyoFtnSum_06.CanGrow = False
        Me.fldJgkRyoFtnSum_06.Height = 0.1875!
        Me.fldJgkRyoFtnSum_06.Left = 4.458005!
        Me.fldJgkRyoFtnSum_06.MultiLine = False
        Me.fldJgkRyoFtnSum_06.Name = "fldJgkRyoFtnSum_06"
        Me.fldJgkRyoFtnSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldJgkRyoFtnSum_06.Text = Nothing
        Me.fldJgkRyoFtnSum_06.Top = 5.290945!
        Me.fldJgkRyoFtnSum_06.Width = 0.1770833!
        '
        'Label193
        '
        Me.Label193.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label193.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.Label193.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label193.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.Label193.Height = 0.1875!
        Me.Label193.HyperLink = Nothing
        Me.Label193.Left = 0.3955052!
        Me.Label193.Name = "Label193"
        Me.Label193.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label193.Text = "決定利用者負担額"
        Me.Label193.Top = 5.478445!
        Me.Label193.Width = 1.052083!
        '
        'Label194
        '
        Me.Label194.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label194.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.Label194.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label194.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.Label194.Height = 0.1870551!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 0.3955052!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label194.Text = "請求額"
        Me.Label194.Top = 5.665945!
        Me.Label194.Width = 0.3958333!
        '
        'fldDecRyoFtn01_01
        '
        Me.fldDecRyoFtn01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldDecRyoFtn01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldDecRyoFtn01_01.CanGrow = False
        Me.fldDecRyoFtn01_01.Height = 0.1875!
        Me.fldDecRyoFtn01_01.Left = 1.447589!
        Me.fldDecRyoFtn01_01.MultiLine = False
        Me.fldDecRyoFtn01_01.Name = "fldDecRyoFtn01_01"
        Me.fldDecRyoFtn01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldDecRyoFtn01_01.Text = Nothing
        Me.fldDecRyoFtn01_01.Top = 5.478445!
        Me.fldDecRyoFtn01_01.Width = 0.1875817!
        '
        'fldDecRyoFtn01_02
        '
        Me.fldDecRyoFtn01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldDecRyoFtn01_02.CanGrow = False
        Me.fldDecRyoFtn01_02.Height = 0.1875!
        Me.fldDecRyoFtn01_02.Left = 1.624672!
        Me.fldDecRyoFtn01_02.MultiLine = False
        Me.fldDecRyoFtn01_02.Name = "fldDecRyoFtn01_02"
        Me.fldDecRyoFtn01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldDecRyoFtn01_02.Text = Nothing
        Me.fldDecRyoFtn01_02.Top = 5.478445!
        Me.fldDecRyoFtn01_02.Width = 0.1770833!
        '
        'fldDecRyoFtn01_03
        '
        Me.fldDecRyoFtn01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldDecRyoFtn01_03.CanGrow = False
        Me.fldDecRyoFtn01_03.Height = 0.1875!
        Me.fldDecRyoFtn01_03.Left = 1.801755!
        Me.fldDecRyoFtn01_03.MultiLine = False
        Me.fldDecRyoFtn01_03.Name = "fldDecRyoFtn01_03"
        Me.fldDecRyoFtn01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldDecRyoFtn01_03.Text = Nothing
        Me.fldDecRyoFtn01_03.Top = 5.478445!
        Me.fldDecRyoFtn01_03.Width = 0.1770833!
        '
        'fldDecRyoFtn01_04
        '
        Me.fldDecRyoFtn01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldDecRyoFtn01_04.CanGrow = False
        Me.fldDecRyoFtn01_04.Height = 0.1875!
        Me.fldDecRyoFtn01_04.Left = 1.978839!
        Me.fldDecRyoFtn01_04.MultiLine = False
        Me.fldDecRyoFtn01_04.Name = "fldDecRyoFtn01_04"
        Me.fldDecRyoFtn01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldDecRyoFtn01_04.Text = Nothing
        Me.fldDecRyoFtn01_04.Top = 5.478445!
        Me.fldDecRyoFtn01_04.Width = 0.1770833!
        '
        'fldDecRyoFtn01_05
        '
        Me.fldDecRyoFtn01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldDecRyoFtn01_05.CanGrow = False
        Me.fldDecRyoFtn01_05.Height = 0.1875!
        Me.fldDecRyoFtn01_05.Left = 2.155922!
        Me.fldDecRyoFtn01_05.MultiLine = False
        Me.fldDecRyoFtn01_05.Name = "fldDecRyoFtn01_05"
        Me.fldDecRyoFtn01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldDecRyoFtn01_05.Text = Nothing
        Me.fldDecRyoFtn01_05.Top = 5.478445!
        Me.fldDecRyoFtn01_05.Width = 0.1770833!
        '
        'fldDecRyoFtn01_06
        '
        Me.fldDecRyoFtn01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldDecRyoFtn01_06.CanGrow = False
        Me.fldDecRyoFtn01_06.Height = 0.1875!
        Me.fldDecRyoFtn01_06.Left = 2.333005!
        Me.fldDecRyoFtn01_06.MultiLine = False
        Me.fldDecRyoFtn01_06.Name = "fldDecRyoFtn01_06"
        Me.fldDecRyoFtn01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldDecRyoFtn01_06.Text = Nothing
        Me.fldDecRyoFtn01_06.Top = 5.478445!
        Me.fldDecRyoFtn01_06.Width = 0.1770833!
        '
        'fldDecRyoFtn02_01
        '
        Me.fldDecRyoFtn02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldDecRyoFtn02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldDecRyoFtn02_01.CanGrow = False
        Me.fldDecRyoFtn02_01.Height = 0.1875!
        Me.fldDecRyoFtn02_01.Left = 2.510089!
        Me.fldDecRyoFtn02_01.MultiLine = False
        Me.fldDecRyoFtn02_01.Name = "fldDecRyoFtn02_01"
        Me.fldDecRyoFtn02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldDecRyoFtn02_01.Text = Nothing
        Me.fldDecRyoFtn02_01.Top = 5.478445!
        Me.fldDecRyoFtn02_01.Width = 0.1876803!
        '
        'fldDecRyoFtn02_02
        '
        Me.fldDecRyoFtn02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldDecRyoFtn02_02.CanGrow = False
        Me.fldDecRyoFtn02_02.Height = 0.1875!
        Me.fldDecRyoFtn02_02.Left = 2.687172!
        Me.fldDecRyoFtn02_02.MultiLine = False
        Me.fldDecRyoFtn02_02.Name = "fldDecRyoFtn02_02"
        Me.fldDecRyoFtn02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldDecRyoFtn02_02.Text = Nothing
        Me.fldDecRyoFtn02_02.Top = 5.478445!
        Me.fldDecRyoFtn02_02.Width = 0.1770833!
        '
        'fldDecRyoFtn02_03
        '
        Me.fldDecRyoFtn02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldDecRyoFtn02_03.CanGrow = False
        Me.fldDecRyoFtn02_03.Height = 0.1875!
        Me.fldDecRyoFtn02_03.Left = 2.864255!
        Me.fldDecRyoFtn02_03.MultiLine = False
        Me.fldDecRyoFtn02_03.Name = "fldDecRyoFtn02_03"
        Me.fldDecRyoFtn02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldDecRyoFtn02_03.Text = Nothing
        Me.fldDecRyoFtn02_03.Top = 5.478445!
        Me.fldDecRyoFtn02_03.Width = 0.1770833!
        '
        'fldDecRyoFtn02_04
        '
        Me.fldDecRyoFtn02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ShortDash
        Me.fldDecRyoFtn02_04.CanGrow = False

    End Sub

End Class
