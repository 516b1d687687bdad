Imports System.ComponentModel

Partial Public Class AReportSJ121_03
	Inherits DataDynamics.ActiveReports.ActiveReport

	#Region "デザイナで生成されたコード"

	'** 注意: このプロシージャはデザイナで必要です。
	'** 変更にはデザイナを使ってください。
	'** コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart25()
		Me.fldJgyMeiK.Name = "fldJgyMeiK"
		Me.fldJgyMeiK.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; vertical-align: middle; ddo-char-set: 1"
		Me.fldJgyMeiK.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９"
		Me.fldJgyMeiK.Top = 3.302083!
		Me.fldJgyMeiK.Width = 4.5625!
		Me.LabelYoshiki.Height = 0.1979167!
		Me.LabelYoshiki.HyperLink = Nothing
		Me.LabelYoshiki.Left = 0.1139437!
		Me.LabelYoshiki.Name = "LabelYoshiki"
		Me.LabelYoshiki.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle; ddo-char-set:" &
   " 1"
		Me.LabelYoshiki.Text = "(様式第二)"
		Me.LabelYoshiki.Top = 0!
		Me.LabelYoshiki.Width = 0.7916667!
		Me.CrossSectionBox1.Bottom = 0.4984251!
		Me.CrossSectionBox1.Left = 0.02955011!
		Me.CrossSectionBox1.LineWeight = 1!
		Me.CrossSectionBox1.Name = "CrossSectionBox1"
		Me.CrossSectionBox1.Right = 6.96!
		Me.CrossSectionBox1.Top = 0.2100524!
		Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label179, Me.Label180, Me.Label181, Me.Label182, Me.Label183, Me.fldTkfNgk_01, Me.fldTkfNgk_02, Me.fldTkfNgk_03, Me.fldTkfNgk_04, Me.fldTkfNis_01, Me.fldTkfNis_02, Me.fldTkfScySky_01, Me.fldTkfScySky_02, Me.fldTkfScySky_03, Me.fldTkfScySky_04, Me.fldTkfScySky_05, Me.fldTkfSgk_01, Me.fldTkfSgk_02, Me.fldTkfSgk_03, Me.fldTkfSgk_04, Me.fldTkfSgk_05, Me.fldPageCnt_01, Me.fldPageCnt_02, Me.Label184, Me.fldPageNo_01, Me.fldPageNo_02, Me.Label185})
		Me.PageFooter.Height = 0.5312499!
		Me.PageFooter.Name = "PageFooter"
		Me.Label179.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label179.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label179.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label179.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label179.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label179.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label179.Height = 0.375!
		Me.Label179.HyperLink = Nothing
		Me.Label179.Left = 0.2074803!
		Me.Label179.Name = "Label179"
		Me.Label179.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
		Me.Label179.Text = "特定障害者特別給付費"
		Me.Label179.Top = 0.03149607!
		Me.Label179.Width = 1.239583!
		Me.Label180.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label180.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label180.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label180.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label180.Height = 0.1875!
		Me.Label180.HyperLink = Nothing
		Me.Label180.Left = 1.447064!
		Me.Label180.Name = "Label180"
		Me.Label180.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
		Me.Label180.Text = "算定日額"
		Me.Label180.Top = 0.03149607!
		Me.Label180.Width = 0.7083333!
		Me.Label181.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label181.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label181.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label181.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label181.Height = 0.1875!
		Me.Label181.HyperLink = Nothing
		Me.Label181.Left = 2.155397!
		Me.Label181.Name = "Label181"
		Me.Label181.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
		Me.Label181.Text = "日数"
		Me.Label181.Top = 0.03149607!
		Me.Label181.Width = 0.3541667!
		Me.Label182.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label182.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label182.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label182.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label182.Height = 0.1875!
		Me.Label182.HyperLink = Nothing
		Me.Label182.Left = 2.509564!
		Me.Label182.Name = "Label182"
		Me.Label182.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
		Me.Label182.Text = "給付費請求額"
		Me.Label182.Top = 0.03149607!
		Me.Label182.Width = 0.8854167!
		Me.Label183.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label183.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label183.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label183.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label183.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label183.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label183.Height = 0.1875!
		Me.Label183.HyperLink = Nothing
		Me.Label183.Left = 3.39498!
		Me.Label183.Name = "Label183"
		Me.Label183.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
		Me.Label183.Text = "実費算定額"
		Me.Label183.Top = 0.03149607!
		Me.Label183.Width = 0.8854167!
		Me.fldTkfNgk_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfNgk_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldTkfNgk_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfNgk_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldTkfNgk_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfNgk_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfNgk_01.CanGrow = False
		Me.fldTkfNgk_01.Height = 0.1875!
		Me.fldTkfNgk_01.Left = 1.447064!
		Me.fldTkfNgk_01.MultiLine = False
		Me.fldTkfNgk_01.Name = "fldTkfNgk_01"
		Me.fldTkfNgk_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
   ": 1"
		Me.fldTkfNgk_01.Text = "99"
		Me.fldTkfNgk_01.Top = 0.2189961!
		Me.fldTkfNgk_01.Width = 0.1875818!
		Me.fldTkfNgk_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfNgk_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldTkfNgk_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfNgk_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfNgk_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfNgk_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfNgk_02.CanGrow = False
		Me.fldTkfNgk_02.Height = 0.1875!
		Me.fldTkfNgk_02.Left = 1.624147!
		Me.fldTkfNgk_02.MultiLine = False
		Me.fldTkfNgk_02.Name = "fldTkfNgk_02"
		Me.fldTkfNgk_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
   ": 1"
		Me.fldTkfNgk_02.Text = Nothing
		Me.fldTkfNgk_02.Top = 0.2189961!
		Me.fldTkfNgk_02.Width = 0.1770833!
		Me.fldTkfNgk_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfNgk_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldTkfNgk_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfNgk_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfNgk_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfNgk_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfNgk_03.CanGrow = False
		Me.fldTkfNgk_03.Height = 0.1875!
		Me.fldTkfNgk_03.Left = 1.801231!
		Me.fldTkfNgk_03.MultiLine = False
		Me.fldTkfNgk_03.Name = "fldTkfNgk_03"
		Me.fldTkfNgk_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
   ": 1"
		Me.fldTkfNgk_03.Text = Nothing
		Me.fldTkfNgk_03.Top = 0.2189961!
		Me.fldTkfNgk_03.Width = 0.1770833!
		Me.fldTkfNgk_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfNgk_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldTkfNgk_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfNgk_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfNgk_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfNgk_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfNgk_04.CanGrow = False
		Me.fldTkfNgk_04.Height = 0.1875!
		Me.fldTkfNgk_04.Left = 1.978314!
		Me.fldTkfNgk_04.MultiLine = False
		Me.fldTkfNgk_04.Name = "fldTkfNgk_04"
		Me.fldTkfNgk_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
   ": 1"
		Me.fldTkfNgk_04.Text = Nothing
		Me.fldTkfNgk_04.Top = 0.2189961!
		Me.fldTkfNgk_04.Width = 0.1770833!
		Me.fldTkfNis_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfNis_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldTkfNis_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfNis_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldTkfNis_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfNis_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfNis_01.CanGrow = False
		Me.fldTkfNis_01.Height = 0.1875!
		Me.fldTkfNis_01.Left = 2.155397!
		Me.fldTkfNis_01.MultiLine = False
		Me.fldTkfNis_01.Name = "fldTkfNis_01"
		Me.fldTkfNis_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
   ": 1"
		Me.fldTkfNis_01.Text = Nothing
		Me.fldTkfNis_01.Top = 0.2189961!
		Me.fldTkfNis_01.Width = 0.1770833!
		Me.fldTkfNis_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfNis_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldTkfNis_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfNis_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfNis_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfNis_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfNis_02.CanGrow = False
		Me.fldTkfNis_02.Height = 0.1875!
		Me.fldTkfNis_02.Left = 2.33248!
		Me.fldTkfNis_02.MultiLine = False
		Me.fldTkfNis_02.Name = "fldTkfNis_02"
		Me.fldTkfNis_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
   ": 1"
		Me.fldTkfNis_02.Text = Nothing
		Me.fldTkfNis_02.Top = 0.2189961!
		Me.fldTkfNis_02.Width = 0.1770833!
		Me.fldTkfScySky_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfScySky_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldTkfScySky_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfScySky_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldTkfScySky_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfScySky_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfScySky_01.CanGrow = False
		Me.fldTkfScySky_01.Height = 0.1875!
		Me.fldTkfScySky_01.Left = 2.509564!
		Me.fldTkfScySky_01.MultiLine = False
		Me.fldTkfScySky_01.Name = "fldTkfScySky_01"
		Me.fldTkfScySky_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
   ": 1"
		Me.fldTkfScySky_01.Text = "99"
		Me.fldTkfScySky_01.Top = 0.2189961!
		Me.fldTkfScySky_01.Width = 0.1876803!
		Me.fldTkfScySky_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfScySky_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldTkfScySky_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfScySky_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfScySky_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfScySky_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfScySky_02.CanGrow = False
		Me.fldTkfScySky_02.Height = 0.1875!
		Me.fldTkfScySky_02.Left = 2.686647!
		Me.fldTkfScySky_02.MultiLine = False
		Me.fldTkfScySky_02.Name = "fldTkfScySky_02"
		Me.fldTkfScySky_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
   ": 1"
		Me.fldTkfScySky_02.Text = Nothing
		Me.fldTkfScySky_02.Top = 0.2189961!
		Me.fldTkfScySky_02.Width = 0.1770833!
		Me.fldTkfScySky_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfScySky_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldTkfScySky_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfScySky_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfScySky_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfScySky_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfScySky_03.CanGrow = False
		Me.fldTkfScySky_03.Height = 0.1875!
		Me.fldTkfScySky_03.Left = 2.86373!
		Me.fldTkfScySky_03.MultiLine = False
		Me.fldTkfScySky_03.Name = "fldTkfScySky_03"
		Me.fldTkfScySky_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
   ": 1"
		Me.fldTkfScySky_03.Text = Nothing
		Me.fldTkfScySky_03.Top = 0.2189961!
		Me.fldTkfScySky_03.Width = 0.1770833!
		Me.fldTkfScySky_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfScySky_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldTkfScySky_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfScySky_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfScySky_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfScySky_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfScySky_04.CanGrow = False
		Me.fldTkfScySky_04.Height = 0.1875!
		Me.fldTkfScySky_04.Left = 3.040814!
		Me.fldTkfScySky_04.MultiLine = False
		Me.fldTkfScySky_04.Name = "fldTkfScySky_04"
		Me.fldTkfScySky_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
   ": 1"
		Me.fldTkfScySky_04.Text = Nothing
		Me.fldTkfScySky_04.Top = 0.2189961!
		Me.fldTkfScySky_04.Width = 0.1770833!
		Me.fldTkfScySky_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfScySky_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldTkfScySky_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfScySky_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfScySky_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfScySky_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfScySky_05.CanGrow = False
		Me.fldTkfScySky_05.Height = 0.1875!
		Me.fldTkfScySky_05.Left = 3.217897!
		Me.fldTkfScySky_05.MultiLine = False
		Me.fldTkfScySky_05.Name = "fldTkfScySky_05"
		Me.fldTkfScySky_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
   ": 1"
		Me.fldTkfScySky_05.Text = Nothing
		Me.fldTkfScySky_05.Top = 0.2189961!
		Me.fldTkfScySky_05.Width = 0.1770833!
		Me.fldTkfSgk_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfSgk_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldTkfSgk_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfSgk_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldTkfSgk_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfSgk_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfSgk_01.CanGrow = False
		Me.fldTkfSgk_01.Height = 0.1875!
		Me.fldTkfSgk_01.Left = 3.39498!
		Me.fldTkfSgk_01.MultiLine = False
		Me.fldTkfSgk_01.Name = "fldTkfSgk_01"
		Me.fldTkfSgk_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
   ": 1"
		Me.fldTkfSgk_01.Text = "99"
		Me.fldTkfSgk_01.Top = 0.2189961!
		Me.fldTkfSgk_01.Width = 0.1873038!
		Me.fldTkfSgk_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfSgk_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldTkfSgk_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfSgk_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfSgk_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfSgk_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfSgk_02.CanGrow = False
		Me.fldTkfSgk_02.Height = 0.1875!
		Me.fldTkfSgk_02.Left = 3.572064!
		Me.fldTkfSgk_02.MultiLine = False
		Me.fldTkfSgk_02.Name = "fldTkfSgk_02"
		Me.fldTkfSgk_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
   ": 1"
		Me.fldTkfSgk_02.Text = Nothing
		Me.fldTkfSgk_02.Top = 0.2189961!
		Me.fldTkfSgk_02.Width = 0.1770833!
		Me.fldTkfSgk_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfSgk_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldTkfSgk_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfSgk_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfSgk_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfSgk_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfSgk_03.CanGrow = False
		Me.fldTkfSgk_03.Height = 0.1875!
		Me.fldTkfSgk_03.Left = 3.749147!
		Me.fldTkfSgk_03.MultiLine = False
		Me.fldTkfSgk_03.Name = "fldTkfSgk_03"
		Me.fldTkfSgk_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
   ": 1"
		Me.fldTkfSgk_03.Text = Nothing
		Me.fldTkfSgk_03.Top = 0.2189961!
		Me.fldTkfSgk_03.Width = 0.1770833!
		Me.fldTkfSgk_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfSgk_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldTkfSgk_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfSgk_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfSgk_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfSgk_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfSgk_04.CanGrow = False
		Me.fldTkfSgk_04.Height = 0.1875!
		Me.fldTkfSgk_04.Left = 3.92623!
		Me.fldTkfSgk_04.MultiLine = False
		Me.fldTkfSgk_04.Name = "fldTkfSgk_04"
		Me.fldTkfSgk_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
   ": 1"
		Me.fldTkfSgk_04.Text = Nothing
		Me.fldTkfSgk_04.Top = 0.2189961!
		Me.fldTkfSgk_04.Width = 0.1770833!
		Me.fldTkfSgk_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfSgk_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldTkfSgk_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfSgk_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfSgk_05.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfSgk_05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldTkfSgk_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldTkfSgk_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldTkfSgk_05.CanGrow = False
		Me.fldTkfSgk_05.Height = 0.1875!
		Me.fldTkfSgk_05.Left = 4.103314!
		Me.fldTkfSgk_05.MultiLine = False
		Me.fldTkfSgk_05.Name = "fldTkfSgk_05"
		Me.fldTkfSgk_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
   ": 1"
		Me.fldTkfSgk_05.Text = Nothing
		Me.fldTkfSgk_05.Top = 0.2189961!
		Me.fldTkfSgk_05.Width = 0.1770833!
		Me.fldPageCnt_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldPageCnt_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldPageCnt_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldPageCnt_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldPageCnt_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldPageCnt_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldPageCnt_01.CanGrow = False
		Me.fldPageCnt_01.Height = 0.1875!
		Me.fldPageCnt_01.Left = 5.342897!
		Me.fldPageCnt_01.MultiLine = False
		Me.fldPageCnt_01.Name = "fldPageCnt_01"
		Me.fldPageCnt_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
   ": 1"
		Me.fldPageCnt_01.Text = Nothing
		Me.fldPageCnt_01.Top = 0.2189961!
		Me.fldPageCnt_01.Width = 0.1770833!
		Me.fldPageCnt_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldPageCnt_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldPageCnt_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldPageCnt_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldPageCnt_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldPageCnt_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldPageCnt_02.CanGrow = False
		Me.fldPageCnt_02.Height = 0.1875!
		Me.fldPageCnt_02.Left = 5.51998!
		Me.fldPageCnt_02.MultiLine = False
		Me.fldPageCnt_02.Name = "fldPageCnt_02"
		Me.fldPageCnt_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
   ": 1"
		Me.fldPageCnt_02.Text = Nothing
		Me.fldPageCnt_02.Top = 0.2189961!
		Me.fldPageCnt_02.Width = 0.1770833!
		Me.Label184.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label184.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label184.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label184.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.Label184.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label184.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label184.Height = 0.1875!
		Me.Label184.HyperLink = Nothing
		Me.Label184.Left = 5.697063!
		Me.Label184.Name = "Label184"
		Me.Label184.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
		Me.Label184.Text = "枚中"
		Me.Label184.Top = 0.2189961!
		Me.Label184.Width = 0.3541667!
		Me.fldPageNo_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldPageNo_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldPageNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldPageNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldPageNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldPageNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldPageNo_01.CanGrow = False
		Me.fldPageNo_01.Height = 0.1875!
		Me.fldPageNo_01.Left = 6.05123!
		Me.fldPageNo_01.MultiLine = False
		Me.fldPageNo_01.Name = "fldPageNo_01"
		Me.fldPageNo_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
   ": 1"
		Me.fldPageNo_01.Text = Nothing
		Me.fldPageNo_01.Top = 0.2189961!
		Me.fldPageNo_01.Width = 0.1770833!
		Me.fldPageNo_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldPageNo_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldPageNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldPageNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldPageNo_02.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldPageNo_02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.fldPageNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fldPageNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.fldPageNo_02.CanGrow = False
		Me.fldPageNo_02.Height = 0.1875!
		Me.fldPageNo_02.Left = 6.228313!
		Me.fldPageNo_02.MultiLine = False
		Me.fldPageNo_02.Name = "fldPageNo_02"
		Me.fldPageNo_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
   ": 1"
		Me.fldPageNo_02.Text = Nothing
		Me.fldPageNo_02.Top = 0.2189961!
		Me.fldPageNo_02.Width = 0.1770833!
		Me.Label185.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label185.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label185.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label185.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.Label185.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label185.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label185.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label185.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
		Me.Label185.Height = 0.1875!
		Me.Label185.HyperLink = Nothing
		Me.Label185.Left = 6.405397!
		Me.Label185.Name = "Label185"
		Me.Label185.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
		Me.Label185.Text = "枚目"
		Me.Label185.Top = 0.2189961!
		Me.Label185.Width = 0.3541667!
           ' 
           ' AReportSJ121_03
           ' 
           Me.MasterReport = False
           Me.PageSettings.Margins.Bottom = 0!
           Me.PageSettings.Margins.Left = 0.6496063!
           Me.PageSettings.Margins.Right = 0!
           Me.PageSettings.Margins.Top = 0.5905512!
           Me.PageSettings.PaperHeight = 11!
           Me.PageSettings.PaperWidth = 8.5!
           Me.PrintWidth = 7.020833!
           Me.ScriptLanguage = "VB.NET"
           Me.Sections.Add(Me.PageHeader)
           Me.Sections.Add(Me.Detail)
           Me.Sections.Add(Me.PageFooter)
           Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: " &
           "Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
           Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
           Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
           Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
           CType(Me.Label79, ISupportInitialize).EndInit()
           CType(Me.fldSvcSybCD1_01, ISupportInitialize).EndInit()
           CType(Me.fldSvcSybCD1_02, ISupportInitialize).EndInit()
           CType(Me.Label80, ISupportInitialize).EndInit()
           CType(Me.Label81, ISupportInitialize).EndInit()
           CType(Me.fldYearS1_01, ISupportInitialize).EndInit()
           CType(Me.fldYearS1_02, ISupportInitialize).EndInit()
           CType(Me.Label82, ISupportInitialize).EndInit()
           CType(Me.fldMonthS1_01, ISupportInitialize).EndInit()
           CType(Me.fldMonthS1_02, ISupportInitialize).EndInit()
           CType(Me.Label83, ISupportInitialize).EndInit()
           CType(Me.fldDayS1_01, ISupportInitialize).EndInit()
           CType(Me.fldDayS1_02, ISupportInitialize).EndInit()
           CType(Me.Label84, ISupportInitialize).EndInit()
           CType(Me.Label85, ISupportInitialize).EndInit()
           CType(Me.Label86, ISupportInitialize).EndInit()
           CType(Me.fldYearE1_01, ISupportInitialize).EndInit()
           CType(Me.fldYearE1_02, ISupportInitialize).EndInit()
           CType(Me.Label87, ISupportInitialize).EndInit()
           CType(Me.fldMonthE1_01, ISupportInitialize).EndInit()
           CType(Me.fldMonthE1_02, ISupportInitialize).EndInit()
           CType(Me.Label88, ISupportInitialize).EndInit()
           CType(Me.fldDayE1_01, ISupportInitialize).EndInit()
           CType(Me.fldDayE1_02, ISupportInitialize).EndInit()
           CType(Me.Label89, ISupportInitialize).EndInit()
           CType(Me.Label90, ISupportInitialize).EndInit()
           CType(Me.fldRyoCnt1_01, ISupportInitialize).EndInit()
           CType(Me.fldRyoCnt1_02, ISupportInitialize).EndInit()
           CType(Me.Label91, ISupportInitialize).EndInit()
           CType(Me.fldNyuin1_01, ISupportInitialize).EndInit()
           CType(Me.fldNyuin1_02, ISupportInitialize).EndInit()
           CType(Me.fldSvcSybCD2_01, ISupportInitialize).EndInit()
           CType(Me.fldSvcSybCD2_02, ISupportInitialize).EndInit()
           CType(Me.Label92, ISupportInitialize).EndInit()
           CType(Me.Label93, ISupportInitialize).EndInit()
           CType(Me.fldYearS2_01, ISupportInitialize).EndInit()
           CType(Me.fldYearS2_02, ISupportInitialize).EndInit()
           CType(Me.Label94, ISupportInitialize).EndInit()
           CType(Me.fldMonthS2_01, ISupportInitialize).EndInit()
           CType(Me.fldMonthS2_02, ISupportInitialize).EndInit()
           CType(Me.Label95, ISupportInitialize).EndInit()
           CType(Me.fldDayS2_01, ISupportInitialize).EndInit()
           CType(Me.fldDayS2_02, ISupportInitialize).EndInit()
           CType(Me.Label96, ISupportInitialize).EndInit()
           CType(Me.Label97, ISupportInitialize).EndInit()
           CType(Me.Label98, ISupportInitialize).EndInit()
           CType(Me.fldYearE2_01, ISupportInitialize).EndInit()
           CType(Me.fldYearE2_02, ISupportInitialize).EndInit()
           CType(Me.Label99, ISupportInitialize).EndInit()
           CType(Me.fldMonthE2_01, ISupportInitialize).EndInit()
           CType(Me.fldMonthE2_02, ISupportInitialize).EndInit()
           CType(Me.Label100, ISupportInitialize).EndInit()
           CType(Me.fldDayE2_01, ISupportInitialize).EndInit()
           CType(Me.fldDayE2_02, ISupportInitialize).EndInit()
           CType(Me.Label101, ISupportInitialize).EndInit()
           CType(Me.Label102, ISupportInitialize).EndInit()
           CType(Me.fldRyoCnt2_01, ISupportInitialize).EndInit()
           CType(Me.fldRyoCnt2_02, ISupportInitialize).EndInit()
           CType(Me.Label103, ISupportInitialize).EndInit()
           CType(Me.fldNyuin2_01, ISupportInitialize).EndInit()
           CType(Me.fldNyuin2_02, ISupportInitialize).EndInit()
           CType(Me.fldSvcSybCD3_01, ISupportInitialize).EndInit()
           CType(Me.fldSvcSybCD3_02, ISupportInitialize).EndInit()
           CType(Me.Label104, ISupportInitialize).EndInit()
           CType(Me.Label105, ISupportInitialize).EndInit()
           CType(Me.fldYearS3_01, ISupportInitialize).EndInit()
           CType(Me.fldYearS3_02, ISupportInitialize).EndInit()
           CType(Me.Label106, ISupportInitialize).EndInit()
           CType(Me.fldMonthS3_01, ISupportInitialize).EndInit()
           CType(Me.fldMonthS3_02, ISupportInitialize).EndInit()
           CType(Me.Label107, ISupportInitialize).EndInit()
           CType(Me.fldDayS3_01, ISupportInitialize).EndInit()
           CType(Me.fldDayS3_02, ISupportInitialize).EndInit()
           CType(Me.Label108, ISupportInitialize).EndInit()
           CType(Me.Label109, ISupportInitialize).EndInit()
           CType(Me.Label110, ISupportInitialize).EndInit()
           CType(Me.fldYearE3_01, ISupportInitialize).EndInit()
           CType(Me.fldYearE3_02, ISupportInitialize).EndInit()
           CType(Me.Label111, ISupportInitialize).EndInit()
           CType(Me.fldMonthE3_01, ISupportInitialize).EndInit()
           CType(Me.fldMonthE3_02, ISupportInitialize).EndInit()
           CType(Me.Label112, ISupportInitialize).EndInit()
           CType(Me.fldDayE3_01, ISupportInitialize).EndInit()
           CType(Me.fldDayE3_02, ISupportInitialize).EndInit()
           CType(Me.Label113, ISupportInitialize).EndInit()
           CType(Me.Label114, ISupportInitialize).EndInit()
           CType(Me.fldRyoCnt3_01, ISupportInitialize).EndInit()
           CType(Me.fldRyoCnt3_02, ISupportInitialize).EndInit()
           CType(Me.Label115, ISupportInitialize).EndInit()
           CType(Me.fldNyuin3_01, ISupportInitialize).EndInit()
           CType(Me.fldNyuin3_02, ISupportInitialize).EndInit()
           CType(Me.Label116, ISupportInitialize).EndInit()
           CType(Me.Label117, ISupportInitialize).EndInit()
           CType(Me.Label118, ISupportInitialize).EndInit()
           CType(Me.Label119, ISupportInitialize).EndInit()
           CType(Me.Label120, ISupportInitialize).EndInit()
           CType(Me.Label121, ISupportInitialize).EndInit()
           CType(Me.Label122, ISupportInitialize).EndInit()
           CType(Me.fldSvcNxMei01, ISupportInitialize).EndInit()
           CType(Me.fldSvcCD01_01, ISupportInitialize).EndInit()
           CType(Me.fldSvcCD01_02, ISupportInitialize).EndInit()
           CType(Me.fldSvcCD01_03, ISupportInitialize).EndInit()
           CType(Me.fldSvcCD01_04, ISupportInitialize).EndInit()
           CType(Me.fldSvcCD01_05, ISupportInitialize).EndInit()
           CType(Me.fldSvcCD01_06, ISupportInitialize).EndInit()
           CType(Me.fldTns01_01, ISupportInitialize).EndInit()
           CType(Me.fldTns01_02, ISupportInitialize).EndInit()
           CType(Me.fldTns01_03, ISupportInitialize).EndInit()
           CType(Me.fldTns01_04, ISupportInitialize).EndInit()
           CType(Me.fldCnt01_01, ISupportInitialize).EndInit()
           CType(Me.fldCnt01_02, ISupportInitialize).EndInit()
           CType(Me.fldSvcTns01_01, ISupportInitialize).EndInit()
           CType(Me.fldSvcTns01_02, ISupportInitialize).EndInit()
           CType(Me.fldSvcTns01_03, ISupportInitialize).EndInit()
           CType(Me.fldSvcTns01_04, ISupportInitialize).EndInit()
           CType(Me.fldSvcTns01_05, ISupportInitialize).EndInit()
           CType(Me.fldTekiyou01, ISupportInitialize).EndInit()
           CType(Me.fldSvcNxMei02, ISupportInitialize).EndInit()
           CType(Me.fldSvcCD02_01, ISupportInitialize).EndInit()
           CType(Me.fldSvcCD02_02, ISupportInitialize).EndInit()
           CType(Me.fldSvcCD02_03, ISupportInitialize).EndInit()
           CType(Me.fldSvcCD02_04, ISupportInitialize).EndInit()
           CType(Me.fldSvcCD02_05, ISupportInitialize).EndInit()
           CType(Me.fldSvcCD02_06, ISupportInitialize).EndInit()
           CType(Me.fldTns02_01, ISupportInitialize).EndInit()
           CType(Me.fldTns02_02, ISupportInitialize).EndInit()
           CType(Me.fldTns02_03, ISupportInitialize).EndInit()
           CType(Me.fldTns02_04, ISupportInitialize).EndInit()
           CType(Me.fldCnt02_01, ISupportInitialize).EndInit()
           CType(Me.fldCnt02_02, ISupportInitialize).EndInit()
           CType(Me.fldSvcTns02_01, ISupportInitialize).EndInit()
           CType(Me.fldSvcTns02_02, ISupportInitialize).EndInit()
           CType(Me.fldSvcTns02_03, ISupportInitialize).EndInit()
           CType(Me.fldSvcTns02_04, ISupportInitialize).EndInit()
           CType(Me.fldSvcTns02_05, ISupportInitialize).EndInit()
           CType(Me.fldTekiyou02, ISupportInitialize).EndInit()
           CType(Me.fldSvcNxMei03, ISupportInitialize).EndInit()
           CType(Me.fldSvcCD03_01, ISupportInitialize).EndInit()
           CType(Me.fldSvcCD03_02, ISupportInitialize).EndInit()
           CType(Me.fldSvcCD03_03, ISupportInitialize).EndInit()
           CType(Me.fldSvcCD03_04, ISupportInitialize).EndInit()
           CType(Me.fldSvcCD03_05, ISupportInitialize).EndInit()
           CType(Me.fldSvcCD03_06, ISupportInitialize).EndInit()
           CType(Me.fldTns03_01, ISupportInitialize).EndInit()
           CType(Me.fldTns03_02, ISupportInitialize).EndInit()
           CType(Me.fldTns03_03, ISupportInitialize).EndInit()
           CType(Me.fldTns03_04, ISupportInitialize).EndInit()
           CType(Me.fldCnt03_01, ISupportInitialize).EndInit()
           CType(Me.fldCnt03_02, ISupportInitialize).EndInit()
           CType(Me.fldSvcTns03_01, ISupportInitialize).EndInit()
           CType(Me.fldSvcTns03_02, ISupportInitialize).EndInit()
           CType(Me.fldSvcTns03_03, ISupportInitialize).EndInit()
           CType(Me.fldSvcTns03_04, ISupportInitialize).EndInit()
           CType(Me.fldSvcTns03_05, ISupportInitialize).EndInit()
           CType(Me.fldTekiyou03, ISupportInitialize).EndInit()
           CType(Me.fldSvcNxMei04, ISupportInitialize).EndInit()
       End Sub

	#End Region
End Class
