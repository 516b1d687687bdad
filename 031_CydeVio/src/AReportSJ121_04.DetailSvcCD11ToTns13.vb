Partial Public Class AReportSJ121_04
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "デザイン"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.fldSvcCD11_04.MultiLine = False
        Me.fldSvcCD11_04.Name = "fldSvcCD11_04"
        Me.fldSvcCD11_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD11_04.Text = Nothing
        Me.fldSvcCD11_04.Top = 2.625475!
        Me.fldSvcCD11_04.Width = 0.1770833!
        '
        'fldSvcCD11_05
        '
        Me.fldSvcCD11_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD11_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD11_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD11_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD11_05.CanGrow = False
        Me.fldSvcCD11_05.Height = 0.1770833!
        Me.fldSvcCD11_05.Left = 2.509958!
        Me.fldSvcCD11_05.MultiLine = False
        Me.fldSvcCD11_05.Name = "fldSvcCD11_05"
        Me.fldSvcCD11_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD11_05.Text = Nothing
        Me.fldSvcCD11_05.Top = 2.625475!
        Me.fldSvcCD11_05.Width = 0.1770833!
        '
        'fldSvcCD11_06
        '
        Me.fldSvcCD11_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD11_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD11_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD11_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD11_06.CanGrow = False
        Me.fldSvcCD11_06.Height = 0.1770833!
        Me.fldSvcCD11_06.Left = 2.687041!
        Me.fldSvcCD11_06.MultiLine = False
        Me.fldSvcCD11_06.Name = "fldSvcCD11_06"
        Me.fldSvcCD11_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD11_06.Text = Nothing
        Me.fldSvcCD11_06.Top = 2.625475!
        Me.fldSvcCD11_06.Width = 0.1770833!
        '
        'fldTns11_01
        '
        Me.fldTns11_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns11_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns11_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns11_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns11_01.CanGrow = False
        Me.fldTns11_01.Height = 0.1770833!
        Me.fldTns11_01.Left = 2.864124!
        Me.fldTns11_01.MultiLine = False
        Me.fldTns11_01.Name = "fldTns11_01"
        Me.fldTns11_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns11_01.Text = Nothing
        Me.fldTns11_01.Top = 2.625475!
        Me.fldTns11_01.Width = 0.1874509!
        '
        'fldTns11_02
        '
        Me.fldTns11_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns11_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns11_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns11_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns11_02.CanGrow = False
        Me.fldTns11_02.Height = 0.1770833!
        Me.fldTns11_02.Left = 3.041208!
        Me.fldTns11_02.MultiLine = False
        Me.fldTns11_02.Name = "fldTns11_02"
        Me.fldTns11_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns11_02.Text = Nothing
        Me.fldTns11_02.Top = 2.625475!
        Me.fldTns11_02.Width = 0.1770833!
        '
        'fldTns11_03
        '
        Me.fldTns11_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns11_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns11_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns11_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns11_03.CanGrow = False
        Me.fldTns11_03.Height = 0.1770833!
        Me.fldTns11_03.Left = 3.218291!
        Me.fldTns11_03.MultiLine = False
        Me.fldTns11_03.Name = "fldTns11_03"
        Me.fldTns11_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns11_03.Text = Nothing
        Me.fldTns11_03.Top = 2.625475!
        Me.fldTns11_03.Width = 0.1770833!
        '
        'fldTns11_04
        '
        Me.fldTns11_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns11_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns11_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns11_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns11_04.CanGrow = False
        Me.fldTns11_04.Height = 0.1770833!
        Me.fldTns11_04.Left = 3.395374!
        Me.fldTns11_04.MultiLine = False
        Me.fldTns11_04.Name = "fldTns11_04"
        Me.fldTns11_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns11_04.Text = Nothing
        Me.fldTns11_04.Top = 2.625475!
        Me.fldTns11_04.Width = 0.1770833!
        '
        'fldCnt11_01
        '
        Me.fldCnt11_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt11_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt11_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt11_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt11_01.CanGrow = False
        Me.fldCnt11_01.Height = 0.1770833!
        Me.fldCnt11_01.Left = 3.572458!
        Me.fldCnt11_01.MultiLine = False
        Me.fldCnt11_01.Name = "fldCnt11_01"
        Me.fldCnt11_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldCnt11_01.Text = Nothing
        Me.fldCnt11_01.Top = 2.625475!
        Me.fldCnt11_01.Width = 0.1873849!
        '
        'fldCnt11_02
        '
        Me.fldCnt11_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt11_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt11_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt11_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt11_02.CanGrow = False
        Me.fldCnt11_02.Height = 0.1770833!
        Me.fldCnt11_02.Left = 3.749541!
        Me.fldCnt11_02.MultiLine = False
        Me.fldCnt11_02.Name = "fldCnt11_02"
        Me.fldCnt11_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldCnt11_02.Text = Nothing
        Me.fldCnt11_02.Top = 2.625475!
        Me.fldCnt11_02.Width = 0.1770833!
        '
        'fldSvcTns11_01
        '
        Me.fldSvcTns11_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns11_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns11_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns11_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns11_01.CanGrow = False
        Me.fldSvcTns11_01.Height = 0.1770833!
        Me.fldSvcTns11_01.Left = 3.926624!
        Me.fldSvcTns11_01.MultiLine = False
        Me.fldSvcTns11_01.Name = "fldSvcTns11_01"
        Me.fldSvcTns11_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns11_01.Text = Nothing
        Me.fldSvcTns11_01.Top = 2.625475!
        Me.fldSvcTns11_01.Width = 0.1875494!
        '
        'fldSvcTns11_02
        '
        Me.fldSvcTns11_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns11_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns11_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns11_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns11_02.CanGrow = False
        Me.fldSvcTns11_02.Height = 0.1770833!
        Me.fldSvcTns11_02.Left = 4.103708!
        Me.fldSvcTns11_02.MultiLine = False
        Me.fldSvcTns11_02.Name = "fldSvcTns11_02"
        Me.fldSvcTns11_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns11_02.Text = Nothing
        Me.fldSvcTns11_02.Top = 2.625475!
        Me.fldSvcTns11_02.Width = 0.1770833!
        '
        'fldSvcTns11_03
        '
        Me.fldSvcTns11_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns11_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns11_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns11_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns11_03.CanGrow = False
        Me.fldSvcTns11_03.Height = 0.1770833!
        Me.fldSvcTns11_03.Left = 4.280791!
        Me.fldSvcTns11_03.MultiLine = False
        Me.fldSvcTns11_03.Name = "fldSvcTns11_03"
        Me.fldSvcTns11_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns11_03.Text = Nothing
        Me.fldSvcTns11_03.Top = 2.625475!
        Me.fldSvcTns11_03.Width = 0.1770833!
        '
        'fldSvcTns11_04
        '
        Me.fldSvcTns11_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns11_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns11_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns11_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns11_04.CanGrow = False
        Me.fldSvcTns11_04.Height = 0.1770833!
        Me.fldSvcTns11_04.Left = 4.457874!
        Me.fldSvcTns11_04.MultiLine = False
        Me.fldSvcTns11_04.Name = "fldSvcTns11_04"
        Me.fldSvcTns11_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns11_04.Text = Nothing
        Me.fldSvcTns11_04.Top = 2.625475!
        Me.fldSvcTns11_04.Width = 0.1770833!
        '
        'fldSvcTns11_05
        '
        Me.fldSvcTns11_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns11_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns11_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns11_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns11_05.CanGrow = False
        Me.fldSvcTns11_05.Height = 0.1770833!
        Me.fldSvcTns11_05.Left = 4.634958!
        Me.fldSvcTns11_05.MultiLine = False
        Me.fldSvcTns11_05.Name = "fldSvcTns11_05"
        Me.fldSvcTns11_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns11_05.Text = Nothing
        Me.fldSvcTns11_05.Top = 2.625475!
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
        Me.fldTekiyou11.Height = 0.1770833!
        Me.fldTekiyou11.Left = 4.812041!
        Me.fldTekiyou11.MultiLine = False
        Me.fldTekiyou11.Name = "fldTekiyou11"
        Me.fldTekiyou11.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldTekiyou11.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou11.Top = 2.625475!
        Me.fldTekiyou11.Width = 1.947917!
        '
        'fldSvcNxMei12
        '
        Me.fldSvcNxMei12.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei12.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei12.CanGrow = False
        Me.fldSvcNxMei12.Height = 0.187599!
        Me.fldSvcNxMei12.Left = 0.395374!
        Me.fldSvcNxMei12.Name = "fldSvcNxMei12"
        Me.fldSvcNxMei12.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcNxMei12.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei12.Top = 2.802559!
        Me.fldSvcNxMei12.Width = 1.40625!
        '
        'fldSvcCD12_01
        '
        Me.fldSvcCD12_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD12_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD12_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD12_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD12_01.CanGrow = False
        Me.fldSvcCD12_01.Height = 0.1770833!
        Me.fldSvcCD12_01.Left = 1.801624!
        Me.fldSvcCD12_01.MultiLine = False
        Me.fldSvcCD12_01.Name = "fldSvcCD12_01"
        Me.fldSvcCD12_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD12_01.Text = Nothing
        Me.fldSvcCD12_01.Top = 2.802559!
        Me.fldSvcCD12_01.Width = 0.1770833!
        '
        'fldSvcCD12_02
        '
        Me.fldSvcCD12_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD12_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD12_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD12_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD12_02.CanGrow = False
        Me.fldSvcCD12_02.Height = 0.1770833!
        Me.fldSvcCD12_02.Left = 1.978708!
        Me.fldSvcCD12_02.MultiLine = False
        Me.fldSvcCD12_02.Name = "fldSvcCD12_02"
        Me.fldSvcCD12_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD12_02.Text = Nothing
        Me.fldSvcCD12_02.Top = 2.802559!
        Me.fldSvcCD12_02.Width = 0.1770833!
        '
        'fldSvcCD12_03
        '
        Me.fldSvcCD12_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD12_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD12_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD12_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD12_03.CanGrow = False
        Me.fldSvcCD12_03.Height = 0.1770833!
        Me.fldSvcCD12_03.Left = 2.155791!
        Me.fldSvcCD12_03.MultiLine = False
        Me.fldSvcCD12_03.Name = "fldSvcCD12_03"
        Me.fldSvcCD12_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD12_03.Text = Nothing
        Me.fldSvcCD12_03.Top = 2.802559!
        Me.fldSvcCD12_03.Width = 0.1770833!
        '
        'fldSvcCD12_04
        '
        Me.fldSvcCD12_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD12_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD12_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD12_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD12_04.CanGrow = False
        Me.fldSvcCD12_04.Height = 0.1770833!
        Me.fldSvcCD12_04.Left = 2.332874!
        Me.fldSvcCD12_04.MultiLine = False
        Me.fldSvcCD12_04.Name = "fldSvcCD12_04"
        Me.fldSvcCD12_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD12_04.Text = Nothing
        Me.fldSvcCD12_04.Top = 2.802559!
        Me.fldSvcCD12_04.Width = 0.1770833!
        '
        'fldSvcCD12_05
        '
        Me.fldSvcCD12_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD12_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD12_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD12_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD12_05.CanGrow = False
        Me.fldSvcCD12_05.Height = 0.1770833!
        Me.fldSvcCD12_05.Left = 2.509958!
        Me.fldSvcCD12_05.MultiLine = False
        Me.fldSvcCD12_05.Name = "fldSvcCD12_05"
        Me.fldSvcCD12_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD12_05.Text = Nothing
        Me.fldSvcCD12_05.Top = 2.802559!
        Me.fldSvcCD12_05.Width = 0.1770833!
        '
        'fldSvcCD12_06
        '
        Me.fldSvcCD12_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD12_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD12_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD12_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD12_06.CanGrow = False
        Me.fldSvcCD12_06.Height = 0.1770833!
        Me.fldSvcCD12_06.Left = 2.687041!
        Me.fldSvcCD12_06.MultiLine = False
        Me.fldSvcCD12_06.Name = "fldSvcCD12_06"
        Me.fldSvcCD12_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD12_06.Text = Nothing
        Me.fldSvcCD12_06.Top = 2.802559!
        Me.fldSvcCD12_06.Width = 0.1770833!
        '
        'fldTns12_01
        '
        Me.fldTns12_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns12_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns12_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns12_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns12_01.CanGrow = False
        Me.fldTns12_01.Height = 0.1770833!
        Me.fldTns12_01.Left = 2.864124!
        Me.fldTns12_01.MultiLine = False
        Me.fldTns12_01.Name = "fldTns12_01"
        Me.fldTns12_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns12_01.Text = Nothing
        Me.fldTns12_01.Top = 2.802559!
        Me.fldTns12_01.Width = 0.1874509!
        '
        'fldTns12_02
        '
        Me.fldTns12_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns12_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns12_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns12_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns12_02.CanGrow = False
        Me.fldTns12_02.Height = 0.1770833!
        Me.fldTns12_02.Left = 3.041208!
        Me.fldTns12_02.MultiLine = False
        Me.fldTns12_02.Name = "fldTns12_02"
        Me.fldTns12_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns12_02.Text = Nothing
        Me.fldTns12_02.Top = 2.802559!
        Me.fldTns12_02.Width = 0.1770833!
        '
        'fldTns12_03
        '
        Me.fldTns12_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns12_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns12_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns12_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns12_03.CanGrow = False
        Me.fldTns12_03.Height = 0.1770833!
        Me.fldTns12_03.Left = 3.218291!
        Me.fldTns12_03.MultiLine = False
        Me.fldTns12_03.Name = "fldTns12_03"
        Me.fldTns12_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns12_03.Text = Nothing
        Me.fldTns12_03.Top = 2.802559!
        Me.fldTns12_03.Width = 0.1770833!
        '
        'fldTns12_04
        '
        Me.fldTns12_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns12_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns12_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns12_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns12_04.CanGrow = False
        Me.fldTns12_04.Height = 0.1770833!
        Me.fldTns12_04.Left = 3.395374!
        Me.fldTns12_04.MultiLine = False
        Me.fldTns12_04.Name = "fldTns12_04"
        Me.fldTns12_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns12_04.Text = Nothing
        Me.fldTns12_04.Top = 2.802559!
        Me.fldTns12_04.Width = 0.1770833!
        '
        'fldCnt12_01
        '
        Me.fldCnt12_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt12_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt12_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt12_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt12_01.CanGrow = False
        Me.fldCnt12_01.Height = 0.1770833!
        Me.fldCnt12_01.Left = 3.572458!
        Me.fldCnt12_01.MultiLine = False
        Me.fldCnt12_01.Name = "fldCnt12_01"
        Me.fldCnt12_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldCnt12_01.Text = Nothing
        Me.fldCnt12_01.Top = 2.802559!
        Me.fldCnt12_01.Width = 0.1873849!
        '
        'fldCnt12_02
        '
        Me.fldCnt12_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt12_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt12_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt12_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt12_02.CanGrow = False
        Me.fldCnt12_02.Height = 0.1770833!
        Me.fldCnt12_02.Left = 3.749541!
        Me.fldCnt12_02.MultiLine = False
        Me.fldCnt12_02.Name = "fldCnt12_02"
        Me.fldCnt12_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldCnt12_02.Text = Nothing
        Me.fldCnt12_02.Top = 2.802559!
        Me.fldCnt12_02.Width = 0.1770833!
        '
        'fldSvcTns12_01
        '
        Me.fldSvcTns12_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns12_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns12_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns12_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns12_01.CanGrow = False
        Me.fldSvcTns12_01.Height = 0.1770833!
        Me.fldSvcTns12_01.Left = 3.926624!
        Me.fldSvcTns12_01.MultiLine = False
        Me.fldSvcTns12_01.Name = "fldSvcTns12_01"
        Me.fldSvcTns12_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns12_01.Text = Nothing
        Me.fldSvcTns12_01.Top = 2.802559!
        Me.fldSvcTns12_01.Width = 0.1875494!
        '
        'fldSvcTns12_02
        '
        Me.fldSvcTns12_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns12_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns12_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns12_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns12_02.CanGrow = False
        Me.fldSvcTns12_02.Height = 0.1770833!
        Me.fldSvcTns12_02.Left = 4.103708!
        Me.fldSvcTns12_02.MultiLine = False
        Me.fldSvcTns12_02.Name = "fldSvcTns12_02"
        Me.fldSvcTns12_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns12_02.Text = Nothing
        Me.fldSvcTns12_02.Top = 2.802559!
        Me.fldSvcTns12_02.Width = 0.1770833!
        '
        'fldSvcTns12_03
        '
        Me.fldSvcTns12_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns12_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns12_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns12_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns12_03.CanGrow = False
        Me.fldSvcTns12_03.Height = 0.1770833!
        Me.fldSvcTns12_03.Left = 4.280791!
        Me.fldSvcTns12_03.MultiLine = False
        Me.fldSvcTns12_03.Name = "fldSvcTns12_03"
        Me.fldSvcTns12_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns12_03.Text = Nothing
        Me.fldSvcTns12_03.Top = 2.802559!
        Me.fldSvcTns12_03.Width = 0.1770833!
        '
        'fldSvcTns12_04
        '
        Me.fldSvcTns12_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns12_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns12_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns12_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns12_04.CanGrow = False
        Me.fldSvcTns12_04.Height = 0.1770833!
        Me.fldSvcTns12_04.Left = 4.457874!
        Me.fldSvcTns12_04.MultiLine = False
        Me.fldSvcTns12_04.Name = "fldSvcTns12_04"
        Me.fldSvcTns12_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns12_04.Text = Nothing
        Me.fldSvcTns12_04.Top = 2.802559!
        Me.fldSvcTns12_04.Width = 0.1770833!
        '
        'fldSvcTns12_05
        '
        Me.fldSvcTns12_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns12_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns12_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns12_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns12_05.CanGrow = False
        Me.fldSvcTns12_05.Height = 0.1770833!
        Me.fldSvcTns12_05.Left = 4.634958!
        Me.fldSvcTns12_05.MultiLine = False
        Me.fldSvcTns12_05.Name = "fldSvcTns12_05"
        Me.fldSvcTns12_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns12_05.Text = Nothing
        Me.fldSvcTns12_05.Top = 2.802559!
        Me.fldSvcTns12_05.Width = 0.1770833!
        '
        'fldTekiyou12
        '
        Me.fldTekiyou12.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou12.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou12.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTekiyou12.CanGrow = False
        Me.fldTekiyou12.Height = 0.1770833!
        Me.fldTekiyou12.Left = 4.812041!
        Me.fldTekiyou12.MultiLine = False
        Me.fldTekiyou12.Name = "fldTekiyou12"
        Me.fldTekiyou12.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldTekiyou12.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou12.Top = 2.802559!
        Me.fldTekiyou12.Width = 1.947917!
        '
        'fldSvcNxMei13
        '
        Me.fldSvcNxMei13.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei13.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei13.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei13.CanGrow = False
        Me.fldSvcNxMei13.Height = 0.1876815!
        Me.fldSvcNxMei13.Left = 0.395374!
        Me.fldSvcNxMei13.Name = "fldSvcNxMei13"
        Me.fldSvcNxMei13.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcNxMei13.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei13.Top = 2.979642!
        Me.fldSvcNxMei13.Width = 1.40625!
        '
        'fldSvcCD13_01
        '
        Me.fldSvcCD13_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD13_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD13_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD13_01.CanGrow = False
        Me.fldSvcCD13_01.Height = 0.1876815!
        Me.fldSvcCD13_01.Left = 1.801624!
        Me.fldSvcCD13_01.MultiLine = False
        Me.fldSvcCD13_01.Name = "fldSvcCD13_01"
        Me.fldSvcCD13_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD13_01.Text = Nothing
        Me.fldSvcCD13_01.Top = 2.979642!
        Me.fldSvcCD13_01.Width = 0.1770833!
        '
        'fldSvcCD13_02
        '
        Me.fldSvcCD13_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD13_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD13_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD13_02.CanGrow = False
        Me.fldSvcCD13_02.Height = 0.1876815!
        Me.fldSvcCD13_02.Left = 1.978708!
        Me.fldSvcCD13_02.MultiLine = False
        Me.fldSvcCD13_02.Name = "fldSvcCD13_02"
        Me.fldSvcCD13_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD13_02.Text = Nothing
        Me.fldSvcCD13_02.Top = 2.979642!
        Me.fldSvcCD13_02.Width = 0.1770833!
        '
        'fldSvcCD13_03
        '
        Me.fldSvcCD13_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD13_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD13_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD13_03.CanGrow = False
        Me.fldSvcCD13_03.Height = 0.1876815!
        Me.fldSvcCD13_03.Left = 2.155791!
        Me.fldSvcCD13_03.MultiLine = False
        Me.fldSvcCD13_03.Name = "fldSvcCD13_03"
        Me.fldSvcCD13_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD13_03.Text = Nothing
        Me.fldSvcCD13_03.Top = 2.979642!
        Me.fldSvcCD13_03.Width = 0.1770833!
        '
        'fldSvcCD13_04
        '
        Me.fldSvcCD13_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD13_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD13_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD13_04.CanGrow = False
        Me.fldSvcCD13_04.Height = 0.1876815!
        Me.fldSvcCD13_04.Left = 2.332874!
        Me.fldSvcCD13_04.MultiLine = False
        Me.fldSvcCD13_04.Name = "fldSvcCD13_04"
        Me.fldSvcCD13_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD13_04.Text = Nothing
        Me.fldSvcCD13_04.Top = 2.979642!
        Me.fldSvcCD13_04.Width = 0.1770833!
        '
        'fldSvcCD13_05
        '
        Me.fldSvcCD13_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD13_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD13_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD13_05.CanGrow = False
        Me.fldSvcCD13_05.Height = 0.1876815!
        Me.fldSvcCD13_05.Left = 2.509958!
        Me.fldSvcCD13_05.MultiLine = False
        Me.fldSvcCD13_05.Name = "fldSvcCD13_05"
        Me.fldSvcCD13_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD13_05.Text = Nothing
        Me.fldSvcCD13_05.Top = 2.979642!
        Me.fldSvcCD13_05.Width = 0.1770833!
        '
        'fldSvcCD13_06
        '
        Me.fldSvcCD13_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD13_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD13_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD13_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD13_06.CanGrow = False
        Me.fldSvcCD13_06.Height = 0.1876815!
        Me.fldSvcCD13_06.Left = 2.687041!
        Me.fldSvcCD13_06.MultiLine = False
        Me.fldSvcCD13_06.Name = "fldSvcCD13_06"
        Me.fldSvcCD13_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD13_06.Text = Nothing
        Me.fldSvcCD13_06.Top = 2.979642!
        Me.fldSvcCD13_06.Width = 0.1770833!
        '
        'fldTns13_01
        '
        Me.fldTns13_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns13_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns13_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns13_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns13_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns13_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns13_01.CanGrow = False
        Me.fldTns13_01.Height = 0.1876815!
        Me.fldTns13_01.Left = 2.864124!
        Me.fldTns13_01.MultiLine = False
        Me.fldTns13_01.Name = "fldTns13_01"
        Me.fldTns13_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns13_01.Text = Nothing
        Me.fldTns13_01.Top = 2.979642!
        Me.fldTns13_01.Width = 0.1874509!
        '
        'fldTns13_02
        '
        Me.fldTns13_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns13_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns13_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns13_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns13_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns13_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns13_02.CanGrow = False
        Me.fldTns13_02.Height = 0.1876815!
        Me.fldTns13_02.Left = 3.041208!
        Me.fldTns13_02.MultiLine = False
        Me.fldTns13_02.Name = "fldTns13_02"
        Me.fldTns13_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns13_02.Text = Nothing
        Me.fldTns13_02.Top = 2.979642!
        Me.fldTns13_02.Width = 0.1770833!
        '
        'fldTns13_03
        '
        Me.fldTns13_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns13_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns13_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns13_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns13_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns13_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns13_03.CanGrow = False
        Me.fldTns13_03.Height = 0.1876815!
        Me.fldTns13_03.Left = 3.218291!
        Me.fldTns13_03.MultiLine = False
        Me.fldTns13_03.Name = "fldTns13_03"
        Me.fldTns13_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns13_03.Text = Nothing
        Me.fldTns13_03.Top = 2.979642!
        Me.fldTns13_03.Width = 0.1770833!
        '
        'fldTns13_04
        '
        Me.fldTns13_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    End Sub

#End Region

End Class
