Imports DordaVo.YJCom


Partial Public Class AReportSJ221_03
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "デザイナーサポートに必要なメソッド - コード エディタを使って変更しないでください。"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()

        Me.fldSvcTns09_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_03.CanGrow = False
        Me.fldSvcTns09_03.Height = 0.1875!
        Me.fldSvcTns09_03.Left = 4.281578!
        Me.fldSvcTns09_03.MultiLine = False
        Me.fldSvcTns09_03.Name = "fldSvcTns09_03"
        Me.fldSvcTns09_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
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
        Me.fldSvcTns09_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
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
        Me.fldSvcTns09_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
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
        Me.fldTekiyou09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1"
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
        Me.fldSvcNxMei10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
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
        Me.fldSvcCD10_01.Left = 1.802411!
        Me.fldSvcCD10_01.MultiLine = False
        Me.fldSvcCD10_01.Name = "fldSvcCD10_01"
        Me.fldSvcCD10_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD10_01.Text = Nothing
        Me.fldSvcCD10_01.Top = 2.406742!
        Me.fldSvcCD10_01.Width = 0.1770833!
        '
        'fldSvcCD10_02
        '
        Me.fldSvcCD10_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_02.CanGrow = False
        Me.fldSvcCD10_02.Height = 0.1875!
        Me.fldSvcCD10_02.Left = 1.979495!
        Me.fldSvcCD10_02.MultiLine = False
        Me.fldSvcCD10_02.Name = "fldSvcCD10_02"
        Me.fldSvcCD10_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD10_02.Text = Nothing
        Me.fldSvcCD10_02.Top = 2.406742!
        Me.fldSvcCD10_02.Width = 0.1770833!
        '
        'fldSvcCD10_03
        '
        Me.fldSvcCD10_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_03.CanGrow = False
        Me.fldSvcCD10_03.Height = 0.1875!
        Me.fldSvcCD10_03.Left = 2.156578!
        Me.fldSvcCD10_03.MultiLine = False
        Me.fldSvcCD10_03.Name = "fldSvcCD10_03"
        Me.fldSvcCD10_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD10_03.Text = Nothing
        Me.fldSvcCD10_03.Top = 2.406742!
        Me.fldSvcCD10_03.Width = 0.1770833!
        '
        'fldSvcCD10_04
        '
        Me.fldSvcCD10_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_04.CanGrow = False
        Me.fldSvcCD10_04.Height = 0.1875!
        Me.fldSvcCD10_04.Left = 2.333661!
        Me.fldSvcCD10_04.MultiLine = False
        Me.fldSvcCD10_04.Name = "fldSvcCD10_04"
        Me.fldSvcCD10_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD10_04.Text = Nothing
        Me.fldSvcCD10_04.Top = 2.406742!
        Me.fldSvcCD10_04.Width = 0.1770833!
        '
        'fldSvcCD10_05
        '
        Me.fldSvcCD10_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_05.CanGrow = False
        Me.fldSvcCD10_05.Height = 0.1875!
        Me.fldSvcCD10_05.Left = 2.510745!
        Me.fldSvcCD10_05.MultiLine = False
        Me.fldSvcCD10_05.Name = "fldSvcCD10_05"
        Me.fldSvcCD10_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD10_05.Text = Nothing
        Me.fldSvcCD10_05.Top = 2.406742!
        Me.fldSvcCD10_05.Width = 0.1770833!
        '
        'fldSvcCD10_06
        '
        Me.fldSvcCD10_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_06.CanGrow = False
        Me.fldSvcCD10_06.Height = 0.1875!
        Me.fldSvcCD10_06.Left = 2.687828!
        Me.fldSvcCD10_06.MultiLine = False
        Me.fldSvcCD10_06.Name = "fldSvcCD10_06"
        Me.fldSvcCD10_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD10_06.Text = Nothing
        Me.fldSvcCD10_06.Top = 2.406742!
        Me.fldSvcCD10_06.Width = 0.1770833!
        '
        'fldTns10_01
        '
        Me.fldTns10_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns10_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns10_01.CanGrow = False
        Me.fldTns10_01.Height = 0.1875!
        Me.fldTns10_01.Left = 2.864911!
        Me.fldTns10_01.MultiLine = False
        Me.fldTns10_01.Name = "fldTns10_01"
        Me.fldTns10_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns10_01.Text = Nothing
        Me.fldTns10_01.Top = 2.406742!
        Me.fldTns10_01.Width = 0.1874514!
        '
        'fldTns10_02
        '
        Me.fldTns10_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns10_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns10_02.CanGrow = False
        Me.fldTns10_02.Height = 0.1875!
        Me.fldTns10_02.Left = 3.041995!
        Me.fldTns10_02.MultiLine = False
        Me.fldTns10_02.Name = "fldTns10_02"
        Me.fldTns10_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns10_02.Text = Nothing
        Me.fldTns10_02.Top = 2.406742!
        Me.fldTns10_02.Width = 0.1770833!
        '
        'fldTns10_03
        '
        Me.fldTns10_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns10_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns10_03.CanGrow = False
        Me.fldTns10_03.Height = 0.1875!
        Me.fldTns10_03.Left = 3.219078!
        Me.fldTns10_03.MultiLine = False
        Me.fldTns10_03.Name = "fldTns10_03"
        Me.fldTns10_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns10_03.Text = Nothing
        Me.fldTns10_03.Top = 2.406742!
        Me.fldTns10_03.Width = 0.1770833!
        '
        'fldTns10_04
        '
        Me.fldTns10_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns10_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns10_04.CanGrow = False
        Me.fldTns10_04.Height = 0.1875!
        Me.fldTns10_04.Left = 3.396161!
        Me.fldTns10_04.MultiLine = False
        Me.fldTns10_04.Name = "fldTns10_04"
        Me.fldTns10_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns10_04.Text = Nothing
        Me.fldTns10_04.Top = 2.406742!
        Me.fldTns10_04.Width = 0.1770833!
        '
        'fldCnt10_01
        '
        Me.fldCnt10_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt10_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt10_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt10_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt10_01.CanGrow = False
        Me.fldCnt10_01.Height = 0.1875!
        Me.fldCnt10_01.Left = 3.573245!
        Me.fldCnt10_01.MultiLine = False
        Me.fldCnt10_01.Name = "fldCnt10_01"
        Me.fldCnt10_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCnt10_01.Text = Nothing
        Me.fldCnt10_01.Top = 2.406742!
        Me.fldCnt10_01.Width = 0.1873851!
        '
        'fldCnt10_02
        '
        Me.fldCnt10_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt10_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt10_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt10_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt10_02.CanGrow = False
        Me.fldCnt10_02.Height = 0.1875!
        Me.fldCnt10_02.Left = 3.750328!
        Me.fldCnt10_02.MultiLine = False
        Me.fldCnt10_02.Name = "fldCnt10_02"
        Me.fldCnt10_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCnt10_02.Text = Nothing
        Me.fldCnt10_02.Top = 2.406742!
        Me.fldCnt10_02.Width = 0.1770833!
        '
        'fldSvcTns10_01
        '
        Me.fldSvcTns10_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns10_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_01.CanGrow = False
        Me.fldSvcTns10_01.Height = 0.1875!
        Me.fldSvcTns10_01.Left = 3.927411!
        Me.fldSvcTns10_01.MultiLine = False
        Me.fldSvcTns10_01.Name = "fldSvcTns10_01"
        Me.fldSvcTns10_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns10_01.Text = Nothing
        Me.fldSvcTns10_01.Top = 2.406742!
        Me.fldSvcTns10_01.Width = 0.1875499!
        '
        'fldSvcTns10_02
        '
        Me.fldSvcTns10_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_02.CanGrow = False
        Me.fldSvcTns10_02.Height = 0.1875!
        Me.fldSvcTns10_02.Left = 4.104495!
        Me.fldSvcTns10_02.MultiLine = False
        Me.fldSvcTns10_02.Name = "fldSvcTns10_02"
        Me.fldSvcTns10_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns10_02.Text = Nothing
        Me.fldSvcTns10_02.Top = 2.406742!
        Me.fldSvcTns10_02.Width = 0.1770833!
        '
        'fldSvcTns10_03
        '
        Me.fldSvcTns10_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_03.CanGrow = False
        Me.fldSvcTns10_03.Height = 0.1875!
        Me.fldSvcTns10_03.Left = 4.281578!
        Me.fldSvcTns10_03.MultiLine = False
        Me.fldSvcTns10_03.Name = "fldSvcTns10_03"
        Me.fldSvcTns10_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns10_03.Text = Nothing
        Me.fldSvcTns10_03.Top = 2.406742!
        Me.fldSvcTns10_03.Width = 0.1770833!
        '
        'fldSvcTns10_04
        '
        Me.fldSvcTns10_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_04.CanGrow = False
        Me.fldSvcTns10_04.Height = 0.1875!
        Me.fldSvcTns10_04.Left = 4.458661!
        Me.fldSvcTns10_04.MultiLine = False
        Me.fldSvcTns10_04.Name = "fldSvcTns10_04"
        Me.fldSvcTns10_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns10_04.Text = Nothing
        Me.fldSvcTns10_04.Top = 2.406742!
        Me.fldSvcTns10_04.Width = 0.1770833!
        '
        'fldSvcTns10_05
        '
        Me.fldSvcTns10_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_05.CanGrow = False
        Me.fldSvcTns10_05.Height = 0.1875!
        Me.fldSvcTns10_05.Left = 4.635745!
        Me.fldSvcTns10_05.MultiLine = False
        Me.fldSvcTns10_05.Name = "fldSvcTns10_05"
        Me.fldSvcTns10_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns10_05.Text = Nothing
        Me.fldSvcTns10_05.Top = 2.406742!
        Me.fldSvcTns10_05.Width = 0.1770833!
        '
        'fldTekiyou10
        '
        Me.fldTekiyou10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou10.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTekiyou10.CanGrow = False
        Me.fldTekiyou10.Height = 0.1875!
        Me.fldTekiyou10.Left = 4.812828!
        Me.fldTekiyou10.MultiLine = False
        Me.fldTekiyou10.Name = "fldTekiyou10"
        Me.fldTekiyou10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldTekiyou10.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou10.Top = 2.406742!
        Me.fldTekiyou10.Width = 1.947917!
        '
        'fldSvcNxMei11
        '
        Me.fldSvcNxMei11.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei11.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei11.CanGrow = False
        Me.fldSvcNxMei11.Height = 0.1875!
        Me.fldSvcNxMei11.Left = 0.3961614!
        Me.fldSvcNxMei11.Name = "fldSvcNxMei11"
        Me.fldSvcNxMei11.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcNxMei11.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei11.Top = 2.594242!
        Me.fldSvcNxMei11.Width = 1.40625!
        '
        'fldSvcCD11_01
        '
        Me.fldSvcCD11_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD11_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD11_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD11_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD11_01.CanGrow = False
        Me.fldSvcCD11_01.Height = 0.1875!
        Me.fldSvcCD11_01.Left = 1.802411!
        Me.fldSvcCD11_01.MultiLine = False
        Me.fldSvcCD11_01.Name = "fldSvcCD11_01"
        Me.fldSvcCD11_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD11_01.Text = Nothing
        Me.fldSvcCD11_01.Top = 2.594242!
        Me.fldSvcCD11_01.Width = 0.1770833!
        '
        'fldSvcCD11_02
        '
        Me.fldSvcCD11_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD11_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD11_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD11_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD11_02.CanGrow = False
        Me.fldSvcCD11_02.Height = 0.1875!
        Me.fldSvcCD11_02.Left = 1.979495!
        Me.fldSvcCD11_02.MultiLine = False
        Me.fldSvcCD11_02.Name = "fldSvcCD11_02"
        Me.fldSvcCD11_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD11_02.Text = Nothing
        Me.fldSvcCD11_02.Top = 2.594242!
        Me.fldSvcCD11_02.Width = 0.1770833!
        '
        'fldSvcCD11_03
        '
        Me.fldSvcCD11_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD11_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD11_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD11_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD11_03.CanGrow = False
        Me.fldSvcCD11_03.Height = 0.1875!
        Me.fldSvcCD11_03.Left = 2.156578!
        Me.fldSvcCD11_03.MultiLine = False
        Me.fldSvcCD11_03.Name = "fldSvcCD11_03"
        Me.fldSvcCD11_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD11_03.Text = Nothing
        Me.fldSvcCD11_03.Top = 2.594242!
        Me.fldSvcCD11_03.Width = 0.1770833!
        '
        'fldSvcCD11_04
        '
        Me.fldSvcCD11_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD11_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD11_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD11_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD11_04.CanGrow = False
        Me.fldSvcCD11_04.Height = 0.1875!
        Me.fldSvcCD11_04.Left = 2.333661!
        Me.fldSvcCD11_04.MultiLine = False
        Me.fldSvcCD11_04.Name = "fldSvcCD11_04"
        Me.fldSvcCD11_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD11_04.Text = Nothing
        Me.fldSvcCD11_04.Top = 2.594242!
        Me.fldSvcCD11_04.Width = 0.1770833!
        '
        'fldSvcCD11_05
        '
        Me.fldSvcCD11_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD11_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD11_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD11_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD11_05.CanGrow = False
        Me.fldSvcCD11_05.Height = 0.1875!
        Me.fldSvcCD11_05.Left = 2.510745!
        Me.fldSvcCD11_05.MultiLine = False
        Me.fldSvcCD11_05.Name = "fldSvcCD11_05"
        Me.fldSvcCD11_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD11_05.Text = Nothing
        Me.fldSvcCD11_05.Top = 2.594242!
        Me.fldSvcCD11_05.Width = 0.1770833!
        '
        'fldSvcCD11_06
        '
        Me.fldSvcCD11_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD11_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD11_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD11_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD11_06.CanGrow = False
        Me.fldSvcCD11_06.Height = 0.1875!
        Me.fldSvcCD11_06.Left = 2.687828!
        Me.fldSvcCD11_06.MultiLine = False
        Me.fldSvcCD11_06.Name = "fldSvcCD11_06"
        Me.fldSvcCD11_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD11_06.Text = Nothing
        Me.fldSvcCD11_06.Top = 2.594242!
        Me.fldSvcCD11_06.Width = 0.1770833!
        '
        'fldTns11_01
        '
        Me.fldTns11_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns11_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns11_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns11_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns11_01.CanGrow = False
        Me.fldTns11_01.Height = 0.1875!
        Me.fldTns11_01.Left = 2.864911!
        Me.fldTns11_01.MultiLine = False
        Me.fldTns11_01.Name = "fldTns11_01"
        Me.fldTns11_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns11_01.Text = Nothing
        Me.fldTns11_01.Top = 2.594242!
        Me.fldTns11_01.Width = 0.1874514!
        '
        'fldTns11_02
        '
        Me.fldTns11_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns11_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns11_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns11_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns11_02.CanGrow = False
        Me.fldTns11_02.Height = 0.1875!
        Me.fldTns11_02.Left = 3.041995!
        Me.fldTns11_02.MultiLine = False
        Me.fldTns11_02.Name = "fldTns11_02"
        Me.fldTns11_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns11_02.Text = Nothing
        Me.fldTns11_02.Top = 2.594242!
        Me.fldTns11_02.Width = 0.1770833!
        '
        'fldTns11_03
        '
        Me.fldTns11_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns11_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns11_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns11_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns11_03.CanGrow = False
        Me.fldTns11_03.Height = 0.1875!
        Me.fldTns11_03.Left = 3.219078!
        Me.fldTns11_03.MultiLine = False
        Me.fldTns11_03.Name = "fldTns11_03"
        Me.fldTns11_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns11_03.Text = Nothing
        Me.fldTns11_03.Top = 2.594242!
        Me.fldTns11_03.Width = 0.1770833!
        '
        'fldTns11_04
        '
        Me.fldTns11_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns11_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns11_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns11_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns11_04.CanGrow = False
        Me.fldTns11_04.Height = 0.1875!
        Me.fldTns11_04.Left = 3.396161!
        Me.fldTns11_04.MultiLine = False
        Me.fldTns11_04.Name = "fldTns11_04"
        Me.fldTns11_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns11_04.Text = Nothing
        Me.fldTns11_04.Top = 2.594242!
        Me.fldTns11_04.Width = 0.1770833!
        '
        'fldCnt11_01
        '
        Me.fldCnt11_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt11_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt11_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt11_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt11_01.CanGrow = False
        Me.fldCnt11_01.Height = 0.1875!
        Me.fldCnt11_01.Left = 3.573245!
        Me.fldCnt11_01.MultiLine = False
        Me.fldCnt11_01.Name = "fldCnt11_01"
        Me.fldCnt11_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCnt11_01.Text = Nothing
        Me.fldCnt11_01.Top = 2.594242!
        Me.fldCnt11_01.Width = 0.1873851!
        '
        'fldCnt11_02
        '
        Me.fldCnt11_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt11_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt11_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt11_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt11_02.CanGrow = False
        Me.fldCnt11_02.Height = 0.1875!
        Me.fldCnt11_02.Left = 3.750328!
        Me.fldCnt11_02.MultiLine = False
        Me.fldCnt11_02.Name = "fldCnt11_02"
        Me.fldCnt11_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCnt11_02.Text = Nothing
        Me.fldCnt11_02.Top = 2.594242!
        Me.fldCnt11_02.Width = 0.1770833!
        '
        'fldSvcTns11_01
        '
        Me.fldSvcTns11_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns11_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns11_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns11_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns11_01.CanGrow = False
        Me.fldSvcTns11_01.Height = 0.1875!
        Me.fldSvcTns11_01.Left = 3.927411!
        Me.fldSvcTns11_01.MultiLine = False
        Me.fldSvcTns11_01.Name = "fldSvcTns11_01"
        Me.fldSvcTns11_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns11_01.Text = Nothing
        Me.fldSvcTns11_01.Top = 2.594242!
        Me.fldSvcTns11_01.Width = 0.1875499!
        '
        'fldSvcTns11_02
        '
        Me.fldSvcTns11_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns11_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns11_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns11_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns11_02.CanGrow = False
        Me.fldSvcTns11_02.Height = 0.1875!
        Me.fldSvcTns11_02.Left = 4.104495!
        Me.fldSvcTns11_02.MultiLine = False
        Me.fldSvcTns11_02.Name = "fldSvcTns11_02"
        Me.fldSvcTns11_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns11_02.Text = Nothing
        Me.fldSvcTns11_02.Top = 2.594242!
        Me.fldSvcTns11_02.Width = 0.1770833!
        '
        'fldSvcTns11_03
        '
        Me.fldSvcTns11_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns11_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns11_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns11_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns11_03.CanGrow = False
        Me.fldSvcTns11_03.Height = 0.1875!
        Me.fldSvcTns11_03.Left = 4.281578!
        Me.fldSvcTns11_03.MultiLine = False
        Me.fldSvcTns11_03.Name = "fldSvcTns11_03"
        Me.fldSvcTns11_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns11_03.Text = Nothing
        Me.fldSvcTns11_03.Top = 2.594242!
        Me.fldSvcTns11_03.Width = 0.1770833!
        '
        'fldSvcTns11_04
        '
        Me.fldSvcTns11_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns11_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns11_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns11_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns11_04.CanGrow = False
        Me.fldSvcTns11_04.Height = 0.1875!
        Me.fldSvcTns11_04.Left = 4.458661!
        Me.fldSvcTns11_04.MultiLine = False
        Me.fldSvcTns11_04.Name = "fldSvcTns11_04"
        Me.fldSvcTns11_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns11_04.Text = Nothing
        Me.fldSvcTns11_04.Top = 2.594242!
        Me.fldSvcTns11_04.Width = 0.1770833!
        '
        'fldSvcTns11_05
        '
        Me.fldSvcTns11_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns11_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns11_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns11_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns11_05.CanGrow = False
        Me.fldSvcTns11_05.Height = 0.1875!
        Me.fldSvcTns11_05.Left = 4.635745!
        Me.fldSvcTns11_05.MultiLine = False
        Me.fldSvcTns11_05.Name = "fldSvcTns11_05"
        Me.fldSvcTns11_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns11_05.Text = Nothing
        Me.fldSvcTns11_05.Top = 2.594242!
        Me.fldSvcTns11_05.Width = 0.1770833!
        '
        'fldTekiyou11
        '
        Me.fldTekiyou11.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou11.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou11.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTekiyou11.CanGrow = False
        Me.fldTekiyou11.Height = 0.1875!
        Me.fldTekiyou11.Left = 4.812828!
        Me.fldTekiyou11.MultiLine = False
        Me.fldTekiyou11.Name = "fldTekiyou11"
        Me.fldTekiyou11.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldTekiyou11.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou11.Top = 2.594242!
        Me.fldTekiyou11.Width = 1.947917!
        '
        'fldSvcNxMei12
        '
        Me.fldSvcNxMei12.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei12.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei12.CanGrow = False
        Me.fldSvcNxMei12.Height = 0.1875!
        Me.fldSvcNxMei12.Left = 0.3961614!
        Me.fldSvcNxMei12.Name = "fldSvcNxMei12"
        Me.fldSvcNxMei12.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcNxMei12.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei12.Top = 2.781742!
        Me.fldSvcNxMei12.Width = 1.40625!
        '
        'fldSvcCD12_01
        '
        Me.fldSvcCD12_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD12_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD12_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD12_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD12_01.CanGrow = False
        Me.fldSvcCD12_01.Height = 0.1875!
        Me.fldSvcCD12_01.Left = 1.802411!
        Me.fldSvcCD12_01.MultiLine = False
        Me.fldSvcCD12_01.Name = "fldSvcCD12_01"
        Me.fldSvcCD12_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD12_01.Text = Nothing
        Me.fldSvcCD12_01.Top = 2.781742!
        Me.fldSvcCD12_01.Width = 0.1770833!
        '
        'fldSvcCD12_02
        '
        Me.fldSvcCD12_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD12_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD12_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD12_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD12_02.CanGrow = False
        Me.fldSvcCD12_02.Height = 0.1875!
        Me.fldSvcCD12_02.Left = 1.979495!
        Me.fldSvcCD12_02.MultiLine = False
        Me.fldSvcCD12_02.Name = "fldSvcCD12_02"
        Me.fldSvcCD12_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD12_02.Text = Nothing
        Me.fldSvcCD12_02.Top = 2.781742!
        Me.fldSvcCD12_02.Width = 0.1770833!
        '
        'fldSvcCD12_03
        '
        Me.fldSvcCD12_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD12_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD12_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD12_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD12_03.CanGrow = False
    End Sub

#End Region

End Class
