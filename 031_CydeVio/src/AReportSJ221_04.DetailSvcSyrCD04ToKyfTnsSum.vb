Partial Public Class AReportSJ221_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    ' 原本に無かった部品。fldSvcSyrCD04_02 から fldKyfTnsSum_06 までの欄の配置を、
    ' 同じ名前の欄を持つ兄弟帳票 (AReportSJ221_02) から位置を合わせて写した。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.fldSvcSyrCD04_02.Name = "fldSvcSyrCD04_02"
        Me.fldSvcSyrCD04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & "t: 1"
        Me.fldSvcSyrCD04_02.Text = Nothing
        Me.fldSvcSyrCD04_02.Top = 3.250788!
        Me.fldSvcSyrCD04_02.Width = 0.1770833!
        '
        'fldSvcSyrMei04
        '
        Me.fldSvcSyrMei04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcSyrMei04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyrMei04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcSyrMei04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSyrMei04.CanGrow = false
        Me.fldSvcSyrMei04.Height = 0.1980312!
        Me.fldSvcSyrMei04.Left = 4.989911!
        Me.fldSvcSyrMei04.Name = "fldSvcSyrMei04"
        Me.fldSvcSyrMei04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1" & ""
        Me.fldSvcSyrMei04.Text = "１２３４５６ ７８９０１２"
        Me.fldSvcSyrMei04.Top = 3.250788!
        Me.fldSvcSyrMei04.Width = 0.7083333!
        '
        'Label126
        '
        Me.Label126.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label126.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label126.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label126.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label126.Height = 0.1875!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 0.3961615!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label126.Text = "サービス利用日数"
        Me.Label126.Top = 3.438288!
        Me.Label126.Width = 1.052083!
        '
        'fldSvcNis01_01
        '
        Me.fldSvcNis01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcNis01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNis01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcNis01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis01_01.CanGrow = false
        Me.fldSvcNis01_01.Height = 0.1875!
        Me.fldSvcNis01_01.Left = 1.448245!
        Me.fldSvcNis01_01.MultiLine = false
        Me.fldSvcNis01_01.Name = "fldSvcNis01_01"
        Me.fldSvcNis01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & "t: 1"
        Me.fldSvcNis01_01.Text = Nothing
        Me.fldSvcNis01_01.Top = 3.438288!
        Me.fldSvcNis01_01.Width = 0.1770833!
        '
        'fldSvcNis01_02
        '
        Me.fldSvcNis01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcNis01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcNis01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis01_02.CanGrow = false
        Me.fldSvcNis01_02.Height = 0.1875!
        Me.fldSvcNis01_02.Left = 1.625328!
        Me.fldSvcNis01_02.MultiLine = false
        Me.fldSvcNis01_02.Name = "fldSvcNis01_02"
        Me.fldSvcNis01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & "t: 1"
        Me.fldSvcNis01_02.Text = Nothing
        Me.fldSvcNis01_02.Top = 3.438288!
        Me.fldSvcNis01_02.Width = 0.1770833!
        '
        'Label127
        '
        Me.Label127.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label127.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label127.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Height = 0.1875!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 1.802411!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; vertical-align: middle"
        Me.Label127.Text = " 日"
        Me.Label127.Top = 3.438288!
        Me.Label127.Width = 0.7083333!
        '
        'fldSvcNis02_01
        '
        Me.fldSvcNis02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcNis02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNis02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcNis02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis02_01.CanGrow = false
        Me.fldSvcNis02_01.Height = 0.1875!
        Me.fldSvcNis02_01.Left = 2.510745!
        Me.fldSvcNis02_01.MultiLine = false
        Me.fldSvcNis02_01.Name = "fldSvcNis02_01"
        Me.fldSvcNis02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & "t: 1"
        Me.fldSvcNis02_01.Text = Nothing
        Me.fldSvcNis02_01.Top = 3.438288!
        Me.fldSvcNis02_01.Width = 0.1770833!
        '
        'fldSvcNis02_02
        '
        Me.fldSvcNis02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcNis02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcNis02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis02_02.CanGrow = false
        Me.fldSvcNis02_02.Height = 0.1875!
        Me.fldSvcNis02_02.Left = 2.687828!
        Me.fldSvcNis02_02.MultiLine = false
        Me.fldSvcNis02_02.Name = "fldSvcNis02_02"
        Me.fldSvcNis02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & "t: 1"
        Me.fldSvcNis02_02.Text = Nothing
        Me.fldSvcNis02_02.Top = 3.438288!
        Me.fldSvcNis02_02.Width = 0.1770833!
        '
        'Label128
        '
        Me.Label128.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label128.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label128.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label128.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label128.Height = 0.1875!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 2.864911!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; vertical-align: middle"
        Me.Label128.Text = " 日"
        Me.Label128.Top = 3.438288!
        Me.Label128.Width = 0.7083333!
        '
        'fldSvcNis03_01
        '
        Me.fldSvcNis03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcNis03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNis03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcNis03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis03_01.CanGrow = false
        Me.fldSvcNis03_01.Height = 0.1875!
        Me.fldSvcNis03_01.Left = 3.573245!
        Me.fldSvcNis03_01.MultiLine = false
        Me.fldSvcNis03_01.Name = "fldSvcNis03_01"
        Me.fldSvcNis03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & "t: 1"
        Me.fldSvcNis03_01.Text = Nothing
        Me.fldSvcNis03_01.Top = 3.438288!
        Me.fldSvcNis03_01.Width = 0.1770833!
        '
        'fldSvcNis03_02
        '
        Me.fldSvcNis03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcNis03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis03_02.CanGrow = False
        Me.fldSvcNis03_02.Height = 0.1875!
        Me.fldSvcNis03_02.Left = 3.750328!
        Me.fldSvcNis03_02.MultiLine = False
        Me.fldSvcNis03_02.Name = "fldSvcNis03_02"
        Me.fldSvcNis03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcNis03_02.Text = Nothing
        Me.fldSvcNis03_02.Top = 3.438288!
        Me.fldSvcNis03_02.Width = 0.1770833!
        '
        'Label129
        '
        Me.Label129.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label129.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label129.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label129.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label129.Height = 0.1875!
        Me.Label129.HyperLink = Nothing
        Me.Label129.Left = 3.927411!
        Me.Label129.Name = "Label129"
        Me.Label129.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; vertical-align: middle"
        Me.Label129.Text = " 日"
        Me.Label129.Top = 3.438288!
        Me.Label129.Width = 0.7083333!
        '
        'fldSvcNis04_01
        '
        Me.fldSvcNis04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNis04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis04_01.CanGrow = False
        Me.fldSvcNis04_01.Height = 0.1875!
        Me.fldSvcNis04_01.Left = 4.635745!
        Me.fldSvcNis04_01.MultiLine = False
        Me.fldSvcNis04_01.Name = "fldSvcNis04_01"
        Me.fldSvcNis04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcNis04_01.Text = Nothing
        Me.fldSvcNis04_01.Top = 3.438288!
        Me.fldSvcNis04_01.Width = 0.1770833!
        '
        'fldSvcNis04_02
        '
        Me.fldSvcNis04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis04_02.CanGrow = False
        Me.fldSvcNis04_02.Height = 0.1875!
        Me.fldSvcNis04_02.Left = 4.812828!
        Me.fldSvcNis04_02.MultiLine = False
        Me.fldSvcNis04_02.Name = "fldSvcNis04_02"
        Me.fldSvcNis04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcNis04_02.Text = Nothing
        Me.fldSvcNis04_02.Top = 3.438288!
        Me.fldSvcNis04_02.Width = 0.1770833!
        '
        'Label130
        '
        Me.Label130.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label130.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label130.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label130.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label130.Height = 0.1875!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 4.989911!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; vertical-align: middle"
        Me.Label130.Text = " 日"
        Me.Label130.Top = 3.438288!
        Me.Label130.Width = 0.7083333!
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
        Me.Label125.Left = 5.698245!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle" & ""
        Me.Label125.Text = "合計"
        Me.Label125.Top = 3.250788!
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
        Me.Label131.Left = 0.3961615!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle" & ""
        Me.Label131.Text = "給付単位数"
        Me.Label131.Top = 3.625788!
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
        Me.fldKyfTns01_01.Left = 1.448245!
        Me.fldKyfTns01_01.MultiLine = False
        Me.fldKyfTns01_01.Name = "fldKyfTns01_01"
        Me.fldKyfTns01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns01_01.Text = Nothing
        Me.fldKyfTns01_01.Top = 3.625788!
        Me.fldKyfTns01_01.Width = 0.1875818!
        '
        'fldKyfTns01_02
        '
        Me.fldKyfTns01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_02.CanGrow = False
        Me.fldKyfTns01_02.Height = 0.1875!
        Me.fldKyfTns01_02.Left = 1.625328!
        Me.fldKyfTns01_02.MultiLine = False
        Me.fldKyfTns01_02.Name = "fldKyfTns01_02"
        Me.fldKyfTns01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns01_02.Text = Nothing
        Me.fldKyfTns01_02.Top = 3.625788!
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
        Me.fldKyfTns01_03.Left = 1.802411!
        Me.fldKyfTns01_03.MultiLine = False
        Me.fldKyfTns01_03.Name = "fldKyfTns01_03"
        Me.fldKyfTns01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns01_03.Text = Nothing
        Me.fldKyfTns01_03.Top = 3.625788!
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
        Me.fldKyfTns01_04.Left = 1.979495!
        Me.fldKyfTns01_04.MultiLine = False
        Me.fldKyfTns01_04.Name = "fldKyfTns01_04"
        Me.fldKyfTns01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns01_04.Text = Nothing
        Me.fldKyfTns01_04.Top = 3.625788!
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
        Me.fldKyfTns01_05.Left = 2.156578!
        Me.fldKyfTns01_05.MultiLine = False
        Me.fldKyfTns01_05.Name = "fldKyfTns01_05"
        Me.fldKyfTns01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns01_05.Text = Nothing
        Me.fldKyfTns01_05.Top = 3.625788!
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
        Me.fldKyfTns01_06.Left = 2.333661!
        Me.fldKyfTns01_06.MultiLine = False
        Me.fldKyfTns01_06.Name = "fldKyfTns01_06"
        Me.fldKyfTns01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns01_06.Text = Nothing
        Me.fldKyfTns01_06.Top = 3.625788!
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
        Me.fldKyfTns02_01.Left = 2.510745!
        Me.fldKyfTns02_01.MultiLine = False
        Me.fldKyfTns02_01.Name = "fldKyfTns02_01"
        Me.fldKyfTns02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns02_01.Text = Nothing
        Me.fldKyfTns02_01.Top = 3.625788!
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
        Me.fldKyfTns02_02.Left = 2.687828!
        Me.fldKyfTns02_02.MultiLine = False
        Me.fldKyfTns02_02.Name = "fldKyfTns02_02"
        Me.fldKyfTns02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns02_02.Text = Nothing
        Me.fldKyfTns02_02.Top = 3.625788!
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
        Me.fldKyfTns02_03.Left = 2.864911!
        Me.fldKyfTns02_03.MultiLine = False
        Me.fldKyfTns02_03.Name = "fldKyfTns02_03"
        Me.fldKyfTns02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns02_03.Text = Nothing
        Me.fldKyfTns02_03.Top = 3.625788!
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
        Me.fldKyfTns02_04.Left = 3.041995!
        Me.fldKyfTns02_04.MultiLine = False
        Me.fldKyfTns02_04.Name = "fldKyfTns02_04"
        Me.fldKyfTns02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns02_04.Text = Nothing
        Me.fldKyfTns02_04.Top = 3.625788!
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
        Me.fldKyfTns02_05.Left = 3.219078!
        Me.fldKyfTns02_05.MultiLine = False
        Me.fldKyfTns02_05.Name = "fldKyfTns02_05"
        Me.fldKyfTns02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns02_05.Text = Nothing
        Me.fldKyfTns02_05.Top = 3.625788!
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
        Me.fldKyfTns02_06.Left = 3.396161!
        Me.fldKyfTns02_06.MultiLine = False
        Me.fldKyfTns02_06.Name = "fldKyfTns02_06"
        Me.fldKyfTns02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns02_06.Text = Nothing
        Me.fldKyfTns02_06.Top = 3.625788!
        Me.fldKyfTns02_06.Width = 0.1770833!
        '
        'fldKyfTns03_01
        '
        Me.fldKyfTns03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfTns03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns03_01.CanGrow = False
        Me.fldKyfTns03_01.Height = 0.1875!
        Me.fldKyfTns03_01.Left = 3.573245!
        Me.fldKyfTns03_01.MultiLine = False
        Me.fldKyfTns03_01.Name = "fldKyfTns03_01"
        Me.fldKyfTns03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns03_01.Text = Nothing
        Me.fldKyfTns03_01.Top = 3.625788!
        Me.fldKyfTns03_01.Width = 0.1873851!
        '
        'fldKyfTns03_02
        '
        Me.fldKyfTns03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns03_02.CanGrow = False
        Me.fldKyfTns03_02.Height = 0.1875!
        Me.fldKyfTns03_02.Left = 3.750328!
        Me.fldKyfTns03_02.MultiLine = False
        Me.fldKyfTns03_02.Name = "fldKyfTns03_02"
        Me.fldKyfTns03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns03_02.Text = Nothing
        Me.fldKyfTns03_02.Top = 3.625788!
        Me.fldKyfTns03_02.Width = 0.1770833!
        '
        'fldKyfTns03_03
        '
        Me.fldKyfTns03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns03_03.CanGrow = False
        Me.fldKyfTns03_03.Height = 0.1875!
        Me.fldKyfTns03_03.Left = 3.927411!
        Me.fldKyfTns03_03.MultiLine = False
        Me.fldKyfTns03_03.Name = "fldKyfTns03_03"
        Me.fldKyfTns03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns03_03.Text = Nothing
        Me.fldKyfTns03_03.Top = 3.625788!
        Me.fldKyfTns03_03.Width = 0.1770833!
        '
        'fldKyfTns03_04
        '
        Me.fldKyfTns03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns03_04.CanGrow = False
        Me.fldKyfTns03_04.Height = 0.1875!
        Me.fldKyfTns03_04.Left = 4.104495!
        Me.fldKyfTns03_04.MultiLine = False
        Me.fldKyfTns03_04.Name = "fldKyfTns03_04"
        Me.fldKyfTns03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns03_04.Text = Nothing
        Me.fldKyfTns03_04.Top = 3.625788!
        Me.fldKyfTns03_04.Width = 0.1770833!
        '
        'fldKyfTns03_05
        '
        Me.fldKyfTns03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns03_05.CanGrow = False
        Me.fldKyfTns03_05.Height = 0.1875!
        Me.fldKyfTns03_05.Left = 4.281578!
        Me.fldKyfTns03_05.MultiLine = False
        Me.fldKyfTns03_05.Name = "fldKyfTns03_05"
        Me.fldKyfTns03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns03_05.Text = Nothing
        Me.fldKyfTns03_05.Top = 3.625788!
        Me.fldKyfTns03_05.Width = 0.1770833!
        '
        'fldKyfTns03_06
        '
        Me.fldKyfTns03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns03_06.CanGrow = False
        Me.fldKyfTns03_06.Height = 0.1875!
        Me.fldKyfTns03_06.Left = 4.458661!
        Me.fldKyfTns03_06.MultiLine = False
        Me.fldKyfTns03_06.Name = "fldKyfTns03_06"
        Me.fldKyfTns03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns03_06.Text = Nothing
        Me.fldKyfTns03_06.Top = 3.625788!
        Me.fldKyfTns03_06.Width = 0.1770833!
        '
        'fldKyfTns04_01
        '
        Me.fldKyfTns04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfTns04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns04_01.CanGrow = False
        Me.fldKyfTns04_01.Height = 0.1875!
        Me.fldKyfTns04_01.Left = 4.635745!
        Me.fldKyfTns04_01.MultiLine = False
        Me.fldKyfTns04_01.Name = "fldKyfTns04_01"
        Me.fldKyfTns04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns04_01.Text = Nothing
        Me.fldKyfTns04_01.Top = 3.625788!
        Me.fldKyfTns04_01.Width = 0.1874836!
        '
        'fldKyfTns04_02
        '
        Me.fldKyfTns04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns04_02.CanGrow = False
        Me.fldKyfTns04_02.Height = 0.1875!
        Me.fldKyfTns04_02.Left = 4.812828!
        Me.fldKyfTns04_02.MultiLine = False
        Me.fldKyfTns04_02.Name = "fldKyfTns04_02"
        Me.fldKyfTns04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns04_02.Text = Nothing
        Me.fldKyfTns04_02.Top = 3.625788!
        Me.fldKyfTns04_02.Width = 0.1770833!
        '
        'fldKyfTns04_03
        '
        Me.fldKyfTns04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns04_03.CanGrow = False
        Me.fldKyfTns04_03.Height = 0.1875!
        Me.fldKyfTns04_03.Left = 4.989911!
        Me.fldKyfTns04_03.MultiLine = False
        Me.fldKyfTns04_03.Name = "fldKyfTns04_03"
        Me.fldKyfTns04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns04_03.Text = Nothing
        Me.fldKyfTns04_03.Top = 3.625788!
        Me.fldKyfTns04_03.Width = 0.1770833!
        '
        'fldKyfTns04_04
        '
        Me.fldKyfTns04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns04_04.CanGrow = False
        Me.fldKyfTns04_04.Height = 0.1875!
        Me.fldKyfTns04_04.Left = 5.166995!
        Me.fldKyfTns04_04.MultiLine = False
        Me.fldKyfTns04_04.Name = "fldKyfTns04_04"
        Me.fldKyfTns04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns04_04.Text = Nothing
        Me.fldKyfTns04_04.Top = 3.625788!
        Me.fldKyfTns04_04.Width = 0.1770833!
        '
        'fldKyfTns04_05
        '
        Me.fldKyfTns04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns04_05.CanGrow = False
        Me.fldKyfTns04_05.Height = 0.1875!
        Me.fldKyfTns04_05.Left = 5.344078!
        Me.fldKyfTns04_05.MultiLine = False
        Me.fldKyfTns04_05.Name = "fldKyfTns04_05"
        Me.fldKyfTns04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns04_05.Text = Nothing
        Me.fldKyfTns04_05.Top = 3.625788!
        Me.fldKyfTns04_05.Width = 0.1770833!
        '
        'fldKyfTns04_06
        '
        Me.fldKyfTns04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns04_06.CanGrow = False
        Me.fldKyfTns04_06.Height = 0.1875!
        Me.fldKyfTns04_06.Left = 5.521161!
        Me.fldKyfTns04_06.MultiLine = False
        Me.fldKyfTns04_06.Name = "fldKyfTns04_06"
        Me.fldKyfTns04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns04_06.Text = Nothing
        Me.fldKyfTns04_06.Top = 3.625788!
        Me.fldKyfTns04_06.Width = 0.1770833!
        '
        'fldKyfTnsSum_01
        '
        Me.fldKyfTnsSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfTnsSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_01.CanGrow = False
        Me.fldKyfTnsSum_01.Height = 0.1875!
        Me.fldKyfTnsSum_01.Left = 5.698245!
        Me.fldKyfTnsSum_01.MultiLine = False
        Me.fldKyfTnsSum_01.Name = "fldKyfTnsSum_01"
        Me.fldKyfTnsSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTnsSum_01.Text = Nothing
        Me.fldKyfTnsSum_01.Top = 3.625788!
        Me.fldKyfTnsSum_01.Width = 0.1875823!
        '
        'fldKyfTnsSum_02
        '
        Me.fldKyfTnsSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_02.CanGrow = False
        Me.fldKyfTnsSum_02.Height = 0.1875!
        Me.fldKyfTnsSum_02.Left = 5.875328!
        Me.fldKyfTnsSum_02.MultiLine = False
        Me.fldKyfTnsSum_02.Name = "fldKyfTnsSum_02"
        Me.fldKyfTnsSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTnsSum_02.Text = Nothing
        Me.fldKyfTnsSum_02.Top = 3.625788!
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
        Me.fldKyfTnsSum_03.Left = 6.052411!
        Me.fldKyfTnsSum_03.MultiLine = False
        Me.fldKyfTnsSum_03.Name = "fldKyfTnsSum_03"
        Me.fldKyfTnsSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTnsSum_03.Text = Nothing
        Me.fldKyfTnsSum_03.Top = 3.625788!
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
        Me.fldKyfTnsSum_04.Left = 6.229495!
        Me.fldKyfTnsSum_04.MultiLine = False
        Me.fldKyfTnsSum_04.Name = "fldKyfTnsSum_04"
        Me.fldKyfTnsSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTnsSum_04.Text = Nothing
        Me.fldKyfTnsSum_04.Top = 3.625788!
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
        Me.fldKyfTnsSum_05.Left = 6.406578!
        Me.fldKyfTnsSum_05.MultiLine = False
        Me.fldKyfTnsSum_05.Name = "fldKyfTnsSum_05"
        Me.fldKyfTnsSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTnsSum_05.Text = Nothing
        Me.fldKyfTnsSum_05.Top = 3.625788!
        Me.fldKyfTnsSum_05.Width = 0.1770833!
        Me.fldKyfTnsSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfTnsSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    End Sub
End Class
