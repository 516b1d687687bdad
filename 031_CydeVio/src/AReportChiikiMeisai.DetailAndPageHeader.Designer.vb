Partial Public Class AReportChiikiMeisai
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "Avtive Reports デザイナーで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Me.fldRcpCsKyf01_02.Width = 0.1770833!
        Me.fldRcpCsKyf01_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf01_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpCsKyf01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf01_03.CanGrow = False
        Me.fldRcpCsKyf01_03.Height = 0.1875!
        Me.fldRcpCsKyf01_03.Left = 1.802805!
        Me.fldRcpCsKyf01_03.MultiLine = False
        Me.fldRcpCsKyf01_03.Name = "fldRcpCsKyf01_03"
        Me.fldRcpCsKyf01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyf01_03.Text = Nothing
        Me.fldRcpCsKyf01_03.Top = 5.029626!
        Me.fldRcpCsKyf01_03.Width = 0.1770833!
        '
        'fldRcpCsKyf01_04
        '
        Me.fldRcpCsKyf01_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf01_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpCsKyf01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf01_04.CanGrow = False
        Me.fldRcpCsKyf01_04.Height = 0.1875!
        Me.fldRcpCsKyf01_04.Left = 1.979889!
        Me.fldRcpCsKyf01_04.MultiLine = False
        Me.fldRcpCsKyf01_04.Name = "fldRcpCsKyf01_04"
        Me.fldRcpCsKyf01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyf01_04.Text = Nothing
        Me.fldRcpCsKyf01_04.Top = 5.029626!
        Me.fldRcpCsKyf01_04.Width = 0.1770833!
        '
        'fldRcpCsKyf01_05
        '
        Me.fldRcpCsKyf01_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf01_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpCsKyf01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf01_05.CanGrow = False
        Me.fldRcpCsKyf01_05.Height = 0.1875!
        Me.fldRcpCsKyf01_05.Left = 2.156972!
        Me.fldRcpCsKyf01_05.MultiLine = False
        Me.fldRcpCsKyf01_05.Name = "fldRcpCsKyf01_05"
        Me.fldRcpCsKyf01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyf01_05.Text = Nothing
        Me.fldRcpCsKyf01_05.Top = 5.029626!
        Me.fldRcpCsKyf01_05.Width = 0.1770833!
        '
        'fldRcpCsKyf01_06
        '
        Me.fldRcpCsKyf01_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf01_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpCsKyf01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf01_06.CanGrow = False
        Me.fldRcpCsKyf01_06.Height = 0.1875!
        Me.fldRcpCsKyf01_06.Left = 2.334055!
        Me.fldRcpCsKyf01_06.MultiLine = False
        Me.fldRcpCsKyf01_06.Name = "fldRcpCsKyf01_06"
        Me.fldRcpCsKyf01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyf01_06.Text = Nothing
        Me.fldRcpCsKyf01_06.Top = 5.029626!
        Me.fldRcpCsKyf01_06.Width = 0.1770833!
        '
        'fldRcpCsKyf02_01
        '
        Me.fldRcpCsKyf02_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf02_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf02_01.CanGrow = False
        Me.fldRcpCsKyf02_01.Height = 0.1875!
        Me.fldRcpCsKyf02_01.Left = 2.511139!
        Me.fldRcpCsKyf02_01.MultiLine = False
        Me.fldRcpCsKyf02_01.Name = "fldRcpCsKyf02_01"
        Me.fldRcpCsKyf02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyf02_01.Text = Nothing
        Me.fldRcpCsKyf02_01.Top = 5.029626!
        Me.fldRcpCsKyf02_01.Width = 0.1876803!
        '
        'fldRcpCsKyf02_02
        '
        Me.fldRcpCsKyf02_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf02_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpCsKyf02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf02_02.CanGrow = False
        Me.fldRcpCsKyf02_02.Height = 0.1875!
        Me.fldRcpCsKyf02_02.Left = 2.688222!
        Me.fldRcpCsKyf02_02.MultiLine = False
        Me.fldRcpCsKyf02_02.Name = "fldRcpCsKyf02_02"
        Me.fldRcpCsKyf02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyf02_02.Text = Nothing
        Me.fldRcpCsKyf02_02.Top = 5.029626!
        Me.fldRcpCsKyf02_02.Width = 0.1770833!
        '
        'fldRcpCsKyf02_03
        '
        Me.fldRcpCsKyf02_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf02_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpCsKyf02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf02_03.CanGrow = False
        Me.fldRcpCsKyf02_03.Height = 0.1875!
        Me.fldRcpCsKyf02_03.Left = 2.865305!
        Me.fldRcpCsKyf02_03.MultiLine = False
        Me.fldRcpCsKyf02_03.Name = "fldRcpCsKyf02_03"
        Me.fldRcpCsKyf02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyf02_03.Text = Nothing
        Me.fldRcpCsKyf02_03.Top = 5.029626!
        Me.fldRcpCsKyf02_03.Width = 0.1770833!
        '
        'fldRcpCsKyf02_04
        '
        Me.fldRcpCsKyf02_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf02_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpCsKyf02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf02_04.CanGrow = False
        Me.fldRcpCsKyf02_04.Height = 0.1875!
        Me.fldRcpCsKyf02_04.Left = 3.042389!
        Me.fldRcpCsKyf02_04.MultiLine = False
        Me.fldRcpCsKyf02_04.Name = "fldRcpCsKyf02_04"
        Me.fldRcpCsKyf02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyf02_04.Text = Nothing
        Me.fldRcpCsKyf02_04.Top = 5.029626!
        Me.fldRcpCsKyf02_04.Width = 0.1770833!
        '
        'fldRcpCsKyf02_05
        '
        Me.fldRcpCsKyf02_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf02_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpCsKyf02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf02_05.CanGrow = False
        Me.fldRcpCsKyf02_05.Height = 0.1875!
        Me.fldRcpCsKyf02_05.Left = 3.219472!
        Me.fldRcpCsKyf02_05.MultiLine = False
        Me.fldRcpCsKyf02_05.Name = "fldRcpCsKyf02_05"
        Me.fldRcpCsKyf02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyf02_05.Text = Nothing
        Me.fldRcpCsKyf02_05.Top = 5.029626!
        Me.fldRcpCsKyf02_05.Width = 0.1770833!
        '
        'fldRcpCsKyf02_06
        '
        Me.fldRcpCsKyf02_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf02_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpCsKyf02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf02_06.CanGrow = False
        Me.fldRcpCsKyf02_06.Height = 0.1875!
        Me.fldRcpCsKyf02_06.Left = 3.396555!
        Me.fldRcpCsKyf02_06.MultiLine = False
        Me.fldRcpCsKyf02_06.Name = "fldRcpCsKyf02_06"
        Me.fldRcpCsKyf02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyf02_06.Text = Nothing
        Me.fldRcpCsKyf02_06.Top = 5.029626!
        Me.fldRcpCsKyf02_06.Width = 0.1770833!
        '
        'fldRcpCsKyf03_01
        '
        Me.fldRcpCsKyf03_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf03_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf03_01.CanGrow = False
        Me.fldRcpCsKyf03_01.Height = 0.1875!
        Me.fldRcpCsKyf03_01.Left = 3.573639!
        Me.fldRcpCsKyf03_01.MultiLine = False
        Me.fldRcpCsKyf03_01.Name = "fldRcpCsKyf03_01"
        Me.fldRcpCsKyf03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyf03_01.Text = Nothing
        Me.fldRcpCsKyf03_01.Top = 5.029626!
        Me.fldRcpCsKyf03_01.Width = 0.1873851!
        '
        'fldRcpCsKyf03_02
        '
        Me.fldRcpCsKyf03_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf03_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpCsKyf03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf03_02.CanGrow = False
        Me.fldRcpCsKyf03_02.Height = 0.1875!
        Me.fldRcpCsKyf03_02.Left = 3.750722!
        Me.fldRcpCsKyf03_02.MultiLine = False
        Me.fldRcpCsKyf03_02.Name = "fldRcpCsKyf03_02"
        Me.fldRcpCsKyf03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyf03_02.Text = Nothing
        Me.fldRcpCsKyf03_02.Top = 5.029626!
        Me.fldRcpCsKyf03_02.Width = 0.1770833!
        '
        'fldRcpCsKyf03_03
        '
        Me.fldRcpCsKyf03_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf03_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpCsKyf03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf03_03.CanGrow = False
        Me.fldRcpCsKyf03_03.Height = 0.1875!
        Me.fldRcpCsKyf03_03.Left = 3.927805!
        Me.fldRcpCsKyf03_03.MultiLine = False
        Me.fldRcpCsKyf03_03.Name = "fldRcpCsKyf03_03"
        Me.fldRcpCsKyf03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyf03_03.Text = Nothing
        Me.fldRcpCsKyf03_03.Top = 5.029626!
        Me.fldRcpCsKyf03_03.Width = 0.1770833!
        '
        'fldRcpCsKyf03_04
        '
        Me.fldRcpCsKyf03_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf03_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpCsKyf03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf03_04.CanGrow = False
        Me.fldRcpCsKyf03_04.Height = 0.1875!
        Me.fldRcpCsKyf03_04.Left = 4.104888!
        Me.fldRcpCsKyf03_04.MultiLine = False
        Me.fldRcpCsKyf03_04.Name = "fldRcpCsKyf03_04"
        Me.fldRcpCsKyf03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyf03_04.Text = Nothing
        Me.fldRcpCsKyf03_04.Top = 5.029626!
        Me.fldRcpCsKyf03_04.Width = 0.1770833!
        '
        'fldRcpCsKyf03_05
        '
        Me.fldRcpCsKyf03_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf03_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpCsKyf03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf03_05.CanGrow = False
        Me.fldRcpCsKyf03_05.Height = 0.1875!
        Me.fldRcpCsKyf03_05.Left = 4.281971!
        Me.fldRcpCsKyf03_05.MultiLine = False
        Me.fldRcpCsKyf03_05.Name = "fldRcpCsKyf03_05"
        Me.fldRcpCsKyf03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyf03_05.Text = Nothing
        Me.fldRcpCsKyf03_05.Top = 5.029626!
        Me.fldRcpCsKyf03_05.Width = 0.1770833!
        '
        'fldRcpCsKyf03_06
        '
        Me.fldRcpCsKyf03_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf03_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpCsKyf03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf03_06.CanGrow = False
        Me.fldRcpCsKyf03_06.Height = 0.1875!
        Me.fldRcpCsKyf03_06.Left = 4.459054!
        Me.fldRcpCsKyf03_06.MultiLine = False
        Me.fldRcpCsKyf03_06.Name = "fldRcpCsKyf03_06"
        Me.fldRcpCsKyf03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyf03_06.Text = Nothing
        Me.fldRcpCsKyf03_06.Top = 5.029626!
        Me.fldRcpCsKyf03_06.Width = 0.1770833!
        '
        'fldRcpCsKyf04_01
        '
        Me.fldRcpCsKyf04_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf04_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf04_01.CanGrow = False
        Me.fldRcpCsKyf04_01.Height = 0.1875!
        Me.fldRcpCsKyf04_01.Left = 4.636138!
        Me.fldRcpCsKyf04_01.MultiLine = False
        Me.fldRcpCsKyf04_01.Name = "fldRcpCsKyf04_01"
        Me.fldRcpCsKyf04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyf04_01.Text = Nothing
        Me.fldRcpCsKyf04_01.Top = 5.029626!
        Me.fldRcpCsKyf04_01.Width = 0.1874841!
        '
        'fldRcpCsKyf04_02
        '
        Me.fldRcpCsKyf04_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf04_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpCsKyf04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf04_02.CanGrow = False
        Me.fldRcpCsKyf04_02.Height = 0.1875!
        Me.fldRcpCsKyf04_02.Left = 4.813221!
        Me.fldRcpCsKyf04_02.MultiLine = False
        Me.fldRcpCsKyf04_02.Name = "fldRcpCsKyf04_02"
        Me.fldRcpCsKyf04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyf04_02.Text = Nothing
        Me.fldRcpCsKyf04_02.Top = 5.029626!
        Me.fldRcpCsKyf04_02.Width = 0.1770833!
        '
        'fldRcpCsKyf04_03
        '
        Me.fldRcpCsKyf04_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf04_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpCsKyf04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf04_03.CanGrow = False
        Me.fldRcpCsKyf04_03.Height = 0.1875!
        Me.fldRcpCsKyf04_03.Left = 4.990304!
        Me.fldRcpCsKyf04_03.MultiLine = False
        Me.fldRcpCsKyf04_03.Name = "fldRcpCsKyf04_03"
        Me.fldRcpCsKyf04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyf04_03.Text = Nothing
        Me.fldRcpCsKyf04_03.Top = 5.029626!
        Me.fldRcpCsKyf04_03.Width = 0.1770833!
        '
        'fldRcpCsKyf04_04
        '
        Me.fldRcpCsKyf04_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf04_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpCsKyf04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf04_04.CanGrow = False
        Me.fldRcpCsKyf04_04.Height = 0.1875!
        Me.fldRcpCsKyf04_04.Left = 5.167388!
        Me.fldRcpCsKyf04_04.MultiLine = False
        Me.fldRcpCsKyf04_04.Name = "fldRcpCsKyf04_04"
        Me.fldRcpCsKyf04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyf04_04.Text = Nothing
        Me.fldRcpCsKyf04_04.Top = 5.029626!
        Me.fldRcpCsKyf04_04.Width = 0.1770833!
        '
        'fldRcpCsKyf04_05
        '
        Me.fldRcpCsKyf04_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf04_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpCsKyf04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf04_05.CanGrow = False
        Me.fldRcpCsKyf04_05.Height = 0.1875!
        Me.fldRcpCsKyf04_05.Left = 5.344471!
        Me.fldRcpCsKyf04_05.MultiLine = False
        Me.fldRcpCsKyf04_05.Name = "fldRcpCsKyf04_05"
        Me.fldRcpCsKyf04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyf04_05.Text = Nothing
        Me.fldRcpCsKyf04_05.Top = 5.029626!
        Me.fldRcpCsKyf04_05.Width = 0.1770833!
        '
        'fldRcpCsKyf04_06
        '
        Me.fldRcpCsKyf04_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf04_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpCsKyf04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyf04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyf04_06.CanGrow = False
        Me.fldRcpCsKyf04_06.Height = 0.1875!
        Me.fldRcpCsKyf04_06.Left = 5.521554!
        Me.fldRcpCsKyf04_06.MultiLine = False
        Me.fldRcpCsKyf04_06.Name = "fldRcpCsKyf04_06"
        Me.fldRcpCsKyf04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyf04_06.Text = Nothing
        Me.fldRcpCsKyf04_06.Top = 5.029626!
        Me.fldRcpCsKyf04_06.Width = 0.1770833!
        '
        'fldRcpCsKyfSum_01
        '
        Me.fldRcpCsKyfSum_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyfSum_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyfSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyfSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyfSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyfSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyfSum_01.CanGrow = False
        Me.fldRcpCsKyfSum_01.Height = 0.1875!
        Me.fldRcpCsKyfSum_01.Left = 5.698638!
        Me.fldRcpCsKyfSum_01.MultiLine = False
        Me.fldRcpCsKyfSum_01.Name = "fldRcpCsKyfSum_01"
        Me.fldRcpCsKyfSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyfSum_01.Text = Nothing
        Me.fldRcpCsKyfSum_01.Top = 5.029626!
        Me.fldRcpCsKyfSum_01.Width = 0.1875828!
        '
        'fldRcpCsKyfSum_02
        '
        Me.fldRcpCsKyfSum_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyfSum_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyfSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyfSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpCsKyfSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyfSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyfSum_02.CanGrow = False
        Me.fldRcpCsKyfSum_02.Height = 0.1875!
        Me.fldRcpCsKyfSum_02.Left = 5.875721!
        Me.fldRcpCsKyfSum_02.MultiLine = False
        Me.fldRcpCsKyfSum_02.Name = "fldRcpCsKyfSum_02"
        Me.fldRcpCsKyfSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyfSum_02.Text = Nothing
        Me.fldRcpCsKyfSum_02.Top = 5.029626!
        Me.fldRcpCsKyfSum_02.Width = 0.1770833!
        '
        'fldRcpCsKyfSum_03
        '
        Me.fldRcpCsKyfSum_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyfSum_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyfSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyfSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpCsKyfSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyfSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyfSum_03.CanGrow = False
        Me.fldRcpCsKyfSum_03.Height = 0.1875!
        Me.fldRcpCsKyfSum_03.Left = 6.052804!
        Me.fldRcpCsKyfSum_03.MultiLine = False
        Me.fldRcpCsKyfSum_03.Name = "fldRcpCsKyfSum_03"
        Me.fldRcpCsKyfSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyfSum_03.Text = Nothing
        Me.fldRcpCsKyfSum_03.Top = 5.029626!
        Me.fldRcpCsKyfSum_03.Width = 0.1770833!
        '
        'fldRcpCsKyfSum_04
        '
        Me.fldRcpCsKyfSum_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyfSum_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyfSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyfSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpCsKyfSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyfSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyfSum_04.CanGrow = False
        Me.fldRcpCsKyfSum_04.Height = 0.1875!
        Me.fldRcpCsKyfSum_04.Left = 6.229888!
        Me.fldRcpCsKyfSum_04.MultiLine = False
        Me.fldRcpCsKyfSum_04.Name = "fldRcpCsKyfSum_04"
        Me.fldRcpCsKyfSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyfSum_04.Text = Nothing
        Me.fldRcpCsKyfSum_04.Top = 5.029626!
        Me.fldRcpCsKyfSum_04.Width = 0.1770833!
        '
        'fldRcpCsKyfSum_05
        '
        Me.fldRcpCsKyfSum_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyfSum_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyfSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyfSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpCsKyfSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyfSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyfSum_05.CanGrow = False
        Me.fldRcpCsKyfSum_05.Height = 0.1875!
        Me.fldRcpCsKyfSum_05.Left = 6.406971!
        Me.fldRcpCsKyfSum_05.MultiLine = False
        Me.fldRcpCsKyfSum_05.Name = "fldRcpCsKyfSum_05"
        Me.fldRcpCsKyfSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyfSum_05.Text = Nothing
        Me.fldRcpCsKyfSum_05.Top = 5.029626!
        Me.fldRcpCsKyfSum_05.Width = 0.1770833!
        '
        'fldRcpCsKyfSum_06
        '
        Me.fldRcpCsKyfSum_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyfSum_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyfSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyfSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpCsKyfSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyfSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyfSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpCsKyfSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRcpCsKyfSum_06.CanGrow = False
        Me.fldRcpCsKyfSum_06.Height = 0.1875!
        Me.fldRcpCsKyfSum_06.Left = 6.584054!
        Me.fldRcpCsKyfSum_06.MultiLine = False
        Me.fldRcpCsKyfSum_06.Name = "fldRcpCsKyfSum_06"
        Me.fldRcpCsKyfSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpCsKyfSum_06.Text = Nothing
        Me.fldRcpCsKyfSum_06.Top = 5.029626!
        Me.fldRcpCsKyfSum_06.Width = 0.1770833!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label60, Me.Label20, Me.Label21, Me.Label24, Me.Label26, Me.fldScyCD_01, Me.fldScyCD_02, Me.fldScyCD_03, Me.fldScyCD_04, Me.fldScyCD_05, Me.fldScyCD_06, Me.Label63, Me.fldYear_01, Me.fldYear_02, Me.Label64, Me.fldMonth_01, Me.fldMonth_02, Me.Label65, Me.Label67, Me.fldJkyNo_01, Me.fldJkyNo_02, Me.fldJkyNo_03, Me.fldJkyNo_04, Me.fldJkyNo_05, Me.fldJkyNo_06, Me.fldJkyNo_07, Me.fldJkyNo_08, Me.fldJkyNo_09, Me.fldJkyNo_10, Me.Label68, Me.fldJkyMei, Me.Label69, Me.fldJidouMei, Me.fldJgyNoS_01, Me.fldJgyNoS_02, Me.fldJgyNoS_03, Me.fldJgyNoS_04, Me.fldJgyNoS_05, Me.fldJgyNoS_06, Me.fldJgyNoS_07, Me.fldJgyNoS_08, Me.fldJgyNoS_09, Me.fldJgyNoS_10, Me.fldJgyMeiS, Me.Label188, Me.Label66, Me.CrossSectionBox1})
        Me.PageHeader.Height = 4.309029!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label60
        '
        Me.Label60.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label60.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label60.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label60.Height = 0.2083333!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.207874!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label60.Text = "市町村番号"
        Me.Label60.Top = 1.604331!
        Me.Label60.Width = 0.9583333!
        '
        'Label20
        '
        Me.Label20.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label20.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label20.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label20.Height = 1.416667!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 3.176624!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label20.Text = "請" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "求" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "業" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "者"
        Me.Label20.Top = 2.520998!
        Me.Label20.Width = 0.1666667!
        '
        'Label21
        '
        Me.Label21.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label21.Height = 0.2916667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 3.343291!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label21.Text = "指定事業所番号"
        Me.Label21.Top = 2.520998!
        Me.Label21.Width = 0.8125!
        '
        'Label24
        '
        Me.Label24.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label24.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Height = 1.125!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 3.343291!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label24.Text = "事業所及び" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その事業所" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の名称"
        Me.Label24.Top = 2.812664!
        Me.Label24.Width = 0.8125!
        '
        'Label26
        '
        Me.Label26.Height = 0.2291667!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 2.166208!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.Label26.Text = "地域生活支援給付費等明細書"
        Me.Label26.Top = 0.6876642!
        Me.Label26.Width = 2.416667!
        '
        'fldScyCD_01
        '
        Me.fldScyCD_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldScyCD_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldScyCD_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldScyCD_01.CanGrow = False
        Me.fldScyCD_01.Height = 0.2083333!
        Me.fldScyCD_01.Left = 1.166208!
        Me.fldScyCD_01.MultiLine = False
        Me.fldScyCD_01.Name = "fldScyCD_01"
        Me.fldScyCD_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
        Me.fldScyCD_01.Text = "9"
        Me.fldScyCD_01.Top = 1.604331!
        Me.fldScyCD_01.Width = 0.2604167!
        '
        'fldScyCD_02
        '
        Me.fldScyCD_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldScyCD_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldScyCD_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldScyCD_02.CanGrow = False
        Me.fldScyCD_02.Height = 0.2083333!
        Me.fldScyCD_02.Left = 1.426624!
        Me.fldScyCD_02.MultiLine = False
        Me.fldScyCD_02.Name = "fldScyCD_02"
        Me.fldScyCD_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
        Me.fldScyCD_02.Text = Nothing
        Me.fldScyCD_02.Top = 1.604331!
        Me.fldScyCD_02.Width = 0.2604167!
        '
        'fldScyCD_03
        '
        Me.fldScyCD_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldScyCD_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldScyCD_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldScyCD_03.CanGrow = False
        Me.fldScyCD_03.Height = 0.2083333!
        Me.fldScyCD_03.Left = 1.687041!
        Me.fldScyCD_03.MultiLine = False
        Me.fldScyCD_03.Name = "fldScyCD_03"
        Me.fldScyCD_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
        Me.fldScyCD_03.Text = Nothing
        Me.fldScyCD_03.Top = 1.604331!
        Me.fldScyCD_03.Width = 0.2604167!
        '
        'fldScyCD_04
        '
        Me.fldScyCD_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldScyCD_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldScyCD_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldScyCD_04.CanGrow = False
    End Sub
#End Region

End Class
