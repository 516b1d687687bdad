Partial Public Class AReportSJ221_04
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Label102.Width = 0.3333333!
        Me.fldRyoCnt2_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoCnt2_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoCnt2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoCnt2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoCnt2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoCnt2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoCnt2_01.CanGrow = False
        Me.fldRyoCnt2_01.Height = 0.1875!
        Me.fldRyoCnt2_01.Left = 5.719078!
        Me.fldRyoCnt2_01.MultiLine = False
        Me.fldRyoCnt2_01.Name = "fldRyoCnt2_01"
        Me.fldRyoCnt2_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldRyoCnt2_01.Text = Nothing
        Me.fldRyoCnt2_01.Top = 0.2504922!
        Me.fldRyoCnt2_01.Width = 0.1770833!
        '
        'fldRyoCnt2_02
        '
        Me.fldRyoCnt2_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoCnt2_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoCnt2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoCnt2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoCnt2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoCnt2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoCnt2_02.CanGrow = False
        Me.fldRyoCnt2_02.Height = 0.1875!
        Me.fldRyoCnt2_02.Left = 5.896161!
        Me.fldRyoCnt2_02.MultiLine = False
        Me.fldRyoCnt2_02.Name = "fldRyoCnt2_02"
        Me.fldRyoCnt2_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldRyoCnt2_02.Text = Nothing
        Me.fldRyoCnt2_02.Top = 0.2504922!
        Me.fldRyoCnt2_02.Width = 0.1770833!
        '
        'Label103
        '
        Me.Label103.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label103.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label103.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label103.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label103.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label103.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label103.Height = 0.1875!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 6.073245!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label103.Text = Nothing
        Me.Label103.Top = 0.2504922!
        Me.Label103.Width = 0.3333333!
        '
        'Label116
        '
        Me.Label116.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label116.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label116.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label116.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label116.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label116.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label116.Height = 2.625!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 0.2086614!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label116.Text = "給 付 費 明 細 欄"
        Me.Label116.Top = 0.5317422!
        Me.Label116.Width = 0.1875!
        '
        'Label117
        '
        Me.Label117.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label117.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label117.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label117.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label117.Height = 0.1875!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 0.3961614!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label117.Text = "サービス内容"
        Me.Label117.Top = 0.5317422!
        Me.Label117.Width = 1.40625!
        '
        'Label118
        '
        Me.Label118.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label118.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label118.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label118.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label118.Height = 0.1875!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 1.802411!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label118.Text = "サービスコード"
        Me.Label118.Top = 0.5317422!
        Me.Label118.Width = 1.0625!
        '
        'Label119
        '
        Me.Label119.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label119.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label119.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label119.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label119.Height = 0.1875!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 2.864911!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label119.Text = "単位数"
        Me.Label119.Top = 0.5317422!
        Me.Label119.Width = 0.7083333!
        '
        'Label120
        '
        Me.Label120.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label120.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label120.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label120.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label120.Height = 0.1875!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 3.573245!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label120.Text = "回数"
        Me.Label120.Top = 0.5317422!
        Me.Label120.Width = 0.3541667!
        '
        'Label121
        '
        Me.Label121.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label121.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label121.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label121.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label121.Height = 0.1875!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 3.927411!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label121.Text = "サービス単位数"
        Me.Label121.Top = 0.5317422!
        Me.Label121.Width = 0.8854167!
        '
        'Label122
        '
        Me.Label122.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label122.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label122.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label122.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label122.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label122.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label122.Height = 0.1875!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 4.812828!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label122.Text = "摘要"
        Me.Label122.Top = 0.5317422!
        Me.Label122.Width = 1.947917!
        '
        'fldSvcNxMei01
        '
        Me.fldSvcNxMei01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei01.CanGrow = False
        Me.fldSvcNxMei01.Height = 0.1875!
        Me.fldSvcNxMei01.Left = 0.3961614!
        Me.fldSvcNxMei01.Name = "fldSvcNxMei01"
        Me.fldSvcNxMei01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcNxMei01.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei01.Top = 0.7192422!
        Me.fldSvcNxMei01.Width = 1.40625!
        '
        'fldSvcCD01_01
        '
        Me.fldSvcCD01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD01_01.CanGrow = False
        Me.fldSvcCD01_01.Height = 0.1875!
        Me.fldSvcCD01_01.Left = 1.802411!
        Me.fldSvcCD01_01.MultiLine = False
        Me.fldSvcCD01_01.Name = "fldSvcCD01_01"
        Me.fldSvcCD01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD01_01.Text = Nothing
        Me.fldSvcCD01_01.Top = 0.7192422!
        Me.fldSvcCD01_01.Width = 0.1770833!
        '
        'fldSvcCD01_02
        '
        Me.fldSvcCD01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD01_02.CanGrow = False
        Me.fldSvcCD01_02.Height = 0.1875!
        Me.fldSvcCD01_02.Left = 1.979495!
        Me.fldSvcCD01_02.MultiLine = False
        Me.fldSvcCD01_02.Name = "fldSvcCD01_02"
        Me.fldSvcCD01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD01_02.Text = Nothing
        Me.fldSvcCD01_02.Top = 0.7192422!
        Me.fldSvcCD01_02.Width = 0.1770833!
        '
        'fldSvcCD01_03
        '
        Me.fldSvcCD01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD01_03.CanGrow = False
        Me.fldSvcCD01_03.Height = 0.1875!
        Me.fldSvcCD01_03.Left = 2.156578!
        Me.fldSvcCD01_03.MultiLine = False
        Me.fldSvcCD01_03.Name = "fldSvcCD01_03"
        Me.fldSvcCD01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD01_03.Text = Nothing
        Me.fldSvcCD01_03.Top = 0.7192422!
        Me.fldSvcCD01_03.Width = 0.1770833!
        '
        'fldSvcCD01_04
        '
        Me.fldSvcCD01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD01_04.CanGrow = False
        Me.fldSvcCD01_04.Height = 0.1875!
        Me.fldSvcCD01_04.Left = 2.333661!
        Me.fldSvcCD01_04.MultiLine = False
        Me.fldSvcCD01_04.Name = "fldSvcCD01_04"
        Me.fldSvcCD01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD01_04.Text = Nothing
        Me.fldSvcCD01_04.Top = 0.7192422!
        Me.fldSvcCD01_04.Width = 0.1770833!
        '
        'fldSvcCD01_05
        '
        Me.fldSvcCD01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD01_05.CanGrow = False
        Me.fldSvcCD01_05.Height = 0.1875!
        Me.fldSvcCD01_05.Left = 2.510745!
        Me.fldSvcCD01_05.MultiLine = False
        Me.fldSvcCD01_05.Name = "fldSvcCD01_05"
        Me.fldSvcCD01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD01_05.Text = Nothing
        Me.fldSvcCD01_05.Top = 0.7192422!
        Me.fldSvcCD01_05.Width = 0.1770833!
        '
        'fldSvcCD01_06
        '
        Me.fldSvcCD01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD01_06.CanGrow = False
        Me.fldSvcCD01_06.Height = 0.1875!
        Me.fldSvcCD01_06.Left = 2.687828!
        Me.fldSvcCD01_06.MultiLine = False
        Me.fldSvcCD01_06.Name = "fldSvcCD01_06"
        Me.fldSvcCD01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD01_06.Text = Nothing
        Me.fldSvcCD01_06.Top = 0.7192422!
        Me.fldSvcCD01_06.Width = 0.1770833!
        '
        'fldTns01_01
        '
        Me.fldTns01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns01_01.CanGrow = False
        Me.fldTns01_01.Height = 0.1875!
        Me.fldTns01_01.Left = 2.864911!
        Me.fldTns01_01.MultiLine = False
        Me.fldTns01_01.Name = "fldTns01_01"
        Me.fldTns01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns01_01.Text = "99"
        Me.fldTns01_01.Top = 0.7192422!
        Me.fldTns01_01.Width = 0.1874514!
        '
        'fldTns01_02
        '
        Me.fldTns01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns01_02.CanGrow = False
        Me.fldTns01_02.Height = 0.1875!
        Me.fldTns01_02.Left = 3.041995!
        Me.fldTns01_02.MultiLine = False
        Me.fldTns01_02.Name = "fldTns01_02"
        Me.fldTns01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns01_02.Text = Nothing
        Me.fldTns01_02.Top = 0.7192422!
        Me.fldTns01_02.Width = 0.1770833!
        '
        'fldTns01_03
        '
        Me.fldTns01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns01_03.CanGrow = False
        Me.fldTns01_03.Height = 0.1875!
        Me.fldTns01_03.Left = 3.219078!
        Me.fldTns01_03.MultiLine = False
        Me.fldTns01_03.Name = "fldTns01_03"
        Me.fldTns01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns01_03.Text = Nothing
        Me.fldTns01_03.Top = 0.7192422!
        Me.fldTns01_03.Width = 0.1770833!
        '
        'fldTns01_04
        '
        Me.fldTns01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns01_04.CanGrow = False
        Me.fldTns01_04.Height = 0.1875!
        Me.fldTns01_04.Left = 3.396161!
        Me.fldTns01_04.MultiLine = False
        Me.fldTns01_04.Name = "fldTns01_04"
        Me.fldTns01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns01_04.Text = Nothing
        Me.fldTns01_04.Top = 0.7192422!
        Me.fldTns01_04.Width = 0.1770833!
        '
        'fldCnt01_01
        '
        Me.fldCnt01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt01_01.CanGrow = False
        Me.fldCnt01_01.Height = 0.1875!
        Me.fldCnt01_01.Left = 3.573245!
        Me.fldCnt01_01.MultiLine = False
        Me.fldCnt01_01.Name = "fldCnt01_01"
        Me.fldCnt01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCnt01_01.Text = "99"
        Me.fldCnt01_01.Top = 0.7192422!
        Me.fldCnt01_01.Width = 0.1873851!
        '
        'fldCnt01_02
        '
        Me.fldCnt01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt01_02.CanGrow = False
        Me.fldCnt01_02.Height = 0.1875!
        Me.fldCnt01_02.Left = 3.750328!
        Me.fldCnt01_02.MultiLine = False
        Me.fldCnt01_02.Name = "fldCnt01_02"
        Me.fldCnt01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCnt01_02.Text = Nothing
        Me.fldCnt01_02.Top = 0.7192422!
        Me.fldCnt01_02.Width = 0.1770833!
        '
        'fldSvcTns01_01
        '
        Me.fldSvcTns01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns01_01.CanGrow = False
        Me.fldSvcTns01_01.Height = 0.1875!
        Me.fldSvcTns01_01.Left = 3.927411!
        Me.fldSvcTns01_01.MultiLine = False
        Me.fldSvcTns01_01.Name = "fldSvcTns01_01"
        Me.fldSvcTns01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns01_01.Text = "99"
        Me.fldSvcTns01_01.Top = 0.7192422!
        Me.fldSvcTns01_01.Width = 0.1875499!
        '
        'fldSvcTns01_02
        '
        Me.fldSvcTns01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns01_02.CanGrow = False
        Me.fldSvcTns01_02.Height = 0.1875!
        Me.fldSvcTns01_02.Left = 4.104495!
        Me.fldSvcTns01_02.MultiLine = False
        Me.fldSvcTns01_02.Name = "fldSvcTns01_02"
        Me.fldSvcTns01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns01_02.Text = Nothing
        Me.fldSvcTns01_02.Top = 0.7192422!
        Me.fldSvcTns01_02.Width = 0.1770833!
        '
        'fldSvcTns01_03
        '
        Me.fldSvcTns01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns01_03.CanGrow = False
        Me.fldSvcTns01_03.Height = 0.1875!
        Me.fldSvcTns01_03.Left = 4.281578!
        Me.fldSvcTns01_03.MultiLine = False
        Me.fldSvcTns01_03.Name = "fldSvcTns01_03"
        Me.fldSvcTns01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns01_03.Text = Nothing
        Me.fldSvcTns01_03.Top = 0.7192422!
        Me.fldSvcTns01_03.Width = 0.1770833!
        '
        'fldSvcTns01_04
        '
        Me.fldSvcTns01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns01_04.CanGrow = False
        Me.fldSvcTns01_04.Height = 0.1875!
        Me.fldSvcTns01_04.Left = 4.458661!
        Me.fldSvcTns01_04.MultiLine = False
        Me.fldSvcTns01_04.Name = "fldSvcTns01_04"
        Me.fldSvcTns01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns01_04.Text = Nothing
        Me.fldSvcTns01_04.Top = 0.7192422!
        Me.fldSvcTns01_04.Width = 0.1770833!
        '
        'fldSvcTns01_05
        '
        Me.fldSvcTns01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns01_05.CanGrow = False
        Me.fldSvcTns01_05.Height = 0.1875!
        Me.fldSvcTns01_05.Left = 4.635745!
        Me.fldSvcTns01_05.MultiLine = False
        Me.fldSvcTns01_05.Name = "fldSvcTns01_05"
        Me.fldSvcTns01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns01_05.Text = Nothing
        Me.fldSvcTns01_05.Top = 0.7192422!
        Me.fldSvcTns01_05.Width = 0.1770833!
        '
        'fldTekiyou01
        '
        Me.fldTekiyou01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou01.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou01.CanGrow = False
        Me.fldTekiyou01.Height = 0.1875!
        Me.fldTekiyou01.Left = 4.812828!
        Me.fldTekiyou01.MultiLine = False
        Me.fldTekiyou01.Name = "fldTekiyou01"
        Me.fldTekiyou01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldTekiyou01.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou01.Top = 0.7192422!
        Me.fldTekiyou01.Width = 1.947917!
        '
        'fldSvcNxMei02
        '
        Me.fldSvcNxMei02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei02.CanGrow = False
        Me.fldSvcNxMei02.Height = 0.1875!
        Me.fldSvcNxMei02.Left = 0.3961614!
        Me.fldSvcNxMei02.Name = "fldSvcNxMei02"
        Me.fldSvcNxMei02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcNxMei02.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei02.Top = 0.9067422!
        Me.fldSvcNxMei02.Width = 1.40625!
        '
        'fldSvcCD02_01
        '
        Me.fldSvcCD02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_01.CanGrow = False
        Me.fldSvcCD02_01.Height = 0.1875!
        Me.fldSvcCD02_01.Left = 1.802411!
        Me.fldSvcCD02_01.MultiLine = False
        Me.fldSvcCD02_01.Name = "fldSvcCD02_01"
        Me.fldSvcCD02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD02_01.Text = Nothing
        Me.fldSvcCD02_01.Top = 0.9067422!
        Me.fldSvcCD02_01.Width = 0.1770833!
        '
        'fldSvcCD02_02
        '
        Me.fldSvcCD02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_02.CanGrow = False
        Me.fldSvcCD02_02.Height = 0.1875!
        Me.fldSvcCD02_02.Left = 1.979495!
        Me.fldSvcCD02_02.MultiLine = False
        Me.fldSvcCD02_02.Name = "fldSvcCD02_02"
        Me.fldSvcCD02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD02_02.Text = Nothing
        Me.fldSvcCD02_02.Top = 0.9067422!
        Me.fldSvcCD02_02.Width = 0.1770833!
        '
        'fldSvcCD02_03
        '
        Me.fldSvcCD02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_03.CanGrow = False
        Me.fldSvcCD02_03.Height = 0.1875!
        Me.fldSvcCD02_03.Left = 2.156578!
        Me.fldSvcCD02_03.MultiLine = False
        Me.fldSvcCD02_03.Name = "fldSvcCD02_03"
        Me.fldSvcCD02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD02_03.Text = Nothing
        Me.fldSvcCD02_03.Top = 0.9067422!
        Me.fldSvcCD02_03.Width = 0.1770833!
        '
        'fldSvcCD02_04
        '
        Me.fldSvcCD02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_04.CanGrow = False
        Me.fldSvcCD02_04.Height = 0.1875!
        Me.fldSvcCD02_04.Left = 2.333661!
        Me.fldSvcCD02_04.MultiLine = False
        Me.fldSvcCD02_04.Name = "fldSvcCD02_04"
        Me.fldSvcCD02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD02_04.Text = Nothing
        Me.fldSvcCD02_04.Top = 0.9067422!
        Me.fldSvcCD02_04.Width = 0.1770833!
        '
        'fldSvcCD02_05
        '
        Me.fldSvcCD02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_05.CanGrow = False
        Me.fldSvcCD02_05.Height = 0.1875!
        Me.fldSvcCD02_05.Left = 2.510745!
        Me.fldSvcCD02_05.MultiLine = False
        Me.fldSvcCD02_05.Name = "fldSvcCD02_05"
        Me.fldSvcCD02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD02_05.Text = Nothing
        Me.fldSvcCD02_05.Top = 0.9067422!
        Me.fldSvcCD02_05.Width = 0.1770833!
        '
        'fldSvcCD02_06
        '
        Me.fldSvcCD02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_06.CanGrow = False
        Me.fldSvcCD02_06.Height = 0.1875!
        Me.fldSvcCD02_06.Left = 2.687828!
        Me.fldSvcCD02_06.MultiLine = False
        Me.fldSvcCD02_06.Name = "fldSvcCD02_06"
        Me.fldSvcCD02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD02_06.Text = Nothing
        Me.fldSvcCD02_06.Top = 0.9067422!
        Me.fldSvcCD02_06.Width = 0.1770833!
        '
        'fldTns02_01
        '
        Me.fldTns02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns02_01.CanGrow = False
        Me.fldTns02_01.Height = 0.1875!
        Me.fldTns02_01.Left = 2.864911!
        Me.fldTns02_01.MultiLine = False
        Me.fldTns02_01.Name = "fldTns02_01"
        Me.fldTns02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns02_01.Text = Nothing
        Me.fldTns02_01.Top = 0.9067422!
        Me.fldTns02_01.Width = 0.1874514!
        '
        'fldTns02_02
        '
        Me.fldTns02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns02_02.CanGrow = False
        Me.fldTns02_02.Height = 0.1875!
        Me.fldTns02_02.Left = 3.041995!
        Me.fldTns02_02.MultiLine = False
        Me.fldTns02_02.Name = "fldTns02_02"
        Me.fldTns02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns02_02.Text = Nothing
        Me.fldTns02_02.Top = 0.9067422!
        Me.fldTns02_02.Width = 0.1770833!
        '
        'fldTns02_03
        '
        Me.fldTns02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns02_03.CanGrow = False
        Me.fldTns02_03.Height = 0.1875!
        Me.fldTns02_03.Left = 3.219078!
        Me.fldTns02_03.MultiLine = False
        Me.fldTns02_03.Name = "fldTns02_03"
        Me.fldTns02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns02_03.Text = Nothing
        Me.fldTns02_03.Top = 0.9067422!
        Me.fldTns02_03.Width = 0.1770833!
        '
        'fldTns02_04
        '
        Me.fldTns02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns02_04.CanGrow = False
        Me.fldTns02_04.Height = 0.1875!
        Me.fldTns02_04.Left = 3.396161!
        Me.fldTns02_04.MultiLine = False
        Me.fldTns02_04.Name = "fldTns02_04"
        Me.fldTns02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns02_04.Text = Nothing
        Me.fldTns02_04.Top = 0.9067422!
        Me.fldTns02_04.Width = 0.1770833!
        '
        'fldCnt02_01
        '
        Me.fldCnt02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt02_01.CanGrow = False
        Me.fldCnt02_01.Height = 0.1875!
        Me.fldCnt02_01.Left = 3.573245!
        Me.fldCnt02_01.MultiLine = False
        Me.fldCnt02_01.Name = "fldCnt02_01"
        Me.fldCnt02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCnt02_01.Text = Nothing
        Me.fldCnt02_01.Top = 0.9067422!
        Me.fldCnt02_01.Width = 0.1873851!
        '
        'fldCnt02_02
        '
        Me.fldCnt02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt02_02.CanGrow = False
        Me.fldCnt02_02.Height = 0.1875!
        Me.fldCnt02_02.Left = 3.750328!
        Me.fldCnt02_02.MultiLine = False
        Me.fldCnt02_02.Name = "fldCnt02_02"
        Me.fldCnt02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCnt02_02.Text = Nothing
        Me.fldCnt02_02.Top = 0.9067422!
        Me.fldCnt02_02.Width = 0.1770833!
        '
        'fldSvcTns02_01
        '
        Me.fldSvcTns02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_01.CanGrow = False
        Me.fldSvcTns02_01.Height = 0.1875!
        Me.fldSvcTns02_01.Left = 3.927411!
        Me.fldSvcTns02_01.MultiLine = False
        Me.fldSvcTns02_01.Name = "fldSvcTns02_01"
        Me.fldSvcTns02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns02_01.Text = Nothing
        Me.fldSvcTns02_01.Top = 0.9067422!
        Me.fldSvcTns02_01.Width = 0.1875499!
        '
        'fldSvcTns02_02
        '
        Me.fldSvcTns02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_02.CanGrow = False
        Me.fldSvcTns02_02.Height = 0.1875!
        Me.fldSvcTns02_02.Left = 4.104495!
        Me.fldSvcTns02_02.MultiLine = False
        Me.fldSvcTns02_02.Name = "fldSvcTns02_02"
        Me.fldSvcTns02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns02_02.Text = Nothing
        Me.fldSvcTns02_02.Top = 0.9067422!
        Me.fldSvcTns02_02.Width = 0.1770833!
        '
        'fldSvcTns02_03
        '
        Me.fldSvcTns02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_03.CanGrow = False
        Me.fldSvcTns02_03.Height = 0.1875!
        Me.fldSvcTns02_03.Left = 4.281578!
        Me.fldSvcTns02_03.MultiLine = False
        Me.fldSvcTns02_03.Name = "fldSvcTns02_03"
        Me.fldSvcTns02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns02_03.Text = Nothing
        Me.fldSvcTns02_03.Top = 0.9067422!
        Me.fldSvcTns02_03.Width = 0.1770833!
        '
        'fldSvcTns02_04
        '
        Me.fldSvcTns02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_04.CanGrow = False
        Me.fldSvcTns02_04.Height = 0.1875!
    End Sub

#End Region

End Class
