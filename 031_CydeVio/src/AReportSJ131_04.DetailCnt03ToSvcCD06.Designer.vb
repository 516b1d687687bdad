Partial Public Class AReportSJ131_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.fldCnt03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt03_02.CanGrow = False
        Me.fldCnt03_02.Height = 0.1875!
        Me.fldCnt03_02.Left = 3.751115!
        Me.fldCnt03_02.MultiLine = False
        Me.fldCnt03_02.Name = "fldCnt03_02"
        Me.fldCnt03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldCnt03_02.Text = Nothing
        Me.fldCnt03_02.Top = 1.271358!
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
        Me.fldSvcTns03_01.Left = 3.928198!
        Me.fldSvcTns03_01.MultiLine = False
        Me.fldSvcTns03_01.Name = "fldSvcTns03_01"
        Me.fldSvcTns03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcTns03_01.Text = Nothing
        Me.fldSvcTns03_01.Top = 1.271358!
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
        Me.fldSvcTns03_02.Left = 4.105282!
        Me.fldSvcTns03_02.MultiLine = False
        Me.fldSvcTns03_02.Name = "fldSvcTns03_02"
        Me.fldSvcTns03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcTns03_02.Text = Nothing
        Me.fldSvcTns03_02.Top = 1.271358!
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
        Me.fldSvcTns03_03.Left = 4.282365!
        Me.fldSvcTns03_03.MultiLine = False
        Me.fldSvcTns03_03.Name = "fldSvcTns03_03"
        Me.fldSvcTns03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcTns03_03.Text = Nothing
        Me.fldSvcTns03_03.Top = 1.271358!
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
        Me.fldSvcTns03_04.Left = 4.459448!
        Me.fldSvcTns03_04.MultiLine = False
        Me.fldSvcTns03_04.Name = "fldSvcTns03_04"
        Me.fldSvcTns03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcTns03_04.Text = Nothing
        Me.fldSvcTns03_04.Top = 1.271358!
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
        Me.fldSvcTns03_05.Left = 4.636532!
        Me.fldSvcTns03_05.MultiLine = False
        Me.fldSvcTns03_05.Name = "fldSvcTns03_05"
        Me.fldSvcTns03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcTns03_05.Text = Nothing
        Me.fldSvcTns03_05.Top = 1.271358!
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
        Me.fldTekiyou03.Left = 4.813615!
        Me.fldTekiyou03.MultiLine = False
        Me.fldTekiyou03.Name = "fldTekiyou03"
        Me.fldTekiyou03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldTekiyou03.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou03.Top = 1.271358!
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
        Me.fldSvcNxMei04.Left = 0.3969488!
        Me.fldSvcNxMei04.Name = "fldSvcNxMei04"
        Me.fldSvcNxMei04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldSvcNxMei04.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei04.Top = 1.458858!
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
        Me.fldSvcCD04_01.Left = 1.803198!
        Me.fldSvcCD04_01.MultiLine = False
        Me.fldSvcCD04_01.Name = "fldSvcCD04_01"
        Me.fldSvcCD04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcCD04_01.Text = Nothing
        Me.fldSvcCD04_01.Top = 1.458858!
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
        Me.fldSvcCD04_02.Left = 1.980282!
        Me.fldSvcCD04_02.MultiLine = False
        Me.fldSvcCD04_02.Name = "fldSvcCD04_02"
        Me.fldSvcCD04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcCD04_02.Text = Nothing
        Me.fldSvcCD04_02.Top = 1.458858!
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
        Me.fldSvcCD04_03.Left = 2.157365!
        Me.fldSvcCD04_03.MultiLine = False
        Me.fldSvcCD04_03.Name = "fldSvcCD04_03"
        Me.fldSvcCD04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcCD04_03.Text = Nothing
        Me.fldSvcCD04_03.Top = 1.458858!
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
        Me.fldSvcCD04_04.Left = 2.334448!
        Me.fldSvcCD04_04.MultiLine = False
        Me.fldSvcCD04_04.Name = "fldSvcCD04_04"
        Me.fldSvcCD04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcCD04_04.Text = Nothing
        Me.fldSvcCD04_04.Top = 1.458858!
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
        Me.fldSvcCD04_05.Left = 2.511532!
        Me.fldSvcCD04_05.MultiLine = False
        Me.fldSvcCD04_05.Name = "fldSvcCD04_05"
        Me.fldSvcCD04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcCD04_05.Text = Nothing
        Me.fldSvcCD04_05.Top = 1.458858!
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
        Me.fldSvcCD04_06.Left = 2.688615!
        Me.fldSvcCD04_06.MultiLine = False
        Me.fldSvcCD04_06.Name = "fldSvcCD04_06"
        Me.fldSvcCD04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcCD04_06.Text = Nothing
        Me.fldSvcCD04_06.Top = 1.458858!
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
        Me.fldTns04_01.Left = 2.865698!
        Me.fldTns04_01.MultiLine = False
        Me.fldTns04_01.Name = "fldTns04_01"
        Me.fldTns04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldTns04_01.Text = Nothing
        Me.fldTns04_01.Top = 1.458858!
        Me.fldTns04_01.Width = 0.1874516!
        '
        'fldTns04_02
        '
        Me.fldTns04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns04_02.CanGrow = False
        Me.fldTns04_02.Height = 0.1875!
        Me.fldTns04_02.Left = 3.042782!
        Me.fldTns04_02.MultiLine = False
        Me.fldTns04_02.Name = "fldTns04_02"
        Me.fldTns04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldTns04_02.Text = Nothing
        Me.fldTns04_02.Top = 1.458858!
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
        Me.fldTns04_03.Left = 3.219865!
        Me.fldTns04_03.MultiLine = False
        Me.fldTns04_03.Name = "fldTns04_03"
        Me.fldTns04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldTns04_03.Text = Nothing
        Me.fldTns04_03.Top = 1.458858!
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
        Me.fldTns04_04.Left = 3.396948!
        Me.fldTns04_04.MultiLine = False
        Me.fldTns04_04.Name = "fldTns04_04"
        Me.fldTns04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldTns04_04.Text = Nothing
        Me.fldTns04_04.Top = 1.458858!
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
        Me.fldCnt04_01.Left = 3.574032!
        Me.fldCnt04_01.MultiLine = False
        Me.fldCnt04_01.Name = "fldCnt04_01"
        Me.fldCnt04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldCnt04_01.Text = Nothing
        Me.fldCnt04_01.Top = 1.458858!
        Me.fldCnt04_01.Width = 0.1873854!
        '
        'fldCnt04_02
        '
        Me.fldCnt04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt04_02.CanGrow = False
        Me.fldCnt04_02.Height = 0.1875!
        Me.fldCnt04_02.Left = 3.751115!
        Me.fldCnt04_02.MultiLine = False
        Me.fldCnt04_02.Name = "fldCnt04_02"
        Me.fldCnt04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldCnt04_02.Text = Nothing
        Me.fldCnt04_02.Top = 1.458858!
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
        Me.fldSvcTns04_01.Left = 3.928198!
        Me.fldSvcTns04_01.MultiLine = False
        Me.fldSvcTns04_01.Name = "fldSvcTns04_01"
        Me.fldSvcTns04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcTns04_01.Text = Nothing
        Me.fldSvcTns04_01.Top = 1.458858!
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
        Me.fldSvcTns04_02.Left = 4.105282!
        Me.fldSvcTns04_02.MultiLine = False
        Me.fldSvcTns04_02.Name = "fldSvcTns04_02"
        Me.fldSvcTns04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcTns04_02.Text = Nothing
        Me.fldSvcTns04_02.Top = 1.458858!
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
        Me.fldSvcTns04_03.Left = 4.282365!
        Me.fldSvcTns04_03.MultiLine = False
        Me.fldSvcTns04_03.Name = "fldSvcTns04_03"
        Me.fldSvcTns04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcTns04_03.Text = Nothing
        Me.fldSvcTns04_03.Top = 1.458858!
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
        Me.fldSvcTns04_04.Left = 4.459448!
        Me.fldSvcTns04_04.MultiLine = False
        Me.fldSvcTns04_04.Name = "fldSvcTns04_04"
        Me.fldSvcTns04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcTns04_04.Text = Nothing
        Me.fldSvcTns04_04.Top = 1.458858!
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
        Me.fldSvcTns04_05.Left = 4.636532!
        Me.fldSvcTns04_05.MultiLine = False
        Me.fldSvcTns04_05.Name = "fldSvcTns04_05"
        Me.fldSvcTns04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcTns04_05.Text = Nothing
        Me.fldSvcTns04_05.Top = 1.458858!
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
        Me.fldTekiyou04.Left = 4.813615!
        Me.fldTekiyou04.MultiLine = False
        Me.fldTekiyou04.Name = "fldTekiyou04"
        Me.fldTekiyou04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldTekiyou04.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou04.Top = 1.458858!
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
        Me.fldSvcNxMei05.Left = 0.3969488!
        Me.fldSvcNxMei05.Name = "fldSvcNxMei05"
        Me.fldSvcNxMei05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldSvcNxMei05.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei05.Top = 1.646358!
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
        Me.fldSvcCD05_01.Left = 1.803198!
        Me.fldSvcCD05_01.MultiLine = False
        Me.fldSvcCD05_01.Name = "fldSvcCD05_01"
        Me.fldSvcCD05_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcCD05_01.Text = Nothing
        Me.fldSvcCD05_01.Top = 1.646358!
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
        Me.fldSvcCD05_02.Left = 1.980282!
        Me.fldSvcCD05_02.MultiLine = False
        Me.fldSvcCD05_02.Name = "fldSvcCD05_02"
        Me.fldSvcCD05_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcCD05_02.Text = Nothing
        Me.fldSvcCD05_02.Top = 1.646358!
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
        Me.fldSvcCD05_03.Left = 2.157365!
        Me.fldSvcCD05_03.MultiLine = False
        Me.fldSvcCD05_03.Name = "fldSvcCD05_03"
        Me.fldSvcCD05_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcCD05_03.Text = Nothing
        Me.fldSvcCD05_03.Top = 1.646358!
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
        Me.fldSvcCD05_04.Left = 2.334448!
        Me.fldSvcCD05_04.MultiLine = False
        Me.fldSvcCD05_04.Name = "fldSvcCD05_04"
        Me.fldSvcCD05_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcCD05_04.Text = Nothing
        Me.fldSvcCD05_04.Top = 1.646358!
        Me.fldSvcCD05_04.Width = 0.1770833!
        '
        'fldSvcCD05_05
        '
        Me.fldSvcCD05_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD05_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD05_05.CanGrow = False
        Me.fldSvcCD05_05.Height = 0.1875!
        Me.fldSvcCD05_05.Left = 2.511532!
        Me.fldSvcCD05_05.MultiLine = False
        Me.fldSvcCD05_05.Name = "fldSvcCD05_05"
        Me.fldSvcCD05_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcCD05_05.Text = Nothing
        Me.fldSvcCD05_05.Top = 1.646358!
        Me.fldSvcCD05_05.Width = 0.1770833!
        '
        'fldSvcCD05_06
        '
        Me.fldSvcCD05_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD05_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD05_06.CanGrow = False
        Me.fldSvcCD05_06.Height = 0.1875!
        Me.fldSvcCD05_06.Left = 2.688615!
        Me.fldSvcCD05_06.MultiLine = False
        Me.fldSvcCD05_06.Name = "fldSvcCD05_06"
        Me.fldSvcCD05_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcCD05_06.Text = Nothing
        Me.fldSvcCD05_06.Top = 1.646358!
        Me.fldSvcCD05_06.Width = 0.1770833!
        '
        'fldTns05_01
        '
        Me.fldTns05_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns05_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns05_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns05_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns05_01.CanGrow = False
        Me.fldTns05_01.Height = 0.1875!
        Me.fldTns05_01.Left = 2.865698!
        Me.fldTns05_01.MultiLine = False
        Me.fldTns05_01.Name = "fldTns05_01"
        Me.fldTns05_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldTns05_01.Text = Nothing
        Me.fldTns05_01.Top = 1.646358!
        Me.fldTns05_01.Width = 0.1874516!
        '
        'fldTns05_02
        '
        Me.fldTns05_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns05_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns05_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns05_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns05_02.CanGrow = False
        Me.fldTns05_02.Height = 0.1875!
        Me.fldTns05_02.Left = 3.042782!
        Me.fldTns05_02.MultiLine = False
        Me.fldTns05_02.Name = "fldTns05_02"
        Me.fldTns05_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldTns05_02.Text = Nothing
        Me.fldTns05_02.Top = 1.646358!
        Me.fldTns05_02.Width = 0.1770833!
        '
        'fldTns05_03
        '
        Me.fldTns05_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns05_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns05_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns05_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns05_03.CanGrow = False
        Me.fldTns05_03.Height = 0.1875!
        Me.fldTns05_03.Left = 3.219865!
        Me.fldTns05_03.MultiLine = False
        Me.fldTns05_03.Name = "fldTns05_03"
        Me.fldTns05_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldTns05_03.Text = Nothing
        Me.fldTns05_03.Top = 1.646358!
        Me.fldTns05_03.Width = 0.1770833!
        '
        'fldTns05_04
        '
        Me.fldTns05_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns05_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns05_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns05_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns05_04.CanGrow = False
        Me.fldTns05_04.Height = 0.1875!
        Me.fldTns05_04.Left = 3.396948!
        Me.fldTns05_04.MultiLine = False
        Me.fldTns05_04.Name = "fldTns05_04"
        Me.fldTns05_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldTns05_04.Text = Nothing
        Me.fldTns05_04.Top = 1.646358!
        Me.fldTns05_04.Width = 0.1770833!
        '
        'fldCnt05_01
        '
        Me.fldCnt05_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt05_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt05_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt05_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt05_01.CanGrow = False
        Me.fldCnt05_01.Height = 0.1875!
        Me.fldCnt05_01.Left = 3.574032!
        Me.fldCnt05_01.MultiLine = False
        Me.fldCnt05_01.Name = "fldCnt05_01"
        Me.fldCnt05_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldCnt05_01.Text = Nothing
        Me.fldCnt05_01.Top = 1.646358!
        Me.fldCnt05_01.Width = 0.1873854!
        '
        'fldCnt05_02
        '
        Me.fldCnt05_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt05_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt05_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt05_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt05_02.CanGrow = False
        Me.fldCnt05_02.Height = 0.1875!
        Me.fldCnt05_02.Left = 3.751115!
        Me.fldCnt05_02.MultiLine = False
        Me.fldCnt05_02.Name = "fldCnt05_02"
        Me.fldCnt05_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldCnt05_02.Text = Nothing
        Me.fldCnt05_02.Top = 1.646358!
        Me.fldCnt05_02.Width = 0.1770833!
        '
        'fldSvcTns05_01
        '
        Me.fldSvcTns05_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns05_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns05_01.CanGrow = False
        Me.fldSvcTns05_01.Height = 0.1875!
        Me.fldSvcTns05_01.Left = 3.928198!
        Me.fldSvcTns05_01.MultiLine = False
        Me.fldSvcTns05_01.Name = "fldSvcTns05_01"
        Me.fldSvcTns05_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcTns05_01.Text = Nothing
        Me.fldSvcTns05_01.Top = 1.646358!
        Me.fldSvcTns05_01.Width = 0.1875499!
        '
        'fldSvcTns05_02
        '
        Me.fldSvcTns05_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns05_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns05_02.CanGrow = False
        Me.fldSvcTns05_02.Height = 0.1875!
        Me.fldSvcTns05_02.Left = 4.105282!
        Me.fldSvcTns05_02.MultiLine = False
        Me.fldSvcTns05_02.Name = "fldSvcTns05_02"
        Me.fldSvcTns05_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcTns05_02.Text = Nothing
        Me.fldSvcTns05_02.Top = 1.646358!
        Me.fldSvcTns05_02.Width = 0.1770833!
        '
        'fldSvcTns05_03
        '
        Me.fldSvcTns05_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns05_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns05_03.CanGrow = False
        Me.fldSvcTns05_03.Height = 0.1875!
        Me.fldSvcTns05_03.Left = 4.282365!
        Me.fldSvcTns05_03.MultiLine = False
        Me.fldSvcTns05_03.Name = "fldSvcTns05_03"
        Me.fldSvcTns05_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcTns05_03.Text = Nothing
        Me.fldSvcTns05_03.Top = 1.646358!
        Me.fldSvcTns05_03.Width = 0.1770833!
        '
        'fldSvcTns05_04
        '
        Me.fldSvcTns05_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns05_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns05_04.CanGrow = False
        Me.fldSvcTns05_04.Height = 0.1875!
        Me.fldSvcTns05_04.Left = 4.459448!
        Me.fldSvcTns05_04.MultiLine = False
        Me.fldSvcTns05_04.Name = "fldSvcTns05_04"
        Me.fldSvcTns05_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcTns05_04.Text = Nothing
        Me.fldSvcTns05_04.Top = 1.646358!
        Me.fldSvcTns05_04.Width = 0.1770833!
        '
        'fldSvcTns05_05
        '
        Me.fldSvcTns05_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns05_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns05_05.CanGrow = False
        Me.fldSvcTns05_05.Height = 0.1875!
        Me.fldSvcTns05_05.Left = 4.636532!
        Me.fldSvcTns05_05.MultiLine = False
        Me.fldSvcTns05_05.Name = "fldSvcTns05_05"
        Me.fldSvcTns05_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.fldSvcTns05_05.Text = Nothing
        Me.fldSvcTns05_05.Top = 1.646358!
        Me.fldSvcTns05_05.Width = 0.1770833!
        '
        'fldTekiyou05
        '
        Me.fldTekiyou05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou05.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTekiyou05.CanGrow = False
        Me.fldTekiyou05.Height = 0.1875!
        Me.fldTekiyou05.Left = 4.813615!
        Me.fldTekiyou05.MultiLine = False
        Me.fldTekiyou05.Name = "fldTekiyou05"
        Me.fldTekiyou05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldTekiyou05.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou05.Top = 1.646358!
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
        Me.fldSvcNxMei06.Left = 0.3969488!
        Me.fldSvcNxMei06.Name = "fldSvcNxMei06"
        Me.fldSvcNxMei06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldSvcNxMei06.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei06.Top = 1.833858!
        Me.fldSvcNxMei06.Width = 1.40625!
        '
        'fldSvcCD06_01
        '
        Me.fldSvcCD06_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))

    End Sub

End Class
