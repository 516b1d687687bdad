Partial Public Class AReportSJ131_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.fldSvcTns10_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_02.CanGrow = False
        Me.fldSvcTns10_02.Height = 0.1875!
        Me.fldSvcTns10_02.Left = 4.105282!
        Me.fldSvcTns10_02.MultiLine = False
        Me.fldSvcTns10_02.Name = "fldSvcTns10_02"
        Me.fldSvcTns10_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldSvcTns10_02.Text = Nothing
        Me.fldSvcTns10_02.Top = 2.583858!
        Me.fldSvcTns10_02.Width = 0.1770833!
        '
        'fldSvcTns10_03
        '
        Me.fldSvcTns10_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns10_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_03.CanGrow = False
        Me.fldSvcTns10_03.Height = 0.1875!
        Me.fldSvcTns10_03.Left = 4.282365!
        Me.fldSvcTns10_03.MultiLine = False
        Me.fldSvcTns10_03.Name = "fldSvcTns10_03"
        Me.fldSvcTns10_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldSvcTns10_03.Text = Nothing
        Me.fldSvcTns10_03.Top = 2.583858!
        Me.fldSvcTns10_03.Width = 0.1770833!
        '
        'fldSvcTns10_04
        '
        Me.fldSvcTns10_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns10_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_04.CanGrow = False
        Me.fldSvcTns10_04.Height = 0.1875!
        Me.fldSvcTns10_04.Left = 4.459448!
        Me.fldSvcTns10_04.MultiLine = False
        Me.fldSvcTns10_04.Name = "fldSvcTns10_04"
        Me.fldSvcTns10_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldSvcTns10_04.Text = Nothing
        Me.fldSvcTns10_04.Top = 2.583858!
        Me.fldSvcTns10_04.Width = 0.1770833!
        '
        'fldSvcTns10_05
        '
        Me.fldSvcTns10_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns10_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_05.CanGrow = False
        Me.fldSvcTns10_05.Height = 0.1875!
        Me.fldSvcTns10_05.Left = 4.636532!
        Me.fldSvcTns10_05.MultiLine = False
        Me.fldSvcTns10_05.Name = "fldSvcTns10_05"
        Me.fldSvcTns10_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldSvcTns10_05.Text = Nothing
        Me.fldSvcTns10_05.Top = 2.583858!
        Me.fldSvcTns10_05.Width = 0.1770833!
        '
        'fldTekiyou10
        '
        Me.fldTekiyou10.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou10.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTekiyou10.CanGrow = False
        Me.fldTekiyou10.Height = 0.1875!
        Me.fldTekiyou10.Left = 4.813615!
        Me.fldTekiyou10.MultiLine = False
        Me.fldTekiyou10.Name = "fldTekiyou10"
        Me.fldTekiyou10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldTekiyou10.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou10.Top = 2.583858!
        Me.fldTekiyou10.Width = 1.947917!
        '
        'Label123
        '
        Me.Label123.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label123.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label123.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label123.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label123.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label123.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label123.Height = 2.436457!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 0.207874!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label123.Text = "請 求 額 集 計 欄"
        Me.Label123.Top = 3.603544!
        Me.Label123.Width = 0.1875!
        '
        'Label124
        '
        Me.Label124.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label124.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label124.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label124.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label124.Height = 0.1875!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 0.395374!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label124.Text = "サービス種類コード"
        Me.Label124.Top = 3.603544!
        Me.Label124.Width = 1.052083!
        '
        'fldSvcSyrCD01_01
        '
        Me.fldSvcSyrCD01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSyrCD01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSyrCD01_01.CanGrow = False
        Me.fldSvcSyrCD01_01.Height = 0.1875!
        Me.fldSvcSyrCD01_01.Left = 1.447458!
        Me.fldSvcSyrCD01_01.MultiLine = False
        Me.fldSvcSyrCD01_01.Name = "fldSvcSyrCD01_01"
        Me.fldSvcSyrCD01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldSvcSyrCD01_01.Text = Nothing
        Me.fldSvcSyrCD01_01.Top = 3.603544!
        Me.fldSvcSyrCD01_01.Width = 0.1770833!
        '
        'fldSvcSyrCD01_02
        '
        Me.fldSvcSyrCD01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyrCD01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSyrCD01_02.CanGrow = False
        Me.fldSvcSyrCD01_02.Height = 0.1875!
        Me.fldSvcSyrCD01_02.Left = 1.624541!
        Me.fldSvcSyrCD01_02.MultiLine = False
        Me.fldSvcSyrCD01_02.Name = "fldSvcSyrCD01_02"
        Me.fldSvcSyrCD01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldSvcSyrCD01_02.Text = Nothing
        Me.fldSvcSyrCD01_02.Top = 3.603544!
        Me.fldSvcSyrCD01_02.Width = 0.1770833!
        '
        'fldSvcSyrMei01
        '
        Me.fldSvcSyrMei01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrMei01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyrMei01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrMei01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSyrMei01.CanGrow = False
        Me.fldSvcSyrMei01.Height = 0.1980312!
        Me.fldSvcSyrMei01.Left = 1.801624!
        Me.fldSvcSyrMei01.Name = "fldSvcSyrMei01"
        Me.fldSvcSyrMei01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcSyrMei01.Text = "１２３４５６１２３４５６"
        Me.fldSvcSyrMei01.Top = 3.603544!
        Me.fldSvcSyrMei01.Width = 0.7083333!
        '
        'fldSvcSyrCD02_01
        '
        Me.fldSvcSyrCD02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSyrCD02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSyrCD02_01.CanGrow = False
        Me.fldSvcSyrCD02_01.Height = 0.1875!
        Me.fldSvcSyrCD02_01.Left = 2.509958!
        Me.fldSvcSyrCD02_01.MultiLine = False
        Me.fldSvcSyrCD02_01.Name = "fldSvcSyrCD02_01"
        Me.fldSvcSyrCD02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldSvcSyrCD02_01.Text = Nothing
        Me.fldSvcSyrCD02_01.Top = 3.603544!
        Me.fldSvcSyrCD02_01.Width = 0.1770833!
        '
        'fldSvcSyrCD02_02
        '
        Me.fldSvcSyrCD02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyrCD02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSyrCD02_02.CanGrow = False
        Me.fldSvcSyrCD02_02.Height = 0.1875!
        Me.fldSvcSyrCD02_02.Left = 2.687041!
        Me.fldSvcSyrCD02_02.MultiLine = False
        Me.fldSvcSyrCD02_02.Name = "fldSvcSyrCD02_02"
        Me.fldSvcSyrCD02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldSvcSyrCD02_02.Text = Nothing
        Me.fldSvcSyrCD02_02.Top = 3.603544!
        Me.fldSvcSyrCD02_02.Width = 0.1770833!
        '
        'fldSvcSyrMei02
        '
        Me.fldSvcSyrMei02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrMei02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyrMei02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrMei02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSyrMei02.CanGrow = False
        Me.fldSvcSyrMei02.Height = 0.1980312!
        Me.fldSvcSyrMei02.Left = 2.864124!
        Me.fldSvcSyrMei02.Name = "fldSvcSyrMei02"
        Me.fldSvcSyrMei02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcSyrMei02.Text = "１２３４５６１２３４５６"
        Me.fldSvcSyrMei02.Top = 3.603544!
        Me.fldSvcSyrMei02.Width = 0.7083333!
        '
        'Label126
        '
        Me.Label126.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label126.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label126.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label126.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label126.Height = 0.1875!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 0.395374!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label126.Text = "サービス利用日数"
        Me.Label126.Top = 3.791044!
        Me.Label126.Width = 1.052083!
        '
        'fldSvcNis01_01
        '
        Me.fldSvcNis01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNis01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis01_01.CanGrow = False
        Me.fldSvcNis01_01.Height = 0.1875!
        Me.fldSvcNis01_01.Left = 1.447458!
        Me.fldSvcNis01_01.MultiLine = False
        Me.fldSvcNis01_01.Name = "fldSvcNis01_01"
        Me.fldSvcNis01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldSvcNis01_01.Text = Nothing
        Me.fldSvcNis01_01.Top = 3.791044!
        Me.fldSvcNis01_01.Width = 0.1770833!
        '
        'fldSvcNis01_02
        '
        Me.fldSvcNis01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis01_02.CanGrow = False
        Me.fldSvcNis01_02.Height = 0.1875!
        Me.fldSvcNis01_02.Left = 1.624541!
        Me.fldSvcNis01_02.MultiLine = False
        Me.fldSvcNis01_02.Name = "fldSvcNis01_02"
        Me.fldSvcNis01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldSvcNis01_02.Text = Nothing
        Me.fldSvcNis01_02.Top = 3.791044!
        Me.fldSvcNis01_02.Width = 0.1770833!
        '
        'Label127
        '
        Me.Label127.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label127.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label127.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Height = 0.1875!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 1.801624!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; vertical-align: middle"
        Me.Label127.Text = " 日"
        Me.Label127.Top = 3.791044!
        Me.Label127.Width = 0.7083333!
        '
        'fldSvcNis02_01
        '
        Me.fldSvcNis02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNis02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis02_01.CanGrow = False
        Me.fldSvcNis02_01.Height = 0.1875!
        Me.fldSvcNis02_01.Left = 2.509958!
        Me.fldSvcNis02_01.MultiLine = False
        Me.fldSvcNis02_01.Name = "fldSvcNis02_01"
        Me.fldSvcNis02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldSvcNis02_01.Text = Nothing
        Me.fldSvcNis02_01.Top = 3.791044!
        Me.fldSvcNis02_01.Width = 0.1770833!
        '
        'fldSvcNis02_02
        '
        Me.fldSvcNis02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis02_02.CanGrow = False
        Me.fldSvcNis02_02.Height = 0.1875!
        Me.fldSvcNis02_02.Left = 2.687041!
        Me.fldSvcNis02_02.MultiLine = False
        Me.fldSvcNis02_02.Name = "fldSvcNis02_02"
        Me.fldSvcNis02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldSvcNis02_02.Text = Nothing
        Me.fldSvcNis02_02.Top = 3.791044!
        Me.fldSvcNis02_02.Width = 0.1770833!
        '
        'Label128
        '
        Me.Label128.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label128.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label128.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label128.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label128.Height = 0.1875!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 2.864124!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; vertical-align: middle"
        Me.Label128.Text = " 日"
        Me.Label128.Top = 3.791044!
        Me.Label128.Width = 0.7083333!
        '
        'Label125
        '
        Me.Label125.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label125.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label125.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label125.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label125.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label125.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label125.Height = 0.375!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 3.572458!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label125.Text = "合計"
        Me.Label125.Top = 3.603544!
        Me.Label125.Width = 1.0625!
        '
        'Label131
        '
        Me.Label131.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label131.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label131.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label131.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label131.Height = 0.1875!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 0.395374!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label131.Text = "給付単位数"
        Me.Label131.Top = 3.978544!
        Me.Label131.Width = 1.052083!
        '
        'fldKyfTns01_01
        '
        Me.fldKyfTns01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfTns01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_01.CanGrow = False
        Me.fldKyfTns01_01.Height = 0.1875!
        Me.fldKyfTns01_01.Left = 1.447458!
        Me.fldKyfTns01_01.MultiLine = False
        Me.fldKyfTns01_01.Name = "fldKyfTns01_01"
        Me.fldKyfTns01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfTns01_01.Text = Nothing
        Me.fldKyfTns01_01.Top = 3.978544!
        Me.fldKyfTns01_01.Width = 0.1875817!
        '
        'fldKyfTns01_02
        '
        Me.fldKyfTns01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_02.CanGrow = False
        Me.fldKyfTns01_02.Height = 0.1875!
        Me.fldKyfTns01_02.Left = 1.624541!
        Me.fldKyfTns01_02.MultiLine = False
        Me.fldKyfTns01_02.Name = "fldKyfTns01_02"
        Me.fldKyfTns01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfTns01_02.Text = Nothing
        Me.fldKyfTns01_02.Top = 3.978544!
        Me.fldKyfTns01_02.Width = 0.1770833!
        '
        'fldKyfTns01_03
        '
        Me.fldKyfTns01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_03.CanGrow = False
        Me.fldKyfTns01_03.Height = 0.1875!
        Me.fldKyfTns01_03.Left = 1.801624!
        Me.fldKyfTns01_03.MultiLine = False
        Me.fldKyfTns01_03.Name = "fldKyfTns01_03"
        Me.fldKyfTns01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfTns01_03.Text = Nothing
        Me.fldKyfTns01_03.Top = 3.978544!
        Me.fldKyfTns01_03.Width = 0.1770833!
        '
        'fldKyfTns01_04
        '
        Me.fldKyfTns01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_04.CanGrow = False
        Me.fldKyfTns01_04.Height = 0.1875!
        Me.fldKyfTns01_04.Left = 1.978708!
        Me.fldKyfTns01_04.MultiLine = False
        Me.fldKyfTns01_04.Name = "fldKyfTns01_04"
        Me.fldKyfTns01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfTns01_04.Text = Nothing
        Me.fldKyfTns01_04.Top = 3.978544!
        Me.fldKyfTns01_04.Width = 0.1770833!
        '
        'fldKyfTns01_05
        '
        Me.fldKyfTns01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_05.CanGrow = False
        Me.fldKyfTns01_05.Height = 0.1875!
        Me.fldKyfTns01_05.Left = 2.155791!
        Me.fldKyfTns01_05.MultiLine = False
        Me.fldKyfTns01_05.Name = "fldKyfTns01_05"
        Me.fldKyfTns01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfTns01_05.Text = Nothing
        Me.fldKyfTns01_05.Top = 3.978544!
        Me.fldKyfTns01_05.Width = 0.1770833!
        '
        'fldKyfTns01_06
        '
        Me.fldKyfTns01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_06.CanGrow = False
        Me.fldKyfTns01_06.Height = 0.1875!
        Me.fldKyfTns01_06.Left = 2.332874!
        Me.fldKyfTns01_06.MultiLine = False
        Me.fldKyfTns01_06.Name = "fldKyfTns01_06"
        Me.fldKyfTns01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfTns01_06.Text = Nothing
        Me.fldKyfTns01_06.Top = 3.978544!
        Me.fldKyfTns01_06.Width = 0.1770833!
        '
        'fldKyfTns02_01
        '
        Me.fldKyfTns02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfTns02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns02_01.CanGrow = False
        Me.fldKyfTns02_01.Height = 0.1875!
        Me.fldKyfTns02_01.Left = 2.509958!
        Me.fldKyfTns02_01.MultiLine = False
        Me.fldKyfTns02_01.Name = "fldKyfTns02_01"
        Me.fldKyfTns02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfTns02_01.Text = Nothing
        Me.fldKyfTns02_01.Top = 3.978544!
        Me.fldKyfTns02_01.Width = 0.1876803!
        '
        'fldKyfTns02_02
        '
        Me.fldKyfTns02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns02_02.CanGrow = False
        Me.fldKyfTns02_02.Height = 0.1875!
        Me.fldKyfTns02_02.Left = 2.687041!
        Me.fldKyfTns02_02.MultiLine = False
        Me.fldKyfTns02_02.Name = "fldKyfTns02_02"
        Me.fldKyfTns02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfTns02_02.Text = Nothing
        Me.fldKyfTns02_02.Top = 3.978544!
        Me.fldKyfTns02_02.Width = 0.1770833!
        '
        'fldKyfTns02_03
        '
        Me.fldKyfTns02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns02_03.CanGrow = False
        Me.fldKyfTns02_03.Height = 0.1875!
        Me.fldKyfTns02_03.Left = 2.864124!
        Me.fldKyfTns02_03.MultiLine = False
        Me.fldKyfTns02_03.Name = "fldKyfTns02_03"
        Me.fldKyfTns02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfTns02_03.Text = Nothing
        Me.fldKyfTns02_03.Top = 3.978544!
        Me.fldKyfTns02_03.Width = 0.1770833!
        '
        'fldKyfTns02_04
        '
        Me.fldKyfTns02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns02_04.CanGrow = False
        Me.fldKyfTns02_04.Height = 0.1875!
        Me.fldKyfTns02_04.Left = 3.041208!
        Me.fldKyfTns02_04.MultiLine = False
        Me.fldKyfTns02_04.Name = "fldKyfTns02_04"
        Me.fldKyfTns02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfTns02_04.Text = Nothing
        Me.fldKyfTns02_04.Top = 3.978544!
        Me.fldKyfTns02_04.Width = 0.1770833!
        '
        'fldKyfTns02_05
        '
        Me.fldKyfTns02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns02_05.CanGrow = False
        Me.fldKyfTns02_05.Height = 0.1875!
        Me.fldKyfTns02_05.Left = 3.218291!
        Me.fldKyfTns02_05.MultiLine = False
        Me.fldKyfTns02_05.Name = "fldKyfTns02_05"
        Me.fldKyfTns02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfTns02_05.Text = Nothing
        Me.fldKyfTns02_05.Top = 3.978544!
        Me.fldKyfTns02_05.Width = 0.1770833!
        '
        'fldKyfTns02_06
        '
        Me.fldKyfTns02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns02_06.CanGrow = False
        Me.fldKyfTns02_06.Height = 0.1875!
        Me.fldKyfTns02_06.Left = 3.395374!
        Me.fldKyfTns02_06.MultiLine = False
        Me.fldKyfTns02_06.Name = "fldKyfTns02_06"
        Me.fldKyfTns02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfTns02_06.Text = Nothing
        Me.fldKyfTns02_06.Top = 3.978544!
        Me.fldKyfTns02_06.Width = 0.1770833!
        '
        'fldKyfTnsSum_01
        '
        Me.fldKyfTnsSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfTnsSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_01.CanGrow = False
        Me.fldKyfTnsSum_01.Height = 0.1875!
        Me.fldKyfTnsSum_01.Left = 3.572458!
        Me.fldKyfTnsSum_01.MultiLine = False
        Me.fldKyfTnsSum_01.Name = "fldKyfTnsSum_01"
        Me.fldKyfTnsSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfTnsSum_01.Text = Nothing
        Me.fldKyfTnsSum_01.Top = 3.978544!
        Me.fldKyfTnsSum_01.Width = 0.1873851!
        '
        'fldKyfTnsSum_02
        '
        Me.fldKyfTnsSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_02.CanGrow = False
        Me.fldKyfTnsSum_02.Height = 0.1875!
        Me.fldKyfTnsSum_02.Left = 3.749541!
        Me.fldKyfTnsSum_02.MultiLine = False
        Me.fldKyfTnsSum_02.Name = "fldKyfTnsSum_02"
        Me.fldKyfTnsSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfTnsSum_02.Text = Nothing
        Me.fldKyfTnsSum_02.Top = 3.978544!
        Me.fldKyfTnsSum_02.Width = 0.1770833!
        '
        'fldKyfTnsSum_03
        '
        Me.fldKyfTnsSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_03.CanGrow = False
        Me.fldKyfTnsSum_03.Height = 0.1875!
        Me.fldKyfTnsSum_03.Left = 3.926624!
        Me.fldKyfTnsSum_03.MultiLine = False
        Me.fldKyfTnsSum_03.Name = "fldKyfTnsSum_03"
        Me.fldKyfTnsSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfTnsSum_03.Text = Nothing
        Me.fldKyfTnsSum_03.Top = 3.978544!
        Me.fldKyfTnsSum_03.Width = 0.1770833!
        '
        'fldKyfTnsSum_04
        '
        Me.fldKyfTnsSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_04.CanGrow = False
        Me.fldKyfTnsSum_04.Height = 0.1875!
        Me.fldKyfTnsSum_04.Left = 4.103708!
        Me.fldKyfTnsSum_04.MultiLine = False
        Me.fldKyfTnsSum_04.Name = "fldKyfTnsSum_04"
        Me.fldKyfTnsSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfTnsSum_04.Text = Nothing
        Me.fldKyfTnsSum_04.Top = 3.978544!
        Me.fldKyfTnsSum_04.Width = 0.1770833!
        '
        'fldKyfTnsSum_05
        '
        Me.fldKyfTnsSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_05.CanGrow = False
        Me.fldKyfTnsSum_05.Height = 0.1875!
        Me.fldKyfTnsSum_05.Left = 4.280791!
        Me.fldKyfTnsSum_05.MultiLine = False
        Me.fldKyfTnsSum_05.Name = "fldKyfTnsSum_05"
        Me.fldKyfTnsSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfTnsSum_05.Text = Nothing
        Me.fldKyfTnsSum_05.Top = 3.978544!
        Me.fldKyfTnsSum_05.Width = 0.1770833!
        '
        'fldKyfTnsSum_06
        '
        Me.fldKyfTnsSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfTnsSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_06.CanGrow = False
        Me.fldKyfTnsSum_06.Height = 0.1875!
        Me.fldKyfTnsSum_06.Left = 4.457874!
        Me.fldKyfTnsSum_06.MultiLine = False
        Me.fldKyfTnsSum_06.Name = "fldKyfTnsSum_06"
        Me.fldKyfTnsSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfTnsSum_06.Text = Nothing
        Me.fldKyfTnsSum_06.Top = 3.978544!
        Me.fldKyfTnsSum_06.Width = 0.1770833!
        '
        'Label132
        '
        Me.Label132.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label132.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label132.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label132.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label132.Height = 0.1875!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 0.395374!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label132.Text = "単位数単価"
        Me.Label132.Top = 4.166044!
        Me.Label132.Width = 1.052083!
        '
        'fldTanTnk01_01
        '
        Me.fldTanTnk01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTanTnk01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk01_01.CanGrow = False
        Me.fldTanTnk01_01.Height = 0.1875!
        Me.fldTanTnk01_01.Left = 1.447458!
        Me.fldTanTnk01_01.MultiLine = False
        Me.fldTanTnk01_01.Name = "fldTanTnk01_01"
        Me.fldTanTnk01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldTanTnk01_01.Text = Nothing
        Me.fldTanTnk01_01.Top = 4.166044!
        Me.fldTanTnk01_01.Width = 0.1875817!
        '
        'fldTanTnk01_02
        '
        Me.fldTanTnk01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk01_02.CanGrow = False
        Me.fldTanTnk01_02.Height = 0.1875!
        Me.fldTanTnk01_02.Left = 1.624541!
        Me.fldTanTnk01_02.MultiLine = False
        Me.fldTanTnk01_02.Name = "fldTanTnk01_02"
        Me.fldTanTnk01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldTanTnk01_02.Text = Nothing
        Me.fldTanTnk01_02.Top = 4.166044!
        Me.fldTanTnk01_02.Width = 0.1770833!
        '
        'fldTanTnk01_03
        '
        Me.fldTanTnk01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk01_03.CanGrow = False
        Me.fldTanTnk01_03.Height = 0.1875!
        Me.fldTanTnk01_03.Left = 1.801624!
        Me.fldTanTnk01_03.MultiLine = False
        Me.fldTanTnk01_03.Name = "fldTanTnk01_03"
        Me.fldTanTnk01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldTanTnk01_03.Text = Nothing
        Me.fldTanTnk01_03.Top = 4.166044!
        Me.fldTanTnk01_03.Width = 0.1770833!
        '
        'fldTanTnk01_04
        '
        Me.fldTanTnk01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk01_04.CanGrow = False
        Me.fldTanTnk01_04.Height = 0.1875!
        Me.fldTanTnk01_04.Left = 1.978708!
        Me.fldTanTnk01_04.MultiLine = False
        Me.fldTanTnk01_04.Name = "fldTanTnk01_04"
        Me.fldTanTnk01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldTanTnk01_04.Text = Nothing
        Me.fldTanTnk01_04.Top = 4.166044!

    End Sub

End Class
