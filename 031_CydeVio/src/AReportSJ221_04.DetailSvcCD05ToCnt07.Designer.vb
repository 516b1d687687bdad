Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ221_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.fldSvcCD05_05.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD05_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_05.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD05_05.CanGrow = False
        Me.fldSvcCD05_05.Height = 0.1875!
        Me.fldSvcCD05_05.Left = 2.510745!
        Me.fldSvcCD05_05.MultiLine = False
        Me.fldSvcCD05_05.Name = "fldSvcCD05_05"
        Me.fldSvcCD05_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD05_05.Text = Nothing
        Me.fldSvcCD05_05.Top = 1.469242!
        Me.fldSvcCD05_05.Width = 0.1770833!
        '
        'fldSvcCD05_06
        '
        Me.fldSvcCD05_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_06.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD05_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_06.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD05_06.CanGrow = False
        Me.fldSvcCD05_06.Height = 0.1875!
        Me.fldSvcCD05_06.Left = 2.687828!
        Me.fldSvcCD05_06.MultiLine = False
        Me.fldSvcCD05_06.Name = "fldSvcCD05_06"
        Me.fldSvcCD05_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldSvcCD05_06.Text = Nothing
        Me.fldSvcCD05_06.Top = 1.469242!
        Me.fldSvcCD05_06.Width = 0.1770833!
        '
        'fldTns05_01
        '
        Me.fldTns05_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns05_01.Border.LeftStyle = CType(BorderLineStyle.ThickSolid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTns05_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns05_01.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTns05_01.CanGrow = False
        Me.fldTns05_01.Height = 0.1875!
        Me.fldTns05_01.Left = 2.864911!
        Me.fldTns05_01.MultiLine = False
        Me.fldTns05_01.Name = "fldTns05_01"
        Me.fldTns05_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldTns05_01.Text = Nothing
        Me.fldTns05_01.Top = 1.469242!
        Me.fldTns05_01.Width = 0.1874514!
        '
        'fldTns05_02
        '
        Me.fldTns05_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns05_02.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTns05_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns05_02.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTns05_02.CanGrow = False
        Me.fldTns05_02.Height = 0.1875!
        Me.fldTns05_02.Left = 3.041995!
        Me.fldTns05_02.MultiLine = False
        Me.fldTns05_02.Name = "fldTns05_02"
        Me.fldTns05_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldTns05_02.Text = Nothing
        Me.fldTns05_02.Top = 1.469242!
        Me.fldTns05_02.Width = 0.1770833!
        '
        'fldTns05_03
        '
        Me.fldTns05_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns05_03.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTns05_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns05_03.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTns05_03.CanGrow = False
        Me.fldTns05_03.Height = 0.1875!
        Me.fldTns05_03.Left = 3.219078!
        Me.fldTns05_03.MultiLine = False
        Me.fldTns05_03.Name = "fldTns05_03"
        Me.fldTns05_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldTns05_03.Text = Nothing
        Me.fldTns05_03.Top = 1.469242!
        Me.fldTns05_03.Width = 0.1770833!
        '
        'fldTns05_04
        '
        Me.fldTns05_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns05_04.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTns05_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns05_04.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTns05_04.CanGrow = False
        Me.fldTns05_04.Height = 0.1875!
        Me.fldTns05_04.Left = 3.396161!
        Me.fldTns05_04.MultiLine = False
        Me.fldTns05_04.Name = "fldTns05_04"
        Me.fldTns05_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldTns05_04.Text = Nothing
        Me.fldTns05_04.Top = 1.469242!
        Me.fldTns05_04.Width = 0.1770833!
        '
        'fldCnt05_01
        '
        Me.fldCnt05_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt05_01.Border.LeftStyle = CType(BorderLineStyle.ThickSolid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldCnt05_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt05_01.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldCnt05_01.CanGrow = False
        Me.fldCnt05_01.Height = 0.1875!
        Me.fldCnt05_01.Left = 3.573245!
        Me.fldCnt05_01.MultiLine = False
        Me.fldCnt05_01.Name = "fldCnt05_01"
        Me.fldCnt05_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldCnt05_01.Text = Nothing
        Me.fldCnt05_01.Top = 1.469242!
        Me.fldCnt05_01.Width = 0.1873851!
        '
        'fldCnt05_02
        '
        Me.fldCnt05_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt05_02.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldCnt05_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt05_02.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldCnt05_02.CanGrow = False
        Me.fldCnt05_02.Height = 0.1875!
        Me.fldCnt05_02.Left = 3.750328!
        Me.fldCnt05_02.MultiLine = False
        Me.fldCnt05_02.Name = "fldCnt05_02"
        Me.fldCnt05_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldCnt05_02.Text = Nothing
        Me.fldCnt05_02.Top = 1.469242!
        Me.fldCnt05_02.Width = 0.1770833!
        '
        'fldSvcTns05_01
        '
        Me.fldSvcTns05_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_01.Border.LeftStyle = CType(BorderLineStyle.ThickSolid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcTns05_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_01.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcTns05_01.CanGrow = False
        Me.fldSvcTns05_01.Height = 0.1875!
        Me.fldSvcTns05_01.Left = 3.927411!
        Me.fldSvcTns05_01.MultiLine = False
        Me.fldSvcTns05_01.Name = "fldSvcTns05_01"
        Me.fldSvcTns05_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldSvcTns05_01.Text = Nothing
        Me.fldSvcTns05_01.Top = 1.469242!
        Me.fldSvcTns05_01.Width = 0.1875499!
        '
        'fldSvcTns05_02
        '
        Me.fldSvcTns05_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_02.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcTns05_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_02.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcTns05_02.CanGrow = False
        Me.fldSvcTns05_02.Height = 0.1875!
        Me.fldSvcTns05_02.Left = 4.104495!
        Me.fldSvcTns05_02.MultiLine = False
        Me.fldSvcTns05_02.Name = "fldSvcTns05_02"
        Me.fldSvcTns05_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldSvcTns05_02.Text = Nothing
        Me.fldSvcTns05_02.Top = 1.469242!
        Me.fldSvcTns05_02.Width = 0.1770833!
        '
        'fldSvcTns05_03
        '
        Me.fldSvcTns05_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_03.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcTns05_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_03.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcTns05_03.CanGrow = False
        Me.fldSvcTns05_03.Height = 0.1875!
        Me.fldSvcTns05_03.Left = 4.281578!
        Me.fldSvcTns05_03.MultiLine = False
        Me.fldSvcTns05_03.Name = "fldSvcTns05_03"
        Me.fldSvcTns05_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldSvcTns05_03.Text = Nothing
        Me.fldSvcTns05_03.Top = 1.469242!
        Me.fldSvcTns05_03.Width = 0.1770833!
        '
        'fldSvcTns05_04
        '
        Me.fldSvcTns05_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_04.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcTns05_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_04.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcTns05_04.CanGrow = False
        Me.fldSvcTns05_04.Height = 0.1875!
        Me.fldSvcTns05_04.Left = 4.458661!
        Me.fldSvcTns05_04.MultiLine = False
        Me.fldSvcTns05_04.Name = "fldSvcTns05_04"
        Me.fldSvcTns05_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldSvcTns05_04.Text = Nothing
        Me.fldSvcTns05_04.Top = 1.469242!
        Me.fldSvcTns05_04.Width = 0.1770833!
        '
        'fldSvcTns05_05
        '
        Me.fldSvcTns05_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_05.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcTns05_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_05.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcTns05_05.CanGrow = False
        Me.fldSvcTns05_05.Height = 0.1875!
        Me.fldSvcTns05_05.Left = 4.635745!
        Me.fldSvcTns05_05.MultiLine = False
        Me.fldSvcTns05_05.Name = "fldSvcTns05_05"
        Me.fldSvcTns05_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldSvcTns05_05.Text = Nothing
        Me.fldSvcTns05_05.Top = 1.469242!
        Me.fldSvcTns05_05.Width = 0.1770833!
        '
        'fldTekiyou05
        '
        Me.fldTekiyou05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou05.Border.LeftStyle = CType(BorderLineStyle.ThickSolid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTekiyou05.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou05.Border.RightStyle = CType(BorderLineStyle.ThickSolid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTekiyou05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou05.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTekiyou05.CanGrow = False
        Me.fldTekiyou05.Height = 0.1875!
        Me.fldTekiyou05.Left = 4.812828!
        Me.fldTekiyou05.MultiLine = False
        Me.fldTekiyou05.Name = "fldTekiyou05"
        Me.fldTekiyou05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldTekiyou05.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou05.Top = 1.469242!
        Me.fldTekiyou05.Width = 1.947917!
        '
        'fldSvcNxMei06
        '
        Me.fldSvcNxMei06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei06.Border.LeftStyle = CType(BorderLineStyle.ThickSolid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcNxMei06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei06.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcNxMei06.CanGrow = False
        Me.fldSvcNxMei06.Height = 0.1875!
        Me.fldSvcNxMei06.Left = 0.3961614!
        Me.fldSvcNxMei06.Name = "fldSvcNxMei06"
        Me.fldSvcNxMei06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldSvcNxMei06.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei06.Top = 1.656742!
        Me.fldSvcNxMei06.Width = 1.40625!
        '
        'fldSvcCD06_01
        '
        Me.fldSvcCD06_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_01.Border.LeftStyle = CType(BorderLineStyle.ThickSolid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD06_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_01.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD06_01.CanGrow = False
        Me.fldSvcCD06_01.Height = 0.1875!
        Me.fldSvcCD06_01.Left = 1.802411!
        Me.fldSvcCD06_01.MultiLine = False
        Me.fldSvcCD06_01.Name = "fldSvcCD06_01"
        Me.fldSvcCD06_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldSvcCD06_01.Text = Nothing
        Me.fldSvcCD06_01.Top = 1.656742!
        Me.fldSvcCD06_01.Width = 0.1770833!
        '
        'fldSvcCD06_02
        '
        Me.fldSvcCD06_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_02.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD06_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_02.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD06_02.CanGrow = False
        Me.fldSvcCD06_02.Height = 0.1875!
        Me.fldSvcCD06_02.Left = 1.979495!
        Me.fldSvcCD06_02.MultiLine = False
        Me.fldSvcCD06_02.Name = "fldSvcCD06_02"
        Me.fldSvcCD06_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldSvcCD06_02.Text = Nothing
        Me.fldSvcCD06_02.Top = 1.656742!
        Me.fldSvcCD06_02.Width = 0.1770833!
        '
        'fldSvcCD06_03
        '
        Me.fldSvcCD06_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_03.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD06_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_03.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD06_03.CanGrow = False
        Me.fldSvcCD06_03.Height = 0.1875!
        Me.fldSvcCD06_03.Left = 2.156578!
        Me.fldSvcCD06_03.MultiLine = False
        Me.fldSvcCD06_03.Name = "fldSvcCD06_03"
        Me.fldSvcCD06_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldSvcCD06_03.Text = Nothing
        Me.fldSvcCD06_03.Top = 1.656742!
        Me.fldSvcCD06_03.Width = 0.1770833!
        '
        'fldSvcCD06_04
        '
        Me.fldSvcCD06_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_04.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD06_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_04.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD06_04.CanGrow = False
        Me.fldSvcCD06_04.Height = 0.1875!
        Me.fldSvcCD06_04.Left = 2.333661!
        Me.fldSvcCD06_04.MultiLine = False
        Me.fldSvcCD06_04.Name = "fldSvcCD06_04"
        Me.fldSvcCD06_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldSvcCD06_04.Text = Nothing
        Me.fldSvcCD06_04.Top = 1.656742!
        Me.fldSvcCD06_04.Width = 0.1770833!
        '
        'fldSvcCD06_05
        '
        Me.fldSvcCD06_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_05.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD06_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_05.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD06_05.CanGrow = False
        Me.fldSvcCD06_05.Height = 0.1875!
        Me.fldSvcCD06_05.Left = 2.510745!
        Me.fldSvcCD06_05.MultiLine = False
        Me.fldSvcCD06_05.Name = "fldSvcCD06_05"
        Me.fldSvcCD06_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldSvcCD06_05.Text = Nothing
        Me.fldSvcCD06_05.Top = 1.656742!
        Me.fldSvcCD06_05.Width = 0.1770833!
        '
        'fldSvcCD06_06
        '
        Me.fldSvcCD06_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_06.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD06_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_06.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD06_06.CanGrow = False
        Me.fldSvcCD06_06.Height = 0.1875!
        Me.fldSvcCD06_06.Left = 2.687828!
        Me.fldSvcCD06_06.MultiLine = False
        Me.fldSvcCD06_06.Name = "fldSvcCD06_06"
        Me.fldSvcCD06_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldSvcCD06_06.Text = Nothing
        Me.fldSvcCD06_06.Top = 1.656742!
        Me.fldSvcCD06_06.Width = 0.1770833!
        '
        'fldTns06_01
        '
        Me.fldTns06_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns06_01.Border.LeftStyle = CType(BorderLineStyle.ThickSolid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTns06_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns06_01.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTns06_01.CanGrow = False
        Me.fldTns06_01.Height = 0.1875!
        Me.fldTns06_01.Left = 2.864911!
        Me.fldTns06_01.MultiLine = False
        Me.fldTns06_01.Name = "fldTns06_01"
        Me.fldTns06_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldTns06_01.Text = Nothing
        Me.fldTns06_01.Top = 1.656742!
        Me.fldTns06_01.Width = 0.1874514!
        '
        'fldTns06_02
        '
        Me.fldTns06_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns06_02.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTns06_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns06_02.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTns06_02.CanGrow = False
        Me.fldTns06_02.Height = 0.1875!
        Me.fldTns06_02.Left = 3.041995!
        Me.fldTns06_02.MultiLine = False
        Me.fldTns06_02.Name = "fldTns06_02"
        Me.fldTns06_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldTns06_02.Text = Nothing
        Me.fldTns06_02.Top = 1.656742!
        Me.fldTns06_02.Width = 0.1770833!
        '
        'fldTns06_03
        '
        Me.fldTns06_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns06_03.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTns06_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns06_03.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTns06_03.CanGrow = False
        Me.fldTns06_03.Height = 0.1875!
        Me.fldTns06_03.Left = 3.219078!
        Me.fldTns06_03.MultiLine = False
        Me.fldTns06_03.Name = "fldTns06_03"
        Me.fldTns06_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldTns06_03.Text = Nothing
        Me.fldTns06_03.Top = 1.656742!
        Me.fldTns06_03.Width = 0.1770833!
        '
        'fldTns06_04
        '
        Me.fldTns06_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns06_04.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTns06_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns06_04.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTns06_04.CanGrow = False
        Me.fldTns06_04.Height = 0.1875!
        Me.fldTns06_04.Left = 3.396161!
        Me.fldTns06_04.MultiLine = False
        Me.fldTns06_04.Name = "fldTns06_04"
        Me.fldTns06_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldTns06_04.Text = Nothing
        Me.fldTns06_04.Top = 1.656742!
        Me.fldTns06_04.Width = 0.1770833!
        '
        'fldCnt06_01
        '
        Me.fldCnt06_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt06_01.Border.LeftStyle = CType(BorderLineStyle.ThickSolid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldCnt06_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt06_01.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldCnt06_01.CanGrow = False
        Me.fldCnt06_01.Height = 0.1875!
        Me.fldCnt06_01.Left = 3.573245!
        Me.fldCnt06_01.MultiLine = False
        Me.fldCnt06_01.Name = "fldCnt06_01"
        Me.fldCnt06_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldCnt06_01.Text = Nothing
        Me.fldCnt06_01.Top = 1.656742!
        Me.fldCnt06_01.Width = 0.1873851!
        '
        'fldCnt06_02
        '
        Me.fldCnt06_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt06_02.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldCnt06_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt06_02.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldCnt06_02.CanGrow = False
        Me.fldCnt06_02.Height = 0.1875!
        Me.fldCnt06_02.Left = 3.750328!
        Me.fldCnt06_02.MultiLine = False
        Me.fldCnt06_02.Name = "fldCnt06_02"
        Me.fldCnt06_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldCnt06_02.Text = Nothing
        Me.fldCnt06_02.Top = 1.656742!
        Me.fldCnt06_02.Width = 0.1770833!
        '
        'fldSvcTns06_01
        '
        Me.fldSvcTns06_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_01.Border.LeftStyle = CType(BorderLineStyle.ThickSolid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcTns06_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_01.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcTns06_01.CanGrow = False
        Me.fldSvcTns06_01.Height = 0.1875!
        Me.fldSvcTns06_01.Left = 3.927411!
        Me.fldSvcTns06_01.MultiLine = False
        Me.fldSvcTns06_01.Name = "fldSvcTns06_01"
        Me.fldSvcTns06_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldSvcTns06_01.Text = Nothing
        Me.fldSvcTns06_01.Top = 1.656742!
        Me.fldSvcTns06_01.Width = 0.1875499!
        '
        'fldSvcTns06_02
        '
        Me.fldSvcTns06_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_02.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcTns06_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_02.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcTns06_02.CanGrow = False
        Me.fldSvcTns06_02.Height = 0.1875!
        Me.fldSvcTns06_02.Left = 4.104495!
        Me.fldSvcTns06_02.MultiLine = False
        Me.fldSvcTns06_02.Name = "fldSvcTns06_02"
        Me.fldSvcTns06_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldSvcTns06_02.Text = Nothing
        Me.fldSvcTns06_02.Top = 1.656742!
        Me.fldSvcTns06_02.Width = 0.1770833!
        '
        'fldSvcTns06_03
        '
        Me.fldSvcTns06_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_03.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcTns06_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_03.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcTns06_03.CanGrow = False
        Me.fldSvcTns06_03.Height = 0.1875!
        Me.fldSvcTns06_03.Left = 4.281578!
        Me.fldSvcTns06_03.MultiLine = False
        Me.fldSvcTns06_03.Name = "fldSvcTns06_03"
        Me.fldSvcTns06_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldSvcTns06_03.Text = Nothing
        Me.fldSvcTns06_03.Top = 1.656742!
        Me.fldSvcTns06_03.Width = 0.1770833!
        '
        'fldSvcTns06_04
        '
        Me.fldSvcTns06_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_04.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcTns06_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_04.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcTns06_04.CanGrow = False
        Me.fldSvcTns06_04.Height = 0.1875!
        Me.fldSvcTns06_04.Left = 4.458661!
        Me.fldSvcTns06_04.MultiLine = False
        Me.fldSvcTns06_04.Name = "fldSvcTns06_04"
        Me.fldSvcTns06_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldSvcTns06_04.Text = Nothing
        Me.fldSvcTns06_04.Top = 1.656742!
        Me.fldSvcTns06_04.Width = 0.1770833!
        '
        'fldSvcTns06_05
        '
        Me.fldSvcTns06_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_05.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcTns06_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_05.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcTns06_05.CanGrow = False
        Me.fldSvcTns06_05.Height = 0.1875!
        Me.fldSvcTns06_05.Left = 4.635745!
        Me.fldSvcTns06_05.MultiLine = False
        Me.fldSvcTns06_05.Name = "fldSvcTns06_05"
        Me.fldSvcTns06_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldSvcTns06_05.Text = Nothing
        Me.fldSvcTns06_05.Top = 1.656742!
        Me.fldSvcTns06_05.Width = 0.1770833!
        '
        'fldTekiyou06
        '
        Me.fldTekiyou06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou06.Border.LeftStyle = CType(BorderLineStyle.ThickSolid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTekiyou06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou06.Border.RightStyle = CType(BorderLineStyle.ThickSolid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTekiyou06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou06.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTekiyou06.CanGrow = False
        Me.fldTekiyou06.Height = 0.1875!
        Me.fldTekiyou06.Left = 4.812828!
        Me.fldTekiyou06.MultiLine = False
        Me.fldTekiyou06.Name = "fldTekiyou06"
        Me.fldTekiyou06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldTekiyou06.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou06.Top = 1.656742!
        Me.fldTekiyou06.Width = 1.947917!
        '
        'fldSvcNxMei07
        '
        Me.fldSvcNxMei07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei07.Border.LeftStyle = CType(BorderLineStyle.ThickSolid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcNxMei07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei07.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcNxMei07.CanGrow = False
        Me.fldSvcNxMei07.Height = 0.1875!
        Me.fldSvcNxMei07.Left = 0.3961614!
        Me.fldSvcNxMei07.Name = "fldSvcNxMei07"
        Me.fldSvcNxMei07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldSvcNxMei07.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei07.Top = 1.844242!
        Me.fldSvcNxMei07.Width = 1.40625!
        '
        'fldSvcCD07_01
        '
        Me.fldSvcCD07_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_01.Border.LeftStyle = CType(BorderLineStyle.ThickSolid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD07_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_01.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD07_01.CanGrow = False
        Me.fldSvcCD07_01.Height = 0.1875!
        Me.fldSvcCD07_01.Left = 1.802411!
        Me.fldSvcCD07_01.MultiLine = False
        Me.fldSvcCD07_01.Name = "fldSvcCD07_01"
        Me.fldSvcCD07_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldSvcCD07_01.Text = Nothing
        Me.fldSvcCD07_01.Top = 1.844242!
        Me.fldSvcCD07_01.Width = 0.1770833!
        '
        'fldSvcCD07_02
        '
        Me.fldSvcCD07_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_02.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD07_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_02.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD07_02.CanGrow = False
        Me.fldSvcCD07_02.Height = 0.1875!
        Me.fldSvcCD07_02.Left = 1.979495!
        Me.fldSvcCD07_02.MultiLine = False
        Me.fldSvcCD07_02.Name = "fldSvcCD07_02"
        Me.fldSvcCD07_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldSvcCD07_02.Text = Nothing
        Me.fldSvcCD07_02.Top = 1.844242!
        Me.fldSvcCD07_02.Width = 0.1770833!
        '
        'fldSvcCD07_03
        '
        Me.fldSvcCD07_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_03.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD07_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_03.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD07_03.CanGrow = False
        Me.fldSvcCD07_03.Height = 0.1875!
        Me.fldSvcCD07_03.Left = 2.156578!
        Me.fldSvcCD07_03.MultiLine = False
        Me.fldSvcCD07_03.Name = "fldSvcCD07_03"
        Me.fldSvcCD07_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldSvcCD07_03.Text = Nothing
        Me.fldSvcCD07_03.Top = 1.844242!
        Me.fldSvcCD07_03.Width = 0.1770833!
        '
        'fldSvcCD07_04
        '
        Me.fldSvcCD07_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_04.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD07_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_04.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD07_04.CanGrow = False
        Me.fldSvcCD07_04.Height = 0.1875!
        Me.fldSvcCD07_04.Left = 2.333661!
        Me.fldSvcCD07_04.MultiLine = False
        Me.fldSvcCD07_04.Name = "fldSvcCD07_04"
        Me.fldSvcCD07_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldSvcCD07_04.Text = Nothing
        Me.fldSvcCD07_04.Top = 1.844242!
        Me.fldSvcCD07_04.Width = 0.1770833!
        '
        'fldSvcCD07_05
        '
        Me.fldSvcCD07_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_05.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD07_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_05.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD07_05.CanGrow = False
        Me.fldSvcCD07_05.Height = 0.1875!
        Me.fldSvcCD07_05.Left = 2.510745!
        Me.fldSvcCD07_05.MultiLine = False
        Me.fldSvcCD07_05.Name = "fldSvcCD07_05"
        Me.fldSvcCD07_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldSvcCD07_05.Text = Nothing
        Me.fldSvcCD07_05.Top = 1.844242!
        Me.fldSvcCD07_05.Width = 0.1770833!
        '
        'fldSvcCD07_06
        '
        Me.fldSvcCD07_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_06.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD07_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_06.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldSvcCD07_06.CanGrow = False
        Me.fldSvcCD07_06.Height = 0.1875!
        Me.fldSvcCD07_06.Left = 2.687828!
        Me.fldSvcCD07_06.MultiLine = False
        Me.fldSvcCD07_06.Name = "fldSvcCD07_06"
        Me.fldSvcCD07_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldSvcCD07_06.Text = Nothing
        Me.fldSvcCD07_06.Top = 1.844242!
        Me.fldSvcCD07_06.Width = 0.1770833!
        '
        'fldTns07_01
        '
        Me.fldTns07_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns07_01.Border.LeftStyle = CType(BorderLineStyle.ThickSolid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTns07_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns07_01.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTns07_01.CanGrow = False
        Me.fldTns07_01.Height = 0.1875!
        Me.fldTns07_01.Left = 2.864911!
        Me.fldTns07_01.MultiLine = False
        Me.fldTns07_01.Name = "fldTns07_01"
        Me.fldTns07_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldTns07_01.Text = Nothing
        Me.fldTns07_01.Top = 1.844242!
        Me.fldTns07_01.Width = 0.1874514!
        '
        'fldTns07_02
        '
        Me.fldTns07_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns07_02.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTns07_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns07_02.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTns07_02.CanGrow = False
        Me.fldTns07_02.Height = 0.1875!
        Me.fldTns07_02.Left = 3.041995!
        Me.fldTns07_02.MultiLine = False
        Me.fldTns07_02.Name = "fldTns07_02"
        Me.fldTns07_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldTns07_02.Text = Nothing
        Me.fldTns07_02.Top = 1.844242!
        Me.fldTns07_02.Width = 0.1770833!
        '
        'fldTns07_03
        '
        Me.fldTns07_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns07_03.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTns07_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns07_03.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTns07_03.CanGrow = False
        Me.fldTns07_03.Height = 0.1875!
        Me.fldTns07_03.Left = 3.219078!
        Me.fldTns07_03.MultiLine = False
        Me.fldTns07_03.Name = "fldTns07_03"
        Me.fldTns07_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldTns07_03.Text = Nothing
        Me.fldTns07_03.Top = 1.844242!
        Me.fldTns07_03.Width = 0.1770833!
        '
        'fldTns07_04
        '
        Me.fldTns07_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns07_04.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTns07_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns07_04.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldTns07_04.CanGrow = False
        Me.fldTns07_04.Height = 0.1875!
        Me.fldTns07_04.Left = 3.396161!
        Me.fldTns07_04.MultiLine = False
        Me.fldTns07_04.Name = "fldTns07_04"
        Me.fldTns07_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldTns07_04.Text = Nothing
        Me.fldTns07_04.Top = 1.844242!
        Me.fldTns07_04.Width = 0.1770833!
        '
        'fldCnt07_01
        '
        Me.fldCnt07_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt07_01.Border.LeftStyle = CType(BorderLineStyle.ThickSolid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldCnt07_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt07_01.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldCnt07_01.CanGrow = False
        Me.fldCnt07_01.Height = 0.1875!
        Me.fldCnt07_01.Left = 3.573245!
        Me.fldCnt07_01.MultiLine = False
        Me.fldCnt07_01.Name = "fldCnt07_01"
        Me.fldCnt07_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldCnt07_01.Text = Nothing
        Me.fldCnt07_01.Top = 1.844242!
        Me.fldCnt07_01.Width = 0.1873851!
        '
        'fldCnt07_02
        '
        Me.fldCnt07_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt07_02.Border.LeftStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldCnt07_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt07_02.Border.TopStyle = CType(BorderLineStyle.Solid, DataDynamics.ActiveReports.BorderLineStyle)
        Me.fldCnt07_02.CanGrow = False
        Me.fldCnt07_02.Height = 0.1875!
        Me.fldCnt07_02.Left = 3.750328!
        Me.fldCnt07_02.MultiLine = False
        Me.fldCnt07_02.Name = "fldCnt07_02"
        Me.fldCnt07_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.fldCnt07_02.Text = Nothing
        Me.fldCnt07_02.Top = 1.844242!
        Me.fldCnt07_02.Width = 0.1770833!
    End Sub

End Class
