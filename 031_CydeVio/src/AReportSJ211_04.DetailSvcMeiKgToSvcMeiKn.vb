Option Strict Off
Option Explicit On

Partial Public Class AReportSJ211_04
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "Windows フォーム デザイナ生成コード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label57
        '
        Me.Label57.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label57.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label57.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label57.Height = 0.3229167!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 6.540929!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label57.Text = "自治体" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "助成分"
        Me.Label57.Top = 0.05787402!
        Me.Label57.Width = 0.6458333!
        '
        'Label60
        '
        Me.Label60.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label60.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label60.Height = 1.625!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.4055118!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label60.Text = "特 例 介 護 給 付 費"
        Me.Label60.Top = 0.380791!
        Me.Label60.Width = 0.2291667!
        '
        'fldSvcMeiKg_01
        '
        Me.fldSvcMeiKg_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcMeiKg_01.CanGrow = False
        Me.fldSvcMeiKg_01.Height = 0.2708333!
        Me.fldSvcMeiKg_01.Left = 0.6346784!
        Me.fldSvcMeiKg_01.Name = "fldSvcMeiKg_01"
        Me.fldSvcMeiKg_01.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKg_01.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKg_01.Top = 0.380791!
        Me.fldSvcMeiKg_01.Width = 2.230322!
        '
        'fldCntKg_01
        '
        Me.fldCntKg_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldCntKg_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldCntKg_01.CanGrow = False
        Me.fldCntKg_01.Height = 0.2708333!
        Me.fldCntKg_01.Left = 2.855!
        Me.fldCntKg_01.MultiLine = False
        Me.fldCntKg_01.Name = "fldCntKg_01"
        Me.fldCntKg_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldCntKg_01.Text = "999"
        Me.fldCntKg_01.Top = 0.381!
        Me.fldCntKg_01.Width = 0.7395833!
        '
        'fldTanisuKg_01
        '
        Me.fldTanisuKg_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKg_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKg_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldTanisuKg_01.CanGrow = False
        Me.fldTanisuKg_01.Height = 0.2708333!
        Me.fldTanisuKg_01.Left = 3.583!
        Me.fldTanisuKg_01.MultiLine = False
        Me.fldTanisuKg_01.Name = "fldTanisuKg_01"
        Me.fldTanisuKg_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldTanisuKg_01.Text = "999,999,999"
        Me.fldTanisuKg_01.Top = 0.381!
        Me.fldTanisuKg_01.Width = 0.7395833!
        '
        'fldHiyouKg_01
        '
        Me.fldHiyouKg_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldHiyouKg_01.CanGrow = False
        Me.fldHiyouKg_01.Height = 0.2708333!
        Me.fldHiyouKg_01.Left = 4.322!
        Me.fldHiyouKg_01.MultiLine = False
        Me.fldHiyouKg_01.Name = "fldHiyouKg_01"
        Me.fldHiyouKg_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldHiyouKg_01.Text = "999,999,999"
        Me.fldHiyouKg_01.Top = 0.381!
        Me.fldHiyouKg_01.Width = 0.7395833!
        '
        'fldKigKyfRec_01
        '
        Me.fldKigKyfRec_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigKyfRec_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigKyfRec_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldKigKyfRec_01.CanGrow = False
        Me.fldKigKyfRec_01.Height = 0.2708333!
        Me.fldKigKyfRec_01.Left = 5.062!
        Me.fldKigKyfRec_01.MultiLine = False
        Me.fldKigKyfRec_01.Name = "fldKigKyfRec_01"
        Me.fldKigKyfRec_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldKigKyfRec_01.Text = "999,999,999"
        Me.fldKigKyfRec_01.Top = 0.381!
        Me.fldKigKyfRec_01.Width = 0.7395833!
        '
        'fldKigRyoFtn_01
        '
        Me.fldKigRyoFtn_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigRyoFtn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigRyoFtn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldKigRyoFtn_01.CanGrow = False
        Me.fldKigRyoFtn_01.Height = 0.2708333!
        Me.fldKigRyoFtn_01.Left = 5.801346!
        Me.fldKigRyoFtn_01.MultiLine = False
        Me.fldKigRyoFtn_01.Name = "fldKigRyoFtn_01"
        Me.fldKigRyoFtn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldKigRyoFtn_01.Text = "999,999,999"
        Me.fldKigRyoFtn_01.Top = 0.380791!
        Me.fldKigRyoFtn_01.Width = 0.7395833!
        '
        'fldKigJctJse_01
        '
        Me.fldKigJctJse_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_01.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldKigJctJse_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldKigJctJse_01.CanGrow = False
        Me.fldKigJctJse_01.Height = 0.2708333!
        Me.fldKigJctJse_01.Left = 6.540929!
        Me.fldKigJctJse_01.MultiLine = False
        Me.fldKigJctJse_01.Name = "fldKigJctJse_01"
        Me.fldKigJctJse_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldKigJctJse_01.Text = "9,999,999"
        Me.fldKigJctJse_01.Top = 0.380791!
        Me.fldKigJctJse_01.Width = 0.6458333!
        '
        'fldSvcMeiKg_02
        '
        Me.fldSvcMeiKg_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_02.CanGrow = False
        Me.fldSvcMeiKg_02.Height = 0.2708333!
        Me.fldSvcMeiKg_02.Left = 0.6346784!
        Me.fldSvcMeiKg_02.Name = "fldSvcMeiKg_02"
        Me.fldSvcMeiKg_02.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKg_02.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKg_02.Top = 0.6516241!
        Me.fldSvcMeiKg_02.Width = 2.230322!
        '
        'fldCntKg_02
        '
        Me.fldCntKg_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldCntKg_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKg_02.CanGrow = False
        Me.fldCntKg_02.Height = 0.2708333!
        Me.fldCntKg_02.Left = 2.855!
        Me.fldCntKg_02.MultiLine = False
        Me.fldCntKg_02.Name = "fldCntKg_02"
        Me.fldCntKg_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldCntKg_02.Text = "999"
        Me.fldCntKg_02.Top = 0.652!
        Me.fldCntKg_02.Width = 0.7395833!
        '
        'fldTanisuKg_02
        '
        Me.fldTanisuKg_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKg_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKg_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_02.CanGrow = False
        Me.fldTanisuKg_02.Height = 0.2708333!
        Me.fldTanisuKg_02.Left = 3.583!
        Me.fldTanisuKg_02.MultiLine = False
        Me.fldTanisuKg_02.Name = "fldTanisuKg_02"
        Me.fldTanisuKg_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldTanisuKg_02.Text = "999,999,999"
        Me.fldTanisuKg_02.Top = 0.652!
        Me.fldTanisuKg_02.Width = 0.7395833!
        '
        'fldHiyouKg_02
        '
        Me.fldHiyouKg_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_02.CanGrow = False
        Me.fldHiyouKg_02.Height = 0.2708333!
        Me.fldHiyouKg_02.Left = 4.322!
        Me.fldHiyouKg_02.MultiLine = False
        Me.fldHiyouKg_02.Name = "fldHiyouKg_02"
        Me.fldHiyouKg_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldHiyouKg_02.Text = "999,999,999"
        Me.fldHiyouKg_02.Top = 0.652!
        Me.fldHiyouKg_02.Width = 0.7395833!
        '
        'fldKigKyfRec_02
        '
        Me.fldKigKyfRec_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigKyfRec_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigKyfRec_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_02.CanGrow = False
        Me.fldKigKyfRec_02.Height = 0.2708333!
        Me.fldKigKyfRec_02.Left = 5.062!
        Me.fldKigKyfRec_02.MultiLine = False
        Me.fldKigKyfRec_02.Name = "fldKigKyfRec_02"
        Me.fldKigKyfRec_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldKigKyfRec_02.Text = "999,999,999"
        Me.fldKigKyfRec_02.Top = 0.652!
        Me.fldKigKyfRec_02.Width = 0.7395833!
        '
        'fldKigRyoFtn_02
        '
        Me.fldKigRyoFtn_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigRyoFtn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigRyoFtn_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_02.CanGrow = False
        Me.fldKigRyoFtn_02.Height = 0.2708333!
        Me.fldKigRyoFtn_02.Left = 5.801346!
        Me.fldKigRyoFtn_02.MultiLine = False
        Me.fldKigRyoFtn_02.Name = "fldKigRyoFtn_02"
        Me.fldKigRyoFtn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldKigRyoFtn_02.Text = "999,999,999"
        Me.fldKigRyoFtn_02.Top = 0.6516241!
        Me.fldKigRyoFtn_02.Width = 0.7395833!
        '
        'fldKigJctJse_02
        '
        Me.fldKigJctJse_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_02.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldKigJctJse_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_02.CanGrow = False
        Me.fldKigJctJse_02.Height = 0.2708333!
        Me.fldKigJctJse_02.Left = 6.540929!
        Me.fldKigJctJse_02.MultiLine = False
        Me.fldKigJctJse_02.Name = "fldKigJctJse_02"
        Me.fldKigJctJse_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldKigJctJse_02.Text = "9,999,999"
        Me.fldKigJctJse_02.Top = 0.6516241!
        Me.fldKigJctJse_02.Width = 0.6458333!
        '
        'fldSvcMeiKg_03
        '
        Me.fldSvcMeiKg_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_03.CanGrow = False
        Me.fldSvcMeiKg_03.Height = 0.2708333!
        Me.fldSvcMeiKg_03.Left = 0.6346784!
        Me.fldSvcMeiKg_03.Name = "fldSvcMeiKg_03"
        Me.fldSvcMeiKg_03.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKg_03.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKg_03.Top = 0.9224571!
        Me.fldSvcMeiKg_03.Width = 2.230322!
        '
        'fldCntKg_03
        '
        Me.fldCntKg_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldCntKg_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKg_03.CanGrow = False
        Me.fldCntKg_03.Height = 0.2708333!
        Me.fldCntKg_03.Left = 2.855!
        Me.fldCntKg_03.MultiLine = False
        Me.fldCntKg_03.Name = "fldCntKg_03"
        Me.fldCntKg_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldCntKg_03.Text = "999"
        Me.fldCntKg_03.Top = 0.9220001!
        Me.fldCntKg_03.Width = 0.7395833!
        '
        'fldTanisuKg_03
        '
        Me.fldTanisuKg_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKg_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKg_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_03.CanGrow = False
        Me.fldTanisuKg_03.Height = 0.2708333!
        Me.fldTanisuKg_03.Left = 3.583!
        Me.fldTanisuKg_03.MultiLine = False
        Me.fldTanisuKg_03.Name = "fldTanisuKg_03"
        Me.fldTanisuKg_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldTanisuKg_03.Text = "999,999,999"
        Me.fldTanisuKg_03.Top = 0.923!
        Me.fldTanisuKg_03.Width = 0.7395833!
        '
        'fldHiyouKg_03
        '
        Me.fldHiyouKg_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_03.CanGrow = False
        Me.fldHiyouKg_03.Height = 0.2708333!
        Me.fldHiyouKg_03.Left = 4.322!
        Me.fldHiyouKg_03.MultiLine = False
        Me.fldHiyouKg_03.Name = "fldHiyouKg_03"
        Me.fldHiyouKg_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldHiyouKg_03.Text = "999,999,999"
        Me.fldHiyouKg_03.Top = 0.9220001!
        Me.fldHiyouKg_03.Width = 0.7395833!
        '
        'fldKigKyfRec_03
        '
        Me.fldKigKyfRec_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigKyfRec_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigKyfRec_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_03.CanGrow = False
        Me.fldKigKyfRec_03.Height = 0.2708333!
        Me.fldKigKyfRec_03.Left = 5.062!
        Me.fldKigKyfRec_03.MultiLine = False
        Me.fldKigKyfRec_03.Name = "fldKigKyfRec_03"
        Me.fldKigKyfRec_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldKigKyfRec_03.Text = "999,999,999"
        Me.fldKigKyfRec_03.Top = 0.9220001!
        Me.fldKigKyfRec_03.Width = 0.7395833!
        '
        'fldKigRyoFtn_03
        '
        Me.fldKigRyoFtn_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigRyoFtn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigRyoFtn_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_03.CanGrow = False
        Me.fldKigRyoFtn_03.Height = 0.2708333!
        Me.fldKigRyoFtn_03.Left = 5.801346!
        Me.fldKigRyoFtn_03.MultiLine = False
        Me.fldKigRyoFtn_03.Name = "fldKigRyoFtn_03"
        Me.fldKigRyoFtn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldKigRyoFtn_03.Text = "999,999,999"
        Me.fldKigRyoFtn_03.Top = 0.9224571!
        Me.fldKigRyoFtn_03.Width = 0.7395833!
        '
        'fldKigJctJse_03
        '
        Me.fldKigJctJse_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_03.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldKigJctJse_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_03.CanGrow = False
        Me.fldKigJctJse_03.Height = 0.2708333!
        Me.fldKigJctJse_03.Left = 6.540929!
        Me.fldKigJctJse_03.MultiLine = False
        Me.fldKigJctJse_03.Name = "fldKigJctJse_03"
        Me.fldKigJctJse_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldKigJctJse_03.Text = "9,999,999"
        Me.fldKigJctJse_03.Top = 0.9224571!
        Me.fldKigJctJse_03.Width = 0.6458333!
        '
        'fldSvcMeiKg_04
        '
        Me.fldSvcMeiKg_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_04.CanGrow = False
        Me.fldSvcMeiKg_04.Height = 0.2708333!
        Me.fldSvcMeiKg_04.Left = 0.6346784!
        Me.fldSvcMeiKg_04.Name = "fldSvcMeiKg_04"
        Me.fldSvcMeiKg_04.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKg_04.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKg_04.Top = 1.193291!
        Me.fldSvcMeiKg_04.Width = 2.230322!
        '
        'fldCntKg_04
        '
        Me.fldCntKg_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldCntKg_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKg_04.CanGrow = False
        Me.fldCntKg_04.Height = 0.2708333!
        Me.fldCntKg_04.Left = 2.855!
        Me.fldCntKg_04.MultiLine = False
        Me.fldCntKg_04.Name = "fldCntKg_04"
        Me.fldCntKg_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldCntKg_04.Text = "999"
        Me.fldCntKg_04.Top = 1.193!
        Me.fldCntKg_04.Width = 0.7395833!
        '
        'fldTanisuKg_04
        '
        Me.fldTanisuKg_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKg_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKg_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_04.CanGrow = False
        Me.fldTanisuKg_04.Height = 0.2708333!
        Me.fldTanisuKg_04.Left = 3.583!
        Me.fldTanisuKg_04.MultiLine = False
        Me.fldTanisuKg_04.Name = "fldTanisuKg_04"
        Me.fldTanisuKg_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldTanisuKg_04.Text = "999,999,999"
        Me.fldTanisuKg_04.Top = 1.193!
        Me.fldTanisuKg_04.Width = 0.7395833!
        '
        'fldHiyouKg_04
        '
        Me.fldHiyouKg_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_04.CanGrow = False
        Me.fldHiyouKg_04.Height = 0.2708333!
        Me.fldHiyouKg_04.Left = 4.322!
        Me.fldHiyouKg_04.MultiLine = False
        Me.fldHiyouKg_04.Name = "fldHiyouKg_04"
        Me.fldHiyouKg_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldHiyouKg_04.Text = "999,999,999"
        Me.fldHiyouKg_04.Top = 1.193!
        Me.fldHiyouKg_04.Width = 0.7395833!
        '
        'fldKigKyfRec_04
        '
        Me.fldKigKyfRec_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigKyfRec_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigKyfRec_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_04.CanGrow = False
        Me.fldKigKyfRec_04.Height = 0.2708333!
        Me.fldKigKyfRec_04.Left = 5.062!
        Me.fldKigKyfRec_04.MultiLine = False
        Me.fldKigKyfRec_04.Name = "fldKigKyfRec_04"
        Me.fldKigKyfRec_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldKigKyfRec_04.Text = "999,999,999"
        Me.fldKigKyfRec_04.Top = 1.193!
        Me.fldKigKyfRec_04.Width = 0.7395833!
        '
        'fldKigRyoFtn_04
        '
        Me.fldKigRyoFtn_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigRyoFtn_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigRyoFtn_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_04.CanGrow = False
        Me.fldKigRyoFtn_04.Height = 0.2708333!
        Me.fldKigRyoFtn_04.Left = 5.801346!
        Me.fldKigRyoFtn_04.MultiLine = False
        Me.fldKigRyoFtn_04.Name = "fldKigRyoFtn_04"
        Me.fldKigRyoFtn_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldKigRyoFtn_04.Text = "999,999,999"
        Me.fldKigRyoFtn_04.Top = 1.193291!
        Me.fldKigRyoFtn_04.Width = 0.7395833!
        '
        'fldKigJctJse_04
        '
        Me.fldKigJctJse_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_04.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldKigJctJse_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_04.CanGrow = False
        Me.fldKigJctJse_04.Height = 0.2708333!
        Me.fldKigJctJse_04.Left = 6.540929!
        Me.fldKigJctJse_04.MultiLine = False
        Me.fldKigJctJse_04.Name = "fldKigJctJse_04"
        Me.fldKigJctJse_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldKigJctJse_04.Text = "9,999,999"
        Me.fldKigJctJse_04.Top = 1.193291!
        Me.fldKigJctJse_04.Width = 0.6458333!
        '
        'fldSvcMeiKg_05
        '
        Me.fldSvcMeiKg_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_05.CanGrow = False
        Me.fldSvcMeiKg_05.Height = 0.2708333!
        Me.fldSvcMeiKg_05.Left = 0.6346784!
        Me.fldSvcMeiKg_05.Name = "fldSvcMeiKg_05"
        Me.fldSvcMeiKg_05.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKg_05.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKg_05.Top = 1.464124!
        Me.fldSvcMeiKg_05.Width = 2.230322!
        '
        'fldCntKg_05
        '
        Me.fldCntKg_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldCntKg_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKg_05.CanGrow = False
        Me.fldCntKg_05.Height = 0.2708333!
        Me.fldCntKg_05.Left = 2.855!
        Me.fldCntKg_05.MultiLine = False
        Me.fldCntKg_05.Name = "fldCntKg_05"
        Me.fldCntKg_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldCntKg_05.Text = "999"
        Me.fldCntKg_05.Top = 1.464!
        Me.fldCntKg_05.Width = 0.7395833!
        '
        'fldTanisuKg_05
        '
        Me.fldTanisuKg_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKg_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKg_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_05.CanGrow = False
        Me.fldTanisuKg_05.Height = 0.2708333!
        Me.fldTanisuKg_05.Left = 3.583!
        Me.fldTanisuKg_05.MultiLine = False
        Me.fldTanisuKg_05.Name = "fldTanisuKg_05"
        Me.fldTanisuKg_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldTanisuKg_05.Text = "999,999,999"
        Me.fldTanisuKg_05.Top = 1.464!
        Me.fldTanisuKg_05.Width = 0.7395833!
        '
        'fldHiyouKg_05
        '
        Me.fldHiyouKg_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_05.CanGrow = False
        Me.fldHiyouKg_05.Height = 0.2708333!
        Me.fldHiyouKg_05.Left = 4.322!
        Me.fldHiyouKg_05.MultiLine = False
        Me.fldHiyouKg_05.Name = "fldHiyouKg_05"
        Me.fldHiyouKg_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldHiyouKg_05.Text = "999,999,999"
        Me.fldHiyouKg_05.Top = 1.464!
        Me.fldHiyouKg_05.Width = 0.7395833!
        '
        'fldKigKyfRec_05
        '
        Me.fldKigKyfRec_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigKyfRec_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigKyfRec_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_05.CanGrow = False
        Me.fldKigKyfRec_05.Height = 0.2708333!
        Me.fldKigKyfRec_05.Left = 5.062!
        Me.fldKigKyfRec_05.MultiLine = False
        Me.fldKigKyfRec_05.Name = "fldKigKyfRec_05"
        Me.fldKigKyfRec_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldKigKyfRec_05.Text = "999,999,999"
        Me.fldKigKyfRec_05.Top = 1.464!
        Me.fldKigKyfRec_05.Width = 0.7395833!
        '
        'fldKigRyoFtn_05
        '
        Me.fldKigRyoFtn_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigRyoFtn_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigRyoFtn_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_05.CanGrow = False
        Me.fldKigRyoFtn_05.Height = 0.2708333!
        Me.fldKigRyoFtn_05.Left = 5.801346!
        Me.fldKigRyoFtn_05.MultiLine = False
        Me.fldKigRyoFtn_05.Name = "fldKigRyoFtn_05"
        Me.fldKigRyoFtn_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldKigRyoFtn_05.Text = "999,999,999"
        Me.fldKigRyoFtn_05.Top = 1.464124!
        Me.fldKigRyoFtn_05.Width = 0.7395833!
        '
        'fldKigJctJse_05
        '
        Me.fldKigJctJse_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_05.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldKigJctJse_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_05.CanGrow = False
        Me.fldKigJctJse_05.Height = 0.2708333!
        Me.fldKigJctJse_05.Left = 6.540929!
        Me.fldKigJctJse_05.MultiLine = False
        Me.fldKigJctJse_05.Name = "fldKigJctJse_05"
        Me.fldKigJctJse_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldKigJctJse_05.Text = "9,999,999"
        Me.fldKigJctJse_05.Top = 1.464124!
        Me.fldKigJctJse_05.Width = 0.6458333!
        '
        'fldSvcMeiKg_06
        '
        Me.fldSvcMeiKg_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_06.CanGrow = False
        Me.fldSvcMeiKg_06.Height = 0.2708333!
        Me.fldSvcMeiKg_06.Left = 0.6346784!
        Me.fldSvcMeiKg_06.Name = "fldSvcMeiKg_06"
        Me.fldSvcMeiKg_06.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKg_06.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKg_06.Top = 1.734957!
        Me.fldSvcMeiKg_06.Width = 2.230322!
        '
        'fldCntKg_06
        '
        Me.fldCntKg_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldCntKg_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKg_06.CanGrow = False
        Me.fldCntKg_06.Height = 0.2708333!
        Me.fldCntKg_06.Left = 2.855!
        Me.fldCntKg_06.MultiLine = False
        Me.fldCntKg_06.Name = "fldCntKg_06"
        Me.fldCntKg_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldCntKg_06.Text = "999"
        Me.fldCntKg_06.Top = 1.735!
        Me.fldCntKg_06.Width = 0.7395833!
        '
        'fldTanisuKg_06
        '
        Me.fldTanisuKg_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKg_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKg_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_06.CanGrow = False
        Me.fldTanisuKg_06.Height = 0.2708333!
        Me.fldTanisuKg_06.Left = 3.583!
        Me.fldTanisuKg_06.MultiLine = False
        Me.fldTanisuKg_06.Name = "fldTanisuKg_06"
        Me.fldTanisuKg_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldTanisuKg_06.Text = "999,999,999"
        Me.fldTanisuKg_06.Top = 1.735!
        Me.fldTanisuKg_06.Width = 0.7395833!
        '
        'fldHiyouKg_06
        '
        Me.fldHiyouKg_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_06.CanGrow = False
        Me.fldHiyouKg_06.Height = 0.2708333!
        Me.fldHiyouKg_06.Left = 4.322!
        Me.fldHiyouKg_06.MultiLine = False
        Me.fldHiyouKg_06.Name = "fldHiyouKg_06"
        Me.fldHiyouKg_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldHiyouKg_06.Text = "999,999,999"
        Me.fldHiyouKg_06.Top = 1.735!
        Me.fldHiyouKg_06.Width = 0.7395833!
        '
        'fldKigKyfRec_06
        '
        Me.fldKigKyfRec_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigKyfRec_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigKyfRec_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_06.CanGrow = False
        Me.fldKigKyfRec_06.Height = 0.2708333!
        Me.fldKigKyfRec_06.Left = 5.062!
        Me.fldKigKyfRec_06.MultiLine = False
        Me.fldKigKyfRec_06.Name = "fldKigKyfRec_06"
        Me.fldKigKyfRec_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldKigKyfRec_06.Text = "999,999,999"
        Me.fldKigKyfRec_06.Top = 1.735!
        Me.fldKigKyfRec_06.Width = 0.7395833!
        '
        'fldKigRyoFtn_06
        '
        Me.fldKigRyoFtn_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigRyoFtn_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigRyoFtn_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_06.CanGrow = False
        Me.fldKigRyoFtn_06.Height = 0.2708333!
        Me.fldKigRyoFtn_06.Left = 5.801346!
        Me.fldKigRyoFtn_06.MultiLine = False
        Me.fldKigRyoFtn_06.Name = "fldKigRyoFtn_06"
        Me.fldKigRyoFtn_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldKigRyoFtn_06.Text = "999,999,999"
        Me.fldKigRyoFtn_06.Top = 1.734957!
        Me.fldKigRyoFtn_06.Width = 0.7395833!
        '
        'fldKigJctJse_06
        '
        Me.fldKigJctJse_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldKigJctJse_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_06.CanGrow = False
        Me.fldKigJctJse_06.Height = 0.2708333!
        Me.fldKigJctJse_06.Left = 6.540929!
        Me.fldKigJctJse_06.MultiLine = False
        Me.fldKigJctJse_06.Name = "fldKigJctJse_06"
        Me.fldKigJctJse_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.fldKigJctJse_06.Text = "9,999,999"
        Me.fldKigJctJse_06.Top = 1.734957!
        Me.fldKigJctJse_06.Width = 0.6458333!
        '
        'fldSvcMeiKn_01
        '
        Me.fldSvcMeiKn_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKn_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSvcMeiKn_01.CanGrow = False
        Me.fldSvcMeiKn_01.Height = 0.2708333!
        Me.fldSvcMeiKn_01.Left = 0.6346784!
        Me.fldSvcMeiKn_01.Name = "fldSvcMeiKn_01"
        Me.fldSvcMeiKn_01.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKn_01.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKn_01.Top = 2.005791!
        Me.fldSvcMeiKn_01.Width = 2.230322!
    End Sub

#End Region

End Class
