Partial Public Class AReportSJ131
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.fldJgnCyo02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_03.CanGrow = False
        Me.fldJgnCyo02_03.Height = 0.1875!
        Me.fldJgnCyo02_03.Left = 2.864912!
        Me.fldJgnCyo02_03.MultiLine = False
        Me.fldJgnCyo02_03.Name = "fldJgnCyo02_03"
        Me.fldJgnCyo02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJgnCyo02_03.Text = Nothing
        Me.fldJgnCyo02_03.Top = 5.104134!
        Me.fldJgnCyo02_03.Width = 0.1770833!
        'fldJgnCyo02_04
        Me.fldJgnCyo02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_04.CanGrow = False
        Me.fldJgnCyo02_04.Height = 0.1875!
        Me.fldJgnCyo02_04.Left = 3.041995!
        Me.fldJgnCyo02_04.MultiLine = False
        Me.fldJgnCyo02_04.Name = "fldJgnCyo02_04"
        Me.fldJgnCyo02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJgnCyo02_04.Text = Nothing
        Me.fldJgnCyo02_04.Top = 5.104134!
        Me.fldJgnCyo02_04.Width = 0.1770833!
        'fldJgnCyo02_05
        Me.fldJgnCyo02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_05.CanGrow = False
        Me.fldJgnCyo02_05.Height = 0.1875!
        Me.fldJgnCyo02_05.Left = 3.219078!
        Me.fldJgnCyo02_05.MultiLine = False
        Me.fldJgnCyo02_05.Name = "fldJgnCyo02_05"
        Me.fldJgnCyo02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJgnCyo02_05.Text = Nothing
        Me.fldJgnCyo02_05.Top = 5.104134!
        Me.fldJgnCyo02_05.Width = 0.1770833!
        'fldJgnCyo02_06
        Me.fldJgnCyo02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_06.CanGrow = False
        Me.fldJgnCyo02_06.Height = 0.1875!
        Me.fldJgnCyo02_06.Left = 3.396162!
        Me.fldJgnCyo02_06.MultiLine = False
        Me.fldJgnCyo02_06.Name = "fldJgnCyo02_06"
        Me.fldJgnCyo02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJgnCyo02_06.Text = Nothing
        Me.fldJgnCyo02_06.Top = 5.104134!
        Me.fldJgnCyo02_06.Width = 0.1770833!
        'Label173
        Me.Label173.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label173.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label173.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label173.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label173.Height = 0.1875!
        Me.Label173.HyperLink = Nothing
        Me.Label173.Left = 0.3961614!
        Me.Label173.Name = "Label173"
        Me.Label173.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle" & _
            ""
        Me.Label173.Text = "調整後利用者負担額"
        Me.Label173.Top = 5.291634!
        Me.Label173.Width = 1.052083!
        'fldCyoRyoFtn01_01
        Me.fldCyoRyoFtn01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCyoRyoFtn01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCyoRyoFtn01_01.CanGrow = False
        Me.fldCyoRyoFtn01_01.Height = 0.1875!
        Me.fldCyoRyoFtn01_01.Left = 1.448246!
        Me.fldCyoRyoFtn01_01.MultiLine = False
        Me.fldCyoRyoFtn01_01.Name = "fldCyoRyoFtn01_01"
        Me.fldCyoRyoFtn01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldCyoRyoFtn01_01.Text = Nothing
        Me.fldCyoRyoFtn01_01.Top = 5.291634!
        Me.fldCyoRyoFtn01_01.Width = 0.1875817!
        'fldCyoRyoFtn01_02
        Me.fldCyoRyoFtn01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCyoRyoFtn01_02.CanGrow = False
        Me.fldCyoRyoFtn01_02.Height = 0.1875!
        Me.fldCyoRyoFtn01_02.Left = 1.625328!
        Me.fldCyoRyoFtn01_02.MultiLine = False
        Me.fldCyoRyoFtn01_02.Name = "fldCyoRyoFtn01_02"
        Me.fldCyoRyoFtn01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldCyoRyoFtn01_02.Text = Nothing
        Me.fldCyoRyoFtn01_02.Top = 5.291634!
        Me.fldCyoRyoFtn01_02.Width = 0.1770833!
        'fldCyoRyoFtn01_03
        Me.fldCyoRyoFtn01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCyoRyoFtn01_03.CanGrow = False
        Me.fldCyoRyoFtn01_03.Height = 0.1875!
        Me.fldCyoRyoFtn01_03.Left = 1.802411!
        Me.fldCyoRyoFtn01_03.MultiLine = False
        Me.fldCyoRyoFtn01_03.Name = "fldCyoRyoFtn01_03"
        Me.fldCyoRyoFtn01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldCyoRyoFtn01_03.Text = Nothing
        Me.fldCyoRyoFtn01_03.Top = 5.291634!
        Me.fldCyoRyoFtn01_03.Width = 0.1770833!
        'fldCyoRyoFtn01_04
        Me.fldCyoRyoFtn01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCyoRyoFtn01_04.CanGrow = False
        Me.fldCyoRyoFtn01_04.Height = 0.1875!
        Me.fldCyoRyoFtn01_04.Left = 1.979496!
        Me.fldCyoRyoFtn01_04.MultiLine = False
        Me.fldCyoRyoFtn01_04.Name = "fldCyoRyoFtn01_04"
        Me.fldCyoRyoFtn01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldCyoRyoFtn01_04.Text = Nothing
        Me.fldCyoRyoFtn01_04.Top = 5.291634!
        Me.fldCyoRyoFtn01_04.Width = 0.1770833!
        'fldCyoRyoFtn01_05
        Me.fldCyoRyoFtn01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCyoRyoFtn01_05.CanGrow = False
        Me.fldCyoRyoFtn01_05.Height = 0.1875!
        Me.fldCyoRyoFtn01_05.Left = 2.156578!
        Me.fldCyoRyoFtn01_05.MultiLine = False
        Me.fldCyoRyoFtn01_05.Name = "fldCyoRyoFtn01_05"
        Me.fldCyoRyoFtn01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldCyoRyoFtn01_05.Text = Nothing
        Me.fldCyoRyoFtn01_05.Top = 5.291634!
        Me.fldCyoRyoFtn01_05.Width = 0.1770833!
        'fldCyoRyoFtn01_06
        Me.fldCyoRyoFtn01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCyoRyoFtn01_06.CanGrow = False
        Me.fldCyoRyoFtn01_06.Height = 0.1875!
        Me.fldCyoRyoFtn01_06.Left = 2.333662!
        Me.fldCyoRyoFtn01_06.MultiLine = False
        Me.fldCyoRyoFtn01_06.Name = "fldCyoRyoFtn01_06"
        Me.fldCyoRyoFtn01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldCyoRyoFtn01_06.Text = Nothing
        Me.fldCyoRyoFtn01_06.Top = 5.291634!
        Me.fldCyoRyoFtn01_06.Width = 0.1770833!
        'fldCyoRyoFtn02_01
        Me.fldCyoRyoFtn02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCyoRyoFtn02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCyoRyoFtn02_01.CanGrow = False
        Me.fldCyoRyoFtn02_01.Height = 0.1875!
        Me.fldCyoRyoFtn02_01.Left = 2.510746!
        Me.fldCyoRyoFtn02_01.MultiLine = False
        Me.fldCyoRyoFtn02_01.Name = "fldCyoRyoFtn02_01"
        Me.fldCyoRyoFtn02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldCyoRyoFtn02_01.Text = Nothing
        Me.fldCyoRyoFtn02_01.Top = 5.291634!
        Me.fldCyoRyoFtn02_01.Width = 0.1876803!
        'fldCyoRyoFtn02_02
        Me.fldCyoRyoFtn02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCyoRyoFtn02_02.CanGrow = False
        Me.fldCyoRyoFtn02_02.Height = 0.1875!
        Me.fldCyoRyoFtn02_02.Left = 2.687828!
        Me.fldCyoRyoFtn02_02.MultiLine = False
        Me.fldCyoRyoFtn02_02.Name = "fldCyoRyoFtn02_02"
        Me.fldCyoRyoFtn02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldCyoRyoFtn02_02.Text = Nothing
        Me.fldCyoRyoFtn02_02.Top = 5.291634!
        Me.fldCyoRyoFtn02_02.Width = 0.1770833!
        'fldCyoRyoFtn02_03
        Me.fldCyoRyoFtn02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCyoRyoFtn02_03.CanGrow = False
        Me.fldCyoRyoFtn02_03.Height = 0.1875!
        Me.fldCyoRyoFtn02_03.Left = 2.864912!
        Me.fldCyoRyoFtn02_03.MultiLine = False
        Me.fldCyoRyoFtn02_03.Name = "fldCyoRyoFtn02_03"
        Me.fldCyoRyoFtn02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldCyoRyoFtn02_03.Text = Nothing
        Me.fldCyoRyoFtn02_03.Top = 5.291634!
        Me.fldCyoRyoFtn02_03.Width = 0.1770833!
        'fldCyoRyoFtn02_04
        Me.fldCyoRyoFtn02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCyoRyoFtn02_04.CanGrow = False
        Me.fldCyoRyoFtn02_04.Height = 0.1875!
        Me.fldCyoRyoFtn02_04.Left = 3.041995!
        Me.fldCyoRyoFtn02_04.MultiLine = False
        Me.fldCyoRyoFtn02_04.Name = "fldCyoRyoFtn02_04"
        Me.fldCyoRyoFtn02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldCyoRyoFtn02_04.Text = Nothing
        Me.fldCyoRyoFtn02_04.Top = 5.291634!
        Me.fldCyoRyoFtn02_04.Width = 0.1770833!
        'fldCyoRyoFtn02_05
        Me.fldCyoRyoFtn02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCyoRyoFtn02_05.CanGrow = False
        Me.fldCyoRyoFtn02_05.Height = 0.1875!
        Me.fldCyoRyoFtn02_05.Left = 3.219078!
        Me.fldCyoRyoFtn02_05.MultiLine = False
        Me.fldCyoRyoFtn02_05.Name = "fldCyoRyoFtn02_05"
        Me.fldCyoRyoFtn02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldCyoRyoFtn02_05.Text = Nothing
        Me.fldCyoRyoFtn02_05.Top = 5.291634!
        Me.fldCyoRyoFtn02_05.Width = 0.1770833!
        'fldCyoRyoFtn02_06
        Me.fldCyoRyoFtn02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCyoRyoFtn02_06.CanGrow = False
        Me.fldCyoRyoFtn02_06.Height = 0.1875!
        Me.fldCyoRyoFtn02_06.Left = 3.396162!
        Me.fldCyoRyoFtn02_06.MultiLine = False
        Me.fldCyoRyoFtn02_06.Name = "fldCyoRyoFtn02_06"
        Me.fldCyoRyoFtn02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldCyoRyoFtn02_06.Text = Nothing
        Me.fldCyoRyoFtn02_06.Top = 5.291634!
        Me.fldCyoRyoFtn02_06.Width = 0.1770833!
        'Label175
        Me.Label175.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label175.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label175.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label175.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label175.Height = 0.1875!
        Me.Label175.HyperLink = Nothing
        Me.Label175.Left = 0.3961614!
        Me.Label175.Name = "Label175"
        Me.Label175.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 6pt; text-align: center; vertical-align: middle"
        Me.Label175.Text = "上限額管理後利用者負担額"
        Me.Label175.Top = 5.479134!
        Me.Label175.Width = 1.052083!
        'fldJgkRyoFtn01_01
        Me.fldJgkRyoFtn01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgkRyoFtn01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgkRyoFtn01_01.CanGrow = False
        Me.fldJgkRyoFtn01_01.Height = 0.1875!
        Me.fldJgkRyoFtn01_01.Left = 1.448246!
        Me.fldJgkRyoFtn01_01.MultiLine = False
        Me.fldJgkRyoFtn01_01.Name = "fldJgkRyoFtn01_01"
        Me.fldJgkRyoFtn01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJgkRyoFtn01_01.Text = Nothing
        Me.fldJgkRyoFtn01_01.Top = 5.479134!
        Me.fldJgkRyoFtn01_01.Width = 0.1875817!
        'fldJgkRyoFtn01_02
        Me.fldJgkRyoFtn01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgkRyoFtn01_02.CanGrow = False
        Me.fldJgkRyoFtn01_02.Height = 0.1875!
        Me.fldJgkRyoFtn01_02.Left = 1.625328!
        Me.fldJgkRyoFtn01_02.MultiLine = False
        Me.fldJgkRyoFtn01_02.Name = "fldJgkRyoFtn01_02"
        Me.fldJgkRyoFtn01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJgkRyoFtn01_02.Text = Nothing
        Me.fldJgkRyoFtn01_02.Top = 5.479134!
        Me.fldJgkRyoFtn01_02.Width = 0.1770833!
        'fldJgkRyoFtn01_03
        Me.fldJgkRyoFtn01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgkRyoFtn01_03.CanGrow = False
        Me.fldJgkRyoFtn01_03.Height = 0.1875!
        Me.fldJgkRyoFtn01_03.Left = 1.802411!
        Me.fldJgkRyoFtn01_03.MultiLine = False
        Me.fldJgkRyoFtn01_03.Name = "fldJgkRyoFtn01_03"
        Me.fldJgkRyoFtn01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJgkRyoFtn01_03.Text = Nothing
        Me.fldJgkRyoFtn01_03.Top = 5.479134!
        Me.fldJgkRyoFtn01_03.Width = 0.1770833!
        'fldJgkRyoFtn01_04
        Me.fldJgkRyoFtn01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgkRyoFtn01_04.CanGrow = False
        Me.fldJgkRyoFtn01_04.Height = 0.1875!
        Me.fldJgkRyoFtn01_04.Left = 1.979496!
        Me.fldJgkRyoFtn01_04.MultiLine = False
        Me.fldJgkRyoFtn01_04.Name = "fldJgkRyoFtn01_04"
        Me.fldJgkRyoFtn01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJgkRyoFtn01_04.Text = Nothing
        Me.fldJgkRyoFtn01_04.Top = 5.479134!
        Me.fldJgkRyoFtn01_04.Width = 0.1770833!
        'fldJgkRyoFtn01_05
        Me.fldJgkRyoFtn01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgkRyoFtn01_05.CanGrow = False
        Me.fldJgkRyoFtn01_05.Height = 0.1875!
        Me.fldJgkRyoFtn01_05.Left = 2.156578!
        Me.fldJgkRyoFtn01_05.MultiLine = False
        Me.fldJgkRyoFtn01_05.Name = "fldJgkRyoFtn01_05"
        Me.fldJgkRyoFtn01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJgkRyoFtn01_05.Text = Nothing
        Me.fldJgkRyoFtn01_05.Top = 5.479134!
        Me.fldJgkRyoFtn01_05.Width = 0.1770833!
        'fldJgkRyoFtn01_06
        Me.fldJgkRyoFtn01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgkRyoFtn01_06.CanGrow = False
        Me.fldJgkRyoFtn01_06.Height = 0.1875!
        Me.fldJgkRyoFtn01_06.Left = 2.333662!
        Me.fldJgkRyoFtn01_06.MultiLine = False
        Me.fldJgkRyoFtn01_06.Name = "fldJgkRyoFtn01_06"
        Me.fldJgkRyoFtn01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJgkRyoFtn01_06.Text = Nothing
        Me.fldJgkRyoFtn01_06.Top = 5.479134!
        Me.fldJgkRyoFtn01_06.Width = 0.1770833!
        'fldJgkRyoFtn02_01
        Me.fldJgkRyoFtn02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgkRyoFtn02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgkRyoFtn02_01.CanGrow = False
        Me.fldJgkRyoFtn02_01.Height = 0.1875!
        Me.fldJgkRyoFtn02_01.Left = 2.510746!
        Me.fldJgkRyoFtn02_01.MultiLine = False
        Me.fldJgkRyoFtn02_01.Name = "fldJgkRyoFtn02_01"
        Me.fldJgkRyoFtn02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJgkRyoFtn02_01.Text = Nothing
        Me.fldJgkRyoFtn02_01.Top = 5.479134!
        Me.fldJgkRyoFtn02_01.Width = 0.1876803!
        'fldJgkRyoFtn02_02
        Me.fldJgkRyoFtn02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgkRyoFtn02_02.CanGrow = False
        Me.fldJgkRyoFtn02_02.Height = 0.1875!
        Me.fldJgkRyoFtn02_02.Left = 2.687828!
        Me.fldJgkRyoFtn02_02.MultiLine = False
        Me.fldJgkRyoFtn02_02.Name = "fldJgkRyoFtn02_02"
        Me.fldJgkRyoFtn02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJgkRyoFtn02_02.Text = Nothing
        Me.fldJgkRyoFtn02_02.Top = 5.479134!
        Me.fldJgkRyoFtn02_02.Width = 0.1770833!
        'fldJgkRyoFtn02_03
        Me.fldJgkRyoFtn02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgkRyoFtn02_03.CanGrow = False
        Me.fldJgkRyoFtn02_03.Height = 0.1875!
        Me.fldJgkRyoFtn02_03.Left = 2.864912!
        Me.fldJgkRyoFtn02_03.MultiLine = False
        Me.fldJgkRyoFtn02_03.Name = "fldJgkRyoFtn02_03"
        Me.fldJgkRyoFtn02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJgkRyoFtn02_03.Text = Nothing
        Me.fldJgkRyoFtn02_03.Top = 5.479134!
        Me.fldJgkRyoFtn02_03.Width = 0.1770833!
        'fldJgkRyoFtn02_04
        Me.fldJgkRyoFtn02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgkRyoFtn02_04.CanGrow = False
        Me.fldJgkRyoFtn02_04.Height = 0.1875!
        Me.fldJgkRyoFtn02_04.Left = 3.041995!
        Me.fldJgkRyoFtn02_04.MultiLine = False
        Me.fldJgkRyoFtn02_04.Name = "fldJgkRyoFtn02_04"
        Me.fldJgkRyoFtn02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJgkRyoFtn02_04.Text = Nothing
        Me.fldJgkRyoFtn02_04.Top = 5.479134!
        Me.fldJgkRyoFtn02_04.Width = 0.1770833!
        'fldJgkRyoFtn02_05
        Me.fldJgkRyoFtn02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgkRyoFtn02_05.CanGrow = False
        Me.fldJgkRyoFtn02_05.Height = 0.1875!
        Me.fldJgkRyoFtn02_05.Left = 3.219078!
        Me.fldJgkRyoFtn02_05.MultiLine = False
        Me.fldJgkRyoFtn02_05.Name = "fldJgkRyoFtn02_05"
        Me.fldJgkRyoFtn02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJgkRyoFtn02_05.Text = Nothing
        Me.fldJgkRyoFtn02_05.Top = 5.479134!
        Me.fldJgkRyoFtn02_05.Width = 0.1770833!
        'fldJgkRyoFtn02_06
        Me.fldJgkRyoFtn02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgkRyoFtn02_06.CanGrow = False
        Me.fldJgkRyoFtn02_06.Height = 0.1875!
        Me.fldJgkRyoFtn02_06.Left = 3.396162!
        Me.fldJgkRyoFtn02_06.MultiLine = False
        Me.fldJgkRyoFtn02_06.Name = "fldJgkRyoFtn02_06"
        Me.fldJgkRyoFtn02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJgkRyoFtn02_06.Text = Nothing
        Me.fldJgkRyoFtn02_06.Top = 5.479134!
        Me.fldJgkRyoFtn02_06.Width = 0.1770833!
        'Label186
        Me.Label186.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label186.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label186.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label186.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.Height = 0.4166667!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 0.2086614!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5.5pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.Label186.Text = "日中介護等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "支援加算欄"
        Me.Label186.Top = 2.979134!
        Me.Label186.Width = 0.4480315!
        'Label187
        Me.Label187.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label187.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label187.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label187.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label187.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label187.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label187.Height = 0.4166667!
        Me.Label187.HyperLink = Nothing
        Me.Label187.Left = 0.6565781!
        Me.Label187.Name = "Label187"
        Me.Label187.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 6.5pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.Label187.Text = "日中活動先事業所"
        Me.Label187.Top = 2.979134!
        Me.Label187.Width = 0.7918472!
        'Label188
        Me.Label188.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label188.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label188.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label188.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label188.Height = 0.2083333!
        Me.Label188.HyperLink = Nothing
        Me.Label188.Left = 1.448425!
        Me.Label188.Name = "Label188"
        Me.Label188.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label188.Text = "指定事業所番号"
        Me.Label188.Top = 2.979134!
        Me.Label188.Width = 1.062205!
        'Label189
        Me.Label189.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label189.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label189.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label189.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.Height = 0.2083333!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 1.448425!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label189.Text = "事業所名称"
        Me.Label189.Top = 3.187402!
        Me.Label189.Width = 0.7913389!
        'fldNKJgyNo_01
        Me.fldNKJgyNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKJgyNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKJgyNo_01.CanGrow = False
        Me.fldNKJgyNo_01.Height = 0.2083333!
        Me.fldNKJgyNo_01.Left = 2.510746!
        Me.fldNKJgyNo_01.MultiLine = False
        Me.fldNKJgyNo_01.Name = "fldNKJgyNo_01"
        Me.fldNKJgyNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldNKJgyNo_01.Text = Nothing
        Me.fldNKJgyNo_01.Top = 2.979134!
        Me.fldNKJgyNo_01.Width = 0.1770833!
        'fldNKJgyNo_02
        Me.fldNKJgyNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKJgyNo_02.CanGrow = False
        Me.fldNKJgyNo_02.Height = 0.2083333!
        Me.fldNKJgyNo_02.Left = 2.687828!
        Me.fldNKJgyNo_02.MultiLine = False
        Me.fldNKJgyNo_02.Name = "fldNKJgyNo_02"
        Me.fldNKJgyNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldNKJgyNo_02.Text = Nothing
        Me.fldNKJgyNo_02.Top = 2.979134!
        Me.fldNKJgyNo_02.Width = 0.1770833!
        'fldNKJgyNo_03
        Me.fldNKJgyNo_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKJgyNo_03.CanGrow = False
        Me.fldNKJgyNo_03.Height = 0.2083333!
        Me.fldNKJgyNo_03.Left = 2.864912!
        Me.fldNKJgyNo_03.MultiLine = False
        Me.fldNKJgyNo_03.Name = "fldNKJgyNo_03"
        Me.fldNKJgyNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldNKJgyNo_03.Text = Nothing
        Me.fldNKJgyNo_03.Top = 2.979134!
        Me.fldNKJgyNo_03.Width = 0.1770833!
        'fldNKJgyNo_04
        Me.fldNKJgyNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKJgyNo_04.CanGrow = False
        Me.fldNKJgyNo_04.Height = 0.2083333!
        Me.fldNKJgyNo_04.Left = 3.041995!
        Me.fldNKJgyNo_04.MultiLine = False
        Me.fldNKJgyNo_04.Name = "fldNKJgyNo_04"
        Me.fldNKJgyNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldNKJgyNo_04.Text = Nothing
        Me.fldNKJgyNo_04.Top = 2.979134!
        Me.fldNKJgyNo_04.Width = 0.1770833!
        'fldNKJgyNo_05
        Me.fldNKJgyNo_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKJgyNo_05.CanGrow = False
        Me.fldNKJgyNo_05.Height = 0.2083333!
        Me.fldNKJgyNo_05.Left = 3.219078!
        Me.fldNKJgyNo_05.MultiLine = False
        Me.fldNKJgyNo_05.Name = "fldNKJgyNo_05"
        Me.fldNKJgyNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldNKJgyNo_05.Text = Nothing
        Me.fldNKJgyNo_05.Top = 2.979134!
        Me.fldNKJgyNo_05.Width = 0.1770833!
        'fldNKJgyNo_06
        Me.fldNKJgyNo_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKJgyNo_06.CanGrow = False
        Me.fldNKJgyNo_06.Height = 0.2083333!
        Me.fldNKJgyNo_06.Left = 3.396162!
        Me.fldNKJgyNo_06.MultiLine = False
        Me.fldNKJgyNo_06.Name = "fldNKJgyNo_06"
        Me.fldNKJgyNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldNKJgyNo_06.Text = Nothing
        Me.fldNKJgyNo_06.Top = 2.979134!
        Me.fldNKJgyNo_06.Width = 0.1770833!
        'fldNKJgyNo_07
        Me.fldNKJgyNo_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKJgyNo_07.CanGrow = False
        Me.fldNKJgyNo_07.Height = 0.2083333!
        Me.fldNKJgyNo_07.Left = 3.573245!
        Me.fldNKJgyNo_07.MultiLine = False
        Me.fldNKJgyNo_07.Name = "fldNKJgyNo_07"
        Me.fldNKJgyNo_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldNKJgyNo_07.Text = Nothing
        Me.fldNKJgyNo_07.Top = 2.979134!
        Me.fldNKJgyNo_07.Width = 0.1770833!
        'fldNKJgyNo_08
        Me.fldNKJgyNo_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKJgyNo_08.CanGrow = False
        Me.fldNKJgyNo_08.Height = 0.2083333!
        Me.fldNKJgyNo_08.Left = 3.750328!
        Me.fldNKJgyNo_08.MultiLine = False
        Me.fldNKJgyNo_08.Name = "fldNKJgyNo_08"
        Me.fldNKJgyNo_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldNKJgyNo_08.Text = Nothing
        Me.fldNKJgyNo_08.Top = 2.979134!
        Me.fldNKJgyNo_08.Width = 0.1770833!
        'fldNKJgyNo_09
        Me.fldNKJgyNo_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKJgyNo_09.CanGrow = False
        Me.fldNKJgyNo_09.Height = 0.2083333!
        Me.fldNKJgyNo_09.Left = 3.927412!
        Me.fldNKJgyNo_09.MultiLine = False
        Me.fldNKJgyNo_09.Name = "fldNKJgyNo_09"
        Me.fldNKJgyNo_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldNKJgyNo_09.Text = Nothing
        Me.fldNKJgyNo_09.Top = 2.979134!
        Me.fldNKJgyNo_09.Width = 0.1770833!
        'fldNKJgyNo_10
        Me.fldNKJgyNo_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKJgyNo_10.CanGrow = False
        Me.fldNKJgyNo_10.Height = 0.2083333!
        Me.fldNKJgyNo_10.Left = 4.104495!
        Me.fldNKJgyNo_10.MultiLine = False
        Me.fldNKJgyNo_10.Name = "fldNKJgyNo_10"
        Me.fldNKJgyNo_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldNKJgyNo_10.Text = Nothing
        Me.fldNKJgyNo_10.Top = 2.979134!
        Me.fldNKJgyNo_10.Width = 0.1770833!
        'Label190
        Me.Label190.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label190.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label190.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label190.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label190.Height = 0.2083333!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 4.281579!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label190.Text = "当該事業所への通所日数"
        Me.Label190.Top = 2.979134!
        Me.Label190.Width = 1.5625!
        'fldNKNissuu_01
        Me.fldNKNissuu_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    End Sub

End Class
