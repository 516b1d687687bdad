Partial Public Class AReportSJ121_03
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "デザイナーで作成されたコード"
    'メモ: 次のプロシージャは ActiveReport デザイナーで必要です。
    '変更するには、ActiveReport デザイナーを使用してください。
    '変更するには、コード エディタを使用しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.fldTekiyou03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTekiyou03.CanGrow = False
        Me.fldTekiyou03.Height = 0.1770833!
        Me.fldTekiyou03.Left = 4.812041!
        Me.fldTekiyou03.MultiLine = False
        Me.fldTekiyou03.Name = "fldTekiyou03"
        Me.fldTekiyou03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldTekiyou03.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou03.Top = 1.208809!
        Me.fldTekiyou03.Width = 1.947917!
        '
        'fldSvcNxMei04
        '
        Me.fldSvcNxMei04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei04.CanGrow = False
        Me.fldSvcNxMei04.Height = 0.1873366!
        Me.fldSvcNxMei04.Left = 0.395374!
        Me.fldSvcNxMei04.Name = "fldSvcNxMei04"
        Me.fldSvcNxMei04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcNxMei04.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei04.Top = 1.385892!
        Me.fldSvcNxMei04.Width = 1.40625!
        '
        'fldSvcCD04_01
        '
        Me.fldSvcCD04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD04_01.CanGrow = False
        Me.fldSvcCD04_01.Height = 0.1770833!
        Me.fldSvcCD04_01.Left = 1.801624!
        Me.fldSvcCD04_01.MultiLine = False
        Me.fldSvcCD04_01.Name = "fldSvcCD04_01"
        Me.fldSvcCD04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcCD04_01.Text = Nothing
        Me.fldSvcCD04_01.Top = 1.385892!
        Me.fldSvcCD04_01.Width = 0.1770833!
        '
        'fldSvcCD04_02
        '
        Me.fldSvcCD04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD04_02.CanGrow = False
        Me.fldSvcCD04_02.Height = 0.1770833!
        Me.fldSvcCD04_02.Left = 1.978708!
        Me.fldSvcCD04_02.MultiLine = False
        Me.fldSvcCD04_02.Name = "fldSvcCD04_02"
        Me.fldSvcCD04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcCD04_02.Text = Nothing
        Me.fldSvcCD04_02.Top = 1.385892!
        Me.fldSvcCD04_02.Width = 0.1770833!
        '
        'fldSvcCD04_03
        '
        Me.fldSvcCD04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD04_03.CanGrow = False
        Me.fldSvcCD04_03.Height = 0.1770833!
        Me.fldSvcCD04_03.Left = 2.155791!
        Me.fldSvcCD04_03.MultiLine = False
        Me.fldSvcCD04_03.Name = "fldSvcCD04_03"
        Me.fldSvcCD04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcCD04_03.Text = Nothing
        Me.fldSvcCD04_03.Top = 1.385892!
        Me.fldSvcCD04_03.Width = 0.1770833!
        '
        'fldSvcCD04_04
        '
        Me.fldSvcCD04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD04_04.CanGrow = False
        Me.fldSvcCD04_04.Height = 0.1770833!
        Me.fldSvcCD04_04.Left = 2.332874!
        Me.fldSvcCD04_04.MultiLine = False
        Me.fldSvcCD04_04.Name = "fldSvcCD04_04"
        Me.fldSvcCD04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcCD04_04.Text = Nothing
        Me.fldSvcCD04_04.Top = 1.385892!
        Me.fldSvcCD04_04.Width = 0.1770833!
        '
        'fldSvcCD04_05
        '
        Me.fldSvcCD04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD04_05.CanGrow = False
        Me.fldSvcCD04_05.Height = 0.1770833!
        Me.fldSvcCD04_05.Left = 2.509958!
        Me.fldSvcCD04_05.MultiLine = False
        Me.fldSvcCD04_05.Name = "fldSvcCD04_05"
        Me.fldSvcCD04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcCD04_05.Text = Nothing
        Me.fldSvcCD04_05.Top = 1.385892!
        Me.fldSvcCD04_05.Width = 0.1770833!
        '
        'fldSvcCD04_06
        '
        Me.fldSvcCD04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD04_06.CanGrow = False
        Me.fldSvcCD04_06.Height = 0.1770833!
        Me.fldSvcCD04_06.Left = 2.687041!
        Me.fldSvcCD04_06.MultiLine = False
        Me.fldSvcCD04_06.Name = "fldSvcCD04_06"
        Me.fldSvcCD04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcCD04_06.Text = Nothing
        Me.fldSvcCD04_06.Top = 1.385892!
        Me.fldSvcCD04_06.Width = 0.1770833!
        '
        'fldTns04_01
        '
        Me.fldTns04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns04_01.CanGrow = False
        Me.fldTns04_01.Height = 0.1770833!
        Me.fldTns04_01.Left = 2.864124!
        Me.fldTns04_01.MultiLine = False
        Me.fldTns04_01.Name = "fldTns04_01"
        Me.fldTns04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldTns04_01.Text = Nothing
        Me.fldTns04_01.Top = 1.385892!
        Me.fldTns04_01.Width = 0.1874509!
        '
        'fldTns04_02
        '
        Me.fldTns04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns04_02.CanGrow = False
        Me.fldTns04_02.Height = 0.1770833!
        Me.fldTns04_02.Left = 3.041208!
        Me.fldTns04_02.MultiLine = False
        Me.fldTns04_02.Name = "fldTns04_02"
        Me.fldTns04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldTns04_02.Text = Nothing
        Me.fldTns04_02.Top = 1.385892!
        Me.fldTns04_02.Width = 0.1770833!
        '
        'fldTns04_03
        '
        Me.fldTns04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns04_03.CanGrow = False
        Me.fldTns04_03.Height = 0.1770833!
        Me.fldTns04_03.Left = 3.218291!
        Me.fldTns04_03.MultiLine = False
        Me.fldTns04_03.Name = "fldTns04_03"
        Me.fldTns04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldTns04_03.Text = Nothing
        Me.fldTns04_03.Top = 1.385892!
        Me.fldTns04_03.Width = 0.1770833!
        '
        'fldTns04_04
        '
        Me.fldTns04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns04_04.CanGrow = False
        Me.fldTns04_04.Height = 0.1770833!
        Me.fldTns04_04.Left = 3.395374!
        Me.fldTns04_04.MultiLine = False
        Me.fldTns04_04.Name = "fldTns04_04"
        Me.fldTns04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldTns04_04.Text = Nothing
        Me.fldTns04_04.Top = 1.385892!
        Me.fldTns04_04.Width = 0.1770833!
        '
        'fldCnt04_01
        '
        Me.fldCnt04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt04_01.CanGrow = False
        Me.fldCnt04_01.Height = 0.1770833!
        Me.fldCnt04_01.Left = 3.572458!
        Me.fldCnt04_01.MultiLine = False
        Me.fldCnt04_01.Name = "fldCnt04_01"
        Me.fldCnt04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldCnt04_01.Text = Nothing
        Me.fldCnt04_01.Top = 1.385892!
        Me.fldCnt04_01.Width = 0.1873849!
        '
        'fldCnt04_02
        '
        Me.fldCnt04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt04_02.CanGrow = False
        Me.fldCnt04_02.Height = 0.1770833!
        Me.fldCnt04_02.Left = 3.749541!
        Me.fldCnt04_02.MultiLine = False
        Me.fldCnt04_02.Name = "fldCnt04_02"
        Me.fldCnt04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldCnt04_02.Text = Nothing
        Me.fldCnt04_02.Top = 1.385892!
        Me.fldCnt04_02.Width = 0.1770833!
        '
        'fldSvcTns04_01
        '
        Me.fldSvcTns04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns04_01.CanGrow = False
        Me.fldSvcTns04_01.Height = 0.1770833!
        Me.fldSvcTns04_01.Left = 3.926624!
        Me.fldSvcTns04_01.MultiLine = False
        Me.fldSvcTns04_01.Name = "fldSvcTns04_01"
        Me.fldSvcTns04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcTns04_01.Text = Nothing
        Me.fldSvcTns04_01.Top = 1.385892!
        Me.fldSvcTns04_01.Width = 0.1875494!
        '
        'fldSvcTns04_02
        '
        Me.fldSvcTns04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns04_02.CanGrow = False
        Me.fldSvcTns04_02.Height = 0.1770833!
        Me.fldSvcTns04_02.Left = 4.103708!
        Me.fldSvcTns04_02.MultiLine = False
        Me.fldSvcTns04_02.Name = "fldSvcTns04_02"
        Me.fldSvcTns04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcTns04_02.Text = Nothing
        Me.fldSvcTns04_02.Top = 1.385892!
        Me.fldSvcTns04_02.Width = 0.1770833!
        '
        'fldSvcTns04_03
        '
        Me.fldSvcTns04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns04_03.CanGrow = False
        Me.fldSvcTns04_03.Height = 0.1770833!
        Me.fldSvcTns04_03.Left = 4.280791!
        Me.fldSvcTns04_03.MultiLine = False
        Me.fldSvcTns04_03.Name = "fldSvcTns04_03"
        Me.fldSvcTns04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcTns04_03.Text = Nothing
        Me.fldSvcTns04_03.Top = 1.385892!
        Me.fldSvcTns04_03.Width = 0.1770833!
        '
        'fldSvcTns04_04
        '
        Me.fldSvcTns04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns04_04.CanGrow = False
        Me.fldSvcTns04_04.Height = 0.1770833!
        Me.fldSvcTns04_04.Left = 4.457874!
        Me.fldSvcTns04_04.MultiLine = False
        Me.fldSvcTns04_04.Name = "fldSvcTns04_04"
        Me.fldSvcTns04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcTns04_04.Text = Nothing
        Me.fldSvcTns04_04.Top = 1.385892!
        Me.fldSvcTns04_04.Width = 0.1770833!
        '
        'fldSvcTns04_05
        '
        Me.fldSvcTns04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns04_05.CanGrow = False
        Me.fldSvcTns04_05.Height = 0.1770833!
        Me.fldSvcTns04_05.Left = 4.634958!
        Me.fldSvcTns04_05.MultiLine = False
        Me.fldSvcTns04_05.Name = "fldSvcTns04_05"
        Me.fldSvcTns04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcTns04_05.Text = Nothing
        Me.fldSvcTns04_05.Top = 1.385892!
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
        Me.fldTekiyou04.Height = 0.1770833!
        Me.fldTekiyou04.Left = 4.812041!
        Me.fldTekiyou04.MultiLine = False
        Me.fldTekiyou04.Name = "fldTekiyou04"
        Me.fldTekiyou04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldTekiyou04.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou04.Top = 1.385892!
        Me.fldTekiyou04.Width = 1.947917!
        '
        'fldSvcNxMei05
        '
        Me.fldSvcNxMei05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei05.CanGrow = False
        Me.fldSvcNxMei05.Height = 0.1874192!
        Me.fldSvcNxMei05.Left = 0.395374!
        Me.fldSvcNxMei05.Name = "fldSvcNxMei05"
        Me.fldSvcNxMei05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set:"& _
            " 1"
        Me.fldSvcNxMei05.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei05.Top = 1.562975!
        Me.fldSvcNxMei05.Width = 1.40625!
        '
        'fldSvcCD05_01
        '
        Me.fldSvcCD05_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD05_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD05_01.CanGrow = False
        Me.fldSvcCD05_01.Height = 0.1770833!
        Me.fldSvcCD05_01.Left = 1.801624!
        Me.fldSvcCD05_01.MultiLine = False
        Me.fldSvcCD05_01.Name = "fldSvcCD05_01"
        Me.fldSvcCD05_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcCD05_01.Text = Nothing
        Me.fldSvcCD05_01.Top = 1.562975!
        Me.fldSvcCD05_01.Width = 0.1770833!
        '
        'fldSvcCD05_02
        '
        Me.fldSvcCD05_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD05_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD05_02.CanGrow = False
        Me.fldSvcCD05_02.Height = 0.1770833!
        Me.fldSvcCD05_02.Left = 1.978708!
        Me.fldSvcCD05_02.MultiLine = False
        Me.fldSvcCD05_02.Name = "fldSvcCD05_02"
        Me.fldSvcCD05_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcCD05_02.Text = Nothing
        Me.fldSvcCD05_02.Top = 1.562975!
        Me.fldSvcCD05_02.Width = 0.1770833!
        '
        'fldSvcCD05_03
        '
        Me.fldSvcCD05_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD05_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD05_03.CanGrow = False
        Me.fldSvcCD05_03.Height = 0.1770833!
        Me.fldSvcCD05_03.Left = 2.155791!
        Me.fldSvcCD05_03.MultiLine = False
        Me.fldSvcCD05_03.Name = "fldSvcCD05_03"
        Me.fldSvcCD05_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcCD05_03.Text = Nothing
        Me.fldSvcCD05_03.Top = 1.562975!
        Me.fldSvcCD05_03.Width = 0.1770833!
        '
        'fldSvcCD05_04
        '
        Me.fldSvcCD05_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD05_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD05_04.CanGrow = False
        Me.fldSvcCD05_04.Height = 0.1770833!
        Me.fldSvcCD05_04.Left = 2.332874!
        Me.fldSvcCD05_04.MultiLine = False
        Me.fldSvcCD05_04.Name = "fldSvcCD05_04"
        Me.fldSvcCD05_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcCD05_04.Text = Nothing
        Me.fldSvcCD05_04.Top = 1.562975!
        Me.fldSvcCD05_04.Width = 0.1770833!
        '
        'fldSvcCD05_05
        '
        Me.fldSvcCD05_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD05_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD05_05.CanGrow = False
        Me.fldSvcCD05_05.Height = 0.1770833!
        Me.fldSvcCD05_05.Left = 2.509958!
        Me.fldSvcCD05_05.MultiLine = False
        Me.fldSvcCD05_05.Name = "fldSvcCD05_05"
        Me.fldSvcCD05_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcCD05_05.Text = Nothing
        Me.fldSvcCD05_05.Top = 1.562975!
        Me.fldSvcCD05_05.Width = 0.1770833!
        '
        'fldSvcCD05_06
        '
        Me.fldSvcCD05_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD05_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD05_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD05_06.CanGrow = False
        Me.fldSvcCD05_06.Height = 0.1770833!
        Me.fldSvcCD05_06.Left = 2.687041!
        Me.fldSvcCD05_06.MultiLine = False
        Me.fldSvcCD05_06.Name = "fldSvcCD05_06"
        Me.fldSvcCD05_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcCD05_06.Text = Nothing
        Me.fldSvcCD05_06.Top = 1.562975!
        Me.fldSvcCD05_06.Width = 0.1770833!
        '
        'fldTns05_01
        '
        Me.fldTns05_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns05_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns05_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns05_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns05_01.CanGrow = False
        Me.fldTns05_01.Height = 0.1770833!
        Me.fldTns05_01.Left = 2.864124!
        Me.fldTns05_01.MultiLine = False
        Me.fldTns05_01.Name = "fldTns05_01"
        Me.fldTns05_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldTns05_01.Text = Nothing
        Me.fldTns05_01.Top = 1.562975!
        Me.fldTns05_01.Width = 0.1874509!
        '
        'fldTns05_02
        '
        Me.fldTns05_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns05_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns05_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns05_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns05_02.CanGrow = False
        Me.fldTns05_02.Height = 0.1770833!
        Me.fldTns05_02.Left = 3.041208!
        Me.fldTns05_02.MultiLine = False
        Me.fldTns05_02.Name = "fldTns05_02"
        Me.fldTns05_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldTns05_02.Text = Nothing
        Me.fldTns05_02.Top = 1.562975!
        Me.fldTns05_02.Width = 0.1770833!
        '
        'fldTns05_03
        '
        Me.fldTns05_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns05_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns05_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns05_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns05_03.CanGrow = False
        Me.fldTns05_03.Height = 0.1770833!
        Me.fldTns05_03.Left = 3.218291!
        Me.fldTns05_03.MultiLine = False
        Me.fldTns05_03.Name = "fldTns05_03"
        Me.fldTns05_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldTns05_03.Text = Nothing
        Me.fldTns05_03.Top = 1.562975!
        Me.fldTns05_03.Width = 0.1770833!
        '
        'fldTns05_04
        '
        Me.fldTns05_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns05_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns05_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns05_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns05_04.CanGrow = False
        Me.fldTns05_04.Height = 0.1770833!
        Me.fldTns05_04.Left = 3.395374!
        Me.fldTns05_04.MultiLine = False
        Me.fldTns05_04.Name = "fldTns05_04"
        Me.fldTns05_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldTns05_04.Text = Nothing
        Me.fldTns05_04.Top = 1.562975!
        Me.fldTns05_04.Width = 0.1770833!
        '
        'fldCnt05_01
        '
        Me.fldCnt05_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt05_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt05_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt05_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt05_01.CanGrow = False
        Me.fldCnt05_01.Height = 0.1770833!
        Me.fldCnt05_01.Left = 3.572458!
        Me.fldCnt05_01.MultiLine = False
        Me.fldCnt05_01.Name = "fldCnt05_01"
        Me.fldCnt05_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldCnt05_01.Text = Nothing
        Me.fldCnt05_01.Top = 1.562975!
        Me.fldCnt05_01.Width = 0.1873849!
        '
        'fldCnt05_02
        '
        Me.fldCnt05_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt05_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt05_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt05_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt05_02.CanGrow = False
        Me.fldCnt05_02.Height = 0.1770833!
        Me.fldCnt05_02.Left = 3.749541!
        Me.fldCnt05_02.MultiLine = False
        Me.fldCnt05_02.Name = "fldCnt05_02"
        Me.fldCnt05_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldCnt05_02.Text = Nothing
        Me.fldCnt05_02.Top = 1.562975!
        Me.fldCnt05_02.Width = 0.1770833!
        '
        'fldSvcTns05_01
        '
        Me.fldSvcTns05_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns05_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns05_01.CanGrow = False
        Me.fldSvcTns05_01.Height = 0.1770833!
        Me.fldSvcTns05_01.Left = 3.926624!
        Me.fldSvcTns05_01.MultiLine = False
        Me.fldSvcTns05_01.Name = "fldSvcTns05_01"
        Me.fldSvcTns05_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcTns05_01.Text = Nothing
        Me.fldSvcTns05_01.Top = 1.562975!
        Me.fldSvcTns05_01.Width = 0.1875494!
        '
        'fldSvcTns05_02
        '
        Me.fldSvcTns05_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns05_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns05_02.CanGrow = False
        Me.fldSvcTns05_02.Height = 0.1770833!
        Me.fldSvcTns05_02.Left = 4.103708!
        Me.fldSvcTns05_02.MultiLine = False
        Me.fldSvcTns05_02.Name = "fldSvcTns05_02"
        Me.fldSvcTns05_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcTns05_02.Text = Nothing
        Me.fldSvcTns05_02.Top = 1.562975!
        Me.fldSvcTns05_02.Width = 0.1770833!
        '
        'fldSvcTns05_03
        '
        Me.fldSvcTns05_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns05_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns05_03.CanGrow = False
        Me.fldSvcTns05_03.Height = 0.1770833!
        Me.fldSvcTns05_03.Left = 4.280791!
        Me.fldSvcTns05_03.MultiLine = False
        Me.fldSvcTns05_03.Name = "fldSvcTns05_03"
        Me.fldSvcTns05_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcTns05_03.Text = Nothing
        Me.fldSvcTns05_03.Top = 1.562975!
        Me.fldSvcTns05_03.Width = 0.1770833!
        '
        'fldSvcTns05_04
        '
        Me.fldSvcTns05_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns05_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns05_04.CanGrow = False
        Me.fldSvcTns05_04.Height = 0.1770833!
        Me.fldSvcTns05_04.Left = 4.457874!
        Me.fldSvcTns05_04.MultiLine = False
        Me.fldSvcTns05_04.Name = "fldSvcTns05_04"
        Me.fldSvcTns05_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcTns05_04.Text = Nothing
        Me.fldSvcTns05_04.Top = 1.562975!
        Me.fldSvcTns05_04.Width = 0.1770833!
        '
        'fldSvcTns05_05
        '
        Me.fldSvcTns05_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns05_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns05_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns05_05.CanGrow = False
        Me.fldSvcTns05_05.Height = 0.1770833!
        Me.fldSvcTns05_05.Left = 4.634958!
        Me.fldSvcTns05_05.MultiLine = False
        Me.fldSvcTns05_05.Name = "fldSvcTns05_05"
        Me.fldSvcTns05_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcTns05_05.Text = Nothing
        Me.fldSvcTns05_05.Top = 1.562975!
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
        Me.fldTekiyou05.Height = 0.1770833!
        Me.fldTekiyou05.Left = 4.812041!
        Me.fldTekiyou05.MultiLine = False
        Me.fldTekiyou05.Name = "fldTekiyou05"
        Me.fldTekiyou05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldTekiyou05.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou05.Top = 1.562975!
        Me.fldTekiyou05.Width = 1.947917!
        '
        'fldSvcNxMei06
        '
        Me.fldSvcNxMei06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei06.CanGrow = False
        Me.fldSvcNxMei06.Height = 0.1875003!
        Me.fldSvcNxMei06.Left = 0.395374!
        Me.fldSvcNxMei06.Name = "fldSvcNxMei06"
        Me.fldSvcNxMei06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set:"& _
            " 1"
        Me.fldSvcNxMei06.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei06.Top = 1.740059!
        Me.fldSvcNxMei06.Width = 1.40625!
        '
        'fldSvcCD06_01
        '
        Me.fldSvcCD06_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD06_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD06_01.CanGrow = False
        Me.fldSvcCD06_01.Height = 0.1770833!
        Me.fldSvcCD06_01.Left = 1.801624!
        Me.fldSvcCD06_01.MultiLine = False
        Me.fldSvcCD06_01.Name = "fldSvcCD06_01"
        Me.fldSvcCD06_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcCD06_01.Text = Nothing
        Me.fldSvcCD06_01.Top = 1.740059!
        Me.fldSvcCD06_01.Width = 0.1770833!
        '
        'fldSvcCD06_02
        '
        Me.fldSvcCD06_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD06_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD06_02.CanGrow = False
        Me.fldSvcCD06_02.Height = 0.1770833!
        Me.fldSvcCD06_02.Left = 1.978708!
        Me.fldSvcCD06_02.MultiLine = False
        Me.fldSvcCD06_02.Name = "fldSvcCD06_02"
        Me.fldSvcCD06_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcCD06_02.Text = Nothing
        Me.fldSvcCD06_02.Top = 1.740059!
        Me.fldSvcCD06_02.Width = 0.1770833!
        '
        'fldSvcCD06_03
        '
        Me.fldSvcCD06_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD06_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD06_03.CanGrow = False
        Me.fldSvcCD06_03.Height = 0.1770833!
        Me.fldSvcCD06_03.Left = 2.155791!
        Me.fldSvcCD06_03.MultiLine = False
        Me.fldSvcCD06_03.Name = "fldSvcCD06_03"
        Me.fldSvcCD06_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcCD06_03.Text = Nothing
        Me.fldSvcCD06_03.Top = 1.740059!
        Me.fldSvcCD06_03.Width = 0.1770833!
        '
        'fldSvcCD06_04
        '
        Me.fldSvcCD06_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD06_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD06_04.CanGrow = False
        Me.fldSvcCD06_04.Height = 0.1770833!
        Me.fldSvcCD06_04.Left = 2.332874!
        Me.fldSvcCD06_04.MultiLine = False
        Me.fldSvcCD06_04.Name = "fldSvcCD06_04"
        Me.fldSvcCD06_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcCD06_04.Text = Nothing
        Me.fldSvcCD06_04.Top = 1.740059!
        Me.fldSvcCD06_04.Width = 0.1770833!
        '
        'fldSvcCD06_05
        '
        Me.fldSvcCD06_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD06_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD06_05.CanGrow = False
        Me.fldSvcCD06_05.Height = 0.1770833!
        Me.fldSvcCD06_05.Left = 2.509958!
        Me.fldSvcCD06_05.MultiLine = False
        Me.fldSvcCD06_05.Name = "fldSvcCD06_05"
        Me.fldSvcCD06_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcCD06_05.Text = Nothing
        Me.fldSvcCD06_05.Top = 1.740059!
        Me.fldSvcCD06_05.Width = 0.1770833!
        '
        'fldSvcCD06_06
        '
        Me.fldSvcCD06_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD06_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD06_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD06_06.CanGrow = False
        Me.fldSvcCD06_06.Height = 0.1770833!
        Me.fldSvcCD06_06.Left = 2.687041!
        Me.fldSvcCD06_06.MultiLine = False
        Me.fldSvcCD06_06.Name = "fldSvcCD06_06"
        Me.fldSvcCD06_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-"& _
            "set: 1"
        Me.fldSvcCD06_06.Text = Nothing
        Me.fldSvcCD06_06.Top = 1.740059!
    End Sub

#End Region

End Class
