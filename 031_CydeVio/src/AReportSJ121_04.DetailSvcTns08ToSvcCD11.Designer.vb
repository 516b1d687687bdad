Partial Public Class AReportSJ121_04
    Inherits DataDynamics.ActiveReports.ActiveReport


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.fldSvcTns08_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns08_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns08_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns08_04.CanGrow = False
        Me.fldSvcTns08_04.Height = 0.1770833!
        Me.fldSvcTns08_04.Left = 4.457874!
        Me.fldSvcTns08_04.MultiLine = False
        Me.fldSvcTns08_04.Name = "fldSvcTns08_04"
        Me.fldSvcTns08_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcTns08_04.Text = Nothing
        Me.fldSvcTns08_04.Top = 2.094225!
        Me.fldSvcTns08_04.Width = 0.1770833!
        '
        'fldSvcTns08_05
        '
        Me.fldSvcTns08_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns08_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns08_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns08_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns08_05.CanGrow = False
        Me.fldSvcTns08_05.Height = 0.1770833!
        Me.fldSvcTns08_05.Left = 4.634958!
        Me.fldSvcTns08_05.MultiLine = False
        Me.fldSvcTns08_05.Name = "fldSvcTns08_05"
        Me.fldSvcTns08_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcTns08_05.Text = Nothing
        Me.fldSvcTns08_05.Top = 2.094225!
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
        Me.fldTekiyou08.Height = 0.1770833!
        Me.fldTekiyou08.Left = 4.812041!
        Me.fldTekiyou08.MultiLine = False
        Me.fldTekiyou08.Name = "fldTekiyou08"
        Me.fldTekiyou08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldTekiyou08.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou08.Top = 2.094225!
        Me.fldTekiyou08.Width = 1.947917!
        '
        'fldSvcNxMei09
        '
        Me.fldSvcNxMei09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei09.CanGrow = False
        Me.fldSvcNxMei09.Height = 0.1873529!
        Me.fldSvcNxMei09.Left = 0.395374!
        Me.fldSvcNxMei09.Name = "fldSvcNxMei09"
        Me.fldSvcNxMei09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcNxMei09.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８" & _ 
            ""
        Me.fldSvcNxMei09.Top = 2.271309!
        Me.fldSvcNxMei09.Width = 1.40625!
        '
        'fldSvcCD09_01
        '
        Me.fldSvcCD09_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD09_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD09_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD09_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD09_01.CanGrow = False
        Me.fldSvcCD09_01.Height = 0.1770833!
        Me.fldSvcCD09_01.Left = 1.801624!
        Me.fldSvcCD09_01.MultiLine = False
        Me.fldSvcCD09_01.Name = "fldSvcCD09_01"
        Me.fldSvcCD09_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcCD09_01.Text = Nothing
        Me.fldSvcCD09_01.Top = 2.271309!
        Me.fldSvcCD09_01.Width = 0.1770833!
        '
        'fldSvcCD09_02
        '
        Me.fldSvcCD09_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD09_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD09_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD09_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD09_02.CanGrow = False
        Me.fldSvcCD09_02.Height = 0.1770833!
        Me.fldSvcCD09_02.Left = 1.978708!
        Me.fldSvcCD09_02.MultiLine = False
        Me.fldSvcCD09_02.Name = "fldSvcCD09_02"
        Me.fldSvcCD09_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcCD09_02.Text = Nothing
        Me.fldSvcCD09_02.Top = 2.271309!
        Me.fldSvcCD09_02.Width = 0.1770833!
        '
        'fldSvcCD09_03
        '
        Me.fldSvcCD09_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD09_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD09_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD09_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD09_03.CanGrow = False
        Me.fldSvcCD09_03.Height = 0.1770833!
        Me.fldSvcCD09_03.Left = 2.155791!
        Me.fldSvcCD09_03.MultiLine = False
        Me.fldSvcCD09_03.Name = "fldSvcCD09_03"
        Me.fldSvcCD09_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcCD09_03.Text = Nothing
        Me.fldSvcCD09_03.Top = 2.271309!
        Me.fldSvcCD09_03.Width = 0.1770833!
        '
        'fldSvcCD09_04
        '
        Me.fldSvcCD09_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD09_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD09_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD09_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD09_04.CanGrow = False
        Me.fldSvcCD09_04.Height = 0.1770833!
        Me.fldSvcCD09_04.Left = 2.332874!
        Me.fldSvcCD09_04.MultiLine = False
        Me.fldSvcCD09_04.Name = "fldSvcCD09_04"
        Me.fldSvcCD09_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcCD09_04.Text = Nothing
        Me.fldSvcCD09_04.Top = 2.271309!
        Me.fldSvcCD09_04.Width = 0.1770833!
        '
        'fldSvcCD09_05
        '
        Me.fldSvcCD09_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD09_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD09_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD09_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD09_05.CanGrow = False
        Me.fldSvcCD09_05.Height = 0.1770833!
        Me.fldSvcCD09_05.Left = 2.509958!
        Me.fldSvcCD09_05.MultiLine = False
        Me.fldSvcCD09_05.Name = "fldSvcCD09_05"
        Me.fldSvcCD09_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcCD09_05.Text = Nothing
        Me.fldSvcCD09_05.Top = 2.271309!
        Me.fldSvcCD09_05.Width = 0.1770833!
        '
        'fldSvcCD09_06
        '
        Me.fldSvcCD09_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD09_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD09_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD09_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD09_06.CanGrow = False
        Me.fldSvcCD09_06.Height = 0.1770833!
        Me.fldSvcCD09_06.Left = 2.687041!
        Me.fldSvcCD09_06.MultiLine = False
        Me.fldSvcCD09_06.Name = "fldSvcCD09_06"
        Me.fldSvcCD09_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcCD09_06.Text = Nothing
        Me.fldSvcCD09_06.Top = 2.271309!
        Me.fldSvcCD09_06.Width = 0.1770833!
        '
        'fldTns09_01
        '
        Me.fldTns09_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns09_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns09_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns09_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns09_01.CanGrow = False
        Me.fldTns09_01.Height = 0.1770833!
        Me.fldTns09_01.Left = 2.864124!
        Me.fldTns09_01.MultiLine = False
        Me.fldTns09_01.Name = "fldTns09_01"
        Me.fldTns09_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldTns09_01.Text = Nothing
        Me.fldTns09_01.Top = 2.271309!
        Me.fldTns09_01.Width = 0.1874509!
        '
        'fldTns09_02
        '
        Me.fldTns09_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns09_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns09_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns09_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns09_02.CanGrow = False
        Me.fldTns09_02.Height = 0.1770833!
        Me.fldTns09_02.Left = 3.041208!
        Me.fldTns09_02.MultiLine = False
        Me.fldTns09_02.Name = "fldTns09_02"
        Me.fldTns09_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldTns09_02.Text = Nothing
        Me.fldTns09_02.Top = 2.271309!
        Me.fldTns09_02.Width = 0.1770833!
        '
        'fldTns09_03
        '
        Me.fldTns09_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns09_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns09_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns09_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns09_03.CanGrow = False
        Me.fldTns09_03.Height = 0.1770833!
        Me.fldTns09_03.Left = 3.218291!
        Me.fldTns09_03.MultiLine = False
        Me.fldTns09_03.Name = "fldTns09_03"
        Me.fldTns09_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldTns09_03.Text = Nothing
        Me.fldTns09_03.Top = 2.271309!
        Me.fldTns09_03.Width = 0.1770833!
        '
        'fldTns09_04
        '
        Me.fldTns09_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns09_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns09_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns09_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns09_04.CanGrow = False
        Me.fldTns09_04.Height = 0.1770833!
        Me.fldTns09_04.Left = 3.395374!
        Me.fldTns09_04.MultiLine = False
        Me.fldTns09_04.Name = "fldTns09_04"
        Me.fldTns09_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldTns09_04.Text = Nothing
        Me.fldTns09_04.Top = 2.271309!
        Me.fldTns09_04.Width = 0.1770833!
        '
        'fldCnt09_01
        '
        Me.fldCnt09_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt09_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt09_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt09_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt09_01.CanGrow = False
        Me.fldCnt09_01.Height = 0.1770833!
        Me.fldCnt09_01.Left = 3.572458!
        Me.fldCnt09_01.MultiLine = False
        Me.fldCnt09_01.Name = "fldCnt09_01"
        Me.fldCnt09_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldCnt09_01.Text = Nothing
        Me.fldCnt09_01.Top = 2.271309!
        Me.fldCnt09_01.Width = 0.1873849!
        '
        'fldCnt09_02
        '
        Me.fldCnt09_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt09_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt09_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt09_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt09_02.CanGrow = False
        Me.fldCnt09_02.Height = 0.1770833!
        Me.fldCnt09_02.Left = 3.749541!
        Me.fldCnt09_02.MultiLine = False
        Me.fldCnt09_02.Name = "fldCnt09_02"
        Me.fldCnt09_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldCnt09_02.Text = Nothing
        Me.fldCnt09_02.Top = 2.271309!
        Me.fldCnt09_02.Width = 0.1770833!
        '
        'fldSvcTns09_01
        '
        Me.fldSvcTns09_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns09_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_01.CanGrow = False
        Me.fldSvcTns09_01.Height = 0.1770833!
        Me.fldSvcTns09_01.Left = 3.926624!
        Me.fldSvcTns09_01.MultiLine = False
        Me.fldSvcTns09_01.Name = "fldSvcTns09_01"
        Me.fldSvcTns09_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcTns09_01.Text = Nothing
        Me.fldSvcTns09_01.Top = 2.271309!
        Me.fldSvcTns09_01.Width = 0.1875494!
        '
        'fldSvcTns09_02
        '
        Me.fldSvcTns09_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_02.CanGrow = False
        Me.fldSvcTns09_02.Height = 0.1770833!
        Me.fldSvcTns09_02.Left = 4.103708!
        Me.fldSvcTns09_02.MultiLine = False
        Me.fldSvcTns09_02.Name = "fldSvcTns09_02"
        Me.fldSvcTns09_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcTns09_02.Text = Nothing
        Me.fldSvcTns09_02.Top = 2.271309!
        Me.fldSvcTns09_02.Width = 0.1770833!
        '
        'fldSvcTns09_03
        '
        Me.fldSvcTns09_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_03.CanGrow = False
        Me.fldSvcTns09_03.Height = 0.1770833!
        Me.fldSvcTns09_03.Left = 4.280791!
        Me.fldSvcTns09_03.MultiLine = False
        Me.fldSvcTns09_03.Name = "fldSvcTns09_03"
        Me.fldSvcTns09_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcTns09_03.Text = Nothing
        Me.fldSvcTns09_03.Top = 2.271309!
        Me.fldSvcTns09_03.Width = 0.1770833!
        '
        'fldSvcTns09_04
        '
        Me.fldSvcTns09_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_04.CanGrow = False
        Me.fldSvcTns09_04.Height = 0.1770833!
        Me.fldSvcTns09_04.Left = 4.457874!
        Me.fldSvcTns09_04.MultiLine = False
        Me.fldSvcTns09_04.Name = "fldSvcTns09_04"
        Me.fldSvcTns09_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcTns09_04.Text = Nothing
        Me.fldSvcTns09_04.Top = 2.271309!
        Me.fldSvcTns09_04.Width = 0.1770833!
        '
        'fldSvcTns09_05
        '
        Me.fldSvcTns09_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_05.CanGrow = False
        Me.fldSvcTns09_05.Height = 0.1770833!
        Me.fldSvcTns09_05.Left = 4.634958!
        Me.fldSvcTns09_05.MultiLine = False
        Me.fldSvcTns09_05.Name = "fldSvcTns09_05"
        Me.fldSvcTns09_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcTns09_05.Text = Nothing
        Me.fldSvcTns09_05.Top = 2.271309!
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
        Me.fldTekiyou09.Height = 0.1770833!
        Me.fldTekiyou09.Left = 4.812041!
        Me.fldTekiyou09.MultiLine = False
        Me.fldTekiyou09.Name = "fldTekiyou09"
        Me.fldTekiyou09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldTekiyou09.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou09.Top = 2.271309!
        Me.fldTekiyou09.Width = 1.947917!
        '
        'fldSvcNxMei10
        '
        Me.fldSvcNxMei10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei10.CanGrow = False
        Me.fldSvcNxMei10.Height = 0.1874354!
        Me.fldSvcNxMei10.Left = 0.395374!
        Me.fldSvcNxMei10.Name = "fldSvcNxMei10"
        Me.fldSvcNxMei10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcNxMei10.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８" & _ 
            ""
        Me.fldSvcNxMei10.Top = 2.448392!
        Me.fldSvcNxMei10.Width = 1.40625!
        '
        'fldSvcCD10_01
        '
        Me.fldSvcCD10_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD10_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_01.CanGrow = False
        Me.fldSvcCD10_01.Height = 0.1770833!
        Me.fldSvcCD10_01.Left = 1.801624!
        Me.fldSvcCD10_01.MultiLine = False
        Me.fldSvcCD10_01.Name = "fldSvcCD10_01"
        Me.fldSvcCD10_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcCD10_01.Text = Nothing
        Me.fldSvcCD10_01.Top = 2.448392!
        Me.fldSvcCD10_01.Width = 0.1770833!
        '
        'fldSvcCD10_02
        '
        Me.fldSvcCD10_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_02.CanGrow = False
        Me.fldSvcCD10_02.Height = 0.1770833!
        Me.fldSvcCD10_02.Left = 1.978708!
        Me.fldSvcCD10_02.MultiLine = False
        Me.fldSvcCD10_02.Name = "fldSvcCD10_02"
        Me.fldSvcCD10_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcCD10_02.Text = Nothing
        Me.fldSvcCD10_02.Top = 2.448392!
        Me.fldSvcCD10_02.Width = 0.1770833!
        '
        'fldSvcCD10_03
        '
        Me.fldSvcCD10_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_03.CanGrow = False
        Me.fldSvcCD10_03.Height = 0.1770833!
        Me.fldSvcCD10_03.Left = 2.155791!
        Me.fldSvcCD10_03.MultiLine = False
        Me.fldSvcCD10_03.Name = "fldSvcCD10_03"
        Me.fldSvcCD10_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcCD10_03.Text = Nothing
        Me.fldSvcCD10_03.Top = 2.448392!
        Me.fldSvcCD10_03.Width = 0.1770833!
        '
        'fldSvcCD10_04
        '
        Me.fldSvcCD10_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_04.CanGrow = False
        Me.fldSvcCD10_04.Height = 0.1770833!
        Me.fldSvcCD10_04.Left = 2.332874!
        Me.fldSvcCD10_04.MultiLine = False
        Me.fldSvcCD10_04.Name = "fldSvcCD10_04"
        Me.fldSvcCD10_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcCD10_04.Text = Nothing
        Me.fldSvcCD10_04.Top = 2.448392!
        Me.fldSvcCD10_04.Width = 0.1770833!
        '
        'fldSvcCD10_05
        '
        Me.fldSvcCD10_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_05.CanGrow = False
        Me.fldSvcCD10_05.Height = 0.1770833!
        Me.fldSvcCD10_05.Left = 2.509958!
        Me.fldSvcCD10_05.MultiLine = False
        Me.fldSvcCD10_05.Name = "fldSvcCD10_05"
        Me.fldSvcCD10_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcCD10_05.Text = Nothing
        Me.fldSvcCD10_05.Top = 2.448392!
        Me.fldSvcCD10_05.Width = 0.1770833!
        '
        'fldSvcCD10_06
        '
        Me.fldSvcCD10_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_06.CanGrow = False
        Me.fldSvcCD10_06.Height = 0.1770833!
        Me.fldSvcCD10_06.Left = 2.687041!
        Me.fldSvcCD10_06.MultiLine = False
        Me.fldSvcCD10_06.Name = "fldSvcCD10_06"
        Me.fldSvcCD10_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcCD10_06.Text = Nothing
        Me.fldSvcCD10_06.Top = 2.448392!
        Me.fldSvcCD10_06.Width = 0.1770833!
        '
        'fldTns10_01
        '
        Me.fldTns10_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns10_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns10_01.CanGrow = False
        Me.fldTns10_01.Height = 0.1770833!
        Me.fldTns10_01.Left = 2.864124!
        Me.fldTns10_01.MultiLine = False
        Me.fldTns10_01.Name = "fldTns10_01"
        Me.fldTns10_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldTns10_01.Text = Nothing
        Me.fldTns10_01.Top = 2.448392!
        Me.fldTns10_01.Width = 0.1874509!
        '
        'fldTns10_02
        '
        Me.fldTns10_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns10_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns10_02.CanGrow = False
        Me.fldTns10_02.Height = 0.1770833!
        Me.fldTns10_02.Left = 3.041208!
        Me.fldTns10_02.MultiLine = False
        Me.fldTns10_02.Name = "fldTns10_02"
        Me.fldTns10_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldTns10_02.Text = Nothing
        Me.fldTns10_02.Top = 2.448392!
        Me.fldTns10_02.Width = 0.1770833!
        '
        'fldTns10_03
        '
        Me.fldTns10_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns10_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns10_03.CanGrow = False
        Me.fldTns10_03.Height = 0.1770833!
        Me.fldTns10_03.Left = 3.218291!
        Me.fldTns10_03.MultiLine = False
        Me.fldTns10_03.Name = "fldTns10_03"
        Me.fldTns10_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldTns10_03.Text = Nothing
        Me.fldTns10_03.Top = 2.448392!
        Me.fldTns10_03.Width = 0.1770833!
        '
        'fldTns10_04
        '
        Me.fldTns10_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns10_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns10_04.CanGrow = False
        Me.fldTns10_04.Height = 0.1770833!
        Me.fldTns10_04.Left = 3.395374!
        Me.fldTns10_04.MultiLine = False
        Me.fldTns10_04.Name = "fldTns10_04"
        Me.fldTns10_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldTns10_04.Text = Nothing
        Me.fldTns10_04.Top = 2.448392!
        Me.fldTns10_04.Width = 0.1770833!
        '
        'fldCnt10_01
        '
        Me.fldCnt10_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt10_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt10_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt10_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt10_01.CanGrow = False
        Me.fldCnt10_01.Height = 0.1770833!
        Me.fldCnt10_01.Left = 3.572458!
        Me.fldCnt10_01.MultiLine = False
        Me.fldCnt10_01.Name = "fldCnt10_01"
        Me.fldCnt10_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldCnt10_01.Text = Nothing
        Me.fldCnt10_01.Top = 2.448392!
        Me.fldCnt10_01.Width = 0.1873849!
        '
        'fldCnt10_02
        '
        Me.fldCnt10_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt10_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt10_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt10_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt10_02.CanGrow = False
        Me.fldCnt10_02.Height = 0.1770833!
        Me.fldCnt10_02.Left = 3.749541!
        Me.fldCnt10_02.MultiLine = False
        Me.fldCnt10_02.Name = "fldCnt10_02"
        Me.fldCnt10_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldCnt10_02.Text = Nothing
        Me.fldCnt10_02.Top = 2.448392!
        Me.fldCnt10_02.Width = 0.1770833!
        '
        'fldSvcTns10_01
        '
        Me.fldSvcTns10_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns10_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_01.CanGrow = False
        Me.fldSvcTns10_01.Height = 0.1770833!
        Me.fldSvcTns10_01.Left = 3.926624!
        Me.fldSvcTns10_01.MultiLine = False
        Me.fldSvcTns10_01.Name = "fldSvcTns10_01"
        Me.fldSvcTns10_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcTns10_01.Text = Nothing
        Me.fldSvcTns10_01.Top = 2.448392!
        Me.fldSvcTns10_01.Width = 0.1875494!
        '
        'fldSvcTns10_02
        '
        Me.fldSvcTns10_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_02.CanGrow = False
        Me.fldSvcTns10_02.Height = 0.1770833!
        Me.fldSvcTns10_02.Left = 4.103708!
        Me.fldSvcTns10_02.MultiLine = False
        Me.fldSvcTns10_02.Name = "fldSvcTns10_02"
        Me.fldSvcTns10_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcTns10_02.Text = Nothing
        Me.fldSvcTns10_02.Top = 2.448392!
        Me.fldSvcTns10_02.Width = 0.1770833!
        '
        'fldSvcTns10_03
        '
        Me.fldSvcTns10_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_03.CanGrow = False
        Me.fldSvcTns10_03.Height = 0.1770833!
        Me.fldSvcTns10_03.Left = 4.280791!
        Me.fldSvcTns10_03.MultiLine = False
        Me.fldSvcTns10_03.Name = "fldSvcTns10_03"
        Me.fldSvcTns10_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcTns10_03.Text = Nothing
        Me.fldSvcTns10_03.Top = 2.448392!
        Me.fldSvcTns10_03.Width = 0.1770833!
        '
        'fldSvcTns10_04
        '
        Me.fldSvcTns10_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_04.CanGrow = False
        Me.fldSvcTns10_04.Height = 0.1770833!
        Me.fldSvcTns10_04.Left = 4.457874!
        Me.fldSvcTns10_04.MultiLine = False
        Me.fldSvcTns10_04.Name = "fldSvcTns10_04"
        Me.fldSvcTns10_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcTns10_04.Text = Nothing
        Me.fldSvcTns10_04.Top = 2.448392!
        Me.fldSvcTns10_04.Width = 0.1770833!
        '
        'fldSvcTns10_05
        '
        Me.fldSvcTns10_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_05.CanGrow = False
        Me.fldSvcTns10_05.Height = 0.1770833!
        Me.fldSvcTns10_05.Left = 4.634958!
        Me.fldSvcTns10_05.MultiLine = False
        Me.fldSvcTns10_05.Name = "fldSvcTns10_05"
        Me.fldSvcTns10_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcTns10_05.Text = Nothing
        Me.fldSvcTns10_05.Top = 2.448392!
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
        Me.fldTekiyou10.Height = 0.1770833!
        Me.fldTekiyou10.Left = 4.812041!
        Me.fldTekiyou10.MultiLine = False
        Me.fldTekiyou10.Name = "fldTekiyou10"
        Me.fldTekiyou10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldTekiyou10.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou10.Top = 2.448392!
        Me.fldTekiyou10.Width = 1.947917!
        '
        'fldSvcNxMei11
        '
        Me.fldSvcNxMei11.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei11.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei11.CanGrow = False
        Me.fldSvcNxMei11.Height = 0.1875177!
        Me.fldSvcNxMei11.Left = 0.395374!
        Me.fldSvcNxMei11.Name = "fldSvcNxMei11"
        Me.fldSvcNxMei11.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcNxMei11.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８" & _ 
            ""
        Me.fldSvcNxMei11.Top = 2.625475!
        Me.fldSvcNxMei11.Width = 1.40625!
        '
        'fldSvcCD11_01
        '
        Me.fldSvcCD11_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD11_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD11_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD11_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD11_01.CanGrow = False
        Me.fldSvcCD11_01.Height = 0.1770833!
        Me.fldSvcCD11_01.Left = 1.801624!
        Me.fldSvcCD11_01.MultiLine = False
        Me.fldSvcCD11_01.Name = "fldSvcCD11_01"
        Me.fldSvcCD11_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcCD11_01.Text = Nothing
        Me.fldSvcCD11_01.Top = 2.625475!
        Me.fldSvcCD11_01.Width = 0.1770833!
        '
        'fldSvcCD11_02
        '
        Me.fldSvcCD11_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD11_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD11_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD11_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD11_02.CanGrow = False
        Me.fldSvcCD11_02.Height = 0.1770833!
        Me.fldSvcCD11_02.Left = 1.978708!
        Me.fldSvcCD11_02.MultiLine = False
        Me.fldSvcCD11_02.Name = "fldSvcCD11_02"
        Me.fldSvcCD11_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcCD11_02.Text = Nothing
        Me.fldSvcCD11_02.Top = 2.625475!
        Me.fldSvcCD11_02.Width = 0.1770833!
        '
        'fldSvcCD11_03
        '
        Me.fldSvcCD11_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD11_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD11_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD11_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD11_03.CanGrow = False
        Me.fldSvcCD11_03.Height = 0.1770833!
        Me.fldSvcCD11_03.Left = 2.155791!
        Me.fldSvcCD11_03.MultiLine = False
        Me.fldSvcCD11_03.Name = "fldSvcCD11_03"
        Me.fldSvcCD11_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _ 
            ""
        Me.fldSvcCD11_03.Text = Nothing
        Me.fldSvcCD11_03.Top = 2.625475!
        Me.fldSvcCD11_03.Width = 0.1770833!
        '
        'fldSvcCD11_04
        '
        Me.fldSvcCD11_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD11_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD11_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD11_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD11_04.CanGrow = False
        Me.fldSvcCD11_04.Height = 0.1770833!
        Me.fldSvcCD11_04.Left = 2.332874!
    End Sub

End Class
