Partial Public Class AReportSJ221_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.fldSvcTns07_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns07_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns07_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns07_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns07_01.CanGrow = False
        Me.fldSvcTns07_01.Height = 0.1875!
        Me.fldSvcTns07_01.Left = 3.927411!
        Me.fldSvcTns07_01.MultiLine = False
        Me.fldSvcTns07_01.Name = "fldSvcTns07_01"
        Me.fldSvcTns07_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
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
        Me.fldSvcTns07_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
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
        Me.fldSvcTns07_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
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
        Me.fldSvcTns07_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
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
        Me.fldSvcTns07_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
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
        Me.fldTekiyou07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1"& _ 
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
        Me.fldSvcNxMei08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"& _ 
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
        Me.fldSvcCD08_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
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
        Me.fldSvcCD08_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldSvcCD08_02.Text = Nothing
        Me.fldSvcCD08_02.Top = 2.031742!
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
        Me.fldSvcCD08_03.Left = 2.156578!
        Me.fldSvcCD08_03.MultiLine = False
        Me.fldSvcCD08_03.Name = "fldSvcCD08_03"
        Me.fldSvcCD08_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldSvcCD08_03.Text = Nothing
        Me.fldSvcCD08_03.Top = 2.031742!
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
        Me.fldSvcCD08_04.Left = 2.333661!
        Me.fldSvcCD08_04.MultiLine = False
        Me.fldSvcCD08_04.Name = "fldSvcCD08_04"
        Me.fldSvcCD08_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldSvcCD08_04.Text = Nothing
        Me.fldSvcCD08_04.Top = 2.031742!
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
        Me.fldSvcCD08_05.Left = 2.510745!
        Me.fldSvcCD08_05.MultiLine = False
        Me.fldSvcCD08_05.Name = "fldSvcCD08_05"
        Me.fldSvcCD08_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldSvcCD08_05.Text = Nothing
        Me.fldSvcCD08_05.Top = 2.031742!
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
        Me.fldSvcCD08_06.Left = 2.687828!
        Me.fldSvcCD08_06.MultiLine = False
        Me.fldSvcCD08_06.Name = "fldSvcCD08_06"
        Me.fldSvcCD08_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldSvcCD08_06.Text = Nothing
        Me.fldSvcCD08_06.Top = 2.031742!
        Me.fldSvcCD08_06.Width = 0.1770833!
        '
        'fldTns08_01
        '
        Me.fldTns08_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns08_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns08_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns08_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns08_01.CanGrow = False
        Me.fldTns08_01.Height = 0.1875!
        Me.fldTns08_01.Left = 2.864911!
        Me.fldTns08_01.MultiLine = False
        Me.fldTns08_01.Name = "fldTns08_01"
        Me.fldTns08_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldTns08_01.Text = Nothing
        Me.fldTns08_01.Top = 2.031742!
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
        Me.fldTns08_02.Left = 3.041995!
        Me.fldTns08_02.MultiLine = False
        Me.fldTns08_02.Name = "fldTns08_02"
        Me.fldTns08_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldTns08_02.Text = Nothing
        Me.fldTns08_02.Top = 2.031742!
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
        Me.fldTns08_03.Left = 3.219078!
        Me.fldTns08_03.MultiLine = False
        Me.fldTns08_03.Name = "fldTns08_03"
        Me.fldTns08_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldTns08_03.Text = Nothing
        Me.fldTns08_03.Top = 2.031742!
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
        Me.fldTns08_04.Left = 3.396161!
        Me.fldTns08_04.MultiLine = False
        Me.fldTns08_04.Name = "fldTns08_04"
        Me.fldTns08_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldTns08_04.Text = Nothing
        Me.fldTns08_04.Top = 2.031742!
        Me.fldTns08_04.Width = 0.1770833!
        '
        'fldCnt08_01
        '
        Me.fldCnt08_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt08_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt08_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt08_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt08_01.CanGrow = False
        Me.fldCnt08_01.Height = 0.1875!
        Me.fldCnt08_01.Left = 3.573245!
        Me.fldCnt08_01.MultiLine = False
        Me.fldCnt08_01.Name = "fldCnt08_01"
        Me.fldCnt08_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldCnt08_01.Text = Nothing
        Me.fldCnt08_01.Top = 2.031742!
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
        Me.fldCnt08_02.Left = 3.750328!
        Me.fldCnt08_02.MultiLine = False
        Me.fldCnt08_02.Name = "fldCnt08_02"
        Me.fldCnt08_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldCnt08_02.Text = Nothing
        Me.fldCnt08_02.Top = 2.031742!
        Me.fldCnt08_02.Width = 0.1770833!
        '
        'fldSvcTns08_01
        '
        Me.fldSvcTns08_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns08_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns08_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns08_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns08_01.CanGrow = False
        Me.fldSvcTns08_01.Height = 0.1875!
        Me.fldSvcTns08_01.Left = 3.927411!
        Me.fldSvcTns08_01.MultiLine = False
        Me.fldSvcTns08_01.Name = "fldSvcTns08_01"
        Me.fldSvcTns08_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldSvcTns08_01.Text = Nothing
        Me.fldSvcTns08_01.Top = 2.031742!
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
        Me.fldSvcTns08_02.Left = 4.104495!
        Me.fldSvcTns08_02.MultiLine = False
        Me.fldSvcTns08_02.Name = "fldSvcTns08_02"
        Me.fldSvcTns08_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldSvcTns08_02.Text = Nothing
        Me.fldSvcTns08_02.Top = 2.031742!
        Me.fldSvcTns08_02.Width = 0.1770833!
        '
        'fldSvcTns08_03
        '
        Me.fldSvcTns08_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns08_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns08_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns08_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns08_03.CanGrow = False
        Me.fldSvcTns08_03.Height = 0.1875!
        Me.fldSvcTns08_03.Left = 4.281578!
        Me.fldSvcTns08_03.MultiLine = False
        Me.fldSvcTns08_03.Name = "fldSvcTns08_03"
        Me.fldSvcTns08_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldSvcTns08_03.Text = Nothing
        Me.fldSvcTns08_03.Top = 2.031742!
        Me.fldSvcTns08_03.Width = 0.1770833!
        '
        'fldSvcTns08_04
        '
        Me.fldSvcTns08_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns08_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns08_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns08_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns08_04.CanGrow = False
        Me.fldSvcTns08_04.Height = 0.1875!
        Me.fldSvcTns08_04.Left = 4.458661!
        Me.fldSvcTns08_04.MultiLine = False
        Me.fldSvcTns08_04.Name = "fldSvcTns08_04"
        Me.fldSvcTns08_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldSvcTns08_04.Text = Nothing
        Me.fldSvcTns08_04.Top = 2.031742!
        Me.fldSvcTns08_04.Width = 0.1770833!
        '
        'fldSvcTns08_05
        '
        Me.fldSvcTns08_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns08_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns08_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns08_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns08_05.CanGrow = False
        Me.fldSvcTns08_05.Height = 0.1875!
        Me.fldSvcTns08_05.Left = 4.635745!
        Me.fldSvcTns08_05.MultiLine = False
        Me.fldSvcTns08_05.Name = "fldSvcTns08_05"
        Me.fldSvcTns08_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldSvcTns08_05.Text = Nothing
        Me.fldSvcTns08_05.Top = 2.031742!
        Me.fldSvcTns08_05.Width = 0.1770833!
        '
        'fldTekiyou08
        '
        Me.fldTekiyou08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou08.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTekiyou08.CanGrow = False
        Me.fldTekiyou08.Height = 0.1875!
        Me.fldTekiyou08.Left = 4.812828!
        Me.fldTekiyou08.MultiLine = False
        Me.fldTekiyou08.Name = "fldTekiyou08"
        Me.fldTekiyou08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldTekiyou08.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou08.Top = 2.031742!
        Me.fldTekiyou08.Width = 1.947917!
        '
        'fldSvcNxMei09
        '
        Me.fldSvcNxMei09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei09.CanGrow = False
        Me.fldSvcNxMei09.Height = 0.1875!
        Me.fldSvcNxMei09.Left = 0.3961614!
        Me.fldSvcNxMei09.Name = "fldSvcNxMei09"
        Me.fldSvcNxMei09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldSvcNxMei09.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei09.Top = 2.219242!
        Me.fldSvcNxMei09.Width = 1.40625!
        '
        'fldSvcCD09_01
        '
        Me.fldSvcCD09_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD09_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD09_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD09_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD09_01.CanGrow = False
        Me.fldSvcCD09_01.Height = 0.1875!
        Me.fldSvcCD09_01.Left = 1.802411!
        Me.fldSvcCD09_01.MultiLine = False
        Me.fldSvcCD09_01.Name = "fldSvcCD09_01"
        Me.fldSvcCD09_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldSvcCD09_01.Text = Nothing
        Me.fldSvcCD09_01.Top = 2.219242!
        Me.fldSvcCD09_01.Width = 0.1770833!
        '
        'fldSvcCD09_02
        '
        Me.fldSvcCD09_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD09_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD09_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD09_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD09_02.CanGrow = False
        Me.fldSvcCD09_02.Height = 0.1875!
        Me.fldSvcCD09_02.Left = 1.979495!
        Me.fldSvcCD09_02.MultiLine = False
        Me.fldSvcCD09_02.Name = "fldSvcCD09_02"
        Me.fldSvcCD09_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldSvcCD09_02.Text = Nothing
        Me.fldSvcCD09_02.Top = 2.219242!
        Me.fldSvcCD09_02.Width = 0.1770833!
        '
        'fldSvcCD09_03
        '
        Me.fldSvcCD09_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD09_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD09_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD09_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD09_03.CanGrow = False
        Me.fldSvcCD09_03.Height = 0.1875!
        Me.fldSvcCD09_03.Left = 2.156578!
        Me.fldSvcCD09_03.MultiLine = False
        Me.fldSvcCD09_03.Name = "fldSvcCD09_03"
        Me.fldSvcCD09_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldSvcCD09_03.Text = Nothing
        Me.fldSvcCD09_03.Top = 2.219242!
        Me.fldSvcCD09_03.Width = 0.1770833!
        '
        'fldSvcCD09_04
        '
        Me.fldSvcCD09_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD09_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD09_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD09_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD09_04.CanGrow = False
        Me.fldSvcCD09_04.Height = 0.1875!
        Me.fldSvcCD09_04.Left = 2.333661!
        Me.fldSvcCD09_04.MultiLine = False
        Me.fldSvcCD09_04.Name = "fldSvcCD09_04"
        Me.fldSvcCD09_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldSvcCD09_04.Text = Nothing
        Me.fldSvcCD09_04.Top = 2.219242!
        Me.fldSvcCD09_04.Width = 0.1770833!
        '
        'fldSvcCD09_05
        '
        Me.fldSvcCD09_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD09_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD09_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD09_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD09_05.CanGrow = False
        Me.fldSvcCD09_05.Height = 0.1875!
        Me.fldSvcCD09_05.Left = 2.510745!
        Me.fldSvcCD09_05.MultiLine = False
        Me.fldSvcCD09_05.Name = "fldSvcCD09_05"
        Me.fldSvcCD09_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldSvcCD09_05.Text = Nothing
        Me.fldSvcCD09_05.Top = 2.219242!
        Me.fldSvcCD09_05.Width = 0.1770833!
        '
        'fldSvcCD09_06
        '
        Me.fldSvcCD09_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD09_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD09_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD09_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD09_06.CanGrow = False
        Me.fldSvcCD09_06.Height = 0.1875!
        Me.fldSvcCD09_06.Left = 2.687828!
        Me.fldSvcCD09_06.MultiLine = False
        Me.fldSvcCD09_06.Name = "fldSvcCD09_06"
        Me.fldSvcCD09_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldSvcCD09_06.Text = Nothing
        Me.fldSvcCD09_06.Top = 2.219242!
        Me.fldSvcCD09_06.Width = 0.1770833!
        '
        'fldTns09_01
        '
        Me.fldTns09_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns09_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns09_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns09_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns09_01.CanGrow = False
        Me.fldTns09_01.Height = 0.1875!
        Me.fldTns09_01.Left = 2.864911!
        Me.fldTns09_01.MultiLine = False
        Me.fldTns09_01.Name = "fldTns09_01"
        Me.fldTns09_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldTns09_01.Text = Nothing
        Me.fldTns09_01.Top = 2.219242!
        Me.fldTns09_01.Width = 0.1874514!
        '
        'fldTns09_02
        '
        Me.fldTns09_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns09_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns09_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns09_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns09_02.CanGrow = False
        Me.fldTns09_02.Height = 0.1875!
        Me.fldTns09_02.Left = 3.041995!
        Me.fldTns09_02.MultiLine = False
        Me.fldTns09_02.Name = "fldTns09_02"
        Me.fldTns09_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldTns09_02.Text = Nothing
        Me.fldTns09_02.Top = 2.219242!
        Me.fldTns09_02.Width = 0.1770833!
        '
        'fldTns09_03
        '
        Me.fldTns09_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns09_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns09_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns09_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns09_03.CanGrow = False
        Me.fldTns09_03.Height = 0.1875!
        Me.fldTns09_03.Left = 3.219078!
        Me.fldTns09_03.MultiLine = False
        Me.fldTns09_03.Name = "fldTns09_03"
        Me.fldTns09_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldTns09_03.Text = Nothing
        Me.fldTns09_03.Top = 2.219242!
        Me.fldTns09_03.Width = 0.1770833!
        '
        'fldTns09_04
        '
        Me.fldTns09_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns09_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns09_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns09_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns09_04.CanGrow = False
        Me.fldTns09_04.Height = 0.1875!
        Me.fldTns09_04.Left = 3.396161!
        Me.fldTns09_04.MultiLine = False
        Me.fldTns09_04.Name = "fldTns09_04"
        Me.fldTns09_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldTns09_04.Text = Nothing
        Me.fldTns09_04.Top = 2.219242!
        Me.fldTns09_04.Width = 0.1770833!
        '
        'fldCnt09_01
        '
        Me.fldCnt09_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt09_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt09_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt09_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt09_01.CanGrow = False
        Me.fldCnt09_01.Height = 0.1875!
        Me.fldCnt09_01.Left = 3.573245!
        Me.fldCnt09_01.MultiLine = False
        Me.fldCnt09_01.Name = "fldCnt09_01"
        Me.fldCnt09_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldCnt09_01.Text = Nothing
        Me.fldCnt09_01.Top = 2.219242!
        Me.fldCnt09_01.Width = 0.1873851!
        '
        'fldCnt09_02
        '
        Me.fldCnt09_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt09_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt09_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt09_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt09_02.CanGrow = False
        Me.fldCnt09_02.Height = 0.1875!
        Me.fldCnt09_02.Left = 3.750328!
        Me.fldCnt09_02.MultiLine = False
        Me.fldCnt09_02.Name = "fldCnt09_02"
        Me.fldCnt09_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldCnt09_02.Text = Nothing
        Me.fldCnt09_02.Top = 2.219242!
        Me.fldCnt09_02.Width = 0.1770833!
        '
        'fldSvcTns09_01
        '
        Me.fldSvcTns09_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns09_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_01.CanGrow = False
        Me.fldSvcTns09_01.Height = 0.1875!
        Me.fldSvcTns09_01.Left = 3.927411!
        Me.fldSvcTns09_01.MultiLine = False
        Me.fldSvcTns09_01.Name = "fldSvcTns09_01"
        Me.fldSvcTns09_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldSvcTns09_01.Text = Nothing
        Me.fldSvcTns09_01.Top = 2.219242!
        Me.fldSvcTns09_01.Width = 0.1875499!
        '
        'fldSvcTns09_02
        '
        Me.fldSvcTns09_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_02.CanGrow = False
        Me.fldSvcTns09_02.Height = 0.1875!
        Me.fldSvcTns09_02.Left = 4.104495!
        Me.fldSvcTns09_02.MultiLine = False
        Me.fldSvcTns09_02.Name = "fldSvcTns09_02"
        Me.fldSvcTns09_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldSvcTns09_02.Text = Nothing
        Me.fldSvcTns09_02.Top = 2.219242!
        Me.fldSvcTns09_02.Width = 0.1770833!
        '
        'fldSvcTns09_03
        '
        Me.fldSvcTns09_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_03.CanGrow = False
        Me.fldSvcTns09_03.Height = 0.1875!
        Me.fldSvcTns09_03.Left = 4.281578!
        Me.fldSvcTns09_03.MultiLine = False
        Me.fldSvcTns09_03.Name = "fldSvcTns09_03"
        Me.fldSvcTns09_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldSvcTns09_03.Text = Nothing
        Me.fldSvcTns09_03.Top = 2.219242!
        Me.fldSvcTns09_03.Width = 0.1770833!
        '
        'fldSvcTns09_04
        '
        Me.fldSvcTns09_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_04.CanGrow = False
        Me.fldSvcTns09_04.Height = 0.1875!
        Me.fldSvcTns09_04.Left = 4.458661!
        Me.fldSvcTns09_04.MultiLine = False
        Me.fldSvcTns09_04.Name = "fldSvcTns09_04"
        Me.fldSvcTns09_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldSvcTns09_04.Text = Nothing
        Me.fldSvcTns09_04.Top = 2.219242!
        Me.fldSvcTns09_04.Width = 0.1770833!
        '
        'fldSvcTns09_05
        '
        Me.fldSvcTns09_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_05.CanGrow = False
        Me.fldSvcTns09_05.Height = 0.1875!
        Me.fldSvcTns09_05.Left = 4.635745!
        Me.fldSvcTns09_05.MultiLine = False
        Me.fldSvcTns09_05.Name = "fldSvcTns09_05"
        Me.fldSvcTns09_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldSvcTns09_05.Text = Nothing
        Me.fldSvcTns09_05.Top = 2.219242!
        Me.fldSvcTns09_05.Width = 0.1770833!
        '
        'fldTekiyou09
        '
        Me.fldTekiyou09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou09.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTekiyou09.CanGrow = False
        Me.fldTekiyou09.Height = 0.1875!
        Me.fldTekiyou09.Left = 4.812828!
        Me.fldTekiyou09.MultiLine = False
        Me.fldTekiyou09.Name = "fldTekiyou09"
        Me.fldTekiyou09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldTekiyou09.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou09.Top = 2.219242!
        Me.fldTekiyou09.Width = 1.947917!
        '
        'fldSvcNxMei10
        '
        Me.fldSvcNxMei10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei10.CanGrow = False
        Me.fldSvcNxMei10.Height = 0.1875!
        Me.fldSvcNxMei10.Left = 0.3961614!
        Me.fldSvcNxMei10.Name = "fldSvcNxMei10"
        Me.fldSvcNxMei10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"& _ 
    ""
        Me.fldSvcNxMei10.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei10.Top = 2.406742!
        Me.fldSvcNxMei10.Width = 1.40625!
        '
        'fldSvcCD10_01
        '
        Me.fldSvcCD10_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD10_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_01.CanGrow = False
        Me.fldSvcCD10_01.Height = 0.1875!
    End Sub

End Class
