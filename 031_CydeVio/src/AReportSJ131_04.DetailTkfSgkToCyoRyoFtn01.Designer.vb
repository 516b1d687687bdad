Partial Public Class AReportSJ131_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Me.fldTkfSgk_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfSgk_04.CanGrow = False
        Me.fldTkfSgk_04.Height = 0.1875!
        Me.fldTkfSgk_04.Left = 1.623535!
        Me.fldTkfSgk_04.MultiLine = False
        Me.fldTkfSgk_04.Name = "fldTkfSgk_04"
        Me.fldTkfSgk_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTkfSgk_04.Text = Nothing
        Me.fldTkfSgk_04.Top = 6.486804!
        Me.fldTkfSgk_04.Width = 0.1770833!
        '
        'fldTkfSgk_05
        '
        Me.fldTkfSgk_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfSgk_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkfSgk_05.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfSgk_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfSgk_05.CanGrow = False
        Me.fldTkfSgk_05.Height = 0.1875!
        Me.fldTkfSgk_05.Left = 1.800619!
        Me.fldTkfSgk_05.MultiLine = False
        Me.fldTkfSgk_05.Name = "fldTkfSgk_05"
        Me.fldTkfSgk_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTkfSgk_05.Text = Nothing
        Me.fldTkfSgk_05.Top = 6.486804!
        Me.fldTkfSgk_05.Width = 0.1770833!
        '
        'Label4
        '
        Me.Label4.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label4.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.1875!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.3952756!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label4.Text = "利用者負担額②"
        Me.Label4.Top = 4.729922!
        Me.Label4.Width = 1.052083!
        '
        'fldKyfRyoFtn01_01
        '
        Me.fldKyfRyoFtn01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfRyoFtn01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_01.CanGrow = False
        Me.fldKyfRyoFtn01_01.Height = 0.1875!
        Me.fldKyfRyoFtn01_01.Left = 1.447589!
        Me.fldKyfRyoFtn01_01.MultiLine = False
        Me.fldKyfRyoFtn01_01.Name = "fldKyfRyoFtn01_01"
        Me.fldKyfRyoFtn01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn01_01.Text = Nothing
        Me.fldKyfRyoFtn01_01.Top = 4.728445!
        Me.fldKyfRyoFtn01_01.Width = 0.1875817!
        '
        'fldKyfRyoFtn01_02
        '
        Me.fldKyfRyoFtn01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_02.CanGrow = False
        Me.fldKyfRyoFtn01_02.Height = 0.1875!
        Me.fldKyfRyoFtn01_02.Left = 1.624672!
        Me.fldKyfRyoFtn01_02.MultiLine = False
        Me.fldKyfRyoFtn01_02.Name = "fldKyfRyoFtn01_02"
        Me.fldKyfRyoFtn01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn01_02.Text = Nothing
        Me.fldKyfRyoFtn01_02.Top = 4.728445!
        Me.fldKyfRyoFtn01_02.Width = 0.1770833!
        '
        'fldKyfRyoFtn01_03
        '
        Me.fldKyfRyoFtn01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_03.CanGrow = False
        Me.fldKyfRyoFtn01_03.Height = 0.1875!
        Me.fldKyfRyoFtn01_03.Left = 1.801755!
        Me.fldKyfRyoFtn01_03.MultiLine = False
        Me.fldKyfRyoFtn01_03.Name = "fldKyfRyoFtn01_03"
        Me.fldKyfRyoFtn01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn01_03.Text = Nothing
        Me.fldKyfRyoFtn01_03.Top = 4.728445!
        Me.fldKyfRyoFtn01_03.Width = 0.1770833!
        '
        'fldKyfRyoFtn01_04
        '
        Me.fldKyfRyoFtn01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_04.CanGrow = False
        Me.fldKyfRyoFtn01_04.Height = 0.1875!
        Me.fldKyfRyoFtn01_04.Left = 1.978839!
        Me.fldKyfRyoFtn01_04.MultiLine = False
        Me.fldKyfRyoFtn01_04.Name = "fldKyfRyoFtn01_04"
        Me.fldKyfRyoFtn01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn01_04.Text = Nothing
        Me.fldKyfRyoFtn01_04.Top = 4.728445!
        Me.fldKyfRyoFtn01_04.Width = 0.1770833!
        '
        'fldKyfRyoFtn01_05
        '
        Me.fldKyfRyoFtn01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_05.CanGrow = False
        Me.fldKyfRyoFtn01_05.Height = 0.1875!
        Me.fldKyfRyoFtn01_05.Left = 2.155922!
        Me.fldKyfRyoFtn01_05.MultiLine = False
        Me.fldKyfRyoFtn01_05.Name = "fldKyfRyoFtn01_05"
        Me.fldKyfRyoFtn01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn01_05.Text = Nothing
        Me.fldKyfRyoFtn01_05.Top = 4.728445!
        Me.fldKyfRyoFtn01_05.Width = 0.1770833!
        '
        'fldKyfRyoFtn01_06
        '
        Me.fldKyfRyoFtn01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_06.CanGrow = False
        Me.fldKyfRyoFtn01_06.Height = 0.1875!
        Me.fldKyfRyoFtn01_06.Left = 2.333005!
        Me.fldKyfRyoFtn01_06.MultiLine = False
        Me.fldKyfRyoFtn01_06.Name = "fldKyfRyoFtn01_06"
        Me.fldKyfRyoFtn01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn01_06.Text = Nothing
        Me.fldKyfRyoFtn01_06.Top = 4.728445!
        Me.fldKyfRyoFtn01_06.Width = 0.1770833!
        '
        'fldKyfRyoFtn02_01
        '
        Me.fldKyfRyoFtn02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfRyoFtn02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_01.CanGrow = False
        Me.fldKyfRyoFtn02_01.Height = 0.1875!
        Me.fldKyfRyoFtn02_01.Left = 2.510089!
        Me.fldKyfRyoFtn02_01.MultiLine = False
        Me.fldKyfRyoFtn02_01.Name = "fldKyfRyoFtn02_01"
        Me.fldKyfRyoFtn02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn02_01.Text = Nothing
        Me.fldKyfRyoFtn02_01.Top = 4.728445!
        Me.fldKyfRyoFtn02_01.Width = 0.1876803!
        '
        'fldKyfRyoFtn02_02
        '
        Me.fldKyfRyoFtn02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_02.CanGrow = False
        Me.fldKyfRyoFtn02_02.Height = 0.1875!
        Me.fldKyfRyoFtn02_02.Left = 2.687172!
        Me.fldKyfRyoFtn02_02.MultiLine = False
        Me.fldKyfRyoFtn02_02.Name = "fldKyfRyoFtn02_02"
        Me.fldKyfRyoFtn02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn02_02.Text = Nothing
        Me.fldKyfRyoFtn02_02.Top = 4.728445!
        Me.fldKyfRyoFtn02_02.Width = 0.1770833!
        '
        'fldKyfRyoFtn02_03
        '
        Me.fldKyfRyoFtn02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_03.CanGrow = False
        Me.fldKyfRyoFtn02_03.Height = 0.1875!
        Me.fldKyfRyoFtn02_03.Left = 2.864255!
        Me.fldKyfRyoFtn02_03.MultiLine = False
        Me.fldKyfRyoFtn02_03.Name = "fldKyfRyoFtn02_03"
        Me.fldKyfRyoFtn02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn02_03.Text = Nothing
        Me.fldKyfRyoFtn02_03.Top = 4.728445!
        Me.fldKyfRyoFtn02_03.Width = 0.1770833!
        '
        'fldKyfRyoFtn02_04
        '
        Me.fldKyfRyoFtn02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_04.CanGrow = False
        Me.fldKyfRyoFtn02_04.Height = 0.1875!
        Me.fldKyfRyoFtn02_04.Left = 3.041339!
        Me.fldKyfRyoFtn02_04.MultiLine = False
        Me.fldKyfRyoFtn02_04.Name = "fldKyfRyoFtn02_04"
        Me.fldKyfRyoFtn02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn02_04.Text = Nothing
        Me.fldKyfRyoFtn02_04.Top = 4.728445!
        Me.fldKyfRyoFtn02_04.Width = 0.1770833!
        '
        'fldKyfRyoFtn02_05
        '
        Me.fldKyfRyoFtn02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_05.CanGrow = False
        Me.fldKyfRyoFtn02_05.Height = 0.1875!
        Me.fldKyfRyoFtn02_05.Left = 3.218422!
        Me.fldKyfRyoFtn02_05.MultiLine = False
        Me.fldKyfRyoFtn02_05.Name = "fldKyfRyoFtn02_05"
        Me.fldKyfRyoFtn02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn02_05.Text = Nothing
        Me.fldKyfRyoFtn02_05.Top = 4.728445!
        Me.fldKyfRyoFtn02_05.Width = 0.1770833!
        '
        'fldKyfRyoFtn02_06
        '
        Me.fldKyfRyoFtn02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_06.CanGrow = False
        Me.fldKyfRyoFtn02_06.Height = 0.1875!
        Me.fldKyfRyoFtn02_06.Left = 3.395505!
        Me.fldKyfRyoFtn02_06.MultiLine = False
        Me.fldKyfRyoFtn02_06.Name = "fldKyfRyoFtn02_06"
        Me.fldKyfRyoFtn02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn02_06.Text = Nothing
        Me.fldKyfRyoFtn02_06.Top = 4.728445!
        Me.fldKyfRyoFtn02_06.Width = 0.1770833!
        '
        'Label164
        '
        Me.Label164.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label164.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label164.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label164.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label164.Height = 0.1875!
        Me.Label164.HyperLink = Nothing
        Me.Label164.Left = 3.572589!
        Me.Label164.Name = "Label164"
        Me.Label164.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label164.Text = Nothing
        Me.Label164.Top = 4.728445!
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
        Me.Label165.Left = 3.749672!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label165.Text = Nothing
        Me.Label165.Top = 4.728445!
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
        Me.Label166.Left = 3.926755!
        Me.Label166.Name = "Label166"
        Me.Label166.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label166.Text = Nothing
        Me.Label166.Top = 4.728445!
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
        Me.Label167.Left = 4.103839!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label167.Text = Nothing
        Me.Label167.Top = 4.728445!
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
        Me.Label168.Left = 4.280922!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label168.Text = Nothing
        Me.Label168.Top = 4.728445!
        Me.Label168.Width = 0.1770833!
        '
        'Label169
        '
        Me.Label169.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label169.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label169.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label169.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label169.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label169.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label169.Height = 0.1875!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 4.458005!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label169.Text = Nothing
        Me.Label169.Top = 4.728445!
        Me.Label169.Width = 0.1770833!
        '
        'Label170
        '
        Me.Label170.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label170.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label170.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label170.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label170.Height = 0.1875!
        Me.Label170.HyperLink = Nothing
        Me.Label170.Left = 0.3955052!
        Me.Label170.Name = "Label170"
        Me.Label170.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label170.Text = "上限月額調整(①②の内少ない数)"
        Me.Label170.Top = 4.915945!
        Me.Label170.Width = 1.052083!
        '
        'fldJgnCyo01_01
        '
        Me.fldJgnCyo01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgnCyo01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_01.CanGrow = False
        Me.fldJgnCyo01_01.Height = 0.1875!
        Me.fldJgnCyo01_01.Left = 1.447589!
        Me.fldJgnCyo01_01.MultiLine = False
        Me.fldJgnCyo01_01.Name = "fldJgnCyo01_01"
        Me.fldJgnCyo01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgnCyo01_01.Text = Nothing
        Me.fldJgnCyo01_01.Top = 4.915945!
        Me.fldJgnCyo01_01.Width = 0.1875817!
        '
        'fldJgnCyo01_02
        '
        Me.fldJgnCyo01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_02.CanGrow = False
        Me.fldJgnCyo01_02.Height = 0.1875!
        Me.fldJgnCyo01_02.Left = 1.624672!
        Me.fldJgnCyo01_02.MultiLine = False
        Me.fldJgnCyo01_02.Name = "fldJgnCyo01_02"
        Me.fldJgnCyo01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgnCyo01_02.Text = Nothing
        Me.fldJgnCyo01_02.Top = 4.915945!
        Me.fldJgnCyo01_02.Width = 0.1770833!
        '
        'fldJgnCyo01_03
        '
        Me.fldJgnCyo01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_03.CanGrow = False
        Me.fldJgnCyo01_03.Height = 0.1875!
        Me.fldJgnCyo01_03.Left = 1.801755!
        Me.fldJgnCyo01_03.MultiLine = False
        Me.fldJgnCyo01_03.Name = "fldJgnCyo01_03"
        Me.fldJgnCyo01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgnCyo01_03.Text = Nothing
        Me.fldJgnCyo01_03.Top = 4.915945!
        Me.fldJgnCyo01_03.Width = 0.1770833!
        '
        'fldJgnCyo01_04
        '
        Me.fldJgnCyo01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_04.CanGrow = False
        Me.fldJgnCyo01_04.Height = 0.1875!
        Me.fldJgnCyo01_04.Left = 1.978839!
        Me.fldJgnCyo01_04.MultiLine = False
        Me.fldJgnCyo01_04.Name = "fldJgnCyo01_04"
        Me.fldJgnCyo01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgnCyo01_04.Text = Nothing
        Me.fldJgnCyo01_04.Top = 4.915945!
        Me.fldJgnCyo01_04.Width = 0.1770833!
        '
        'fldJgnCyo01_05
        '
        Me.fldJgnCyo01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_05.CanGrow = False
        Me.fldJgnCyo01_05.Height = 0.1875!
        Me.fldJgnCyo01_05.Left = 2.155922!
        Me.fldJgnCyo01_05.MultiLine = False
        Me.fldJgnCyo01_05.Name = "fldJgnCyo01_05"
        Me.fldJgnCyo01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgnCyo01_05.Text = Nothing
        Me.fldJgnCyo01_05.Top = 4.915945!
        Me.fldJgnCyo01_05.Width = 0.1770833!
        '
        'fldJgnCyo01_06
        '
        Me.fldJgnCyo01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_06.CanGrow = False
        Me.fldJgnCyo01_06.Height = 0.1875!
        Me.fldJgnCyo01_06.Left = 2.333005!
        Me.fldJgnCyo01_06.MultiLine = False
        Me.fldJgnCyo01_06.Name = "fldJgnCyo01_06"
        Me.fldJgnCyo01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgnCyo01_06.Text = Nothing
        Me.fldJgnCyo01_06.Top = 4.915945!
        Me.fldJgnCyo01_06.Width = 0.1770833!
        '
        'fldJgnCyo02_01
        '
        Me.fldJgnCyo02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgnCyo02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_01.CanGrow = False
        Me.fldJgnCyo02_01.Height = 0.1875!
        Me.fldJgnCyo02_01.Left = 2.510089!
        Me.fldJgnCyo02_01.MultiLine = False
        Me.fldJgnCyo02_01.Name = "fldJgnCyo02_01"
        Me.fldJgnCyo02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgnCyo02_01.Text = Nothing
        Me.fldJgnCyo02_01.Top = 4.915945!
        Me.fldJgnCyo02_01.Width = 0.1876803!
        '
        'fldJgnCyo02_02
        '
        Me.fldJgnCyo02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_02.CanGrow = False
        Me.fldJgnCyo02_02.Height = 0.1875!
        Me.fldJgnCyo02_02.Left = 2.687172!
        Me.fldJgnCyo02_02.MultiLine = False
        Me.fldJgnCyo02_02.Name = "fldJgnCyo02_02"
        Me.fldJgnCyo02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgnCyo02_02.Text = Nothing
        Me.fldJgnCyo02_02.Top = 4.915945!
        Me.fldJgnCyo02_02.Width = 0.1770833!
        '
        'fldJgnCyo02_03
        '
        Me.fldJgnCyo02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_03.CanGrow = False
        Me.fldJgnCyo02_03.Height = 0.1875!
        Me.fldJgnCyo02_03.Left = 2.864255!
        Me.fldJgnCyo02_03.MultiLine = False
        Me.fldJgnCyo02_03.Name = "fldJgnCyo02_03"
        Me.fldJgnCyo02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgnCyo02_03.Text = Nothing
        Me.fldJgnCyo02_03.Top = 4.915945!
        Me.fldJgnCyo02_03.Width = 0.1770833!
        '
        'fldJgnCyo02_04
        '
        Me.fldJgnCyo02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_04.CanGrow = False
        Me.fldJgnCyo02_04.Height = 0.1875!
        Me.fldJgnCyo02_04.Left = 3.041339!
        Me.fldJgnCyo02_04.MultiLine = False
        Me.fldJgnCyo02_04.Name = "fldJgnCyo02_04"
        Me.fldJgnCyo02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgnCyo02_04.Text = Nothing
        Me.fldJgnCyo02_04.Top = 4.915945!
        Me.fldJgnCyo02_04.Width = 0.1770833!
        '
        'fldJgnCyo02_05
        '
        Me.fldJgnCyo02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_05.CanGrow = False
        Me.fldJgnCyo02_05.Height = 0.1875!
        Me.fldJgnCyo02_05.Left = 3.218422!
        Me.fldJgnCyo02_05.MultiLine = False
        Me.fldJgnCyo02_05.Name = "fldJgnCyo02_05"
        Me.fldJgnCyo02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgnCyo02_05.Text = Nothing
        Me.fldJgnCyo02_05.Top = 4.915945!
        Me.fldJgnCyo02_05.Width = 0.1770833!
        '
        'fldJgnCyo02_06
        '
        Me.fldJgnCyo02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_06.CanGrow = False
        Me.fldJgnCyo02_06.Height = 0.1875!
        Me.fldJgnCyo02_06.Left = 3.395505!
        Me.fldJgnCyo02_06.MultiLine = False
        Me.fldJgnCyo02_06.Name = "fldJgnCyo02_06"
        Me.fldJgnCyo02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgnCyo02_06.Text = Nothing
        Me.fldJgnCyo02_06.Top = 4.915945!
        Me.fldJgnCyo02_06.Width = 0.1770833!
        '
        'fldJgnCyoSum_01
        '
        Me.fldJgnCyoSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgnCyoSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_01.CanGrow = False
        Me.fldJgnCyoSum_01.Height = 0.1875!
        Me.fldJgnCyoSum_01.Left = 3.572589!
        Me.fldJgnCyoSum_01.MultiLine = False
        Me.fldJgnCyoSum_01.Name = "fldJgnCyoSum_01"
        Me.fldJgnCyoSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgnCyoSum_01.Text = Nothing
        Me.fldJgnCyoSum_01.Top = 4.915945!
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
        Me.fldJgnCyoSum_02.Left = 3.749672!
        Me.fldJgnCyoSum_02.MultiLine = False
        Me.fldJgnCyoSum_02.Name = "fldJgnCyoSum_02"
        Me.fldJgnCyoSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgnCyoSum_02.Text = Nothing
        Me.fldJgnCyoSum_02.Top = 4.915945!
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
        Me.fldJgnCyoSum_03.Left = 3.926755!
        Me.fldJgnCyoSum_03.MultiLine = False
        Me.fldJgnCyoSum_03.Name = "fldJgnCyoSum_03"
        Me.fldJgnCyoSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgnCyoSum_03.Text = Nothing
        Me.fldJgnCyoSum_03.Top = 4.915945!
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
        Me.fldJgnCyoSum_04.Left = 4.103839!
        Me.fldJgnCyoSum_04.MultiLine = False
        Me.fldJgnCyoSum_04.Name = "fldJgnCyoSum_04"
        Me.fldJgnCyoSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgnCyoSum_04.Text = Nothing
        Me.fldJgnCyoSum_04.Top = 4.915945!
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
        Me.fldJgnCyoSum_05.Left = 4.280922!
        Me.fldJgnCyoSum_05.MultiLine = False
        Me.fldJgnCyoSum_05.Name = "fldJgnCyoSum_05"
        Me.fldJgnCyoSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgnCyoSum_05.Text = Nothing
        Me.fldJgnCyoSum_05.Top = 4.915945!
        Me.fldJgnCyoSum_05.Width = 0.1770833!
        '
        'fldJgnCyoSum_06
        '
        Me.fldJgnCyoSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgnCyoSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_06.CanGrow = False
        Me.fldJgnCyoSum_06.Height = 0.1875!
        Me.fldJgnCyoSum_06.Left = 4.458005!
        Me.fldJgnCyoSum_06.MultiLine = False
        Me.fldJgnCyoSum_06.Name = "fldJgnCyoSum_06"
        Me.fldJgnCyoSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgnCyoSum_06.Text = Nothing
        Me.fldJgnCyoSum_06.Top = 4.915945!
        Me.fldJgnCyoSum_06.Width = 0.1770833!
        '
        'Label173
        '
        Me.Label173.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label173.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label173.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label173.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label173.Height = 0.1875!
        Me.Label173.HyperLink = Nothing
        Me.Label173.Left = 0.3955052!
        Me.Label173.Name = "Label173"
        Me.Label173.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label173.Text = "調整後利用者負担額"
        Me.Label173.Top = 5.103445!
        Me.Label173.Width = 1.052083!
        '
        'fldCyoRyoFtn01_01
        '
        Me.fldCyoRyoFtn01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCyoRyoFtn01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCyoRyoFtn01_01.CanGrow = False
        Me.fldCyoRyoFtn01_01.Height = 0.1875!
        Me.fldCyoRyoFtn01_01.Left = 1.447589!
        Me.fldCyoRyoFtn01_01.MultiLine = False
        Me.fldCyoRyoFtn01_01.Name = "fldCyoRyoFtn01_01"
        Me.fldCyoRyoFtn01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn01_01.Text = Nothing
        Me.fldCyoRyoFtn01_01.Top = 5.103445!
        Me.fldCyoRyoFtn01_01.Width = 0.1875817!
        '
        'fldCyoRyoFtn01_02
        '
        Me.fldCyoRyoFtn01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCyoRyoFtn01_02.CanGrow = False
        Me.fldCyoRyoFtn01_02.Height = 0.1875!
        Me.fldCyoRyoFtn01_02.Left = 1.624672!
        Me.fldCyoRyoFtn01_02.MultiLine = False
        Me.fldCyoRyoFtn01_02.Name = "fldCyoRyoFtn01_02"
        Me.fldCyoRyoFtn01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn01_02.Text = Nothing
        Me.fldCyoRyoFtn01_02.Top = 5.103445!
        Me.fldCyoRyoFtn01_02.Width = 0.1770833!
        '
        'fldCyoRyoFtn01_03
        '
        Me.fldCyoRyoFtn01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCyoRyoFtn01_03.CanGrow = False
        Me.fldCyoRyoFtn01_03.Height = 0.1875!
        Me.fldCyoRyoFtn01_03.Left = 1.801755!
        Me.fldCyoRyoFtn01_03.MultiLine = False
        Me.fldCyoRyoFtn01_03.Name = "fldCyoRyoFtn01_03"
        Me.fldCyoRyoFtn01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn01_03.Text = Nothing
        Me.fldCyoRyoFtn01_03.Top = 5.103445!
        Me.fldCyoRyoFtn01_03.Width = 0.1770833!
        '
        'fldCyoRyoFtn01_04
        '
        Me.fldCyoRyoFtn01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCyoRyoFtn01_04.CanGrow = False
        Me.fldCyoRyoFtn01_04.Height = 0.1875!
        Me.fldCyoRyoFtn01_04.Left = 1.978839!
        Me.fldCyoRyoFtn01_04.MultiLine = False
        Me.fldCyoRyoFtn01_04.Name = "fldCyoRyoFtn01_04"
        Me.fldCyoRyoFtn01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn01_04.Text = Nothing
        Me.fldCyoRyoFtn01_04.Top = 5.103445!
        Me.fldCyoRyoFtn01_04.Width = 0.1770833!
        '
        'fldCyoRyoFtn01_05
        '
        Me.fldCyoRyoFtn01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCyoRyoFtn01_05.CanGrow = False
    End Sub

End Class
