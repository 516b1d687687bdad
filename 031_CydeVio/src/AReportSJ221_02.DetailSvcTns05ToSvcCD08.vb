Partial Public Class AReportSJ221_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()

        Me.fldSvcTns05_02.Height = 0.1875!
        Me.fldSvcTns05_02.Left = 4.104495!
        Me.fldSvcTns05_02.MultiLine = False
        Me.fldSvcTns05_02.Name = "fldSvcTns05_02"
        Me.fldSvcTns05_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns05_02.Text = Nothing
        Me.fldSvcTns05_02.Top = 1.469242!
        Me.fldSvcTns05_02.Width = 0.1770833!
        Me.fldSvcTns05_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns05_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns05_03.CanGrow = False
        Me.fldSvcTns05_03.Height = 0.1875!
        Me.fldSvcTns05_03.Left = 4.281578!
        Me.fldSvcTns05_03.MultiLine = False
        Me.fldSvcTns05_03.Name = "fldSvcTns05_03"
        Me.fldSvcTns05_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns05_03.Text = Nothing
        Me.fldSvcTns05_03.Top = 1.469242!
        Me.fldSvcTns05_03.Width = 0.1770833!
        Me.fldSvcTns05_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns05_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns05_04.CanGrow = False
        Me.fldSvcTns05_04.Height = 0.1875!
        Me.fldSvcTns05_04.Left = 4.458661!
        Me.fldSvcTns05_04.MultiLine = False
        Me.fldSvcTns05_04.Name = "fldSvcTns05_04"
        Me.fldSvcTns05_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldSvcTns05_04.Text = Nothing
        Me.fldSvcTns05_04.Top = 1.469242!
        Me.fldSvcTns05_04.Width = 0.1770833!
        Me.fldSvcTns05_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns05_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns05_05.CanGrow = False
        Me.fldSvcTns05_05.Height = 0.1875!
        Me.fldSvcTns05_05.Left = 4.635745!
        Me.fldSvcTns05_05.MultiLine = False
        Me.fldSvcTns05_05.Name = "fldSvcTns05_05"
        Me.fldSvcTns05_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldSvcTns05_05.Text = Nothing
        Me.fldSvcTns05_05.Top = 1.469242!
        Me.fldSvcTns05_05.Width = 0.1770833!
        Me.fldTekiyou05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou05.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTekiyou05.CanGrow = False
        Me.fldTekiyou05.Height = 0.1875!
        Me.fldTekiyou05.Left = 4.812828!
        Me.fldTekiyou05.MultiLine = False
        Me.fldTekiyou05.Name = "fldTekiyou05"
        Me.fldTekiyou05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldTekiyou05.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou05.Top = 1.469242!
        Me.fldTekiyou05.Width = 1.947917!
        '
        'fldSvcNxMei06
        '
        Me.fldSvcNxMei06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei06.CanGrow = False
        Me.fldSvcNxMei06.Height = 0.1875!
        Me.fldSvcNxMei06.Left = 0.3961614!
        Me.fldSvcNxMei06.Name = "fldSvcNxMei06"
        Me.fldSvcNxMei06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcNxMei06.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei06.Top = 1.656742!
        Me.fldSvcNxMei06.Width = 1.40625!
        '
        'fldSvcCD06_01
        '
        Me.fldSvcCD06_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD06_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD06_01.CanGrow = False
        Me.fldSvcCD06_01.Height = 0.1875!
        Me.fldSvcCD06_01.Left = 1.802411!
        Me.fldSvcCD06_01.MultiLine = False
        Me.fldSvcCD06_01.Name = "fldSvcCD06_01"
        Me.fldSvcCD06_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcCD06_01.Text = Nothing
        Me.fldSvcCD06_01.Top = 1.656742!
        Me.fldSvcCD06_01.Width = 0.1770833!
        '
        'fldSvcCD06_02
        '
        Me.fldSvcCD06_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD06_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD06_02.CanGrow = False
        Me.fldSvcCD06_02.Height = 0.1875!
        Me.fldSvcCD06_02.Left = 1.979495!
        Me.fldSvcCD06_02.MultiLine = False
        Me.fldSvcCD06_02.Name = "fldSvcCD06_02"
        Me.fldSvcCD06_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcCD06_02.Text = Nothing
        Me.fldSvcCD06_02.Top = 1.656742!
        Me.fldSvcCD06_02.Width = 0.1770833!
        '
        'fldSvcCD06_03
        '
        Me.fldSvcCD06_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD06_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD06_03.CanGrow = False
        Me.fldSvcCD06_03.Height = 0.1875!
        Me.fldSvcCD06_03.Left = 2.156578!
        Me.fldSvcCD06_03.MultiLine = False
        Me.fldSvcCD06_03.Name = "fldSvcCD06_03"
        Me.fldSvcCD06_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcCD06_03.Text = Nothing
        Me.fldSvcCD06_03.Top = 1.656742!
        Me.fldSvcCD06_03.Width = 0.1770833!
        '
        'fldSvcCD06_04
        '
        Me.fldSvcCD06_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD06_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD06_04.CanGrow = False
        Me.fldSvcCD06_04.Height = 0.1875!
        Me.fldSvcCD06_04.Left = 2.333661!
        Me.fldSvcCD06_04.MultiLine = False
        Me.fldSvcCD06_04.Name = "fldSvcCD06_04"
        Me.fldSvcCD06_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcCD06_04.Text = Nothing
        Me.fldSvcCD06_04.Top = 1.656742!
        Me.fldSvcCD06_04.Width = 0.1770833!
        '
        'fldSvcCD06_05
        '
        Me.fldSvcCD06_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD06_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD06_05.CanGrow = False
        Me.fldSvcCD06_05.Height = 0.1875!
        Me.fldSvcCD06_05.Left = 2.510745!
        Me.fldSvcCD06_05.MultiLine = False
        Me.fldSvcCD06_05.Name = "fldSvcCD06_05"
        Me.fldSvcCD06_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcCD06_05.Text = Nothing
        Me.fldSvcCD06_05.Top = 1.656742!
        Me.fldSvcCD06_05.Width = 0.1770833!
        '
        'fldSvcCD06_06
        '
        Me.fldSvcCD06_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD06_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD06_06.CanGrow = False
        Me.fldSvcCD06_06.Height = 0.1875!
        Me.fldSvcCD06_06.Left = 2.687828!
        Me.fldSvcCD06_06.MultiLine = False
        Me.fldSvcCD06_06.Name = "fldSvcCD06_06"
        Me.fldSvcCD06_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcCD06_06.Text = Nothing
        Me.fldSvcCD06_06.Top = 1.656742!
        Me.fldSvcCD06_06.Width = 0.1770833!
        '
        'fldTns06_01
        '
        Me.fldTns06_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns06_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns06_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns06_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns06_01.CanGrow = False
        Me.fldTns06_01.Height = 0.1875!
        Me.fldTns06_01.Left = 2.864911!
        Me.fldTns06_01.MultiLine = False
        Me.fldTns06_01.Name = "fldTns06_01"
        Me.fldTns06_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldTns06_01.Text = Nothing
        Me.fldTns06_01.Top = 1.656742!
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
        Me.fldTns06_02.Left = 3.041995!
        Me.fldTns06_02.MultiLine = False
        Me.fldTns06_02.Name = "fldTns06_02"
        Me.fldTns06_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldTns06_02.Text = Nothing
        Me.fldTns06_02.Top = 1.656742!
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
        Me.fldTns06_03.Left = 3.219078!
        Me.fldTns06_03.MultiLine = False
        Me.fldTns06_03.Name = "fldTns06_03"
        Me.fldTns06_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldTns06_03.Text = Nothing
        Me.fldTns06_03.Top = 1.656742!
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
        Me.fldTns06_04.Left = 3.396161!
        Me.fldTns06_04.MultiLine = False
        Me.fldTns06_04.Name = "fldTns06_04"
        Me.fldTns06_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldTns06_04.Text = Nothing
        Me.fldTns06_04.Top = 1.656742!
        Me.fldTns06_04.Width = 0.1770833!
        '
        'fldCnt06_01
        '
        Me.fldCnt06_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt06_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt06_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt06_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt06_01.CanGrow = False
        Me.fldCnt06_01.Height = 0.1875!
        Me.fldCnt06_01.Left = 3.573245!
        Me.fldCnt06_01.MultiLine = False
        Me.fldCnt06_01.Name = "fldCnt06_01"
        Me.fldCnt06_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldCnt06_01.Text = Nothing
        Me.fldCnt06_01.Top = 1.656742!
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
        Me.fldCnt06_02.Left = 3.750328!
        Me.fldCnt06_02.MultiLine = False
        Me.fldCnt06_02.Name = "fldCnt06_02"
        Me.fldCnt06_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldCnt06_02.Text = Nothing
        Me.fldCnt06_02.Top = 1.656742!
        Me.fldCnt06_02.Width = 0.1770833!
        '
        'fldSvcTns06_01
        '
        Me.fldSvcTns06_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns06_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns06_01.CanGrow = False
        Me.fldSvcTns06_01.Height = 0.1875!
        Me.fldSvcTns06_01.Left = 3.927411!
        Me.fldSvcTns06_01.MultiLine = False
        Me.fldSvcTns06_01.Name = "fldSvcTns06_01"
        Me.fldSvcTns06_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcTns06_01.Text = Nothing
        Me.fldSvcTns06_01.Top = 1.656742!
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
        Me.fldSvcTns06_02.Left = 4.104495!
        Me.fldSvcTns06_02.MultiLine = False
        Me.fldSvcTns06_02.Name = "fldSvcTns06_02"
        Me.fldSvcTns06_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcTns06_02.Text = Nothing
        Me.fldSvcTns06_02.Top = 1.656742!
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
        Me.fldSvcTns06_03.Left = 4.281578!
        Me.fldSvcTns06_03.MultiLine = False
        Me.fldSvcTns06_03.Name = "fldSvcTns06_03"
        Me.fldSvcTns06_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcTns06_03.Text = Nothing
        Me.fldSvcTns06_03.Top = 1.656742!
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
        Me.fldSvcTns06_04.Left = 4.458661!
        Me.fldSvcTns06_04.MultiLine = False
        Me.fldSvcTns06_04.Name = "fldSvcTns06_04"
        Me.fldSvcTns06_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcTns06_04.Text = Nothing
        Me.fldSvcTns06_04.Top = 1.656742!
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
        Me.fldSvcTns06_05.Left = 4.635745!
        Me.fldSvcTns06_05.MultiLine = False
        Me.fldSvcTns06_05.Name = "fldSvcTns06_05"
        Me.fldSvcTns06_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcTns06_05.Text = Nothing
        Me.fldSvcTns06_05.Top = 1.656742!
        Me.fldSvcTns06_05.Width = 0.1770833!
        '
        'fldTekiyou06
        '
        Me.fldTekiyou06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTekiyou06.CanGrow = False
        Me.fldTekiyou06.Height = 0.1875!
        Me.fldTekiyou06.Left = 4.812828!
        Me.fldTekiyou06.MultiLine = False
        Me.fldTekiyou06.Name = "fldTekiyou06"
        Me.fldTekiyou06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldTekiyou06.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou06.Top = 1.656742!
        Me.fldTekiyou06.Width = 1.947917!
        '
        'fldSvcNxMei07
        '
        Me.fldSvcNxMei07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei07.CanGrow = False
        Me.fldSvcNxMei07.Height = 0.1875!
        Me.fldSvcNxMei07.Left = 0.3961614!
        Me.fldSvcNxMei07.Name = "fldSvcNxMei07"
        Me.fldSvcNxMei07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcNxMei07.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei07.Top = 1.844242!
        Me.fldSvcNxMei07.Width = 1.40625!
        '
        'fldSvcCD07_01
        '
        Me.fldSvcCD07_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD07_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD07_01.CanGrow = False
        Me.fldSvcCD07_01.Height = 0.1875!
        Me.fldSvcCD07_01.Left = 1.802411!
        Me.fldSvcCD07_01.MultiLine = False
        Me.fldSvcCD07_01.Name = "fldSvcCD07_01"
        Me.fldSvcCD07_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcCD07_01.Text = Nothing
        Me.fldSvcCD07_01.Top = 1.844242!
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
        Me.fldSvcCD07_02.Left = 1.979495!
        Me.fldSvcCD07_02.MultiLine = False
        Me.fldSvcCD07_02.Name = "fldSvcCD07_02"
        Me.fldSvcCD07_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcCD07_02.Text = Nothing
        Me.fldSvcCD07_02.Top = 1.844242!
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
        Me.fldSvcCD07_03.Left = 2.156578!
        Me.fldSvcCD07_03.MultiLine = False
        Me.fldSvcCD07_03.Name = "fldSvcCD07_03"
        Me.fldSvcCD07_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcCD07_03.Text = Nothing
        Me.fldSvcCD07_03.Top = 1.844242!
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
        Me.fldSvcCD07_04.Left = 2.333661!
        Me.fldSvcCD07_04.MultiLine = False
        Me.fldSvcCD07_04.Name = "fldSvcCD07_04"
        Me.fldSvcCD07_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcCD07_04.Text = Nothing
        Me.fldSvcCD07_04.Top = 1.844242!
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
        Me.fldSvcCD07_05.Left = 2.510745!
        Me.fldSvcCD07_05.MultiLine = False
        Me.fldSvcCD07_05.Name = "fldSvcCD07_05"
        Me.fldSvcCD07_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcCD07_05.Text = Nothing
        Me.fldSvcCD07_05.Top = 1.844242!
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
        Me.fldSvcCD07_06.Left = 2.687828!
        Me.fldSvcCD07_06.MultiLine = False
        Me.fldSvcCD07_06.Name = "fldSvcCD07_06"
        Me.fldSvcCD07_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcCD07_06.Text = Nothing
        Me.fldSvcCD07_06.Top = 1.844242!
        Me.fldSvcCD07_06.Width = 0.1770833!
        '
        'fldTns07_01
        '
        Me.fldTns07_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns07_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns07_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns07_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns07_01.CanGrow = False
        Me.fldTns07_01.Height = 0.1875!
        Me.fldTns07_01.Left = 2.864911!
        Me.fldTns07_01.MultiLine = False
        Me.fldTns07_01.Name = "fldTns07_01"
        Me.fldTns07_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldTns07_01.Text = Nothing
        Me.fldTns07_01.Top = 1.844242!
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
        Me.fldTns07_02.Left = 3.041995!
        Me.fldTns07_02.MultiLine = False
        Me.fldTns07_02.Name = "fldTns07_02"
        Me.fldTns07_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldTns07_02.Text = Nothing
        Me.fldTns07_02.Top = 1.844242!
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
        Me.fldTns07_03.Left = 3.219078!
        Me.fldTns07_03.MultiLine = False
        Me.fldTns07_03.Name = "fldTns07_03"
        Me.fldTns07_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldTns07_03.Text = Nothing
        Me.fldTns07_03.Top = 1.844242!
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
        Me.fldTns07_04.Left = 3.396161!
        Me.fldTns07_04.MultiLine = False
        Me.fldTns07_04.Name = "fldTns07_04"
        Me.fldTns07_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldTns07_04.Text = Nothing
        Me.fldTns07_04.Top = 1.844242!
        Me.fldTns07_04.Width = 0.1770833!
        '
        'fldCnt07_01
        '
        Me.fldCnt07_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt07_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt07_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt07_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt07_01.CanGrow = False
        Me.fldCnt07_01.Height = 0.1875!
        Me.fldCnt07_01.Left = 3.573245!
        Me.fldCnt07_01.MultiLine = False
        Me.fldCnt07_01.Name = "fldCnt07_01"
        Me.fldCnt07_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldCnt07_01.Text = Nothing
        Me.fldCnt07_01.Top = 1.844242!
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
        Me.fldCnt07_02.Left = 3.750328!
        Me.fldCnt07_02.MultiLine = False
        Me.fldCnt07_02.Name = "fldCnt07_02"
        Me.fldCnt07_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldCnt07_02.Text = Nothing
        Me.fldCnt07_02.Top = 1.844242!
        Me.fldCnt07_02.Width = 0.1770833!
        '
        'fldSvcTns07_01
        '
        Me.fldSvcTns07_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns07_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns07_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns07_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns07_01.CanGrow = False
        Me.fldSvcTns07_01.Height = 0.1875!
        Me.fldSvcTns07_01.Left = 3.927411!
        Me.fldSvcTns07_01.MultiLine = False
        Me.fldSvcTns07_01.Name = "fldSvcTns07_01"
        Me.fldSvcTns07_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcTns07_01.Text = Nothing
        Me.fldSvcTns07_01.Top = 1.844242!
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
        Me.fldSvcTns07_02.Left = 4.104495!
        Me.fldSvcTns07_02.MultiLine = False
        Me.fldSvcTns07_02.Name = "fldSvcTns07_02"
        Me.fldSvcTns07_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcTns07_02.Text = Nothing
        Me.fldSvcTns07_02.Top = 1.844242!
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
        Me.fldSvcTns07_03.Left = 4.281578!
        Me.fldSvcTns07_03.MultiLine = False
        Me.fldSvcTns07_03.Name = "fldSvcTns07_03"
        Me.fldSvcTns07_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcTns07_03.Text = Nothing
        Me.fldSvcTns07_03.Top = 1.844242!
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
        Me.fldSvcTns07_04.Left = 4.458661!
        Me.fldSvcTns07_04.MultiLine = False
        Me.fldSvcTns07_04.Name = "fldSvcTns07_04"
        Me.fldSvcTns07_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcTns07_04.Text = Nothing
        Me.fldSvcTns07_04.Top = 1.844242!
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
        Me.fldSvcTns07_05.Left = 4.635745!
        Me.fldSvcTns07_05.MultiLine = False
        Me.fldSvcTns07_05.Name = "fldSvcTns07_05"
        Me.fldSvcTns07_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcTns07_05.Text = Nothing
        Me.fldSvcTns07_05.Top = 1.844242!
        Me.fldSvcTns07_05.Width = 0.1770833!
        '
        'fldTekiyou07
        '
        Me.fldTekiyou07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou07.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTekiyou07.CanGrow = False
        Me.fldTekiyou07.Height = 0.1875!
        Me.fldTekiyou07.Left = 4.812828!
        Me.fldTekiyou07.MultiLine = False
        Me.fldTekiyou07.Name = "fldTekiyou07"
        Me.fldTekiyou07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldTekiyou07.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou07.Top = 1.844242!
        Me.fldTekiyou07.Width = 1.947917!
        '
        'fldSvcNxMei08
        '
        Me.fldSvcNxMei08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei08.CanGrow = False
        Me.fldSvcNxMei08.Height = 0.1875!
        Me.fldSvcNxMei08.Left = 0.3961614!
        Me.fldSvcNxMei08.Name = "fldSvcNxMei08"
        Me.fldSvcNxMei08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcNxMei08.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei08.Top = 2.031742!
        Me.fldSvcNxMei08.Width = 1.40625!
        '
        'fldSvcCD08_01
        '
        Me.fldSvcCD08_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD08_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD08_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD08_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD08_01.CanGrow = False
        Me.fldSvcCD08_01.Height = 0.1875!
        Me.fldSvcCD08_01.Left = 1.802411!
        Me.fldSvcCD08_01.MultiLine = False
        Me.fldSvcCD08_01.Name = "fldSvcCD08_01"
        Me.fldSvcCD08_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcCD08_01.Text = Nothing
        Me.fldSvcCD08_01.Top = 2.031742!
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
        Me.fldSvcCD08_02.Left = 1.979495!
        Me.fldSvcCD08_02.MultiLine = False
        Me.fldSvcCD08_02.Name = "fldSvcCD08_02"
        Me.fldSvcCD08_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcCD08_02.Text = Nothing
        Me.fldSvcCD08_02.Top = 2.031742!
        Me.fldSvcCD08_02.Width = 0.1770833!
    End Sub

End Class
