Partial Public Class AReportSJ111_04

	Inherits DataDynamics.ActiveReports.ActiveReport

	'----- '22/03/17 -----------------------------------------------------------------------↓
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart4()
		'
		' 注意: この手順は、Microsoft Windows フォーム デザイナで必要です。
		' 変更するには、フォーム デザイナを使用してください。
		'
		Me.fldRyoFtnSumS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
		Me.fldRyoFtnSumS.Text = "999,999,999"
		Me.fldRyoFtnSumS.Top = 3.930316!
		Me.fldRyoFtnSumS.Width = 0.7395833!
		'
		'fldJctJseSumS
		'
		Me.fldJctJseSumS.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJctJseSumS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldJctJseSumS.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJctJseSumS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldJctJseSumS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
		Me.fldJctJseSumS.CanGrow = False
		Me.fldJctJseSumS.Height = 0.2708333!
		Me.fldJctJseSumS.Left = 6.541044!
		Me.fldJctJseSumS.MultiLine = False
		Me.fldJctJseSumS.Name = "fldJctJseSumS"
		Me.fldJctJseSumS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJseSumS.Text = "9,999,999"
		Me.fldJctJseSumS.Top = 3.930316!
		Me.fldJctJseSumS.Width = 0.6458333!
		'
		'Label63
		'
		Me.Label63.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.Label63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label63.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.Label63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label63.Height = 0.2708333!
		Me.Label63.HyperLink = Nothing
		Me.Label63.Left = 0.4055118!
		Me.Label63.Name = "Label63"
		Me.Label63.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
		Me.Label63.Text = "特定障害者特別給付費"
		Me.Label63.Top = 4.201181!
		Me.Label63.Width = 2.438488!
		'
		'fldCntTkf
		'
		Me.fldCntTkf.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldCntTkf.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldCntTkf.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldCntTkf.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldCntTkf.CanGrow = False
		Me.fldCntTkf.Height = 0.2708333!
		Me.fldCntTkf.Left = 2.844!
		Me.fldCntTkf.MultiLine = False
		Me.fldCntTkf.Name = "fldCntTkf"
		Me.fldCntTkf.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
		Me.fldCntTkf.Text = "999"
		Me.fldCntTkf.Top = 4.2!
		Me.fldCntTkf.Width = 0.7395833!
		'
		'Label64
		'
		Me.Label64.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.Label64.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.Label64.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.Label64.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label64.Height = 0.2708333!
		Me.Label64.HyperLink = Nothing
		Me.Label64.Left = 3.584!
		Me.Label64.Name = "Label64"
		Me.Label64.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
		Me.Label64.Text = Nothing
		Me.Label64.Top = 4.2!
		Me.Label64.Width = 0.7395833!
		'
		'fldHiyouTkf
		'
		Me.fldHiyouTkf.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldHiyouTkf.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldHiyouTkf.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldHiyouTkf.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldHiyouTkf.CanGrow = False
		Me.fldHiyouTkf.Height = 0.2708333!
		Me.fldHiyouTkf.Left = 4.324!
		Me.fldHiyouTkf.MultiLine = False
		Me.fldHiyouTkf.Name = "fldHiyouTkf"
		Me.fldHiyouTkf.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
		Me.fldHiyouTkf.Text = "999,999,999"
		Me.fldHiyouTkf.Top = 4.2!
		Me.fldHiyouTkf.Width = 0.7395833!
		'
		'fldKyfRecTkf
		'
		Me.fldKyfRecTkf.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldKyfRecTkf.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldKyfRecTkf.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldKyfRecTkf.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldKyfRecTkf.CanGrow = False
		Me.fldKyfRecTkf.Height = 0.2708333!
		Me.fldKyfRecTkf.Left = 5.062!
		Me.fldKyfRecTkf.MultiLine = False
		Me.fldKyfRecTkf.Name = "fldKyfRecTkf"
		Me.fldKyfRecTkf.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
		Me.fldKyfRecTkf.Text = "999,999,999"
		Me.fldKyfRecTkf.Top = 4.2!
		Me.fldKyfRecTkf.Width = 0.7395833!
		'
		'fldRiyouFtnTkf
		'
		Me.fldRiyouFtnTkf.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldRiyouFtnTkf.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldRiyouFtnTkf.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldRiyouFtnTkf.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldRiyouFtnTkf.CanGrow = False
		Me.fldRiyouFtnTkf.Height = 0.2708333!
		Me.fldRiyouFtnTkf.Left = 5.063386!
		Me.fldRiyouFtnTkf.MultiLine = False
		Me.fldRiyouFtnTkf.Name = "fldRiyouFtnTkf"
		Me.fldRiyouFtnTkf.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
		Me.fldRiyouFtnTkf.Text = Nothing
		Me.fldRiyouFtnTkf.Top = 4.2!
		Me.fldRiyouFtnTkf.Width = 0.7395833!
		'
		'fldSyafukuTkf
		'
		Me.fldSyafukuTkf.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldSyafukuTkf.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldSyafukuTkf.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldSyafukuTkf.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldSyafukuTkf.CanGrow = False
		Me.fldSyafukuTkf.Height = 0.2708333!
		Me.fldSyafukuTkf.Left = 5.801575!
		Me.fldSyafukuTkf.MultiLine = False
		Me.fldSyafukuTkf.Name = "fldSyafukuTkf"
		Me.fldSyafukuTkf.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
		Me.fldSyafukuTkf.Text = Nothing
		Me.fldSyafukuTkf.Top = 4.200001!
		Me.fldSyafukuTkf.Width = 0.7395833!
		'
		'fldJctJseTkf
		'
		Me.fldJctJseTkf.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJctJseTkf.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldJctJseTkf.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJctJseTkf.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldJctJseTkf.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJctJseTkf.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldJctJseTkf.CanGrow = False
		Me.fldJctJseTkf.Height = 0.2708333!
		Me.fldJctJseTkf.Left = 6.541044!
		Me.fldJctJseTkf.MultiLine = False
		Me.fldJctJseTkf.Name = "fldJctJseTkf"
		Me.fldJctJseTkf.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJseTkf.Text = "9,999,999"
		Me.fldJctJseTkf.Top = 4.2!
		Me.fldJctJseTkf.Width = 0.6458333!
		'
		'Label65
		'
		Me.Label65.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.Label65.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label65.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.Label65.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label65.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.Label65.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label65.Height = 0.2708333!
		Me.Label65.HyperLink = Nothing
		Me.Label65.Left = 0.4059055!
		Me.Label65.Name = "Label65"
		Me.Label65.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
		Me.Label65.Text = "合　　　計"
		Me.Label65.Top = 4.475591!
		Me.Label65.Width = 2.438095!
		'
		'fldCntSumG
		'
		Me.fldCntSumG.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldCntSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldCntSumG.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldCntSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldCntSumG.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldCntSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldCntSumG.CanGrow = False
		Me.fldCntSumG.Height = 0.2708333!
		Me.fldCntSumG.Left = 2.844!
		Me.fldCntSumG.MultiLine = False
		Me.fldCntSumG.Name = "fldCntSumG"
		Me.fldCntSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
		Me.fldCntSumG.Text = "999"
		Me.fldCntSumG.Top = 4.476!
		Me.fldCntSumG.Width = 0.7395833!
		'
		'fldTanisuSumG
		'
		Me.fldTanisuSumG.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldTanisuSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldTanisuSumG.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldTanisuSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTanisuSumG.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldTanisuSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldTanisuSumG.CanGrow = False
		Me.fldTanisuSumG.Height = 0.2708333!
		Me.fldTanisuSumG.Left = 3.584!
		Me.fldTanisuSumG.MultiLine = False
		Me.fldTanisuSumG.Name = "fldTanisuSumG"
		Me.fldTanisuSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
		Me.fldTanisuSumG.Text = "999,999,999"
		Me.fldTanisuSumG.Top = 4.476!
		Me.fldTanisuSumG.Width = 0.7395833!
		'
		'fldHiyouSumG
		'
		Me.fldHiyouSumG.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldHiyouSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldHiyouSumG.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldHiyouSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldHiyouSumG.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldHiyouSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldHiyouSumG.CanGrow = False
		Me.fldHiyouSumG.Height = 0.2708333!
		Me.fldHiyouSumG.Left = 4.324!
		Me.fldHiyouSumG.MultiLine = False
		Me.fldHiyouSumG.Name = "fldHiyouSumG"
		Me.fldHiyouSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
		Me.fldHiyouSumG.Text = "999,999,999"
		Me.fldHiyouSumG.Top = 4.476!
		Me.fldHiyouSumG.Width = 0.7395833!
		'
		'fldKyfRecSumG
		'
		Me.fldKyfRecSumG.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldKyfRecSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldKyfRecSumG.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldKyfRecSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldKyfRecSumG.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldKyfRecSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldKyfRecSumG.CanGrow = False
		Me.fldKyfRecSumG.Height = 0.2708333!
		Me.fldKyfRecSumG.Left = 5.062!
		Me.fldKyfRecSumG.MultiLine = False
		Me.fldKyfRecSumG.Name = "fldKyfRecSumG"
		Me.fldKyfRecSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
		Me.fldKyfRecSumG.Text = "999,999,999"
		Me.fldKyfRecSumG.Top = 4.476!
		Me.fldKyfRecSumG.Width = 0.7395833!
		'
		'fldRyoFtnSumG
		'
		Me.fldRyoFtnSumG.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldRyoFtnSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldRyoFtnSumG.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldRyoFtnSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldRyoFtnSumG.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldRyoFtnSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldRyoFtnSumG.CanGrow = False
		Me.fldRyoFtnSumG.Height = 0.2708333!
		Me.fldRyoFtnSumG.Left = 5.801739!
		Me.fldRyoFtnSumG.MultiLine = False
		Me.fldRyoFtnSumG.Name = "fldRyoFtnSumG"
		Me.fldRyoFtnSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
		Me.fldRyoFtnSumG.Text = "999,999,999"
		Me.fldRyoFtnSumG.Top = 4.475591!
		Me.fldRyoFtnSumG.Width = 0.7395833!
		'
		'fldJctJseSumG
		'
		Me.fldJctJseSumG.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJctJseSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldJctJseSumG.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJctJseSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldJctJseSumG.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJctJseSumG.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldJctJseSumG.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJctJseSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldJctJseSumG.CanGrow = False
		Me.fldJctJseSumG.Height = 0.2708333!
		Me.fldJctJseSumG.Left = 6.541322!
		Me.fldJctJseSumG.MultiLine = False
		Me.fldJctJseSumG.Name = "fldJctJseSumG"
		Me.fldJctJseSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJseSumG.Text = "9,999,999"
		Me.fldJctJseSumG.Top = 4.475591!
		Me.fldJctJseSumG.Width = 0.6458333!
		'
		'Line2
		'
		Me.Line2.Height = 0.2649601!
		Me.Line2.Left = 5.801575!
		Me.Line2.LineWeight = 1.0!
		Me.Line2.Name = "Line2"
		Me.Line2.Top = 3.38189!
		Me.Line2.Width = 0.7338576!
		Me.Line2.X1 = 5.801575!
		Me.Line2.X2 = 6.535433!
		Me.Line2.Y1 = 3.64685!
		Me.Line2.Y2 = 3.38189!
		'
		'Line5
		'
		Me.Line5.Height = 0.2519691!
		Me.Line5.Left = 5.801395!
		Me.Line5.LineWeight = 1.0!
		Me.Line5.Name = "Line5"
		Me.Line5.Top = 3.65748!
		Me.Line5.Width = 0.7340379!
		Me.Line5.X1 = 5.801395!
		Me.Line5.X2 = 6.535433!
		Me.Line5.Y1 = 3.909449!
		Me.Line5.Y2 = 3.65748!
		'
		'Line4
		'
		Me.Line4.Height = 0.2637801!
		Me.Line4.Left = 3.573!
		Me.Line4.LineWeight = 1.0!
		Me.Line4.Name = "Line4"
		Me.Line4.Top = 4.20822!
		Me.Line4.Width = 0.7392721!
		Me.Line4.X1 = 3.573!
		Me.Line4.X2 = 4.312272!
		Me.Line4.Y1 = 4.472!
		Me.Line4.Y2 = 4.20822!
		'
		'Line7
		'
		Me.Line7.Height = 0.2637801!
		Me.Line7.Left = 5.801575!
		Me.Line7.LineWeight = 1.0!
		Me.Line7.Name = "Line7"
		Me.Line7.Top = 4.208661!
		Me.Line7.Width = 0.729167!
		Me.Line7.X1 = 5.801575!
		Me.Line7.X2 = 6.530742!
		Me.Line7.Y1 = 4.472441!
		Me.Line7.Y2 = 4.208661!
		'
		'PageHeader
		'
		Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label26, Me.Label66, Me.Label20, Me.Label21, Me.fldJgyNo_01, Me.fldJgyNo_02, Me.fldJgyNo_03, Me.fldJgyNo_04, Me.fldJgyNo_05, Me.fldJgyNo_06, Me.fldJgyNo_07, Me.fldJgyNo_08, Me.fldJgyNo_09, Me.fldJgyNo_10, Me.Label22, Me.Label23, Me.Label24, Me.fldJgyPostCD, Me.Label27, Me.Label28, Me.fldYear1, Me.Label29, Me.fldMonth1, Me.Label30, Me.fldDay1, Me.Label31, Me.Label32, Me.Label33, Me.fldSyucyouMei, Me.Label50, Me.fldJgyAddress, Me.fldJgyTelephone, Me.fldJgyMei, Me.Label25, Me.fldJgyKanrisyaMei, Me.Label17, Me.fldYear2_01, Me.fldYear2_02, Me.Label18, Me.fldMonth2_01, Me.fldMonth2_02, Me.Label19, Me.Label4, Me.Label58, Me.Label59, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.fldSeikyuSumH1_01, Me.fldSeikyuSumH1_02, Me.fldSeikyuSumH1_03, Me.fldSeikyuSumH1_04, Me.fldSeikyuSumH1_05, Me.fldSeikyuSumH1_06, Me.fldSeikyuSumH1_07, Me.fldSeikyuSumH1_08, Me.fldSeikyuSumH1_09, Me.CrossSectionBox1})
		Me.PageHeader.Height = 4.909449!
		Me.PageHeader.Name = "PageHeader"
		'
		'Label26
		'
		Me.Label26.Height = 0.2500492!
		Me.Label26.HyperLink = Nothing
		Me.Label26.Left = 1.69685!
		Me.Label26.Name = "Label26"
		Me.Label26.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 16pt; font-weight: bold; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.Label26.Text = "介護給付費・訓練等給付費等請求書"
		Me.Label26.Top = 0.4055118!
		Me.Label26.Width = 3.729167!
		'
		'Label66
		'
		Me.Label66.Height = 0.1979167!
		Me.Label66.HyperLink = Nothing
		Me.Label66.Left = 0.1144357!
		Me.Label66.Name = "Label66"
		Me.Label66.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.Label66.Text = "(様式第一)"
		Me.Label66.Top = 0.0!
		Me.Label66.Width = 0.7916667!
		'
		'Label20
		'
		Me.Label20.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.Label20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label20.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.Label20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label20.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.Label20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label20.Height = 2.510417!
		Me.Label20.HyperLink = Nothing
		Me.Label20.Left = 3.176378!
		Me.Label20.Name = "Label20"
		Me.Label20.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
		Me.Label20.Text = "請" & vbCrLf & "求" & vbCrLf & "事" & vbCrLf & "業" & vbCrLf & "者"
		Me.Label20.Top = 1.239764!
		Me.Label20.Width = 0.28125!
		'
		'Label21
		'
		Me.Label21.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.Label21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label21.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.Label21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label21.Height = 0.2291667!
		Me.Label21.HyperLink = Nothing
		Me.Label21.Left = 3.457628!
		Me.Label21.Name = "Label21"
		Me.Label21.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
		Me.Label21.Text = "指定事業所番号"
		Me.Label21.Top = 1.239764!
		Me.Label21.Width = 0.8541667!
		'
		'fldJgyNo_01
		'
		Me.fldJgyNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJgyNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldJgyNo_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJgyNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldJgyNo_01.CanGrow = False
		Me.fldJgyNo_01.Height = 0.2291667!
		Me.fldJgyNo_01.Left = 4.311795!
		Me.fldJgyNo_01.MultiLine = False
		Me.fldJgyNo_01.Name = "fldJgyNo_01"
		Me.fldJgyNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJgyNo_01.Text = "9"
		Me.fldJgyNo_01.Top = 1.239764!
		Me.fldJgyNo_01.Width = 0.2811182!
		'
		'fldJgyNo_02
		'
		Me.fldJgyNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJgyNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
		Me.fldJgyNo_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJgyNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldJgyNo_02.CanGrow = False
		Me.fldJgyNo_02.Height = 0.2291667!
		Me.fldJgyNo_02.Left = 4.592914!
		Me.fldJgyNo_02.MultiLine = False
		Me.fldJgyNo_02.Name = "fldJgyNo_02"
		Me.fldJgyNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJgyNo_02.Text = "9"
		Me.fldJgyNo_02.Top = 1.239764!
		Me.fldJgyNo_02.Width = 0.2708333!
		'
		'fldJgyNo_03
		'
		Me.fldJgyNo_03.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJgyNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
		Me.fldJgyNo_03.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJgyNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldJgyNo_03.CanGrow = False
		Me.fldJgyNo_03.Height = 0.2291667!
		Me.fldJgyNo_03.Left = 4.863747!
		Me.fldJgyNo_03.MultiLine = False
		Me.fldJgyNo_03.Name = "fldJgyNo_03"
		Me.fldJgyNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJgyNo_03.Text = "9"
		Me.fldJgyNo_03.Top = 1.239764!
		Me.fldJgyNo_03.Width = 0.2708333!
		'
		'fldJgyNo_04
		'
		Me.fldJgyNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJgyNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
		Me.fldJgyNo_04.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJgyNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldJgyNo_04.CanGrow = False
		Me.fldJgyNo_04.Height = 0.2291667!
		Me.fldJgyNo_04.Left = 5.13458!
		Me.fldJgyNo_04.MultiLine = False
		Me.fldJgyNo_04.Name = "fldJgyNo_04"
		Me.fldJgyNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJgyNo_04.Text = "9"
		Me.fldJgyNo_04.Top = 1.239764!
		Me.fldJgyNo_04.Width = 0.2708333!
		'
		'fldJgyNo_05
		'
		Me.fldJgyNo_05.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJgyNo_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
		Me.fldJgyNo_05.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJgyNo_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldJgyNo_05.CanGrow = False
		Me.fldJgyNo_05.Height = 0.2291667!
		Me.fldJgyNo_05.Left = 5.405414!
		Me.fldJgyNo_05.MultiLine = False
		Me.fldJgyNo_05.Name = "fldJgyNo_05"
		Me.fldJgyNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJgyNo_05.Text = "9"
		Me.fldJgyNo_05.Top = 1.239764!
		Me.fldJgyNo_05.Width = 0.2708333!
		'
		'fldJgyNo_06
		'
		Me.fldJgyNo_06.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJgyNo_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
		Me.fldJgyNo_06.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJgyNo_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldJgyNo_06.CanGrow = False
		Me.fldJgyNo_06.Height = 0.2291667!
		Me.fldJgyNo_06.Left = 5.676247!
		Me.fldJgyNo_06.MultiLine = False
		Me.fldJgyNo_06.Name = "fldJgyNo_06"
		Me.fldJgyNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJgyNo_06.Text = "9"
		Me.fldJgyNo_06.Top = 1.239764!
		Me.fldJgyNo_06.Width = 0.2708333!
		'
		'fldJgyNo_07
		'
		Me.fldJgyNo_07.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJgyNo_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
		Me.fldJgyNo_07.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJgyNo_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldJgyNo_07.CanGrow = False
		Me.fldJgyNo_07.Height = 0.2291667!
		Me.fldJgyNo_07.Left = 5.94708!
		Me.fldJgyNo_07.MultiLine = False
		Me.fldJgyNo_07.Name = "fldJgyNo_07"
		Me.fldJgyNo_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJgyNo_07.Text = "9"
		Me.fldJgyNo_07.Top = 1.239764!
		Me.fldJgyNo_07.Width = 0.2708333!
		'
		'fldJgyNo_08
		'
		Me.fldJgyNo_08.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJgyNo_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
		Me.fldJgyNo_08.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJgyNo_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldJgyNo_08.CanGrow = False
		Me.fldJgyNo_08.Height = 0.2291667!
		Me.fldJgyNo_08.Left = 6.217914!
		Me.fldJgyNo_08.MultiLine = False
		Me.fldJgyNo_08.Name = "fldJgyNo_08"
		Me.fldJgyNo_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJgyNo_08.Text = "9"
		Me.fldJgyNo_08.Top = 1.239764!
		Me.fldJgyNo_08.Width = 0.2708333!
		'
		'fldJgyNo_09
		'
		Me.fldJgyNo_09.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJgyNo_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
		Me.fldJgyNo_09.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJgyNo_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldJgyNo_09.CanGrow = False
		Me.fldJgyNo_09.Height = 0.2291667!
		Me.fldJgyNo_09.Left = 6.488747!
		Me.fldJgyNo_09.MultiLine = False
		Me.fldJgyNo_09.Name = "fldJgyNo_09"
		Me.fldJgyNo_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJgyNo_09.Text = "9"
		Me.fldJgyNo_09.Top = 1.239764!
		Me.fldJgyNo_09.Width = 0.2708333!
		'
		'fldJgyNo_10
		'
		Me.fldJgyNo_10.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJgyNo_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
		Me.fldJgyNo_10.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJgyNo_10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldJgyNo_10.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJgyNo_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldJgyNo_10.CanGrow = False
		Me.fldJgyNo_10.Height = 0.2291667!
		Me.fldJgyNo_10.Left = 6.75958!
		Me.fldJgyNo_10.MultiLine = False
		Me.fldJgyNo_10.Name = "fldJgyNo_10"
		Me.fldJgyNo_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJgyNo_10.Text = "9"
		Me.fldJgyNo_10.Top = 1.239764!
		Me.fldJgyNo_10.Width = 0.2813652!
		'
		'Label22
		'
		Me.Label22.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.Label22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label22.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.Label22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label22.Height = 0.90625!
		Me.Label22.HyperLink = Nothing
		Me.Label22.Left = 3.457628!
		Me.Label22.Name = "Label22"
		Me.Label22.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
		Me.Label22.Text = "住　所" & vbCrLf & "（所在地）"
		Me.Label22.Top = 1.46893!
		Me.Label22.Width = 0.8541667!
		'
		'Label23
		'
		Me.Label23.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.Label23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label23.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.Label23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label23.Height = 0.2291667!
		Me.Label23.HyperLink = Nothing
		Me.Label23.Left = 3.457628!
		Me.Label23.Name = "Label23"
		Me.Label23.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
		Me.Label23.Text = "電話番号"
		Me.Label23.Top = 2.37518!
		Me.Label23.Width = 0.8541667!
		'
		'Label24
		'
		Me.Label24.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.Label24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label24.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.Label24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label24.Height = 0.6979167!
		Me.Label24.HyperLink = Nothing
		Me.Label24.Left = 3.457628!
		Me.Label24.Name = "Label24"
		Me.Label24.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
		Me.Label24.Text = "名　称"
		Me.Label24.Top = 2.604347!
		Me.Label24.Width = 0.8541667!
		'
		'fldJgyPostCD
		'
		Me.fldJgyPostCD.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJgyPostCD.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldJgyPostCD.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJgyPostCD.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldJgyPostCD.CanGrow = False
		Me.fldJgyPostCD.Height = 0.1770833!
		Me.fldJgyPostCD.Left = 4.520129!
		Me.fldJgyPostCD.MultiLine = False
		Me.fldJgyPostCD.Name = "fldJgyPostCD"
		Me.fldJgyPostCD.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: top; ddo-char-set: 1"
		Me.fldJgyPostCD.Text = "１２３４５６７８９●１２３４５６"
		Me.fldJgyPostCD.Top = 1.46893!
		Me.fldJgyPostCD.Width = 2.520817!
		'
		'Label27
		'
		Me.Label27.Height = 0.2395833!
		Me.Label27.HyperLink = Nothing
		Me.Label27.Left = 5.707612!
		Me.Label27.Name = "Label27"
		Me.Label27.Style = "font-family: 'ＭＳ 明朝'; font-size: 11pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.Label27.Text = "年"
		Me.Label27.Top = 0.7916667!
		Me.Label27.Width = 0.1875!
		'
		'Label28
		'
		Me.Label28.Height = 0.2395833!
		Me.Label28.HyperLink = Nothing
		Me.Label28.Left = 4.957612!
		Me.Label28.Name = "Label28"
		Me.Label28.Style = "font-family: 'ＭＳ 明朝'; font-size: 11pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.Label28.Text = "平成"
		Me.Label28.Top = 0.7916667!
		Me.Label28.Width = 0.375!
		'
		'fldYear1
		'
		Me.fldYear1.CanGrow = False
		Me.fldYear1.Height = 0.2395833!
		Me.fldYear1.Left = 5.332612!
		Me.fldYear1.MultiLine = False
		Me.fldYear1.Name = "fldYear1"
		Me.fldYear1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
		Me.fldYear1.Text = "８８"
		Me.fldYear1.Top = 0.7916667!
		Me.fldYear1.Width = 0.375!
		'
		'Label29
		'
		Me.Label29.Height = 0.2395833!
		Me.Label29.HyperLink = Nothing
		Me.Label29.Left = 6.270112!
		Me.Label29.Name = "Label29"
		Me.Label29.Style = "font-family: 'ＭＳ 明朝'; font-size: 11pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.Label29.Text = "月"
		Me.Label29.Top = 0.7916667!
		Me.Label29.Width = 0.1875!
		'
		'fldMonth1
		'
		Me.fldMonth1.CanGrow = False
		Me.fldMonth1.Height = 0.2395833!
		Me.fldMonth1.Left = 5.895112!
		Me.fldMonth1.MultiLine = False
		Me.fldMonth1.Name = "fldMonth1"
		Me.fldMonth1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
		Me.fldMonth1.Text = "８８"
		Me.fldMonth1.Top = 0.7916667!
		Me.fldMonth1.Width = 0.375!
		'
		'Label30
		'
		Me.Label30.Height = 0.2395833!
		Me.Label30.HyperLink = Nothing
		Me.Label30.Left = 6.832612!
		Me.Label30.Name = "Label30"
		Me.Label30.Style = "font-family: 'ＭＳ 明朝'; font-size: 11pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.Label30.Text = "日"
		Me.Label30.Top = 0.7916667!
		Me.Label30.Width = 0.1875!
		'
		'fldDay1
		'
		Me.fldDay1.CanGrow = False
		Me.fldDay1.Height = 0.2395833!
		Me.fldDay1.Left = 6.457612!
		Me.fldDay1.MultiLine = False
		Me.fldDay1.Name = "fldDay1"
		Me.fldDay1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
		Me.fldDay1.Text = "８８"
		Me.fldDay1.Top = 0.7916667!
		Me.fldDay1.Width = 0.375!
		'
		'Label31
		'
		Me.Label31.Height = 0.2395833!
		Me.Label31.HyperLink = Nothing
		Me.Label31.Left = 0.3221949!
		Me.Label31.Name = "Label31"
		Me.Label31.Style = "font-family: 'ＭＳ 明朝'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.Label31.Text = "（ 請 求 先 ）"
		Me.Label31.Top = 0.96875!
		Me.Label31.Width = 1.197884!
		'
		'Label32
		'
		Me.Label32.Height = 0.1978513!
		Me.Label32.HyperLink = Nothing
		Me.Label32.Left = 2.728347!
		Me.Label32.Name = "Label32"
		Me.Label32.Style = "font-family: 'ＭＳ 明朝'; font-size: 12pt; text-align: center; vertical-align: bottom; ddo-char-set: 1"
		Me.Label32.Text = "殿"
		Me.Label32.Top = 2.239764!
		Me.Label32.Width = 0.1873031!
		'
		'Label33
		'
		Me.Label33.Height = 0.1979167!
		Me.Label33.HyperLink = Nothing
		Me.Label33.Left = 0.4055283!
		Me.Label33.Name = "Label33"
		Me.Label33.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: left; vertical-align: middle; ddo-char-set: 1"
		Me.Label33.Text = "下記のとおり請求します。"
		Me.Label33.Top = 3.364583!
		Me.Label33.Width = 1.583333!
		'
		'fldSyucyouMei
		'
		Me.fldSyucyouMei.CanGrow = False
		Me.fldSyucyouMei.Height = 0.5196851!
		Me.fldSyucyouMei.Left = 0.4055118!
		Me.fldSyucyouMei.Name = "fldSyucyouMei"
		Me.fldSyucyouMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: bottom; ddo-char-set: 1"
		Me.fldSyucyouMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９"
		Me.fldSyucyouMei.Top = 1.917323!
		Me.fldSyucyouMei.Width = 2.244094!
		'
		'Label50
		'
		Me.Label50.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.Label50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label50.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.Label50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label50.Height = 0.1770833!
		Me.Label50.HyperLink = Nothing
		Me.Label50.Left = 4.311795!
		Me.Label50.Name = "Label50"
		Me.Label50.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: top"
		Me.Label50.Text = "〒"
		Me.Label50.Top = 1.46893!
		Me.Label50.Width = 0.2083333!
		'
		'fldJgyAddress
		'
		Me.fldJgyAddress.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJgyAddress.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldJgyAddress.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.fldJgyAddress.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldJgyAddress.CanGrow = False
		Me.fldJgyAddress.Height = 0.7291667!
		Me.fldJgyAddress.Left = 4.311795!
		Me.fldJgyAddress.Name = "fldJgyAddress"
		Me.fldJgyAddress.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set: 1"
		Me.fldJgyAddress.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４"
		Me.fldJgyAddress.Top = 1.646014!
		Me.fldJgyAddress.Width = 2.72915!
		'
		'fldJgyTelephone
		'
		Me.fldJgyTelephone.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
	End Sub
	'----- '22/03/17 -----------------------------------------------------------------------↑

End Class
