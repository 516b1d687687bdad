Partial Public Class AReportSJ221_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()

        Me.fldSvcCD12_03.Height = 0.1875!
        Me.fldSvcCD12_03.Left = 2.156578!
        Me.fldSvcCD12_03.MultiLine = False
        Me.fldSvcCD12_03.Name = "fldSvcCD12_03"
        Me.fldSvcCD12_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD12_03.Text = Nothing
        Me.fldSvcCD12_03.Top = 2.781742!
        Me.fldSvcCD12_03.Width = 0.1770833!
        '
        'fldSvcCD12_04
        '
        Me.fldSvcCD12_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD12_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD12_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD12_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD12_04.CanGrow = False
        Me.fldSvcCD12_04.Height = 0.1875!
        Me.fldSvcCD12_04.Left = 2.333661!
        Me.fldSvcCD12_04.MultiLine = False
        Me.fldSvcCD12_04.Name = "fldSvcCD12_04"
        Me.fldSvcCD12_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD12_04.Text = Nothing
        Me.fldSvcCD12_04.Top = 2.781742!
        Me.fldSvcCD12_04.Width = 0.1770833!
        '
        'fldSvcCD12_05
        '
        Me.fldSvcCD12_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD12_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD12_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD12_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD12_05.CanGrow = False
        Me.fldSvcCD12_05.Height = 0.1875!
        Me.fldSvcCD12_05.Left = 2.510745!
        Me.fldSvcCD12_05.MultiLine = False
        Me.fldSvcCD12_05.Name = "fldSvcCD12_05"
        Me.fldSvcCD12_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD12_05.Text = Nothing
        Me.fldSvcCD12_05.Top = 2.781742!
        Me.fldSvcCD12_05.Width = 0.1770833!
        '
        'fldSvcCD12_06
        '
        Me.fldSvcCD12_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD12_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD12_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD12_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD12_06.CanGrow = False
        Me.fldSvcCD12_06.Height = 0.1875!
        Me.fldSvcCD12_06.Left = 2.687828!
        Me.fldSvcCD12_06.MultiLine = False
        Me.fldSvcCD12_06.Name = "fldSvcCD12_06"
        Me.fldSvcCD12_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD12_06.Text = Nothing
        Me.fldSvcCD12_06.Top = 2.781742!
        Me.fldSvcCD12_06.Width = 0.1770833!
        '
        'fldTns12_01
        '
        Me.fldTns12_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns12_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldTns12_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns12_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns12_01.CanGrow = False
        Me.fldTns12_01.Height = 0.1875!
        Me.fldTns12_01.Left = 2.864911!
        Me.fldTns12_01.MultiLine = False
        Me.fldTns12_01.Name = "fldTns12_01"
        Me.fldTns12_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns12_01.Text = Nothing
        Me.fldTns12_01.Top = 2.781742!
        Me.fldTns12_01.Width = 0.1874514!
        '
        'fldTns12_02
        '
        Me.fldTns12_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns12_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns12_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns12_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns12_02.CanGrow = False
        Me.fldTns12_02.Height = 0.1875!
        Me.fldTns12_02.Left = 3.041995!
        Me.fldTns12_02.MultiLine = False
        Me.fldTns12_02.Name = "fldTns12_02"
        Me.fldTns12_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns12_02.Text = Nothing
        Me.fldTns12_02.Top = 2.781742!
        Me.fldTns12_02.Width = 0.1770833!
        '
        'fldTns12_03
        '
        Me.fldTns12_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns12_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns12_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns12_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns12_03.CanGrow = False
        Me.fldTns12_03.Height = 0.1875!
        Me.fldTns12_03.Left = 3.219078!
        Me.fldTns12_03.MultiLine = False
        Me.fldTns12_03.Name = "fldTns12_03"
        Me.fldTns12_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns12_03.Text = Nothing
        Me.fldTns12_03.Top = 2.781742!
        Me.fldTns12_03.Width = 0.1770833!
        '
        'fldTns12_04
        '
        Me.fldTns12_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns12_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns12_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns12_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns12_04.CanGrow = False
        Me.fldTns12_04.Height = 0.1875!
        Me.fldTns12_04.Left = 3.396161!
        Me.fldTns12_04.MultiLine = False
        Me.fldTns12_04.Name = "fldTns12_04"
        Me.fldTns12_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns12_04.Text = Nothing
        Me.fldTns12_04.Top = 2.781742!
        Me.fldTns12_04.Width = 0.1770833!
        '
        'fldCnt12_01
        '
        Me.fldCnt12_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt12_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldCnt12_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt12_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt12_01.CanGrow = False
        Me.fldCnt12_01.Height = 0.1875!
        Me.fldCnt12_01.Left = 3.573245!
        Me.fldCnt12_01.MultiLine = False
        Me.fldCnt12_01.Name = "fldCnt12_01"
        Me.fldCnt12_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldCnt12_01.Text = Nothing
        Me.fldCnt12_01.Top = 2.781742!
        Me.fldCnt12_01.Width = 0.1873851!
        '
        'fldCnt12_02
        '
        Me.fldCnt12_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt12_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt12_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt12_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt12_02.CanGrow = False
        Me.fldCnt12_02.Height = 0.1875!
        Me.fldCnt12_02.Left = 3.750328!
        Me.fldCnt12_02.MultiLine = False
        Me.fldCnt12_02.Name = "fldCnt12_02"
        Me.fldCnt12_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldCnt12_02.Text = Nothing
        Me.fldCnt12_02.Top = 2.781742!
        Me.fldCnt12_02.Width = 0.1770833!
        '
        'fldSvcTns12_01
        '
        Me.fldSvcTns12_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns12_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcTns12_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns12_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns12_01.CanGrow = False
        Me.fldSvcTns12_01.Height = 0.1875!
        Me.fldSvcTns12_01.Left = 3.927411!
        Me.fldSvcTns12_01.MultiLine = False
        Me.fldSvcTns12_01.Name = "fldSvcTns12_01"
        Me.fldSvcTns12_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns12_01.Text = Nothing
        Me.fldSvcTns12_01.Top = 2.781742!
        Me.fldSvcTns12_01.Width = 0.1875499!
        '
        'fldSvcTns12_02
        '
        Me.fldSvcTns12_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns12_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns12_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns12_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns12_02.CanGrow = False
        Me.fldSvcTns12_02.Height = 0.1875!
        Me.fldSvcTns12_02.Left = 4.104495!
        Me.fldSvcTns12_02.MultiLine = False
        Me.fldSvcTns12_02.Name = "fldSvcTns12_02"
        Me.fldSvcTns12_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns12_02.Text = Nothing
        Me.fldSvcTns12_02.Top = 2.781742!
        Me.fldSvcTns12_02.Width = 0.1770833!
        '
        'fldSvcTns12_03
        '
        Me.fldSvcTns12_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns12_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns12_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns12_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns12_03.CanGrow = False
        Me.fldSvcTns12_03.Height = 0.1875!
        Me.fldSvcTns12_03.Left = 4.281578!
        Me.fldSvcTns12_03.MultiLine = False
        Me.fldSvcTns12_03.Name = "fldSvcTns12_03"
        Me.fldSvcTns12_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns12_03.Text = Nothing
        Me.fldSvcTns12_03.Top = 2.781742!
        Me.fldSvcTns12_03.Width = 0.1770833!
        '
        'fldSvcTns12_04
        '
        Me.fldSvcTns12_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns12_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns12_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns12_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns12_04.CanGrow = False
        Me.fldSvcTns12_04.Height = 0.1875!
        Me.fldSvcTns12_04.Left = 4.458661!
        Me.fldSvcTns12_04.MultiLine = False
        Me.fldSvcTns12_04.Name = "fldSvcTns12_04"
        Me.fldSvcTns12_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns12_04.Text = Nothing
        Me.fldSvcTns12_04.Top = 2.781742!
        Me.fldSvcTns12_04.Width = 0.1770833!
        '
        'fldSvcTns12_05
        '
        Me.fldSvcTns12_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns12_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns12_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns12_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns12_05.CanGrow = False
        Me.fldSvcTns12_05.Height = 0.1875!
        Me.fldSvcTns12_05.Left = 4.635745!
        Me.fldSvcTns12_05.MultiLine = False
        Me.fldSvcTns12_05.Name = "fldSvcTns12_05"
        Me.fldSvcTns12_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns12_05.Text = Nothing
        Me.fldSvcTns12_05.Top = 2.781742!
        Me.fldSvcTns12_05.Width = 0.1770833!
        '
        'fldTekiyou12
        '
        Me.fldTekiyou12.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldTekiyou12.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldTekiyou12.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTekiyou12.CanGrow = False
        Me.fldTekiyou12.Height = 0.1875!
        Me.fldTekiyou12.Left = 4.812828!
        Me.fldTekiyou12.MultiLine = False
        Me.fldTekiyou12.Name = "fldTekiyou12"
        Me.fldTekiyou12.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldTekiyou12.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou12.Top = 2.781742!
        Me.fldTekiyou12.Width = 1.947917!
        '
        'fldSvcNxMei13
        '
        Me.fldSvcNxMei13.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcNxMei13.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcNxMei13.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei13.CanGrow = False
        Me.fldSvcNxMei13.Height = 0.1875!
        Me.fldSvcNxMei13.Left = 0.3961614!
        Me.fldSvcNxMei13.Name = "fldSvcNxMei13"
        Me.fldSvcNxMei13.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcNxMei13.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei13.Top = 2.969242!
        Me.fldSvcNxMei13.Width = 1.40625!
        '
        'fldSvcCD13_01
        '
        Me.fldSvcCD13_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcCD13_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcCD13_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD13_01.CanGrow = False
        Me.fldSvcCD13_01.Height = 0.1875!
        Me.fldSvcCD13_01.Left = 1.802411!
        Me.fldSvcCD13_01.MultiLine = False
        Me.fldSvcCD13_01.Name = "fldSvcCD13_01"
        Me.fldSvcCD13_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD13_01.Text = Nothing
        Me.fldSvcCD13_01.Top = 2.969242!
        Me.fldSvcCD13_01.Width = 0.1770833!
        '
        'fldSvcCD13_02
        '
        Me.fldSvcCD13_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcCD13_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD13_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD13_02.CanGrow = False
        Me.fldSvcCD13_02.Height = 0.1875!
        Me.fldSvcCD13_02.Left = 1.979495!
        Me.fldSvcCD13_02.MultiLine = False
        Me.fldSvcCD13_02.Name = "fldSvcCD13_02"
        Me.fldSvcCD13_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD13_02.Text = Nothing
        Me.fldSvcCD13_02.Top = 2.969242!
        Me.fldSvcCD13_02.Width = 0.1770833!
        '
        'fldSvcCD13_03
        '
        Me.fldSvcCD13_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcCD13_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD13_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD13_03.CanGrow = False
        Me.fldSvcCD13_03.Height = 0.1875!
        Me.fldSvcCD13_03.Left = 2.156578!
        Me.fldSvcCD13_03.MultiLine = False
        Me.fldSvcCD13_03.Name = "fldSvcCD13_03"
        Me.fldSvcCD13_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD13_03.Text = Nothing
        Me.fldSvcCD13_03.Top = 2.969242!
        Me.fldSvcCD13_03.Width = 0.1770833!
        '
        'fldSvcCD13_04
        '
        Me.fldSvcCD13_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcCD13_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD13_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD13_04.CanGrow = False
        Me.fldSvcCD13_04.Height = 0.1875!
        Me.fldSvcCD13_04.Left = 2.333661!
        Me.fldSvcCD13_04.MultiLine = False
        Me.fldSvcCD13_04.Name = "fldSvcCD13_04"
        Me.fldSvcCD13_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD13_04.Text = Nothing
        Me.fldSvcCD13_04.Top = 2.969242!
        Me.fldSvcCD13_04.Width = 0.1770833!
        '
        'fldSvcCD13_05
        '
        Me.fldSvcCD13_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcCD13_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD13_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD13_05.CanGrow = False
        Me.fldSvcCD13_05.Height = 0.1875!
        Me.fldSvcCD13_05.Left = 2.510745!
        Me.fldSvcCD13_05.MultiLine = False
        Me.fldSvcCD13_05.Name = "fldSvcCD13_05"
        Me.fldSvcCD13_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD13_05.Text = Nothing
        Me.fldSvcCD13_05.Top = 2.969242!
        Me.fldSvcCD13_05.Width = 0.1770833!
        '
        'fldSvcCD13_06
        '
        Me.fldSvcCD13_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcCD13_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD13_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD13_06.CanGrow = False
        Me.fldSvcCD13_06.Height = 0.1875!
        Me.fldSvcCD13_06.Left = 2.687828!
        Me.fldSvcCD13_06.MultiLine = False
        Me.fldSvcCD13_06.Name = "fldSvcCD13_06"
        Me.fldSvcCD13_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD13_06.Text = Nothing
        Me.fldSvcCD13_06.Top = 2.969242!
        Me.fldSvcCD13_06.Width = 0.1770833!
        '
        'fldTns13_01
        '
        Me.fldTns13_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns13_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldTns13_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns13_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldTns13_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns13_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns13_01.CanGrow = False
        Me.fldTns13_01.Height = 0.1875!
        Me.fldTns13_01.Left = 2.864911!
        Me.fldTns13_01.MultiLine = False
        Me.fldTns13_01.Name = "fldTns13_01"
        Me.fldTns13_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns13_01.Text = Nothing
        Me.fldTns13_01.Top = 2.969242!
        Me.fldTns13_01.Width = 0.1874514!
        '
        'fldTns13_02
        '
        Me.fldTns13_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns13_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldTns13_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns13_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns13_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns13_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns13_02.CanGrow = False
        Me.fldTns13_02.Height = 0.1875!
        Me.fldTns13_02.Left = 3.041995!
        Me.fldTns13_02.MultiLine = False
        Me.fldTns13_02.Name = "fldTns13_02"
        Me.fldTns13_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns13_02.Text = Nothing
        Me.fldTns13_02.Top = 2.969242!
        Me.fldTns13_02.Width = 0.1770833!
        '
        'fldTns13_03
        '
        Me.fldTns13_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns13_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldTns13_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns13_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns13_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns13_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns13_03.CanGrow = False
        Me.fldTns13_03.Height = 0.1875!
        Me.fldTns13_03.Left = 3.219078!
        Me.fldTns13_03.MultiLine = False
        Me.fldTns13_03.Name = "fldTns13_03"
        Me.fldTns13_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns13_03.Text = Nothing
        Me.fldTns13_03.Top = 2.969242!
        Me.fldTns13_03.Width = 0.1770833!
        '
        'fldTns13_04
        '
        Me.fldTns13_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns13_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldTns13_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns13_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns13_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns13_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns13_04.CanGrow = False
        Me.fldTns13_04.Height = 0.1875!
        Me.fldTns13_04.Left = 3.396161!
        Me.fldTns13_04.MultiLine = False
        Me.fldTns13_04.Name = "fldTns13_04"
        Me.fldTns13_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns13_04.Text = Nothing
        Me.fldTns13_04.Top = 2.969242!
        Me.fldTns13_04.Width = 0.1770833!
        '
        'fldCnt13_01
        '
        Me.fldCnt13_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt13_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldCnt13_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt13_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldCnt13_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt13_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt13_01.CanGrow = False
        Me.fldCnt13_01.Height = 0.1875!
        Me.fldCnt13_01.Left = 3.573245!
        Me.fldCnt13_01.MultiLine = False
        Me.fldCnt13_01.Name = "fldCnt13_01"
        Me.fldCnt13_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldCnt13_01.Text = Nothing
        Me.fldCnt13_01.Top = 2.969242!
        Me.fldCnt13_01.Width = 0.1873851!
        '
        'fldCnt13_02
        '
        Me.fldCnt13_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt13_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldCnt13_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt13_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt13_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt13_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt13_02.CanGrow = False
        Me.fldCnt13_02.Height = 0.1875!
        Me.fldCnt13_02.Left = 3.750328!
        Me.fldCnt13_02.MultiLine = False
        Me.fldCnt13_02.Name = "fldCnt13_02"
        Me.fldCnt13_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldCnt13_02.Text = Nothing
        Me.fldCnt13_02.Top = 2.969242!
        Me.fldCnt13_02.Width = 0.1770833!
        '
        'fldSvcTns13_01
        '
        Me.fldSvcTns13_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcTns13_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcTns13_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns13_01.CanGrow = False
        Me.fldSvcTns13_01.Height = 0.1875!
        Me.fldSvcTns13_01.Left = 3.927411!
        Me.fldSvcTns13_01.MultiLine = False
        Me.fldSvcTns13_01.Name = "fldSvcTns13_01"
        Me.fldSvcTns13_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns13_01.Text = Nothing
        Me.fldSvcTns13_01.Top = 2.969242!
        Me.fldSvcTns13_01.Width = 0.1875499!
        '
        'fldSvcTns13_02
        '
        Me.fldSvcTns13_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcTns13_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns13_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns13_02.CanGrow = False
        Me.fldSvcTns13_02.Height = 0.1875!
        Me.fldSvcTns13_02.Left = 4.104495!
        Me.fldSvcTns13_02.MultiLine = False
        Me.fldSvcTns13_02.Name = "fldSvcTns13_02"
        Me.fldSvcTns13_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns13_02.Text = Nothing
        Me.fldSvcTns13_02.Top = 2.969242!
        Me.fldSvcTns13_02.Width = 0.1770833!
        '
        'fldSvcTns13_03
        '
        Me.fldSvcTns13_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcTns13_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns13_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns13_03.CanGrow = False
        Me.fldSvcTns13_03.Height = 0.1875!
        Me.fldSvcTns13_03.Left = 4.281578!
        Me.fldSvcTns13_03.MultiLine = False
        Me.fldSvcTns13_03.Name = "fldSvcTns13_03"
        Me.fldSvcTns13_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns13_03.Text = Nothing
        Me.fldSvcTns13_03.Top = 2.969242!
        Me.fldSvcTns13_03.Width = 0.1770833!
        '
        'fldSvcTns13_04
        '
        Me.fldSvcTns13_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcTns13_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns13_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns13_04.CanGrow = False
        Me.fldSvcTns13_04.Height = 0.1875!
        Me.fldSvcTns13_04.Left = 4.458661!
        Me.fldSvcTns13_04.MultiLine = False
        Me.fldSvcTns13_04.Name = "fldSvcTns13_04"
        Me.fldSvcTns13_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns13_04.Text = Nothing
        Me.fldSvcTns13_04.Top = 2.969242!
        Me.fldSvcTns13_04.Width = 0.1770833!
        '
        'fldSvcTns13_05
        '
        Me.fldSvcTns13_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcTns13_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns13_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns13_05.CanGrow = False
        Me.fldSvcTns13_05.Height = 0.1875!
        Me.fldSvcTns13_05.Left = 4.635745!
        Me.fldSvcTns13_05.MultiLine = False
        Me.fldSvcTns13_05.Name = "fldSvcTns13_05"
        Me.fldSvcTns13_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns13_05.Text = Nothing
        Me.fldSvcTns13_05.Top = 2.969242!
        Me.fldSvcTns13_05.Width = 0.1770833!
        '
        'fldTekiyou13
        '
        Me.fldTekiyou13.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldTekiyou13.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldTekiyou13.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldTekiyou13.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTekiyou13.CanGrow = False
        Me.fldTekiyou13.Height = 0.1875!
        Me.fldTekiyou13.Left = 4.812828!
        Me.fldTekiyou13.MultiLine = False
        Me.fldTekiyou13.Name = "fldTekiyou13"
        Me.fldTekiyou13.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldTekiyou13.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou13.Top = 2.969242!
        Me.fldTekiyou13.Width = 1.947917!
        '
        'Label123
        '
        Me.Label123.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label123.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label123.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label123.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label123.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label123.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label123.Height = 2.812599!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 0.2086614!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label123.Text = "請 求 額 集 計 欄"
        Me.Label123.Top = 3.250788!
        Me.Label123.Width = 0.1875!
        '
        'Label124
        '
        Me.Label124.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label124.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label124.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label124.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label124.Height = 0.1875!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 0.3961615!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label124.Text = "サービス種類コード"
        Me.Label124.Top = 3.250788!
        Me.Label124.Width = 1.052083!
        '
        'fldSvcSyrCD01_01
        '
        Me.fldSvcSyrCD01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcSyrCD01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcSyrCD01_01.CanGrow = False
        Me.fldSvcSyrCD01_01.Height = 0.1875!
        Me.fldSvcSyrCD01_01.Left = 1.448245!
        Me.fldSvcSyrCD01_01.MultiLine = False
        Me.fldSvcSyrCD01_01.Name = "fldSvcSyrCD01_01"
        Me.fldSvcSyrCD01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcSyrCD01_01.Text = Nothing
        Me.fldSvcSyrCD01_01.Top = 3.250788!
        Me.fldSvcSyrCD01_01.Width = 0.1770833!
        '
        'fldSvcSyrCD01_02
        '
        Me.fldSvcSyrCD01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyrCD01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcSyrCD01_02.CanGrow = False
        Me.fldSvcSyrCD01_02.Height = 0.1875!
        Me.fldSvcSyrCD01_02.Left = 1.625328!
        Me.fldSvcSyrCD01_02.MultiLine = False
        Me.fldSvcSyrCD01_02.Name = "fldSvcSyrCD01_02"
        Me.fldSvcSyrCD01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcSyrCD01_02.Text = Nothing
        Me.fldSvcSyrCD01_02.Top = 3.250788!
        Me.fldSvcSyrCD01_02.Width = 0.1770833!
        '
        'fldSvcSyrMei01
        '
        Me.fldSvcSyrMei01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrMei01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyrMei01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrMei01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcSyrMei01.CanGrow = False
        Me.fldSvcSyrMei01.Height = 0.1980312!
        Me.fldSvcSyrMei01.Left = 1.802411!
        Me.fldSvcSyrMei01.Name = "fldSvcSyrMei01"
        Me.fldSvcSyrMei01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcSyrMei01.Text = "１２３４５６ ７８９０１２"
        Me.fldSvcSyrMei01.Top = 3.250788!
        Me.fldSvcSyrMei01.Width = 0.7083333!
        '
        'fldSvcSyrCD02_01
        '
        Me.fldSvcSyrCD02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcSyrCD02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcSyrCD02_01.CanGrow = False
        Me.fldSvcSyrCD02_01.Height = 0.1875!
        Me.fldSvcSyrCD02_01.Left = 2.510745!
        Me.fldSvcSyrCD02_01.MultiLine = False
        Me.fldSvcSyrCD02_01.Name = "fldSvcSyrCD02_01"
        Me.fldSvcSyrCD02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcSyrCD02_01.Text = Nothing
        Me.fldSvcSyrCD02_01.Top = 3.250788!
        Me.fldSvcSyrCD02_01.Width = 0.1770833!
        '
        'fldSvcSyrCD02_02
        '
        Me.fldSvcSyrCD02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyrCD02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcSyrCD02_02.CanGrow = False
        Me.fldSvcSyrCD02_02.Height = 0.1875!
        Me.fldSvcSyrCD02_02.Left = 2.687828!
        Me.fldSvcSyrCD02_02.MultiLine = False
        Me.fldSvcSyrCD02_02.Name = "fldSvcSyrCD02_02"
        Me.fldSvcSyrCD02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcSyrCD02_02.Text = Nothing
    End Sub

End Class
