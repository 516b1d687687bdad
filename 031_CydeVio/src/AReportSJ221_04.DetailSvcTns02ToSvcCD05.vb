Partial Public Class AReportSJ221_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    '''<summary>
    '''Windows フォーム デザイナーで必要です。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'fldSvcTns02_04
        '
        Me.fldSvcTns02_04.Left = 4.458661!
        Me.fldSvcTns02_04.MultiLine = False
        Me.fldSvcTns02_04.Name = "fldSvcTns02_04"
        Me.fldSvcTns02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns02_04.Text = Nothing
        Me.fldSvcTns02_04.Top = 0.9067422!
        Me.fldSvcTns02_04.Width = 0.1770833!
        '
        'fldSvcTns02_05
        '
        Me.fldSvcTns02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_05.CanGrow = False
        Me.fldSvcTns02_05.Height = 0.1875!
        Me.fldSvcTns02_05.Left = 4.635745!
        Me.fldSvcTns02_05.MultiLine = False
        Me.fldSvcTns02_05.Name = "fldSvcTns02_05"
        Me.fldSvcTns02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns02_05.Text = Nothing
        Me.fldSvcTns02_05.Top = 0.9067422!
        Me.fldSvcTns02_05.Width = 0.1770833!
        '
        'fldTekiyou02
        '
        Me.fldTekiyou02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou02.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTekiyou02.CanGrow = False
        Me.fldTekiyou02.Height = 0.1875!
        Me.fldTekiyou02.Left = 4.812828!
        Me.fldTekiyou02.MultiLine = False
        Me.fldTekiyou02.Name = "fldTekiyou02"
        Me.fldTekiyou02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTekiyou02.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou02.Top = 0.9067422!
        Me.fldTekiyou02.Width = 1.947917!
        '
        'fldSvcNxMei03
        '
        Me.fldSvcNxMei03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei03.CanGrow = False
        Me.fldSvcNxMei03.Height = 0.1875!
        Me.fldSvcNxMei03.Left = 0.3961614!
        Me.fldSvcNxMei03.Name = "fldSvcNxMei03"
        Me.fldSvcNxMei03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcNxMei03.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei03.Top = 1.094242!
        Me.fldSvcNxMei03.Width = 1.40625!
        '
        'fldSvcCD03_01
        '
        Me.fldSvcCD03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_01.CanGrow = False
        Me.fldSvcCD03_01.Height = 0.1875!
        Me.fldSvcCD03_01.Left = 1.802411!
        Me.fldSvcCD03_01.MultiLine = False
        Me.fldSvcCD03_01.Name = "fldSvcCD03_01"
        Me.fldSvcCD03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD03_01.Text = Nothing
        Me.fldSvcCD03_01.Top = 1.094242!
        Me.fldSvcCD03_01.Width = 0.1770833!
        '
        'fldSvcCD03_02
        '
        Me.fldSvcCD03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_02.CanGrow = False
        Me.fldSvcCD03_02.Height = 0.1875!
        Me.fldSvcCD03_02.Left = 1.979495!
        Me.fldSvcCD03_02.MultiLine = False
        Me.fldSvcCD03_02.Name = "fldSvcCD03_02"
        Me.fldSvcCD03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD03_02.Text = Nothing
        Me.fldSvcCD03_02.Top = 1.094242!
        Me.fldSvcCD03_02.Width = 0.1770833!
        '
        'fldSvcCD03_03
        '
        Me.fldSvcCD03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_03.CanGrow = False
        Me.fldSvcCD03_03.Height = 0.1875!
        Me.fldSvcCD03_03.Left = 2.156578!
        Me.fldSvcCD03_03.MultiLine = False
        Me.fldSvcCD03_03.Name = "fldSvcCD03_03"
        Me.fldSvcCD03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD03_03.Text = Nothing
        Me.fldSvcCD03_03.Top = 1.094242!
        Me.fldSvcCD03_03.Width = 0.1770833!
        '
        'fldSvcCD03_04
        '
        Me.fldSvcCD03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_04.CanGrow = False
        Me.fldSvcCD03_04.Height = 0.1875!
        Me.fldSvcCD03_04.Left = 2.333661!
        Me.fldSvcCD03_04.MultiLine = False
        Me.fldSvcCD03_04.Name = "fldSvcCD03_04"
        Me.fldSvcCD03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD03_04.Text = Nothing
        Me.fldSvcCD03_04.Top = 1.094242!
        Me.fldSvcCD03_04.Width = 0.1770833!
        '
        'fldSvcCD03_05
        '
        Me.fldSvcCD03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_05.CanGrow = False
        Me.fldSvcCD03_05.Height = 0.1875!
        Me.fldSvcCD03_05.Left = 2.510745!
        Me.fldSvcCD03_05.MultiLine = False
        Me.fldSvcCD03_05.Name = "fldSvcCD03_05"
        Me.fldSvcCD03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD03_05.Text = Nothing
        Me.fldSvcCD03_05.Top = 1.094242!
        Me.fldSvcCD03_05.Width = 0.1770833!
        '
        'fldSvcCD03_06
        '
        Me.fldSvcCD03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_06.CanGrow = False
        Me.fldSvcCD03_06.Height = 0.1875!
        Me.fldSvcCD03_06.Left = 2.687828!
        Me.fldSvcCD03_06.MultiLine = False
        Me.fldSvcCD03_06.Name = "fldSvcCD03_06"
        Me.fldSvcCD03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD03_06.Text = Nothing
        Me.fldSvcCD03_06.Top = 1.094242!
        Me.fldSvcCD03_06.Width = 0.1770833!
        '
        'fldTns03_01
        '
        Me.fldTns03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns03_01.CanGrow = False
        Me.fldTns03_01.Height = 0.1875!
        Me.fldTns03_01.Left = 2.864911!
        Me.fldTns03_01.MultiLine = False
        Me.fldTns03_01.Name = "fldTns03_01"
        Me.fldTns03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns03_01.Text = Nothing
        Me.fldTns03_01.Top = 1.094242!
        Me.fldTns03_01.Width = 0.1874514!
        '
        'fldTns03_02
        '
        Me.fldTns03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns03_02.CanGrow = False
        Me.fldTns03_02.Height = 0.1875!
        Me.fldTns03_02.Left = 3.041995!
        Me.fldTns03_02.MultiLine = False
        Me.fldTns03_02.Name = "fldTns03_02"
        Me.fldTns03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns03_02.Text = Nothing
        Me.fldTns03_02.Top = 1.094242!
        Me.fldTns03_02.Width = 0.1770833!
        '
        'fldTns03_03
        '
        Me.fldTns03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns03_03.CanGrow = False
        Me.fldTns03_03.Height = 0.1875!
        Me.fldTns03_03.Left = 3.219078!
        Me.fldTns03_03.MultiLine = False
        Me.fldTns03_03.Name = "fldTns03_03"
        Me.fldTns03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns03_03.Text = Nothing
        Me.fldTns03_03.Top = 1.094242!
        Me.fldTns03_03.Width = 0.1770833!
        '
        'fldTns03_04
        '
        Me.fldTns03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns03_04.CanGrow = False
        Me.fldTns03_04.Height = 0.1875!
        Me.fldTns03_04.Left = 3.396161!
        Me.fldTns03_04.MultiLine = False
        Me.fldTns03_04.Name = "fldTns03_04"
        Me.fldTns03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns03_04.Text = Nothing
        Me.fldTns03_04.Top = 1.094242!
        Me.fldTns03_04.Width = 0.1770833!
        '
        'fldCnt03_01
        '
        Me.fldCnt03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt03_01.CanGrow = False
        Me.fldCnt03_01.Height = 0.1875!
        Me.fldCnt03_01.Left = 3.573245!
        Me.fldCnt03_01.MultiLine = False
        Me.fldCnt03_01.Name = "fldCnt03_01"
        Me.fldCnt03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldCnt03_01.Text = Nothing
        Me.fldCnt03_01.Top = 1.094242!
        Me.fldCnt03_01.Width = 0.1873851!
        '
        'fldCnt03_02
        '
        Me.fldCnt03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt03_02.CanGrow = False
        Me.fldCnt03_02.Height = 0.1875!
        Me.fldCnt03_02.Left = 3.750328!
        Me.fldCnt03_02.MultiLine = False
        Me.fldCnt03_02.Name = "fldCnt03_02"
        Me.fldCnt03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldCnt03_02.Text = Nothing
        Me.fldCnt03_02.Top = 1.094242!
        Me.fldCnt03_02.Width = 0.1770833!
        '
        'fldSvcTns03_01
        '
        Me.fldSvcTns03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns03_01.CanGrow = False
        Me.fldSvcTns03_01.Height = 0.1875!
        Me.fldSvcTns03_01.Left = 3.927411!
        Me.fldSvcTns03_01.MultiLine = False
        Me.fldSvcTns03_01.Name = "fldSvcTns03_01"
        Me.fldSvcTns03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns03_01.Text = Nothing
        Me.fldSvcTns03_01.Top = 1.094242!
        Me.fldSvcTns03_01.Width = 0.1875499!
        '
        'fldSvcTns03_02
        '
        Me.fldSvcTns03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns03_02.CanGrow = False
        Me.fldSvcTns03_02.Height = 0.1875!
        Me.fldSvcTns03_02.Left = 4.104495!
        Me.fldSvcTns03_02.MultiLine = False
        Me.fldSvcTns03_02.Name = "fldSvcTns03_02"
        Me.fldSvcTns03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns03_02.Text = Nothing
        Me.fldSvcTns03_02.Top = 1.094242!
        Me.fldSvcTns03_02.Width = 0.1770833!
        '
        'fldSvcTns03_03
        '
        Me.fldSvcTns03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns03_03.CanGrow = False
        Me.fldSvcTns03_03.Height = 0.1875!
        Me.fldSvcTns03_03.Left = 4.281578!
        Me.fldSvcTns03_03.MultiLine = False
        Me.fldSvcTns03_03.Name = "fldSvcTns03_03"
        Me.fldSvcTns03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns03_03.Text = Nothing
        Me.fldSvcTns03_03.Top = 1.094242!
        Me.fldSvcTns03_03.Width = 0.1770833!
        '
        'fldSvcTns03_04
        '
        Me.fldSvcTns03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns03_04.CanGrow = False
        Me.fldSvcTns03_04.Height = 0.1875!
        Me.fldSvcTns03_04.Left = 4.458661!
        Me.fldSvcTns03_04.MultiLine = False
        Me.fldSvcTns03_04.Name = "fldSvcTns03_04"
        Me.fldSvcTns03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns03_04.Text = Nothing
        Me.fldSvcTns03_04.Top = 1.094242!
        Me.fldSvcTns03_04.Width = 0.1770833!
        '
        'fldSvcTns03_05
        '
        Me.fldSvcTns03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns03_05.CanGrow = False
        Me.fldSvcTns03_05.Height = 0.1875!
        Me.fldSvcTns03_05.Left = 4.635745!
        Me.fldSvcTns03_05.MultiLine = False
        Me.fldSvcTns03_05.Name = "fldSvcTns03_05"
        Me.fldSvcTns03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns03_05.Text = Nothing
        Me.fldSvcTns03_05.Top = 1.094242!
        Me.fldSvcTns03_05.Width = 0.1770833!
        '
        'fldTekiyou03
        '
        Me.fldTekiyou03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou03.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTekiyou03.CanGrow = False
        Me.fldTekiyou03.Height = 0.1875!
        Me.fldTekiyou03.Left = 4.812828!
        Me.fldTekiyou03.MultiLine = False
        Me.fldTekiyou03.Name = "fldTekiyou03"
        Me.fldTekiyou03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTekiyou03.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou03.Top = 1.094242!
        Me.fldTekiyou03.Width = 1.947917!
        '
        'fldSvcNxMei04
        '
        Me.fldSvcNxMei04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei04.CanGrow = False
        Me.fldSvcNxMei04.Height = 0.1875!
        Me.fldSvcNxMei04.Left = 0.3961614!
        Me.fldSvcNxMei04.Name = "fldSvcNxMei04"
        Me.fldSvcNxMei04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcNxMei04.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei04.Top = 1.281742!
        Me.fldSvcNxMei04.Width = 1.40625!
        '
        'fldSvcCD04_01
        '
        Me.fldSvcCD04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD04_01.CanGrow = False
        Me.fldSvcCD04_01.Height = 0.1875!
        Me.fldSvcCD04_01.Left = 1.802411!
        Me.fldSvcCD04_01.MultiLine = False
        Me.fldSvcCD04_01.Name = "fldSvcCD04_01"
        Me.fldSvcCD04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD04_01.Text = Nothing
        Me.fldSvcCD04_01.Top = 1.281742!
        Me.fldSvcCD04_01.Width = 0.1770833!
        '
        'fldSvcCD04_02
        '
        Me.fldSvcCD04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD04_02.CanGrow = False
        Me.fldSvcCD04_02.Height = 0.1875!
        Me.fldSvcCD04_02.Left = 1.979495!
        Me.fldSvcCD04_02.MultiLine = False
        Me.fldSvcCD04_02.Name = "fldSvcCD04_02"
        Me.fldSvcCD04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD04_02.Text = Nothing
        Me.fldSvcCD04_02.Top = 1.281742!
        Me.fldSvcCD04_02.Width = 0.1770833!
        '
        'fldSvcCD04_03
        '
        Me.fldSvcCD04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD04_03.CanGrow = False
        Me.fldSvcCD04_03.Height = 0.1875!
        Me.fldSvcCD04_03.Left = 2.156578!
        Me.fldSvcCD04_03.MultiLine = False
        Me.fldSvcCD04_03.Name = "fldSvcCD04_03"
        Me.fldSvcCD04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD04_03.Text = Nothing
        Me.fldSvcCD04_03.Top = 1.281742!
        Me.fldSvcCD04_03.Width = 0.1770833!
        '
        'fldSvcCD04_04
        '
        Me.fldSvcCD04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD04_04.CanGrow = False
        Me.fldSvcCD04_04.Height = 0.1875!
        Me.fldSvcCD04_04.Left = 2.333661!
        Me.fldSvcCD04_04.MultiLine = False
        Me.fldSvcCD04_04.Name = "fldSvcCD04_04"
        Me.fldSvcCD04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD04_04.Text = Nothing
        Me.fldSvcCD04_04.Top = 1.281742!
        Me.fldSvcCD04_04.Width = 0.1770833!
        '
        'fldSvcCD04_05
        '
        Me.fldSvcCD04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD04_05.CanGrow = False
        Me.fldSvcCD04_05.Height = 0.1875!
        Me.fldSvcCD04_05.Left = 2.510745!
        Me.fldSvcCD04_05.MultiLine = False
        Me.fldSvcCD04_05.Name = "fldSvcCD04_05"
        Me.fldSvcCD04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD04_05.Text = Nothing
        Me.fldSvcCD04_05.Top = 1.281742!
        Me.fldSvcCD04_05.Width = 0.1770833!
        '
        'fldSvcCD04_06
        '
        Me.fldSvcCD04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD04_06.CanGrow = False
        Me.fldSvcCD04_06.Height = 0.1875!
        Me.fldSvcCD04_06.Left = 2.687828!
        Me.fldSvcCD04_06.MultiLine = False
        Me.fldSvcCD04_06.Name = "fldSvcCD04_06"
        Me.fldSvcCD04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD04_06.Text = Nothing
        Me.fldSvcCD04_06.Top = 1.281742!
        Me.fldSvcCD04_06.Width = 0.1770833!
        '
        'fldTns04_01
        '
        Me.fldTns04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns04_01.CanGrow = False
        Me.fldTns04_01.Height = 0.1875!
        Me.fldTns04_01.Left = 2.864911!
        Me.fldTns04_01.MultiLine = False
        Me.fldTns04_01.Name = "fldTns04_01"
        Me.fldTns04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns04_01.Text = Nothing
        Me.fldTns04_01.Top = 1.281742!
        Me.fldTns04_01.Width = 0.1874514!
        '
        'fldTns04_02
        '
        Me.fldTns04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns04_02.CanGrow = False
        Me.fldTns04_02.Height = 0.1875!
        Me.fldTns04_02.Left = 3.041995!
        Me.fldTns04_02.MultiLine = False
        Me.fldTns04_02.Name = "fldTns04_02"
        Me.fldTns04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns04_02.Text = Nothing
        Me.fldTns04_02.Top = 1.281742!
        Me.fldTns04_02.Width = 0.1770833!
        '
        'fldTns04_03
        '
        Me.fldTns04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns04_03.CanGrow = False
        Me.fldTns04_03.Height = 0.1875!
        Me.fldTns04_03.Left = 3.219078!
        Me.fldTns04_03.MultiLine = False
        Me.fldTns04_03.Name = "fldTns04_03"
        Me.fldTns04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns04_03.Text = Nothing
        Me.fldTns04_03.Top = 1.281742!
        Me.fldTns04_03.Width = 0.1770833!
        '
        'fldTns04_04
        '
        Me.fldTns04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns04_04.CanGrow = False
        Me.fldTns04_04.Height = 0.1875!
        Me.fldTns04_04.Left = 3.396161!
        Me.fldTns04_04.MultiLine = False
        Me.fldTns04_04.Name = "fldTns04_04"
        Me.fldTns04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns04_04.Text = Nothing
        Me.fldTns04_04.Top = 1.281742!
        Me.fldTns04_04.Width = 0.1770833!
        '
        'fldCnt04_01
        '
        Me.fldCnt04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt04_01.CanGrow = False
        Me.fldCnt04_01.Height = 0.1875!
        Me.fldCnt04_01.Left = 3.573245!
        Me.fldCnt04_01.MultiLine = False
        Me.fldCnt04_01.Name = "fldCnt04_01"
        Me.fldCnt04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldCnt04_01.Text = Nothing
        Me.fldCnt04_01.Top = 1.281742!
        Me.fldCnt04_01.Width = 0.1873851!
        '
        'fldCnt04_02
        '
        Me.fldCnt04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt04_02.CanGrow = False
        Me.fldCnt04_02.Height = 0.1875!
        Me.fldCnt04_02.Left = 3.750328!
        Me.fldCnt04_02.MultiLine = False
        Me.fldCnt04_02.Name = "fldCnt04_02"
        Me.fldCnt04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldCnt04_02.Text = Nothing
        Me.fldCnt04_02.Top = 1.281742!
        Me.fldCnt04_02.Width = 0.1770833!
        '
        'fldSvcTns04_01
        '
        Me.fldSvcTns04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns04_01.CanGrow = False
        Me.fldSvcTns04_01.Height = 0.1875!
        Me.fldSvcTns04_01.Left = 3.927411!
        Me.fldSvcTns04_01.MultiLine = False
        Me.fldSvcTns04_01.Name = "fldSvcTns04_01"
        Me.fldSvcTns04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns04_01.Text = Nothing
        Me.fldSvcTns04_01.Top = 1.281742!
        Me.fldSvcTns04_01.Width = 0.1875499!
        '
        'fldSvcTns04_02
        '
        Me.fldSvcTns04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns04_02.CanGrow = False
        Me.fldSvcTns04_02.Height = 0.1875!
        Me.fldSvcTns04_02.Left = 4.104495!
        Me.fldSvcTns04_02.MultiLine = False
        Me.fldSvcTns04_02.Name = "fldSvcTns04_02"
        Me.fldSvcTns04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns04_02.Text = Nothing
        Me.fldSvcTns04_02.Top = 1.281742!
        Me.fldSvcTns04_02.Width = 0.1770833!
        '
        'fldSvcTns04_03
        '
        Me.fldSvcTns04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns04_03.CanGrow = False
        Me.fldSvcTns04_03.Height = 0.1875!
        Me.fldSvcTns04_03.Left = 4.281578!
        Me.fldSvcTns04_03.MultiLine = False
        Me.fldSvcTns04_03.Name = "fldSvcTns04_03"
        Me.fldSvcTns04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns04_03.Text = Nothing
        Me.fldSvcTns04_03.Top = 1.281742!
        Me.fldSvcTns04_03.Width = 0.1770833!
        '
        'fldSvcTns04_04
        '
        Me.fldSvcTns04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns04_04.CanGrow = False
        Me.fldSvcTns04_04.Height = 0.1875!
        Me.fldSvcTns04_04.Left = 4.458661!
        Me.fldSvcTns04_04.MultiLine = False
        Me.fldSvcTns04_04.Name = "fldSvcTns04_04"
        Me.fldSvcTns04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns04_04.Text = Nothing
        Me.fldSvcTns04_04.Top = 1.281742!
        Me.fldSvcTns04_04.Width = 0.1770833!
        '
        'fldSvcTns04_05
        '
        Me.fldSvcTns04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns04_05.CanGrow = False
        Me.fldSvcTns04_05.Height = 0.1875!
        Me.fldSvcTns04_05.Left = 4.635745!
        Me.fldSvcTns04_05.MultiLine = False
        Me.fldSvcTns04_05.Name = "fldSvcTns04_05"
        Me.fldSvcTns04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns04_05.Text = Nothing
        Me.fldSvcTns04_05.Top = 1.281742!
        Me.fldSvcTns04_05.Width = 0.1770833!
        '
        'fldTekiyou04
        '
        Me.fldTekiyou04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou04.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTekiyou04.CanGrow = False
        Me.fldTekiyou04.Height = 0.1875!
        Me.fldTekiyou04.Left = 4.812828!
        Me.fldTekiyou04.MultiLine = False
        Me.fldTekiyou04.Name = "fldTekiyou04"
        Me.fldTekiyou04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTekiyou04.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou04.Top = 1.281742!
        Me.fldTekiyou04.Width = 1.947917!
        '
        'fldSvcNxMei05
        '
        Me.fldSvcNxMei05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei05.CanGrow = False
        Me.fldSvcNxMei05.Height = 0.1875!
        Me.fldSvcNxMei05.Left = 0.3961614!
        Me.fldSvcNxMei05.Name = "fldSvcNxMei05"
        Me.fldSvcNxMei05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcNxMei05.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei05.Top = 1.469242!
        Me.fldSvcNxMei05.Width = 1.40625!
        '
        'fldSvcCD05_01
        '
        Me.fldSvcCD05_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD05_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD05_01.CanGrow = False
        Me.fldSvcCD05_01.Height = 0.1875!
        Me.fldSvcCD05_01.Left = 1.802411!
        Me.fldSvcCD05_01.MultiLine = False
        Me.fldSvcCD05_01.Name = "fldSvcCD05_01"
        Me.fldSvcCD05_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD05_01.Text = Nothing
        Me.fldSvcCD05_01.Top = 1.469242!
        Me.fldSvcCD05_01.Width = 0.1770833!
        '
        'fldSvcCD05_02
        '
        Me.fldSvcCD05_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD05_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD05_02.CanGrow = False
        Me.fldSvcCD05_02.Height = 0.1875!
        Me.fldSvcCD05_02.Left = 1.979495!
        Me.fldSvcCD05_02.MultiLine = False
        Me.fldSvcCD05_02.Name = "fldSvcCD05_02"
        Me.fldSvcCD05_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD05_02.Text = Nothing
        Me.fldSvcCD05_02.Top = 1.469242!
        Me.fldSvcCD05_02.Width = 0.1770833!
        '
        'fldSvcCD05_03
        '
        Me.fldSvcCD05_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD05_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD05_03.CanGrow = False
        Me.fldSvcCD05_03.Height = 0.1875!
        Me.fldSvcCD05_03.Left = 2.156578!
        Me.fldSvcCD05_03.MultiLine = False
        Me.fldSvcCD05_03.Name = "fldSvcCD05_03"
        Me.fldSvcCD05_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD05_03.Text = Nothing
        Me.fldSvcCD05_03.Top = 1.469242!
        Me.fldSvcCD05_03.Width = 0.1770833!
        '
        'fldSvcCD05_04
        '
        Me.fldSvcCD05_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD05_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD05_04.CanGrow = False
        Me.fldSvcCD05_04.Height = 0.1875!
        Me.fldSvcCD05_04.Left = 2.333661!
        Me.fldSvcCD05_04.MultiLine = False
        Me.fldSvcCD05_04.Name = "fldSvcCD05_04"
        Me.fldSvcCD05_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD05_04.Text = Nothing
        Me.fldSvcCD05_04.Top = 1.469242!
        Me.fldSvcCD05_04.Width = 0.1770833!
        '
        'fldSvcCD05_05
        '
        Me.fldSvcCD05_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    End Sub

End Class
