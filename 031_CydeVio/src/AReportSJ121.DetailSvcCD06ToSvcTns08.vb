Partial Public Class AReportSJ121
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "ActiveReports デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'fldSvcCD06_06
        '
        Me.fldSvcCD06_06.Top = 1.82359!
        Me.fldSvcCD06_06.Width = 0.1770833!
        '
        'fldTns06_01
        '
        Me.fldTns06_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns06_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldTns06_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns06_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns06_01.CanGrow = False
        Me.fldTns06_01.Height = 0.1875!
        Me.fldTns06_01.Left = 2.864517!
        Me.fldTns06_01.MultiLine = False
        Me.fldTns06_01.Name = "fldTns06_01"
        Me.fldTns06_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldTns06_01.Text = Nothing
        Me.fldTns06_01.Top = 1.82359!
        Me.fldTns06_01.Width = 0.1874514!
        '
        'fldTns06_02
        '
        Me.fldTns06_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns06_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns06_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns06_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns06_02.CanGrow = False
        Me.fldTns06_02.Height = 0.1875!
        Me.fldTns06_02.Left = 3.041601!
        Me.fldTns06_02.MultiLine = False
        Me.fldTns06_02.Name = "fldTns06_02"
        Me.fldTns06_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldTns06_02.Text = Nothing
        Me.fldTns06_02.Top = 1.82359!
        Me.fldTns06_02.Width = 0.1770833!
        '
        'fldTns06_03
        '
        Me.fldTns06_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns06_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns06_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns06_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns06_03.CanGrow = False
        Me.fldTns06_03.Height = 0.1875!
        Me.fldTns06_03.Left = 3.218684!
        Me.fldTns06_03.MultiLine = False
        Me.fldTns06_03.Name = "fldTns06_03"
        Me.fldTns06_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldTns06_03.Text = Nothing
        Me.fldTns06_03.Top = 1.82359!
        Me.fldTns06_03.Width = 0.1770833!
        '
        'fldTns06_04
        '
        Me.fldTns06_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns06_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns06_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns06_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns06_04.CanGrow = False
        Me.fldTns06_04.Height = 0.1875!
        Me.fldTns06_04.Left = 3.395767!
        Me.fldTns06_04.MultiLine = False
        Me.fldTns06_04.Name = "fldTns06_04"
        Me.fldTns06_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldTns06_04.Text = Nothing
        Me.fldTns06_04.Top = 1.82359!
        Me.fldTns06_04.Width = 0.1770833!
        '
        'fldCnt06_01
        '
        Me.fldCnt06_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt06_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldCnt06_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt06_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt06_01.CanGrow = False
        Me.fldCnt06_01.Height = 0.1875!
        Me.fldCnt06_01.Left = 3.572851!
        Me.fldCnt06_01.MultiLine = False
        Me.fldCnt06_01.Name = "fldCnt06_01"
        Me.fldCnt06_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldCnt06_01.Text = Nothing
        Me.fldCnt06_01.Top = 1.82359!
        Me.fldCnt06_01.Width = 0.1873851!
        '
        'fldCnt06_02
        '
        Me.fldCnt06_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt06_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt06_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt06_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt06_02.CanGrow = False
        Me.fldCnt06_02.Height = 0.1875!
        Me.fldCnt06_02.Left = 3.749934!
        Me.fldCnt06_02.MultiLine = False
        Me.fldCnt06_02.Name = "fldCnt06_02"
        Me.fldCnt06_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldCnt06_02.Text = Nothing
        Me.fldCnt06_02.Top = 1.82359!
        Me.fldCnt06_02.Width = 0.1770833!
        '
        'fldSvcTns06_01
        '
        Me.fldSvcTns06_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcTns06_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns06_01.CanGrow = False
        Me.fldSvcTns06_01.Height = 0.1875!
        Me.fldSvcTns06_01.Left = 3.927017!
        Me.fldSvcTns06_01.MultiLine = False
        Me.fldSvcTns06_01.Name = "fldSvcTns06_01"
        Me.fldSvcTns06_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcTns06_01.Text = Nothing
        Me.fldSvcTns06_01.Top = 1.82359!
        Me.fldSvcTns06_01.Width = 0.1875499!
        '
        'fldSvcTns06_02
        '
        Me.fldSvcTns06_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns06_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns06_02.CanGrow = False
        Me.fldSvcTns06_02.Height = 0.1875!
        Me.fldSvcTns06_02.Left = 4.104102!
        Me.fldSvcTns06_02.MultiLine = False
        Me.fldSvcTns06_02.Name = "fldSvcTns06_02"
        Me.fldSvcTns06_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcTns06_02.Text = Nothing
        Me.fldSvcTns06_02.Top = 1.82359!
        Me.fldSvcTns06_02.Width = 0.1770833!
        '
        'fldSvcTns06_03
        '
        Me.fldSvcTns06_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns06_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns06_03.CanGrow = False
        Me.fldSvcTns06_03.Height = 0.1875!
        Me.fldSvcTns06_03.Left = 4.281185!
        Me.fldSvcTns06_03.MultiLine = False
        Me.fldSvcTns06_03.Name = "fldSvcTns06_03"
        Me.fldSvcTns06_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcTns06_03.Text = Nothing
        Me.fldSvcTns06_03.Top = 1.82359!
        Me.fldSvcTns06_03.Width = 0.1770833!
        '
        'fldSvcTns06_04
        '
        Me.fldSvcTns06_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns06_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns06_04.CanGrow = False
        Me.fldSvcTns06_04.Height = 0.1875!
        Me.fldSvcTns06_04.Left = 4.458268!
        Me.fldSvcTns06_04.MultiLine = False
        Me.fldSvcTns06_04.Name = "fldSvcTns06_04"
        Me.fldSvcTns06_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcTns06_04.Text = Nothing
        Me.fldSvcTns06_04.Top = 1.82359!
        Me.fldSvcTns06_04.Width = 0.1770833!
        '
        'fldSvcTns06_05
        '
        Me.fldSvcTns06_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns06_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns06_05.CanGrow = False
        Me.fldSvcTns06_05.Height = 0.1875!
        Me.fldSvcTns06_05.Left = 4.635352!
        Me.fldSvcTns06_05.MultiLine = False
        Me.fldSvcTns06_05.Name = "fldSvcTns06_05"
        Me.fldSvcTns06_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcTns06_05.Text = Nothing
        Me.fldSvcTns06_05.Top = 1.82359!
        Me.fldSvcTns06_05.Width = 0.1770833!
        '
        'fldTekiyou06
        '
        Me.fldTekiyou06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldTekiyou06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldTekiyou06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTekiyou06.CanGrow = False
        Me.fldTekiyou06.Height = 0.1875!
        Me.fldTekiyou06.Left = 4.812435!
        Me.fldTekiyou06.MultiLine = False
        Me.fldTekiyou06.Name = "fldTekiyou06"
        Me.fldTekiyou06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldTekiyou06.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou06.Top = 1.82359!
        Me.fldTekiyou06.Width = 1.947917!
        '
        'fldSvcNxMei07
        '
        Me.fldSvcNxMei07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcNxMei07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei07.CanGrow = False
        Me.fldSvcNxMei07.Height = 0.1875!
        Me.fldSvcNxMei07.Left = 0.3957677!
        Me.fldSvcNxMei07.Name = "fldSvcNxMei07"
        Me.fldSvcNxMei07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcNxMei07.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei07.Top = 2.01109!
        Me.fldSvcNxMei07.Width = 1.40625!
        '
        'fldSvcCD07_01
        '
        Me.fldSvcCD07_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcCD07_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD07_01.CanGrow = False
        Me.fldSvcCD07_01.Height = 0.1875!
        Me.fldSvcCD07_01.Left = 1.802017!
        Me.fldSvcCD07_01.MultiLine = False
        Me.fldSvcCD07_01.Name = "fldSvcCD07_01"
        Me.fldSvcCD07_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcCD07_01.Text = Nothing
        Me.fldSvcCD07_01.Top = 2.01109!
        Me.fldSvcCD07_01.Width = 0.1770833!
        '
        'fldSvcCD07_02
        '
        Me.fldSvcCD07_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD07_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD07_02.CanGrow = False
        Me.fldSvcCD07_02.Height = 0.1875!
        Me.fldSvcCD07_02.Left = 1.979101!
        Me.fldSvcCD07_02.MultiLine = False
        Me.fldSvcCD07_02.Name = "fldSvcCD07_02"
        Me.fldSvcCD07_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcCD07_02.Text = Nothing
        Me.fldSvcCD07_02.Top = 2.01109!
        Me.fldSvcCD07_02.Width = 0.1770833!
        '
        'fldSvcCD07_03
        '
        Me.fldSvcCD07_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD07_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD07_03.CanGrow = False
        Me.fldSvcCD07_03.Height = 0.1875!
        Me.fldSvcCD07_03.Left = 2.156184!
        Me.fldSvcCD07_03.MultiLine = False
        Me.fldSvcCD07_03.Name = "fldSvcCD07_03"
        Me.fldSvcCD07_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcCD07_03.Text = Nothing
        Me.fldSvcCD07_03.Top = 2.01109!
        Me.fldSvcCD07_03.Width = 0.1770833!
        '
        'fldSvcCD07_04
        '
        Me.fldSvcCD07_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD07_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD07_04.CanGrow = False
        Me.fldSvcCD07_04.Height = 0.1875!
        Me.fldSvcCD07_04.Left = 2.333267!
        Me.fldSvcCD07_04.MultiLine = False
        Me.fldSvcCD07_04.Name = "fldSvcCD07_04"
        Me.fldSvcCD07_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcCD07_04.Text = Nothing
        Me.fldSvcCD07_04.Top = 2.01109!
        Me.fldSvcCD07_04.Width = 0.1770833!
        '
        'fldSvcCD07_05
        '
        Me.fldSvcCD07_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD07_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD07_05.CanGrow = False
        Me.fldSvcCD07_05.Height = 0.1875!
        Me.fldSvcCD07_05.Left = 2.510351!
        Me.fldSvcCD07_05.MultiLine = False
        Me.fldSvcCD07_05.Name = "fldSvcCD07_05"
        Me.fldSvcCD07_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcCD07_05.Text = Nothing
        Me.fldSvcCD07_05.Top = 2.01109!
        Me.fldSvcCD07_05.Width = 0.1770833!
        '
        'fldSvcCD07_06
        '
        Me.fldSvcCD07_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD07_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD07_06.CanGrow = False
        Me.fldSvcCD07_06.Height = 0.1875!
        Me.fldSvcCD07_06.Left = 2.687434!
        Me.fldSvcCD07_06.MultiLine = False
        Me.fldSvcCD07_06.Name = "fldSvcCD07_06"
        Me.fldSvcCD07_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcCD07_06.Text = Nothing
        Me.fldSvcCD07_06.Top = 2.01109!
        Me.fldSvcCD07_06.Width = 0.1770833!
        '
        'fldTns07_01
        '
        Me.fldTns07_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns07_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldTns07_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns07_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns07_01.CanGrow = False
        Me.fldTns07_01.Height = 0.1875!
        Me.fldTns07_01.Left = 2.864517!
        Me.fldTns07_01.MultiLine = False
        Me.fldTns07_01.Name = "fldTns07_01"
        Me.fldTns07_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldTns07_01.Text = Nothing
        Me.fldTns07_01.Top = 2.01109!
        Me.fldTns07_01.Width = 0.1874514!
        '
        'fldTns07_02
        '
        Me.fldTns07_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns07_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns07_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns07_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns07_02.CanGrow = False
        Me.fldTns07_02.Height = 0.1875!
        Me.fldTns07_02.Left = 3.041601!
        Me.fldTns07_02.MultiLine = False
        Me.fldTns07_02.Name = "fldTns07_02"
        Me.fldTns07_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldTns07_02.Text = Nothing
        Me.fldTns07_02.Top = 2.01109!
        Me.fldTns07_02.Width = 0.1770833!
        '
        'fldTns07_03
        '
        Me.fldTns07_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns07_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns07_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns07_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns07_03.CanGrow = False
        Me.fldTns07_03.Height = 0.1875!
        Me.fldTns07_03.Left = 3.218684!
        Me.fldTns07_03.MultiLine = False
        Me.fldTns07_03.Name = "fldTns07_03"
        Me.fldTns07_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldTns07_03.Text = Nothing
        Me.fldTns07_03.Top = 2.01109!
        Me.fldTns07_03.Width = 0.1770833!
        '
        'fldTns07_04
        '
        Me.fldTns07_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns07_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns07_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns07_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns07_04.CanGrow = False
        Me.fldTns07_04.Height = 0.1875!
        Me.fldTns07_04.Left = 3.395767!
        Me.fldTns07_04.MultiLine = False
        Me.fldTns07_04.Name = "fldTns07_04"
        Me.fldTns07_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldTns07_04.Text = Nothing
        Me.fldTns07_04.Top = 2.01109!
        Me.fldTns07_04.Width = 0.1770833!
        '
        'fldCnt07_01
        '
        Me.fldCnt07_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt07_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldCnt07_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt07_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt07_01.CanGrow = False
        Me.fldCnt07_01.Height = 0.1875!
        Me.fldCnt07_01.Left = 3.572851!
        Me.fldCnt07_01.MultiLine = False
        Me.fldCnt07_01.Name = "fldCnt07_01"
        Me.fldCnt07_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldCnt07_01.Text = Nothing
        Me.fldCnt07_01.Top = 2.01109!
        Me.fldCnt07_01.Width = 0.1873851!
        '
        'fldCnt07_02
        '
        Me.fldCnt07_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt07_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt07_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt07_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt07_02.CanGrow = False
        Me.fldCnt07_02.Height = 0.1875!
        Me.fldCnt07_02.Left = 3.749934!
        Me.fldCnt07_02.MultiLine = False
        Me.fldCnt07_02.Name = "fldCnt07_02"
        Me.fldCnt07_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldCnt07_02.Text = Nothing
        Me.fldCnt07_02.Top = 2.01109!
        Me.fldCnt07_02.Width = 0.1770833!
        '
        'fldSvcTns07_01
        '
        Me.fldSvcTns07_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns07_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcTns07_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns07_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns07_01.CanGrow = False
        Me.fldSvcTns07_01.Height = 0.1875!
        Me.fldSvcTns07_01.Left = 3.927017!
        Me.fldSvcTns07_01.MultiLine = False
        Me.fldSvcTns07_01.Name = "fldSvcTns07_01"
        Me.fldSvcTns07_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcTns07_01.Text = Nothing
        Me.fldSvcTns07_01.Top = 2.01109!
        Me.fldSvcTns07_01.Width = 0.1875499!
        '
        'fldSvcTns07_02
        '
        Me.fldSvcTns07_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns07_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns07_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns07_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns07_02.CanGrow = False
        Me.fldSvcTns07_02.Height = 0.1875!
        Me.fldSvcTns07_02.Left = 4.104102!
        Me.fldSvcTns07_02.MultiLine = False
        Me.fldSvcTns07_02.Name = "fldSvcTns07_02"
        Me.fldSvcTns07_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcTns07_02.Text = Nothing
        Me.fldSvcTns07_02.Top = 2.01109!
        Me.fldSvcTns07_02.Width = 0.1770833!
        '
        'fldSvcTns07_03
        '
        Me.fldSvcTns07_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns07_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns07_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns07_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns07_03.CanGrow = False
        Me.fldSvcTns07_03.Height = 0.1875!
        Me.fldSvcTns07_03.Left = 4.281185!
        Me.fldSvcTns07_03.MultiLine = False
        Me.fldSvcTns07_03.Name = "fldSvcTns07_03"
        Me.fldSvcTns07_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcTns07_03.Text = Nothing
        Me.fldSvcTns07_03.Top = 2.01109!
        Me.fldSvcTns07_03.Width = 0.1770833!
        '
        'fldSvcTns07_04
        '
        Me.fldSvcTns07_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns07_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns07_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns07_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns07_04.CanGrow = False
        Me.fldSvcTns07_04.Height = 0.1875!
        Me.fldSvcTns07_04.Left = 4.458268!
        Me.fldSvcTns07_04.MultiLine = False
        Me.fldSvcTns07_04.Name = "fldSvcTns07_04"
        Me.fldSvcTns07_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcTns07_04.Text = Nothing
        Me.fldSvcTns07_04.Top = 2.01109!
        Me.fldSvcTns07_04.Width = 0.1770833!
        '
        'fldSvcTns07_05
        '
        Me.fldSvcTns07_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns07_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns07_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns07_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns07_05.CanGrow = False
        Me.fldSvcTns07_05.Height = 0.1875!
        Me.fldSvcTns07_05.Left = 4.635352!
        Me.fldSvcTns07_05.MultiLine = False
        Me.fldSvcTns07_05.Name = "fldSvcTns07_05"
        Me.fldSvcTns07_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcTns07_05.Text = Nothing
        Me.fldSvcTns07_05.Top = 2.01109!
        Me.fldSvcTns07_05.Width = 0.1770833!
        '
        'fldTekiyou07
        '
        Me.fldTekiyou07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldTekiyou07.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldTekiyou07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTekiyou07.CanGrow = False
        Me.fldTekiyou07.Height = 0.1875!
        Me.fldTekiyou07.Left = 4.812435!
        Me.fldTekiyou07.MultiLine = False
        Me.fldTekiyou07.Name = "fldTekiyou07"
        Me.fldTekiyou07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldTekiyou07.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou07.Top = 2.01109!
        Me.fldTekiyou07.Width = 1.947917!
        '
        'fldSvcNxMei08
        '
        Me.fldSvcNxMei08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcNxMei08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei08.CanGrow = False
        Me.fldSvcNxMei08.Height = 0.1875!
        Me.fldSvcNxMei08.Left = 0.3957677!
        Me.fldSvcNxMei08.Name = "fldSvcNxMei08"
        Me.fldSvcNxMei08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcNxMei08.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei08.Top = 2.19859!
        Me.fldSvcNxMei08.Width = 1.40625!
        '
        'fldSvcCD08_01
        '
        Me.fldSvcCD08_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD08_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcCD08_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD08_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD08_01.CanGrow = False
        Me.fldSvcCD08_01.Height = 0.1875!
        Me.fldSvcCD08_01.Left = 1.802017!
        Me.fldSvcCD08_01.MultiLine = False
        Me.fldSvcCD08_01.Name = "fldSvcCD08_01"
        Me.fldSvcCD08_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcCD08_01.Text = Nothing
        Me.fldSvcCD08_01.Top = 2.19859!
        Me.fldSvcCD08_01.Width = 0.1770833!
        '
        'fldSvcCD08_02
        '
        Me.fldSvcCD08_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD08_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD08_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD08_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD08_02.CanGrow = False
        Me.fldSvcCD08_02.Height = 0.1875!
        Me.fldSvcCD08_02.Left = 1.979101!
        Me.fldSvcCD08_02.MultiLine = False
        Me.fldSvcCD08_02.Name = "fldSvcCD08_02"
        Me.fldSvcCD08_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcCD08_02.Text = Nothing
        Me.fldSvcCD08_02.Top = 2.19859!
        Me.fldSvcCD08_02.Width = 0.1770833!
        '
        'fldSvcCD08_03
        '
        Me.fldSvcCD08_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD08_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD08_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD08_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD08_03.CanGrow = False
        Me.fldSvcCD08_03.Height = 0.1875!
        Me.fldSvcCD08_03.Left = 2.156184!
        Me.fldSvcCD08_03.MultiLine = False
        Me.fldSvcCD08_03.Name = "fldSvcCD08_03"
        Me.fldSvcCD08_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcCD08_03.Text = Nothing
        Me.fldSvcCD08_03.Top = 2.19859!
        Me.fldSvcCD08_03.Width = 0.1770833!
        '
        'fldSvcCD08_04
        '
        Me.fldSvcCD08_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD08_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD08_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD08_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD08_04.CanGrow = False
        Me.fldSvcCD08_04.Height = 0.1875!
        Me.fldSvcCD08_04.Left = 2.333267!
        Me.fldSvcCD08_04.MultiLine = False
        Me.fldSvcCD08_04.Name = "fldSvcCD08_04"
        Me.fldSvcCD08_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcCD08_04.Text = Nothing
        Me.fldSvcCD08_04.Top = 2.19859!
        Me.fldSvcCD08_04.Width = 0.1770833!
        '
        'fldSvcCD08_05
        '
        Me.fldSvcCD08_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD08_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD08_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD08_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD08_05.CanGrow = False
        Me.fldSvcCD08_05.Height = 0.1875!
        Me.fldSvcCD08_05.Left = 2.510351!
        Me.fldSvcCD08_05.MultiLine = False
        Me.fldSvcCD08_05.Name = "fldSvcCD08_05"
        Me.fldSvcCD08_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcCD08_05.Text = Nothing
        Me.fldSvcCD08_05.Top = 2.19859!
        Me.fldSvcCD08_05.Width = 0.1770833!
        '
        'fldSvcCD08_06
        '
        Me.fldSvcCD08_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD08_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD08_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD08_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD08_06.CanGrow = False
        Me.fldSvcCD08_06.Height = 0.1875!
        Me.fldSvcCD08_06.Left = 2.687434!
        Me.fldSvcCD08_06.MultiLine = False
        Me.fldSvcCD08_06.Name = "fldSvcCD08_06"
        Me.fldSvcCD08_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcCD08_06.Text = Nothing
        Me.fldSvcCD08_06.Top = 2.19859!
        Me.fldSvcCD08_06.Width = 0.1770833!
        '
        'fldTns08_01
        '
        Me.fldTns08_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns08_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldTns08_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns08_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns08_01.CanGrow = False
        Me.fldTns08_01.Height = 0.1875!
        Me.fldTns08_01.Left = 2.864517!
        Me.fldTns08_01.MultiLine = False
        Me.fldTns08_01.Name = "fldTns08_01"
        Me.fldTns08_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldTns08_01.Text = Nothing
        Me.fldTns08_01.Top = 2.19859!
        Me.fldTns08_01.Width = 0.1874514!
        '
        'fldTns08_02
        '
        Me.fldTns08_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns08_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns08_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns08_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns08_02.CanGrow = False
        Me.fldTns08_02.Height = 0.1875!
        Me.fldTns08_02.Left = 3.041601!
        Me.fldTns08_02.MultiLine = False
        Me.fldTns08_02.Name = "fldTns08_02"
        Me.fldTns08_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldTns08_02.Text = Nothing
        Me.fldTns08_02.Top = 2.19859!
        Me.fldTns08_02.Width = 0.1770833!
        '
        'fldTns08_03
        '
        Me.fldTns08_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns08_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns08_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns08_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns08_03.CanGrow = False
        Me.fldTns08_03.Height = 0.1875!
        Me.fldTns08_03.Left = 3.218684!
        Me.fldTns08_03.MultiLine = False
        Me.fldTns08_03.Name = "fldTns08_03"
        Me.fldTns08_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldTns08_03.Text = Nothing
        Me.fldTns08_03.Top = 2.19859!
        Me.fldTns08_03.Width = 0.1770833!
        '
        'fldTns08_04
        '
        Me.fldTns08_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns08_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns08_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns08_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns08_04.CanGrow = False
        Me.fldTns08_04.Height = 0.1875!
        Me.fldTns08_04.Left = 3.395767!
        Me.fldTns08_04.MultiLine = False
        Me.fldTns08_04.Name = "fldTns08_04"
        Me.fldTns08_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldTns08_04.Text = Nothing
        Me.fldTns08_04.Top = 2.19859!
        Me.fldTns08_04.Width = 0.1770833!
        '
        'fldCnt08_01
        '
        Me.fldCnt08_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt08_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldCnt08_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt08_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt08_01.CanGrow = False
        Me.fldCnt08_01.Height = 0.1875!
        Me.fldCnt08_01.Left = 3.572851!
        Me.fldCnt08_01.MultiLine = False
        Me.fldCnt08_01.Name = "fldCnt08_01"
        Me.fldCnt08_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldCnt08_01.Text = Nothing
        Me.fldCnt08_01.Top = 2.19859!
        Me.fldCnt08_01.Width = 0.1873851!
        '
        'fldCnt08_02
        '
        Me.fldCnt08_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt08_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt08_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt08_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt08_02.CanGrow = False
        Me.fldCnt08_02.Height = 0.1875!
        Me.fldCnt08_02.Left = 3.749934!
        Me.fldCnt08_02.MultiLine = False
        Me.fldCnt08_02.Name = "fldCnt08_02"
        Me.fldCnt08_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldCnt08_02.Text = Nothing
        Me.fldCnt08_02.Top = 2.19859!
        Me.fldCnt08_02.Width = 0.1770833!
        '
        'fldSvcTns08_01
        '
        Me.fldSvcTns08_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns08_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcTns08_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns08_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns08_01.CanGrow = False
        Me.fldSvcTns08_01.Height = 0.1875!
        Me.fldSvcTns08_01.Left = 3.927017!
        Me.fldSvcTns08_01.MultiLine = False
        Me.fldSvcTns08_01.Name = "fldSvcTns08_01"
        Me.fldSvcTns08_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcTns08_01.Text = Nothing
        Me.fldSvcTns08_01.Top = 2.19859!
        Me.fldSvcTns08_01.Width = 0.1875499!
        '
        'fldSvcTns08_02
        '
        Me.fldSvcTns08_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns08_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns08_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns08_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns08_02.CanGrow = False
        Me.fldSvcTns08_02.Height = 0.1875!
        Me.fldSvcTns08_02.Left = 4.104102!
        Me.fldSvcTns08_02.MultiLine = False
        Me.fldSvcTns08_02.Name = "fldSvcTns08_02"

    End Sub

#End Region

End Class
