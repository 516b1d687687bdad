Option Strict Off
Option Explicit On

Partial Public Class AReportSJ111_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'fldKigRyoFtn_06
        '
        Me.fldKigRyoFtn_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_06.CanGrow = False
        Me.fldKigRyoFtn_06.Height = 0.2708333!
        Me.fldKigRyoFtn_06.Left = 5.801739!
        Me.fldKigRyoFtn_06.MultiLine = False
        Me.fldKigRyoFtn_06.Name = "fldKigRyoFtn_06"
        Me.fldKigRyoFtn_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldKigRyoFtn_06.Text = "999,999,999"
        Me.fldKigRyoFtn_06.Top = 1.729757!
        Me.fldKigRyoFtn_06.Width = 0.7395833!
        '
        'fldKigJctJse_06
        '
        Me.fldKigJctJse_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKigJctJse_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_06.CanGrow = False
        Me.fldKigJctJse_06.Height = 0.2708333!
        Me.fldKigJctJse_06.Left = 6.541322!
        Me.fldKigJctJse_06.MultiLine = False
        Me.fldKigJctJse_06.Name = "fldKigJctJse_06"
        Me.fldKigJctJse_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldKigJctJse_06.Text = "9,999,999"
        Me.fldKigJctJse_06.Top = 1.729757!
        Me.fldKigJctJse_06.Width = 0.6458333!
        '
        'fldSvcMeiKg_07
        '
        Me.fldSvcMeiKg_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_07.CanGrow = False
        Me.fldSvcMeiKg_07.Height = 0.2813815!
        Me.fldSvcMeiKg_07.Left = 0.6350722!
        Me.fldSvcMeiKg_07.Name = "fldSvcMeiKg_07"
        Me.fldSvcMeiKg_07.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKg_07.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKg_07.Top = 2.000591!
        Me.fldSvcMeiKg_07.Width = 1.46875!
        '
        'fldCntKg_07
        '
        Me.fldCntKg_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKg_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKg_07.CanGrow = False
        Me.fldCntKg_07.Height = 0.2708333!
        Me.fldCntKg_07.Left = 2.103822!
        Me.fldCntKg_07.MultiLine = False
        Me.fldCntKg_07.Name = "fldCntKg_07"
        Me.fldCntKg_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldCntKg_07.Text = "999"
        Me.fldCntKg_07.Top = 2.000591!
        Me.fldCntKg_07.Width = 0.7395833!
        '
        'fldTanisuKg_07
        '
        Me.fldTanisuKg_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKg_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKg_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_07.CanGrow = False
        Me.fldTanisuKg_07.Height = 0.2708333!
        Me.fldTanisuKg_07.Left = 2.843405!
        Me.fldTanisuKg_07.MultiLine = False
        Me.fldTanisuKg_07.Name = "fldTanisuKg_07"
        Me.fldTanisuKg_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldTanisuKg_07.Text = "999,999,999"
        Me.fldTanisuKg_07.Top = 2.000591!
        Me.fldTanisuKg_07.Width = 0.7395833!
        '
        'fldHiyouKg_07
        '
        Me.fldHiyouKg_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_07.CanGrow = False
        Me.fldHiyouKg_07.Height = 0.2708333!
        Me.fldHiyouKg_07.Left = 3.582989!
        Me.fldHiyouKg_07.MultiLine = False
        Me.fldHiyouKg_07.Name = "fldHiyouKg_07"
        Me.fldHiyouKg_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldHiyouKg_07.Text = "999,999,999"
        Me.fldHiyouKg_07.Top = 2.000591!
        Me.fldHiyouKg_07.Width = 0.7395833!
        '
        'fldKigKyfRec_07
        '
        Me.fldKigKyfRec_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigKyfRec_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigKyfRec_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_07.CanGrow = False
        Me.fldKigKyfRec_07.Height = 0.2708333!
        Me.fldKigKyfRec_07.Left = 4.322572!
        Me.fldKigKyfRec_07.MultiLine = False
        Me.fldKigKyfRec_07.Name = "fldKigKyfRec_07"
        Me.fldKigKyfRec_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldKigKyfRec_07.Text = "999,999,999"
        Me.fldKigKyfRec_07.Top = 2.000591!
        Me.fldKigKyfRec_07.Width = 0.7395833!
        '
        'fldKigTbtRec_07
        '
        Me.fldKigTbtRec_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigTbtRec_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigTbtRec_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_07.CanGrow = False
        Me.fldKigTbtRec_07.Height = 0.2708333!
        Me.fldKigTbtRec_07.Left = 5.062156!
        Me.fldKigTbtRec_07.MultiLine = False
        Me.fldKigTbtRec_07.Name = "fldKigTbtRec_07"
        Me.fldKigTbtRec_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldKigTbtRec_07.Text = "999,999,999"
        Me.fldKigTbtRec_07.Top = 2.000591!
        Me.fldKigTbtRec_07.Width = 0.7395833!
        '
        'fldKigRyoFtn_07
        '
        Me.fldKigRyoFtn_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigRyoFtn_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigRyoFtn_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_07.CanGrow = False
        Me.fldKigRyoFtn_07.Height = 0.2708333!
        Me.fldKigRyoFtn_07.Left = 5.801739!
        Me.fldKigRyoFtn_07.MultiLine = False
        Me.fldKigRyoFtn_07.Name = "fldKigRyoFtn_07"
        Me.fldKigRyoFtn_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldKigRyoFtn_07.Text = "999,999,999"
        Me.fldKigRyoFtn_07.Top = 2.000591!
        Me.fldKigRyoFtn_07.Width = 0.7395833!
        '
        'fldKigJctJse_07
        '
        Me.fldKigJctJse_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_07.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKigJctJse_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_07.CanGrow = False
        Me.fldKigJctJse_07.Height = 0.2708333!
        Me.fldKigJctJse_07.Left = 6.541322!
        Me.fldKigJctJse_07.MultiLine = False
        Me.fldKigJctJse_07.Name = "fldKigJctJse_07"
        Me.fldKigJctJse_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldKigJctJse_07.Text = "9,999,999"
        Me.fldKigJctJse_07.Top = 2.000591!
        Me.fldKigJctJse_07.Width = 0.6458333!
        '
        'fldSvcMeiKg_08
        '
        Me.fldSvcMeiKg_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_08.CanGrow = False
        Me.fldSvcMeiKg_08.Height = 0.2813815!
        Me.fldSvcMeiKg_08.Left = 0.6350722!
        Me.fldSvcMeiKg_08.Name = "fldSvcMeiKg_08"
        Me.fldSvcMeiKg_08.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKg_08.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKg_08.Top = 2.271424!
        Me.fldSvcMeiKg_08.Width = 1.46875!
        '
        'fldCntKg_08
        '
        Me.fldCntKg_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKg_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKg_08.CanGrow = False
        Me.fldCntKg_08.Height = 0.2708333!
        Me.fldCntKg_08.Left = 2.103822!
        Me.fldCntKg_08.MultiLine = False
        Me.fldCntKg_08.Name = "fldCntKg_08"
        Me.fldCntKg_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldCntKg_08.Text = "999"
        Me.fldCntKg_08.Top = 2.271424!
        Me.fldCntKg_08.Width = 0.7395833!
        '
        'fldTanisuKg_08
        '
        Me.fldTanisuKg_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKg_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKg_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_08.CanGrow = False
        Me.fldTanisuKg_08.Height = 0.2708333!
        Me.fldTanisuKg_08.Left = 2.843405!
        Me.fldTanisuKg_08.MultiLine = False
        Me.fldTanisuKg_08.Name = "fldTanisuKg_08"
        Me.fldTanisuKg_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldTanisuKg_08.Text = "999,999,999"
        Me.fldTanisuKg_08.Top = 2.271424!
        Me.fldTanisuKg_08.Width = 0.7395833!
        '
        'fldHiyouKg_08
        '
        Me.fldHiyouKg_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_08.CanGrow = False
        Me.fldHiyouKg_08.Height = 0.2708333!
        Me.fldHiyouKg_08.Left = 3.582989!
        Me.fldHiyouKg_08.MultiLine = False
        Me.fldHiyouKg_08.Name = "fldHiyouKg_08"
        Me.fldHiyouKg_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldHiyouKg_08.Text = "999,999,999"
        Me.fldHiyouKg_08.Top = 2.271424!
        Me.fldHiyouKg_08.Width = 0.7395833!
        '
        'fldKigKyfRec_08
        '
        Me.fldKigKyfRec_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigKyfRec_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigKyfRec_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_08.CanGrow = False
        Me.fldKigKyfRec_08.Height = 0.2708333!
        Me.fldKigKyfRec_08.Left = 4.322572!
        Me.fldKigKyfRec_08.MultiLine = False
        Me.fldKigKyfRec_08.Name = "fldKigKyfRec_08"
        Me.fldKigKyfRec_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldKigKyfRec_08.Text = "999,999,999"
        Me.fldKigKyfRec_08.Top = 2.271424!
        Me.fldKigKyfRec_08.Width = 0.7395833!
        '
        'fldKigTbtRec_08
        '
        Me.fldKigTbtRec_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigTbtRec_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigTbtRec_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_08.CanGrow = False
        Me.fldKigTbtRec_08.Height = 0.2708333!
        Me.fldKigTbtRec_08.Left = 5.062156!
        Me.fldKigTbtRec_08.MultiLine = False
        Me.fldKigTbtRec_08.Name = "fldKigTbtRec_08"
        Me.fldKigTbtRec_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldKigTbtRec_08.Text = "999,999,999"
        Me.fldKigTbtRec_08.Top = 2.271424!
        Me.fldKigTbtRec_08.Width = 0.7395833!
        '
        'fldKigRyoFtn_08
        '
        Me.fldKigRyoFtn_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigRyoFtn_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigRyoFtn_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_08.CanGrow = False
        Me.fldKigRyoFtn_08.Height = 0.2708333!
        Me.fldKigRyoFtn_08.Left = 5.801739!
        Me.fldKigRyoFtn_08.MultiLine = False
        Me.fldKigRyoFtn_08.Name = "fldKigRyoFtn_08"
        Me.fldKigRyoFtn_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldKigRyoFtn_08.Text = "999,999,999"
        Me.fldKigRyoFtn_08.Top = 2.271424!
        Me.fldKigRyoFtn_08.Width = 0.7395833!
        '
        'fldKigJctJse_08
        '
        Me.fldKigJctJse_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_08.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKigJctJse_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_08.CanGrow = False
        Me.fldKigJctJse_08.Height = 0.2708333!
        Me.fldKigJctJse_08.Left = 6.541322!
        Me.fldKigJctJse_08.MultiLine = False
        Me.fldKigJctJse_08.Name = "fldKigJctJse_08"
        Me.fldKigJctJse_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldKigJctJse_08.Text = "9,999,999"
        Me.fldKigJctJse_08.Top = 2.271424!
        Me.fldKigJctJse_08.Width = 0.6458333!
        '
        'fldSvcMeiKg_09
        '
        Me.fldSvcMeiKg_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_09.CanGrow = False
        Me.fldSvcMeiKg_09.Height = 0.2813815!
        Me.fldSvcMeiKg_09.Left = 0.6350722!
        Me.fldSvcMeiKg_09.Name = "fldSvcMeiKg_09"
        Me.fldSvcMeiKg_09.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKg_09.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKg_09.Top = 2.542257!
        Me.fldSvcMeiKg_09.Width = 1.46875!
        '
        'fldCntKg_09
        '
        Me.fldCntKg_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKg_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKg_09.CanGrow = False
        Me.fldCntKg_09.Height = 0.2708333!
        Me.fldCntKg_09.Left = 2.103822!
        Me.fldCntKg_09.MultiLine = False
        Me.fldCntKg_09.Name = "fldCntKg_09"
        Me.fldCntKg_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldCntKg_09.Text = "999"
        Me.fldCntKg_09.Top = 2.542257!
        Me.fldCntKg_09.Width = 0.7395833!
        '
        'fldTanisuKg_09
        '
        Me.fldTanisuKg_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKg_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKg_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_09.CanGrow = False
        Me.fldTanisuKg_09.Height = 0.2708333!
        Me.fldTanisuKg_09.Left = 2.843405!
        Me.fldTanisuKg_09.MultiLine = False
        Me.fldTanisuKg_09.Name = "fldTanisuKg_09"
        Me.fldTanisuKg_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldTanisuKg_09.Text = "999,999,999"
        Me.fldTanisuKg_09.Top = 2.542257!
        Me.fldTanisuKg_09.Width = 0.7395833!
        '
        'fldHiyouKg_09
        '
        Me.fldHiyouKg_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_09.CanGrow = False
        Me.fldHiyouKg_09.Height = 0.2708333!
        Me.fldHiyouKg_09.Left = 3.582989!
        Me.fldHiyouKg_09.MultiLine = False
        Me.fldHiyouKg_09.Name = "fldHiyouKg_09"
        Me.fldHiyouKg_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldHiyouKg_09.Text = "999,999,999"
        Me.fldHiyouKg_09.Top = 2.542257!
        Me.fldHiyouKg_09.Width = 0.7395833!
        '
        'fldKigKyfRec_09
        '
        Me.fldKigKyfRec_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigKyfRec_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigKyfRec_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_09.CanGrow = False
        Me.fldKigKyfRec_09.Height = 0.2708333!
        Me.fldKigKyfRec_09.Left = 4.322572!
        Me.fldKigKyfRec_09.MultiLine = False
        Me.fldKigKyfRec_09.Name = "fldKigKyfRec_09"
        Me.fldKigKyfRec_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldKigKyfRec_09.Text = "999,999,999"
        Me.fldKigKyfRec_09.Top = 2.542257!
        Me.fldKigKyfRec_09.Width = 0.7395833!
        '
        'fldKigTbtRec_09
        '
        Me.fldKigTbtRec_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigTbtRec_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigTbtRec_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_09.CanGrow = False
        Me.fldKigTbtRec_09.Height = 0.2708333!
        Me.fldKigTbtRec_09.Left = 5.062156!
        Me.fldKigTbtRec_09.MultiLine = False
        Me.fldKigTbtRec_09.Name = "fldKigTbtRec_09"
        Me.fldKigTbtRec_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldKigTbtRec_09.Text = "999,999,999"
        Me.fldKigTbtRec_09.Top = 2.542257!
        Me.fldKigTbtRec_09.Width = 0.7395833!
        '
        'fldKigRyoFtn_09
        '
        Me.fldKigRyoFtn_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigRyoFtn_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigRyoFtn_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_09.CanGrow = False
        Me.fldKigRyoFtn_09.Height = 0.2708333!
        Me.fldKigRyoFtn_09.Left = 5.801739!
        Me.fldKigRyoFtn_09.MultiLine = False
        Me.fldKigRyoFtn_09.Name = "fldKigRyoFtn_09"
        Me.fldKigRyoFtn_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldKigRyoFtn_09.Text = "999,999,999"
        Me.fldKigRyoFtn_09.Top = 2.542257!
        Me.fldKigRyoFtn_09.Width = 0.7395833!
        '
        'fldKigJctJse_09
        '
        Me.fldKigJctJse_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_09.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKigJctJse_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_09.CanGrow = False
        Me.fldKigJctJse_09.Height = 0.2708333!
        Me.fldKigJctJse_09.Left = 6.541322!
        Me.fldKigJctJse_09.MultiLine = False
        Me.fldKigJctJse_09.Name = "fldKigJctJse_09"
        Me.fldKigJctJse_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldKigJctJse_09.Text = "9,999,999"
        Me.fldKigJctJse_09.Top = 2.542257!
        Me.fldKigJctJse_09.Width = 0.6458333!
        '
        'Label61
        '
        Me.Label61.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label61.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label61.Height = 1.083333!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0.4059055!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label61.Text = "訓 練 等 給 付 費"
        Me.Label61.Top = 2.812992!
        Me.Label61.Width = 0.2291667!
        '
        'fldSvcMeiKn_01
        '
        Me.fldSvcMeiKn_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKn_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcMeiKn_01.CanGrow = False
        Me.fldSvcMeiKn_01.Height = 0.2812828!
        Me.fldSvcMeiKn_01.Left = 0.6350722!
        Me.fldSvcMeiKn_01.Name = "fldSvcMeiKn_01"
        Me.fldSvcMeiKn_01.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKn_01.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKn_01.Top = 2.812992!
        Me.fldSvcMeiKn_01.Width = 1.46875!
        '
        'fldCntKn_01
        '
        Me.fldCntKn_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKn_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKn_01.CanGrow = False
        Me.fldCntKn_01.Height = 0.2708333!
        Me.fldCntKn_01.Left = 2.103822!
        Me.fldCntKn_01.MultiLine = False
        Me.fldCntKn_01.Name = "fldCntKn_01"
        Me.fldCntKn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldCntKn_01.Text = "999"
        Me.fldCntKn_01.Top = 2.812992!
        Me.fldCntKn_01.Width = 0.7395833!
        '
        'fldTanisuKn_01
        '
        Me.fldTanisuKn_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKn_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTanisuKn_01.CanGrow = False
        Me.fldTanisuKn_01.Height = 0.2708333!
        Me.fldTanisuKn_01.Left = 2.843405!
        Me.fldTanisuKn_01.MultiLine = False
        Me.fldTanisuKn_01.Name = "fldTanisuKn_01"
        Me.fldTanisuKn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldTanisuKn_01.Text = "999,999,999"
        Me.fldTanisuKn_01.Top = 2.812992!
        Me.fldTanisuKn_01.Width = 0.7395833!
        '
        'fldHiyouKn_01
        '
        Me.fldHiyouKn_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKn_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHiyouKn_01.CanGrow = False
        Me.fldHiyouKn_01.Height = 0.2708333!
        Me.fldHiyouKn_01.Left = 3.582989!
        Me.fldHiyouKn_01.MultiLine = False
        Me.fldHiyouKn_01.Name = "fldHiyouKn_01"
        Me.fldHiyouKn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldHiyouKn_01.Text = "999,999,999"
        Me.fldHiyouKn_01.Top = 2.812992!
        Me.fldHiyouKn_01.Width = 0.7395833!
        '
        'fldKrnKyfRec_01
        '
        Me.fldKrnKyfRec_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnKyfRec_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnKyfRec_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnKyfRec_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKrnKyfRec_01.CanGrow = False
        Me.fldKrnKyfRec_01.Height = 0.2708333!
        Me.fldKrnKyfRec_01.Left = 4.322572!
        Me.fldKrnKyfRec_01.MultiLine = False
        Me.fldKrnKyfRec_01.Name = "fldKrnKyfRec_01"
        Me.fldKrnKyfRec_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldKrnKyfRec_01.Text = "999,999,999"
        Me.fldKrnKyfRec_01.Top = 2.812992!
        Me.fldKrnKyfRec_01.Width = 0.7395833!
        '
        'fldKrnTbtRec_01
        '
        Me.fldKrnTbtRec_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnTbtRec_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnTbtRec_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnTbtRec_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKrnTbtRec_01.CanGrow = False
        Me.fldKrnTbtRec_01.Height = 0.2708333!
        Me.fldKrnTbtRec_01.Left = 5.062156!
        Me.fldKrnTbtRec_01.MultiLine = False
        Me.fldKrnTbtRec_01.Name = "fldKrnTbtRec_01"
        Me.fldKrnTbtRec_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldKrnTbtRec_01.Text = "999,999,999"
        Me.fldKrnTbtRec_01.Top = 2.812992!
        Me.fldKrnTbtRec_01.Width = 0.7395833!
        '
        'fldKrnRyoFtn_01
        '
        Me.fldKrnRyoFtn_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnRyoFtn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnRyoFtn_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnRyoFtn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKrnRyoFtn_01.CanGrow = False
        Me.fldKrnRyoFtn_01.Height = 0.2708333!
        Me.fldKrnRyoFtn_01.Left = 5.801739!
        Me.fldKrnRyoFtn_01.MultiLine = False
        Me.fldKrnRyoFtn_01.Name = "fldKrnRyoFtn_01"
        Me.fldKrnRyoFtn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldKrnRyoFtn_01.Text = "999,999,999"
        Me.fldKrnRyoFtn_01.Top = 2.812992!
        Me.fldKrnRyoFtn_01.Width = 0.7395833!
        '
        'fldKrnJctJse_01
        '
        Me.fldKrnJctJse_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnJctJse_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnJctJse_01.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnJctJse_01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKrnJctJse_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnJctJse_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKrnJctJse_01.CanGrow = False
        Me.fldKrnJctJse_01.Height = 0.2708333!
        Me.fldKrnJctJse_01.Left = 6.541322!
        Me.fldKrnJctJse_01.MultiLine = False
        Me.fldKrnJctJse_01.Name = "fldKrnJctJse_01"
        Me.fldKrnJctJse_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldKrnJctJse_01.Text = "9,999,999"
        Me.fldKrnJctJse_01.Top = 2.812992!
        Me.fldKrnJctJse_01.Width = 0.6458333!
        '
        'fldSvcMeiKn_02
        '
        Me.fldSvcMeiKn_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKn_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKn_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKn_02.CanGrow = False
        Me.fldSvcMeiKn_02.Height = 0.2812828!
        Me.fldSvcMeiKn_02.Left = 0.6350722!
        Me.fldSvcMeiKn_02.Name = "fldSvcMeiKn_02"
        Me.fldSvcMeiKn_02.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKn_02.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKn_02.Top = 3.083826!
        Me.fldSvcMeiKn_02.Width = 1.46875!
        '
        'fldCntKn_02
        '
        Me.fldCntKn_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKn_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKn_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKn_02.CanGrow = False
        Me.fldCntKn_02.Height = 0.2708333!
        Me.fldCntKn_02.Left = 2.103822!
        Me.fldCntKn_02.MultiLine = False
        Me.fldCntKn_02.Name = "fldCntKn_02"
        Me.fldCntKn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldCntKn_02.Text = "999"
        Me.fldCntKn_02.Top = 3.083826!
        Me.fldCntKn_02.Width = 0.7395833!
        '
        'fldTanisuKn_02
        '
        Me.fldTanisuKn_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKn_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKn_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKn_02.CanGrow = False
        Me.fldTanisuKn_02.Height = 0.2708333!
        Me.fldTanisuKn_02.Left = 2.843405!
        Me.fldTanisuKn_02.MultiLine = False
        Me.fldTanisuKn_02.Name = "fldTanisuKn_02"
        Me.fldTanisuKn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldTanisuKn_02.Text = "999,999,999"
        Me.fldTanisuKn_02.Top = 3.083826!
        Me.fldTanisuKn_02.Width = 0.7395833!
        '
        'fldHiyouKn_02
        '
        Me.fldHiyouKn_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKn_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKn_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKn_02.CanGrow = False
        Me.fldHiyouKn_02.Height = 0.2708333!
        Me.fldHiyouKn_02.Left = 3.582989!
        Me.fldHiyouKn_02.MultiLine = False
        Me.fldHiyouKn_02.Name = "fldHiyouKn_02"
        Me.fldHiyouKn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldHiyouKn_02.Text = "999,999,999"
        Me.fldHiyouKn_02.Top = 3.083826!
        Me.fldHiyouKn_02.Width = 0.7395833!
        '
        'fldKrnKyfRec_02
        '
        Me.fldKrnKyfRec_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnKyfRec_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnKyfRec_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnKyfRec_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnKyfRec_02.CanGrow = False
        Me.fldKrnKyfRec_02.Height = 0.2708333!
        Me.fldKrnKyfRec_02.Left = 4.322572!
        Me.fldKrnKyfRec_02.MultiLine = False
        Me.fldKrnKyfRec_02.Name = "fldKrnKyfRec_02"
        Me.fldKrnKyfRec_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldKrnKyfRec_02.Text = "999,999,999"
        Me.fldKrnKyfRec_02.Top = 3.083826!
        Me.fldKrnKyfRec_02.Width = 0.7395833!
        '
        'fldKrnTbtRec_02
        '
        Me.fldKrnTbtRec_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnTbtRec_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnTbtRec_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnTbtRec_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnTbtRec_02.CanGrow = False
        Me.fldKrnTbtRec_02.Height = 0.2708333!
        Me.fldKrnTbtRec_02.Left = 5.062156!
        Me.fldKrnTbtRec_02.MultiLine = False
        Me.fldKrnTbtRec_02.Name = "fldKrnTbtRec_02"
        Me.fldKrnTbtRec_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldKrnTbtRec_02.Text = "999,999,999"
        Me.fldKrnTbtRec_02.Top = 3.083826!
        Me.fldKrnTbtRec_02.Width = 0.7395833!
        '
        'fldKrnRyoFtn_02
        '
        Me.fldKrnRyoFtn_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnRyoFtn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnRyoFtn_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnRyoFtn_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnRyoFtn_02.CanGrow = False
        Me.fldKrnRyoFtn_02.Height = 0.2708333!
        Me.fldKrnRyoFtn_02.Left = 5.801739!
        Me.fldKrnRyoFtn_02.MultiLine = False
        Me.fldKrnRyoFtn_02.Name = "fldKrnRyoFtn_02"
        Me.fldKrnRyoFtn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldKrnRyoFtn_02.Text = "999,999,999"
        Me.fldKrnRyoFtn_02.Top = 3.083826!
        Me.fldKrnRyoFtn_02.Width = 0.7395833!
        '
        'fldKrnJctJse_02
        '
        Me.fldKrnJctJse_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnJctJse_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnJctJse_02.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnJctJse_02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKrnJctJse_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnJctJse_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnJctJse_02.CanGrow = False
        Me.fldKrnJctJse_02.Height = 0.2708333!
        Me.fldKrnJctJse_02.Left = 6.541322!
        Me.fldKrnJctJse_02.MultiLine = False
        Me.fldKrnJctJse_02.Name = "fldKrnJctJse_02"
        Me.fldKrnJctJse_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.fldKrnJctJse_02.Text = "9,999,999"
        Me.fldKrnJctJse_02.Top = 3.083826!
        Me.fldKrnJctJse_02.Width = 0.6458333!
        '
        'fldSvcMeiKn_03
        '
        Me.fldSvcMeiKn_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKn_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKn_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKn_03.CanGrow = False
        Me.fldSvcMeiKn_03.Height = 0.2812828!
        Me.fldSvcMeiKn_03.Left = 0.6350722!
        Me.fldSvcMeiKn_03.Name = "fldSvcMeiKn_03"
        Me.fldSvcMeiKn_03.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKn_03.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKn_03.Top = 3.354659!
        Me.fldSvcMeiKn_03.Width = 1.46875!
        '
        'fldCntKn_03
        '
        Me.fldCntKn_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKn_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKn_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKn_03.CanGrow = False
        Me.fldCntKn_03.Height = 0.2708333!
        Me.fldCntKn_03.Left = 2.103822!
        Me.fldCntKn_03.MultiLine = False
        Me.fldCntKn_03.Name = "fldCntKn_03"
        Me.fldCntKn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" &
    "e; ddo-char-set: 1"
    End Sub

End Class
