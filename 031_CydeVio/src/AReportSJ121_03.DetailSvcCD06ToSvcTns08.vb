Option Strict Off
Option Explicit On

Imports System.Math
Imports DataDynamics.ActiveReports

Partial Public Class AReportSJ121_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()

        '------------------------------------------------------------------------------
        Me.fldSvcCD06_06.Width = 0.1770833
        Me.fldTns06_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns06_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns06_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns06_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns06_01.CanGrow = False
        Me.fldTns06_01.Height = 0.1770833
        Me.fldTns06_01.Left = 2.864124
        Me.fldTns06_01.MultiLine = False
        Me.fldTns06_01.Name = "fldTns06_01"
        Me.fldTns06_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns06_01.Text = Nothing
        Me.fldTns06_01.Top = 1.740059
        Me.fldTns06_01.Width = 0.1874509
        '------------------------------------------------------------------------------
        Me.fldTns06_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns06_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns06_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns06_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns06_02.CanGrow = False
        Me.fldTns06_02.Height = 0.1770833
        Me.fldTns06_02.Left = 3.041208
        Me.fldTns06_02.MultiLine = False
        Me.fldTns06_02.Name = "fldTns06_02"
        Me.fldTns06_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns06_02.Text = Nothing
        Me.fldTns06_02.Top = 1.740059
        Me.fldTns06_02.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldTns06_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns06_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns06_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns06_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns06_03.CanGrow = False
        Me.fldTns06_03.Height = 0.1770833
        Me.fldTns06_03.Left = 3.218291
        Me.fldTns06_03.MultiLine = False
        Me.fldTns06_03.Name = "fldTns06_03"
        Me.fldTns06_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns06_03.Text = Nothing
        Me.fldTns06_03.Top = 1.740059
        Me.fldTns06_03.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldTns06_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns06_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns06_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns06_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns06_04.CanGrow = False
        Me.fldTns06_04.Height = 0.1770833
        Me.fldTns06_04.Left = 3.395374
        Me.fldTns06_04.MultiLine = False
        Me.fldTns06_04.Name = "fldTns06_04"
        Me.fldTns06_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns06_04.Text = Nothing
        Me.fldTns06_04.Top = 1.740059
        Me.fldTns06_04.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldCnt06_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt06_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt06_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt06_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt06_01.CanGrow = False
        Me.fldCnt06_01.Height = 0.1770833
        Me.fldCnt06_01.Left = 3.572458
        Me.fldCnt06_01.MultiLine = False
        Me.fldCnt06_01.Name = "fldCnt06_01"
        Me.fldCnt06_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCnt06_01.Text = Nothing
        Me.fldCnt06_01.Top = 1.740059
        Me.fldCnt06_01.Width = 0.1873849
        '------------------------------------------------------------------------------
        Me.fldCnt06_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt06_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt06_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt06_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt06_02.CanGrow = False
        Me.fldCnt06_02.Height = 0.1770833
        Me.fldCnt06_02.Left = 3.749541
        Me.fldCnt06_02.MultiLine = False
        Me.fldCnt06_02.Name = "fldCnt06_02"
        Me.fldCnt06_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCnt06_02.Text = Nothing
        Me.fldCnt06_02.Top = 1.740059
        Me.fldCnt06_02.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldSvcTns06_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns06_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns06_01.CanGrow = False
        Me.fldSvcTns06_01.Height = 0.1770833
        Me.fldSvcTns06_01.Left = 3.926624
        Me.fldSvcTns06_01.MultiLine = False
        Me.fldSvcTns06_01.Name = "fldSvcTns06_01"
        Me.fldSvcTns06_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns06_01.Text = Nothing
        Me.fldSvcTns06_01.Top = 1.740059
        Me.fldSvcTns06_01.Width = 0.1875494
        '------------------------------------------------------------------------------
        Me.fldSvcTns06_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns06_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns06_02.CanGrow = False
        Me.fldSvcTns06_02.Height = 0.1770833
        Me.fldSvcTns06_02.Left = 4.103708
        Me.fldSvcTns06_02.MultiLine = False
        Me.fldSvcTns06_02.Name = "fldSvcTns06_02"
        Me.fldSvcTns06_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns06_02.Text = Nothing
        Me.fldSvcTns06_02.Top = 1.740059
        Me.fldSvcTns06_02.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldSvcTns06_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns06_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns06_03.CanGrow = False
        Me.fldSvcTns06_03.Height = 0.1770833
        Me.fldSvcTns06_03.Left = 4.280791
        Me.fldSvcTns06_03.MultiLine = False
        Me.fldSvcTns06_03.Name = "fldSvcTns06_03"
        Me.fldSvcTns06_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns06_03.Text = Nothing
        Me.fldSvcTns06_03.Top = 1.740059
        Me.fldSvcTns06_03.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldSvcTns06_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns06_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns06_04.CanGrow = False
        Me.fldSvcTns06_04.Height = 0.1770833
        Me.fldSvcTns06_04.Left = 4.457874
        Me.fldSvcTns06_04.MultiLine = False
        Me.fldSvcTns06_04.Name = "fldSvcTns06_04"
        Me.fldSvcTns06_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns06_04.Text = Nothing
        Me.fldSvcTns06_04.Top = 1.740059
        Me.fldSvcTns06_04.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldSvcTns06_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns06_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns06_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns06_05.CanGrow = False
        Me.fldSvcTns06_05.Height = 0.1770833
        Me.fldSvcTns06_05.Left = 4.634958
        Me.fldSvcTns06_05.MultiLine = False
        Me.fldSvcTns06_05.Name = "fldSvcTns06_05"
        Me.fldSvcTns06_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns06_05.Text = Nothing
        Me.fldSvcTns06_05.Top = 1.740059
        Me.fldSvcTns06_05.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldTekiyou06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTekiyou06.CanGrow = False
        Me.fldTekiyou06.Height = 0.1770833
        Me.fldTekiyou06.Left = 4.812041
        Me.fldTekiyou06.MultiLine = False
        Me.fldTekiyou06.Name = "fldTekiyou06"
        Me.fldTekiyou06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldTekiyou06.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou06.Top = 1.740059
        Me.fldTekiyou06.Width = 1.947917
        '------------------------------------------------------------------------------
        'DETAIL7
        '------------------------------------------------------------------------------
        'fldSvcNxMei07
        '------------------------------------------------------------------------------
        Me.fldSvcNxMei07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei07.CanGrow = False
        Me.fldSvcNxMei07.Height = 0.1875825
        Me.fldSvcNxMei07.Left = 0.395374
        Me.fldSvcNxMei07.Name = "fldSvcNxMei07"
        Me.fldSvcNxMei07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldSvcNxMei07.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei07.Top = 1.917142
        Me.fldSvcNxMei07.Width = 1.40625
        '------------------------------------------------------------------------------
        Me.fldSvcCD07_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD07_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD07_01.CanGrow = False
        Me.fldSvcCD07_01.Height = 0.1770833
        Me.fldSvcCD07_01.Left = 1.801624
        Me.fldSvcCD07_01.MultiLine = False
        Me.fldSvcCD07_01.Name = "fldSvcCD07_01"
        Me.fldSvcCD07_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD07_01.Text = Nothing
        Me.fldSvcCD07_01.Top = 1.917142
        Me.fldSvcCD07_01.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldSvcCD07_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD07_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD07_02.CanGrow = False
        Me.fldSvcCD07_02.Height = 0.1770833
        Me.fldSvcCD07_02.Left = 1.978708
        Me.fldSvcCD07_02.MultiLine = False
        Me.fldSvcCD07_02.Name = "fldSvcCD07_02"
        Me.fldSvcCD07_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD07_02.Text = Nothing
        Me.fldSvcCD07_02.Top = 1.917142
        Me.fldSvcCD07_02.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldSvcCD07_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD07_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD07_03.CanGrow = False
        Me.fldSvcCD07_03.Height = 0.1770833
        Me.fldSvcCD07_03.Left = 2.155791
        Me.fldSvcCD07_03.MultiLine = False
        Me.fldSvcCD07_03.Name = "fldSvcCD07_03"
        Me.fldSvcCD07_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD07_03.Text = Nothing
        Me.fldSvcCD07_03.Top = 1.917142
        Me.fldSvcCD07_03.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldSvcCD07_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD07_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD07_04.CanGrow = False
        Me.fldSvcCD07_04.Height = 0.1770833
        Me.fldSvcCD07_04.Left = 2.332874
        Me.fldSvcCD07_04.MultiLine = False
        Me.fldSvcCD07_04.Name = "fldSvcCD07_04"
        Me.fldSvcCD07_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD07_04.Text = Nothing
        Me.fldSvcCD07_04.Top = 1.917142
        Me.fldSvcCD07_04.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldSvcCD07_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD07_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD07_05.CanGrow = False
        Me.fldSvcCD07_05.Height = 0.1770833
        Me.fldSvcCD07_05.Left = 2.509958
        Me.fldSvcCD07_05.MultiLine = False
        Me.fldSvcCD07_05.Name = "fldSvcCD07_05"
        Me.fldSvcCD07_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD07_05.Text = Nothing
        Me.fldSvcCD07_05.Top = 1.917142
        Me.fldSvcCD07_05.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldSvcCD07_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD07_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD07_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD07_06.CanGrow = False
        Me.fldSvcCD07_06.Height = 0.1770833
        Me.fldSvcCD07_06.Left = 2.687041
        Me.fldSvcCD07_06.MultiLine = False
        Me.fldSvcCD07_06.Name = "fldSvcCD07_06"
        Me.fldSvcCD07_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD07_06.Text = Nothing
        Me.fldSvcCD07_06.Top = 1.917142
        Me.fldSvcCD07_06.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldTns07_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns07_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns07_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns07_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns07_01.CanGrow = False
        Me.fldTns07_01.Height = 0.1770833
        Me.fldTns07_01.Left = 2.864124
        Me.fldTns07_01.MultiLine = False
        Me.fldTns07_01.Name = "fldTns07_01"
        Me.fldTns07_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns07_01.Text = Nothing
        Me.fldTns07_01.Top = 1.917142
        Me.fldTns07_01.Width = 0.1874509
        '------------------------------------------------------------------------------
        Me.fldTns07_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns07_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns07_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns07_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns07_02.CanGrow = False
        Me.fldTns07_02.Height = 0.1770833
        Me.fldTns07_02.Left = 3.041208
        Me.fldTns07_02.MultiLine = False
        Me.fldTns07_02.Name = "fldTns07_02"
        Me.fldTns07_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns07_02.Text = Nothing
        Me.fldTns07_02.Top = 1.917142
        Me.fldTns07_02.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldTns07_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns07_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns07_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns07_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns07_03.CanGrow = False
        Me.fldTns07_03.Height = 0.1770833
        Me.fldTns07_03.Left = 3.218291
        Me.fldTns07_03.MultiLine = False
        Me.fldTns07_03.Name = "fldTns07_03"
        Me.fldTns07_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns07_03.Text = Nothing
        Me.fldTns07_03.Top = 1.917142
        Me.fldTns07_03.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldTns07_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns07_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns07_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns07_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns07_04.CanGrow = False
        Me.fldTns07_04.Height = 0.1770833
        Me.fldTns07_04.Left = 3.395374
        Me.fldTns07_04.MultiLine = False
        Me.fldTns07_04.Name = "fldTns07_04"
        Me.fldTns07_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns07_04.Text = Nothing
        Me.fldTns07_04.Top = 1.917142
        Me.fldTns07_04.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldCnt07_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt07_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt07_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt07_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt07_01.CanGrow = False
        Me.fldCnt07_01.Height = 0.1770833
        Me.fldCnt07_01.Left = 3.572458
        Me.fldCnt07_01.MultiLine = False
        Me.fldCnt07_01.Name = "fldCnt07_01"
        Me.fldCnt07_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCnt07_01.Text = Nothing
        Me.fldCnt07_01.Top = 1.917142
        Me.fldCnt07_01.Width = 0.1873849
        '------------------------------------------------------------------------------
        Me.fldCnt07_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt07_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt07_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt07_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt07_02.CanGrow = False
        Me.fldCnt07_02.Height = 0.1770833
        Me.fldCnt07_02.Left = 3.749541
        Me.fldCnt07_02.MultiLine = False
        Me.fldCnt07_02.Name = "fldCnt07_02"
        Me.fldCnt07_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCnt07_02.Text = Nothing
        Me.fldCnt07_02.Top = 1.917142
        Me.fldCnt07_02.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldSvcTns07_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns07_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns07_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns07_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns07_01.CanGrow = False
        Me.fldSvcTns07_01.Height = 0.1770833
        Me.fldSvcTns07_01.Left = 3.926624
        Me.fldSvcTns07_01.MultiLine = False
        Me.fldSvcTns07_01.Name = "fldSvcTns07_01"
        Me.fldSvcTns07_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns07_01.Text = Nothing
        Me.fldSvcTns07_01.Top = 1.917142
        Me.fldSvcTns07_01.Width = 0.1875494
        '------------------------------------------------------------------------------
        Me.fldSvcTns07_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns07_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns07_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns07_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns07_02.CanGrow = False
        Me.fldSvcTns07_02.Height = 0.1770833
        Me.fldSvcTns07_02.Left = 4.103708
        Me.fldSvcTns07_02.MultiLine = False
        Me.fldSvcTns07_02.Name = "fldSvcTns07_02"
        Me.fldSvcTns07_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns07_02.Text = Nothing
        Me.fldSvcTns07_02.Top = 1.917142
        Me.fldSvcTns07_02.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldSvcTns07_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns07_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns07_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns07_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns07_03.CanGrow = False
        Me.fldSvcTns07_03.Height = 0.1770833
        Me.fldSvcTns07_03.Left = 4.280791
        Me.fldSvcTns07_03.MultiLine = False
        Me.fldSvcTns07_03.Name = "fldSvcTns07_03"
        Me.fldSvcTns07_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns07_03.Text = Nothing
        Me.fldSvcTns07_03.Top = 1.917142
        Me.fldSvcTns07_03.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldSvcTns07_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns07_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns07_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns07_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns07_04.CanGrow = False
        Me.fldSvcTns07_04.Height = 0.1770833
        Me.fldSvcTns07_04.Left = 4.457874
        Me.fldSvcTns07_04.MultiLine = False
        Me.fldSvcTns07_04.Name = "fldSvcTns07_04"
        Me.fldSvcTns07_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns07_04.Text = Nothing
        Me.fldSvcTns07_04.Top = 1.917142
        Me.fldSvcTns07_04.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldSvcTns07_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns07_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns07_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns07_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns07_05.CanGrow = False
        Me.fldSvcTns07_05.Height = 0.1770833
        Me.fldSvcTns07_05.Left = 4.634958
        Me.fldSvcTns07_05.MultiLine = False
        Me.fldSvcTns07_05.Name = "fldSvcTns07_05"
        Me.fldSvcTns07_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns07_05.Text = Nothing
        Me.fldSvcTns07_05.Top = 1.917142
        Me.fldSvcTns07_05.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldTekiyou07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou07.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTekiyou07.CanGrow = False
        Me.fldTekiyou07.Height = 0.1770833
        Me.fldTekiyou07.Left = 4.812041
        Me.fldTekiyou07.MultiLine = False
        Me.fldTekiyou07.Name = "fldTekiyou07"
        Me.fldTekiyou07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldTekiyou07.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou07.Top = 1.917142
        Me.fldTekiyou07.Width = 1.947917
        '------------------------------------------------------------------------------
        'DETAIL8
        '------------------------------------------------------------------------------
        'fldSvcNxMei08
        '------------------------------------------------------------------------------
        Me.fldSvcNxMei08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei08.CanGrow = False
        Me.fldSvcNxMei08.Height = 0.1876653
        Me.fldSvcNxMei08.Left = 0.395374
        Me.fldSvcNxMei08.Name = "fldSvcNxMei08"
        Me.fldSvcNxMei08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldSvcNxMei08.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei08.Top = 2.094225
        Me.fldSvcNxMei08.Width = 1.40625
        '------------------------------------------------------------------------------
        Me.fldSvcCD08_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD08_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD08_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD08_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD08_01.CanGrow = False
        Me.fldSvcCD08_01.Height = 0.1770833
        Me.fldSvcCD08_01.Left = 1.801624
        Me.fldSvcCD08_01.MultiLine = False
        Me.fldSvcCD08_01.Name = "fldSvcCD08_01"
        Me.fldSvcCD08_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD08_01.Text = Nothing
        Me.fldSvcCD08_01.Top = 2.094225
        Me.fldSvcCD08_01.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldSvcCD08_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD08_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD08_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD08_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD08_02.CanGrow = False
        Me.fldSvcCD08_02.Height = 0.1770833
        Me.fldSvcCD08_02.Left = 1.978708
        Me.fldSvcCD08_02.MultiLine = False
        Me.fldSvcCD08_02.Name = "fldSvcCD08_02"
        Me.fldSvcCD08_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD08_02.Text = Nothing
        Me.fldSvcCD08_02.Top = 2.094225
        Me.fldSvcCD08_02.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldSvcCD08_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD08_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD08_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD08_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD08_03.CanGrow = False
        Me.fldSvcCD08_03.Height = 0.1770833
        Me.fldSvcCD08_03.Left = 2.155791
        Me.fldSvcCD08_03.MultiLine = False
        Me.fldSvcCD08_03.Name = "fldSvcCD08_03"
        Me.fldSvcCD08_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD08_03.Text = Nothing
        Me.fldSvcCD08_03.Top = 2.094225
        Me.fldSvcCD08_03.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldSvcCD08_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD08_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD08_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD08_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD08_04.CanGrow = False
        Me.fldSvcCD08_04.Height = 0.1770833
        Me.fldSvcCD08_04.Left = 2.332874
        Me.fldSvcCD08_04.MultiLine = False
        Me.fldSvcCD08_04.Name = "fldSvcCD08_04"
        Me.fldSvcCD08_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD08_04.Text = Nothing
        Me.fldSvcCD08_04.Top = 2.094225
        Me.fldSvcCD08_04.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldSvcCD08_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD08_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD08_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD08_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD08_05.CanGrow = False
        Me.fldSvcCD08_05.Height = 0.1770833
        Me.fldSvcCD08_05.Left = 2.509958
        Me.fldSvcCD08_05.MultiLine = False
        Me.fldSvcCD08_05.Name = "fldSvcCD08_05"
        Me.fldSvcCD08_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD08_05.Text = Nothing
        Me.fldSvcCD08_05.Top = 2.094225
        Me.fldSvcCD08_05.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldSvcCD08_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD08_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD08_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD08_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD08_06.CanGrow = False
        Me.fldSvcCD08_06.Height = 0.1770833
        Me.fldSvcCD08_06.Left = 2.687041
        Me.fldSvcCD08_06.MultiLine = False
        Me.fldSvcCD08_06.Name = "fldSvcCD08_06"
        Me.fldSvcCD08_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD08_06.Text = Nothing
        Me.fldSvcCD08_06.Top = 2.094225
        Me.fldSvcCD08_06.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldTns08_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns08_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns08_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns08_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns08_01.CanGrow = False
        Me.fldTns08_01.Height = 0.1770833
        Me.fldTns08_01.Left = 2.864124
        Me.fldTns08_01.MultiLine = False
        Me.fldTns08_01.Name = "fldTns08_01"
        Me.fldTns08_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns08_01.Text = Nothing
        Me.fldTns08_01.Top = 2.094225
        Me.fldTns08_01.Width = 0.1874509
        '------------------------------------------------------------------------------
        Me.fldTns08_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns08_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns08_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns08_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns08_02.CanGrow = False
        Me.fldTns08_02.Height = 0.1770833
        Me.fldTns08_02.Left = 3.041208
        Me.fldTns08_02.MultiLine = False
        Me.fldTns08_02.Name = "fldTns08_02"
        Me.fldTns08_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns08_02.Text = Nothing
        Me.fldTns08_02.Top = 2.094225
        Me.fldTns08_02.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldTns08_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns08_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns08_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns08_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns08_03.CanGrow = False
        Me.fldTns08_03.Height = 0.1770833
        Me.fldTns08_03.Left = 3.218291
        Me.fldTns08_03.MultiLine = False
        Me.fldTns08_03.Name = "fldTns08_03"
        Me.fldTns08_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns08_03.Text = Nothing
        Me.fldTns08_03.Top = 2.094225
        Me.fldTns08_03.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldTns08_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns08_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns08_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns08_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns08_04.CanGrow = False
        Me.fldTns08_04.Height = 0.1770833
        Me.fldTns08_04.Left = 3.395374
        Me.fldTns08_04.MultiLine = False
        Me.fldTns08_04.Name = "fldTns08_04"
        Me.fldTns08_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTns08_04.Text = Nothing
        Me.fldTns08_04.Top = 2.094225
        Me.fldTns08_04.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldCnt08_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt08_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt08_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt08_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt08_01.CanGrow = False
        Me.fldCnt08_01.Height = 0.1770833
        Me.fldCnt08_01.Left = 3.572458
        Me.fldCnt08_01.MultiLine = False
        Me.fldCnt08_01.Name = "fldCnt08_01"
        Me.fldCnt08_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCnt08_01.Text = Nothing
        Me.fldCnt08_01.Top = 2.094225
        Me.fldCnt08_01.Width = 0.1873849
        '------------------------------------------------------------------------------
        Me.fldCnt08_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt08_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt08_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt08_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt08_02.CanGrow = False
        Me.fldCnt08_02.Height = 0.1770833
        Me.fldCnt08_02.Left = 3.749541
        Me.fldCnt08_02.MultiLine = False
        Me.fldCnt08_02.Name = "fldCnt08_02"
        Me.fldCnt08_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCnt08_02.Text = Nothing
        Me.fldCnt08_02.Top = 2.094225
        Me.fldCnt08_02.Width = 0.1770833
        '------------------------------------------------------------------------------
        Me.fldSvcTns08_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns08_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns08_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns08_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns08_01.CanGrow = False
        Me.fldSvcTns08_01.Height = 0.1770833
        Me.fldSvcTns08_01.Left = 3.926624
        Me.fldSvcTns08_01.MultiLine = False
        Me.fldSvcTns08_01.Name = "fldSvcTns08_01"
        Me.fldSvcTns08_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns08_01.Text = Nothing
        Me.fldSvcTns08_01.Top = 2.094225
        Me.fldSvcTns08_01.Width = 0.1875494
        '------------------------------------------------------------------------------
        Me.fldSvcTns08_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns08_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns08_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns08_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns08_02.CanGrow = False
        Me.fldSvcTns08_02.Height = 0.1770833
        Me.fldSvcTns08_02.Left = 4.103708
        Me.fldSvcTns08_02.MultiLine = False
    End Sub

End Class
