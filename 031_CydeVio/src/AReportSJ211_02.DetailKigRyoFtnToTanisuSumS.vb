Partial Public Class AReportSJ211_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.fldKigRyoFtn_04.Height = 0.2708333!
        Me.fldKigRyoFtn_04.Left = 5.801346!
        Me.fldKigRyoFtn_04.MultiLine = False
        Me.fldKigRyoFtn_04.Name = "fldKigRyoFtn_04"
        Me.fldKigRyoFtn_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldKigRyoFtn_04.Text = "999,999,999"
        Me.fldKigRyoFtn_04.Top = 1.193291!
        Me.fldKigRyoFtn_04.Width = 0.7395833!
        '
        'fldKigJctJse_04
        '
        Me.fldKigJctJse_04.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKigJctJse_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_04.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKigJctJse_04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKigJctJse_04.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKigJctJse_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_04.CanGrow = False
        Me.fldKigJctJse_04.Height = 0.2708333!
        Me.fldKigJctJse_04.Left = 6.540929!
        Me.fldKigJctJse_04.MultiLine = False
        Me.fldKigJctJse_04.Name = "fldKigJctJse_04"
        Me.fldKigJctJse_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldKigJctJse_04.Text = "9,999,999"
        Me.fldKigJctJse_04.Top = 1.193291!
        Me.fldKigJctJse_04.Width = 0.6458333!
        '
        'fldSvcMeiKg_05
        '
        Me.fldSvcMeiKg_05.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcMeiKg_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_05.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcMeiKg_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_05.CanGrow = False
        Me.fldSvcMeiKg_05.Height = 0.2708333!
        Me.fldSvcMeiKg_05.Left = 0.6346784!
        Me.fldSvcMeiKg_05.Name = "fldSvcMeiKg_05"
        Me.fldSvcMeiKg_05.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKg_05.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKg_05.Top = 1.464124!
        Me.fldSvcMeiKg_05.Width = 1.46875!
        '
        'fldCntKg_05
        '
        Me.fldCntKg_05.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCntKg_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKg_05.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCntKg_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKg_05.CanGrow = False
        Me.fldCntKg_05.Height = 0.2708333!
        Me.fldCntKg_05.Left = 2.103429!
        Me.fldCntKg_05.MultiLine = False
        Me.fldCntKg_05.Name = "fldCntKg_05"
        Me.fldCntKg_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldCntKg_05.Text = "999"
        Me.fldCntKg_05.Top = 1.464124!
        Me.fldCntKg_05.Width = 0.7395833!
        '
        'fldTanisuKg_05
        '
        Me.fldTanisuKg_05.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldTanisuKg_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_05.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldTanisuKg_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_05.CanGrow = False
        Me.fldTanisuKg_05.Height = 0.2708333!
        Me.fldTanisuKg_05.Left = 2.843012!
        Me.fldTanisuKg_05.MultiLine = False
        Me.fldTanisuKg_05.Name = "fldTanisuKg_05"
        Me.fldTanisuKg_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldTanisuKg_05.Text = "999,999,999"
        Me.fldTanisuKg_05.Top = 1.464124!
        Me.fldTanisuKg_05.Width = 0.7395833!
        '
        'fldHiyouKg_05
        '
        Me.fldHiyouKg_05.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldHiyouKg_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_05.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldHiyouKg_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_05.CanGrow = False
        Me.fldHiyouKg_05.Height = 0.2708333!
        Me.fldHiyouKg_05.Left = 3.582596!
        Me.fldHiyouKg_05.MultiLine = False
        Me.fldHiyouKg_05.Name = "fldHiyouKg_05"
        Me.fldHiyouKg_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldHiyouKg_05.Text = "999,999,999"
        Me.fldHiyouKg_05.Top = 1.464124!
        Me.fldHiyouKg_05.Width = 0.7395833!
        '
        'fldKigKyfRec_05
        '
        Me.fldKigKyfRec_05.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKigKyfRec_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_05.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKigKyfRec_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_05.CanGrow = False
        Me.fldKigKyfRec_05.Height = 0.2708333!
        Me.fldKigKyfRec_05.Left = 4.322179!
        Me.fldKigKyfRec_05.MultiLine = False
        Me.fldKigKyfRec_05.Name = "fldKigKyfRec_05"
        Me.fldKigKyfRec_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldKigKyfRec_05.Text = "999,999,999"
        Me.fldKigKyfRec_05.Top = 1.464124!
        Me.fldKigKyfRec_05.Width = 0.7395833!
        '
        'fldKigTbtRec_05
        '
        Me.fldKigTbtRec_05.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKigTbtRec_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_05.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKigTbtRec_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_05.CanGrow = False
        Me.fldKigTbtRec_05.Height = 0.2708333!
        Me.fldKigTbtRec_05.Left = 5.061762!
        Me.fldKigTbtRec_05.MultiLine = False
        Me.fldKigTbtRec_05.Name = "fldKigTbtRec_05"
        Me.fldKigTbtRec_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldKigTbtRec_05.Text = "999,999,999"
        Me.fldKigTbtRec_05.Top = 1.464124!
        Me.fldKigTbtRec_05.Width = 0.7395833!
        '
        'fldKigRyoFtn_05
        '
        Me.fldKigRyoFtn_05.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKigRyoFtn_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_05.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKigRyoFtn_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_05.CanGrow = False
        Me.fldKigRyoFtn_05.Height = 0.2708333!
        Me.fldKigRyoFtn_05.Left = 5.801346!
        Me.fldKigRyoFtn_05.MultiLine = False
        Me.fldKigRyoFtn_05.Name = "fldKigRyoFtn_05"
        Me.fldKigRyoFtn_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldKigRyoFtn_05.Text = "999,999,999"
        Me.fldKigRyoFtn_05.Top = 1.464124!
        Me.fldKigRyoFtn_05.Width = 0.7395833!
        '
        'fldKigJctJse_05
        '
        Me.fldKigJctJse_05.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKigJctJse_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_05.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKigJctJse_05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKigJctJse_05.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKigJctJse_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_05.CanGrow = False
        Me.fldKigJctJse_05.Height = 0.2708333!
        Me.fldKigJctJse_05.Left = 6.540929!
        Me.fldKigJctJse_05.MultiLine = False
        Me.fldKigJctJse_05.Name = "fldKigJctJse_05"
        Me.fldKigJctJse_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldKigJctJse_05.Text = "9,999,999"
        Me.fldKigJctJse_05.Top = 1.464124!
        Me.fldKigJctJse_05.Width = 0.6458333!
        '
        'fldSvcMeiKg_06
        '
        Me.fldSvcMeiKg_06.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcMeiKg_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_06.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcMeiKg_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_06.CanGrow = False
        Me.fldSvcMeiKg_06.Height = 0.2708333!
        Me.fldSvcMeiKg_06.Left = 0.6346784!
        Me.fldSvcMeiKg_06.Name = "fldSvcMeiKg_06"
        Me.fldSvcMeiKg_06.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKg_06.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKg_06.Top = 1.734957!
        Me.fldSvcMeiKg_06.Width = 1.46875!
        '
        'fldCntKg_06
        '
        Me.fldCntKg_06.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCntKg_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKg_06.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCntKg_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKg_06.CanGrow = False
        Me.fldCntKg_06.Height = 0.2708333!
        Me.fldCntKg_06.Left = 2.103429!
        Me.fldCntKg_06.MultiLine = False
        Me.fldCntKg_06.Name = "fldCntKg_06"
        Me.fldCntKg_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldCntKg_06.Text = "999"
        Me.fldCntKg_06.Top = 1.734957!
        Me.fldCntKg_06.Width = 0.7395833!
        '
        'fldTanisuKg_06
        '
        Me.fldTanisuKg_06.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldTanisuKg_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_06.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldTanisuKg_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_06.CanGrow = False
        Me.fldTanisuKg_06.Height = 0.2708333!
        Me.fldTanisuKg_06.Left = 2.843012!
        Me.fldTanisuKg_06.MultiLine = False
        Me.fldTanisuKg_06.Name = "fldTanisuKg_06"
        Me.fldTanisuKg_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldTanisuKg_06.Text = "999,999,999"
        Me.fldTanisuKg_06.Top = 1.734957!
        Me.fldTanisuKg_06.Width = 0.7395833!
        '
        'fldHiyouKg_06
        '
        Me.fldHiyouKg_06.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldHiyouKg_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_06.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldHiyouKg_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_06.CanGrow = False
        Me.fldHiyouKg_06.Height = 0.2708333!
        Me.fldHiyouKg_06.Left = 3.582596!
        Me.fldHiyouKg_06.MultiLine = False
        Me.fldHiyouKg_06.Name = "fldHiyouKg_06"
        Me.fldHiyouKg_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldHiyouKg_06.Text = "999,999,999"
        Me.fldHiyouKg_06.Top = 1.734957!
        Me.fldHiyouKg_06.Width = 0.7395833!
        '
        'fldKigKyfRec_06
        '
        Me.fldKigKyfRec_06.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKigKyfRec_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_06.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKigKyfRec_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_06.CanGrow = False
        Me.fldKigKyfRec_06.Height = 0.2708333!
        Me.fldKigKyfRec_06.Left = 4.322179!
        Me.fldKigKyfRec_06.MultiLine = False
        Me.fldKigKyfRec_06.Name = "fldKigKyfRec_06"
        Me.fldKigKyfRec_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldKigKyfRec_06.Text = "999,999,999"
        Me.fldKigKyfRec_06.Top = 1.734957!
        Me.fldKigKyfRec_06.Width = 0.7395833!
        '
        'fldKigTbtRec_06
        '
        Me.fldKigTbtRec_06.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKigTbtRec_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_06.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKigTbtRec_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_06.CanGrow = False
        Me.fldKigTbtRec_06.Height = 0.2708333!
        Me.fldKigTbtRec_06.Left = 5.061762!
        Me.fldKigTbtRec_06.MultiLine = False
        Me.fldKigTbtRec_06.Name = "fldKigTbtRec_06"
        Me.fldKigTbtRec_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldKigTbtRec_06.Text = "999,999,999"
        Me.fldKigTbtRec_06.Top = 1.734957!
        Me.fldKigTbtRec_06.Width = 0.7395833!
        '
        'fldKigRyoFtn_06
        '
        Me.fldKigRyoFtn_06.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKigRyoFtn_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_06.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKigRyoFtn_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_06.CanGrow = False
        Me.fldKigRyoFtn_06.Height = 0.2708333!
        Me.fldKigRyoFtn_06.Left = 5.801346!
        Me.fldKigRyoFtn_06.MultiLine = False
        Me.fldKigRyoFtn_06.Name = "fldKigRyoFtn_06"
        Me.fldKigRyoFtn_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldKigRyoFtn_06.Text = "999,999,999"
        Me.fldKigRyoFtn_06.Top = 1.734957!
        Me.fldKigRyoFtn_06.Width = 0.7395833!
        '
        'fldKigJctJse_06
        '
        Me.fldKigJctJse_06.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKigJctJse_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_06.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKigJctJse_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKigJctJse_06.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKigJctJse_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_06.CanGrow = False
        Me.fldKigJctJse_06.Height = 0.2708333!
        Me.fldKigJctJse_06.Left = 6.540929!
        Me.fldKigJctJse_06.MultiLine = False
        Me.fldKigJctJse_06.Name = "fldKigJctJse_06"
        Me.fldKigJctJse_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldKigJctJse_06.Text = "9,999,999"
        Me.fldKigJctJse_06.Top = 1.734957!
        Me.fldKigJctJse_06.Width = 0.6458333!
        '
        'fldSvcMeiKn_01
        '
        Me.fldSvcMeiKn_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcMeiKn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKn_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcMeiKn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcMeiKn_01.CanGrow = False
        Me.fldSvcMeiKn_01.Height = 0.2708333!
        Me.fldSvcMeiKn_01.Left = 0.6346784!
        Me.fldSvcMeiKn_01.Name = "fldSvcMeiKn_01"
        Me.fldSvcMeiKn_01.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKn_01.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKn_01.Top = 2.005791!
        Me.fldSvcMeiKn_01.Width = 1.46875!
        '
        'fldCntKn_01
        '
        Me.fldCntKn_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCntKn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKn_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCntKn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKn_01.CanGrow = False
        Me.fldCntKn_01.Height = 0.2708333!
        Me.fldCntKn_01.Left = 2.103429!
        Me.fldCntKn_01.MultiLine = False
        Me.fldCntKn_01.Name = "fldCntKn_01"
        Me.fldCntKn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldCntKn_01.Text = "999"
        Me.fldCntKn_01.Top = 2.005791!
        Me.fldCntKn_01.Width = 0.7395833!
        '
        'fldTanisuKn_01
        '
        Me.fldTanisuKn_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldTanisuKn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKn_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldTanisuKn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTanisuKn_01.CanGrow = False
        Me.fldTanisuKn_01.Height = 0.2708333!
        Me.fldTanisuKn_01.Left = 2.843012!
        Me.fldTanisuKn_01.MultiLine = False
        Me.fldTanisuKn_01.Name = "fldTanisuKn_01"
        Me.fldTanisuKn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldTanisuKn_01.Text = "999,999,999"
        Me.fldTanisuKn_01.Top = 2.005791!
        Me.fldTanisuKn_01.Width = 0.7395833!
        '
        'fldHiyouKn_01
        '
        Me.fldHiyouKn_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldHiyouKn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKn_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldHiyouKn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHiyouKn_01.CanGrow = False
        Me.fldHiyouKn_01.Height = 0.2708333!
        Me.fldHiyouKn_01.Left = 3.582596!
        Me.fldHiyouKn_01.MultiLine = False
        Me.fldHiyouKn_01.Name = "fldHiyouKn_01"
        Me.fldHiyouKn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldHiyouKn_01.Text = "999,999,999"
        Me.fldHiyouKn_01.Top = 2.005791!
        Me.fldHiyouKn_01.Width = 0.7395833!
        '
        'fldKrnKyfRec_01
        '
        Me.fldKrnKyfRec_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnKyfRec_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnKyfRec_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnKyfRec_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKrnKyfRec_01.CanGrow = False
        Me.fldKrnKyfRec_01.Height = 0.2708333!
        Me.fldKrnKyfRec_01.Left = 4.322179!
        Me.fldKrnKyfRec_01.MultiLine = False
        Me.fldKrnKyfRec_01.Name = "fldKrnKyfRec_01"
        Me.fldKrnKyfRec_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldKrnKyfRec_01.Text = "999,999,999"
        Me.fldKrnKyfRec_01.Top = 2.005791!
        Me.fldKrnKyfRec_01.Width = 0.7395833!
        '
        'fldKrnTbtRec_01
        '
        Me.fldKrnTbtRec_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnTbtRec_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnTbtRec_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnTbtRec_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKrnTbtRec_01.CanGrow = False
        Me.fldKrnTbtRec_01.Height = 0.2708333!
        Me.fldKrnTbtRec_01.Left = 5.061762!
        Me.fldKrnTbtRec_01.MultiLine = False
        Me.fldKrnTbtRec_01.Name = "fldKrnTbtRec_01"
        Me.fldKrnTbtRec_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldKrnTbtRec_01.Text = "999,999,999"
        Me.fldKrnTbtRec_01.Top = 2.005791!
        Me.fldKrnTbtRec_01.Width = 0.7395833!
        '
        'fldKrnRyoFtn_01
        '
        Me.fldKrnRyoFtn_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnRyoFtn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnRyoFtn_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnRyoFtn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKrnRyoFtn_01.CanGrow = False
        Me.fldKrnRyoFtn_01.Height = 0.2708333!
        Me.fldKrnRyoFtn_01.Left = 5.801346!
        Me.fldKrnRyoFtn_01.MultiLine = False
        Me.fldKrnRyoFtn_01.Name = "fldKrnRyoFtn_01"
        Me.fldKrnRyoFtn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldKrnRyoFtn_01.Text = "999,999,999"
        Me.fldKrnRyoFtn_01.Top = 2.005791!
        Me.fldKrnRyoFtn_01.Width = 0.7395833!
        '
        'fldKrnJctJse_01
        '
        Me.fldKrnJctJse_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnJctJse_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnJctJse_01.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnJctJse_01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKrnJctJse_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnJctJse_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKrnJctJse_01.CanGrow = False
        Me.fldKrnJctJse_01.Height = 0.2708333!
        Me.fldKrnJctJse_01.Left = 6.540929!
        Me.fldKrnJctJse_01.MultiLine = False
        Me.fldKrnJctJse_01.Name = "fldKrnJctJse_01"
        Me.fldKrnJctJse_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldKrnJctJse_01.Text = "9,999,999"
        Me.fldKrnJctJse_01.Top = 2.005791!
        Me.fldKrnJctJse_01.Width = 0.6458333!
        '
        'fldSvcMeiKn_02
        '
        Me.fldSvcMeiKn_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcMeiKn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKn_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcMeiKn_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKn_02.CanGrow = False
        Me.fldSvcMeiKn_02.Height = 0.2708333!
        Me.fldSvcMeiKn_02.Left = 0.6346784!
        Me.fldSvcMeiKn_02.Name = "fldSvcMeiKn_02"
        Me.fldSvcMeiKn_02.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKn_02.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKn_02.Top = 2.276624!
        Me.fldSvcMeiKn_02.Width = 1.46875!
        '
        'fldCntKn_02
        '
        Me.fldCntKn_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCntKn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKn_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCntKn_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKn_02.CanGrow = False
        Me.fldCntKn_02.Height = 0.2708333!
        Me.fldCntKn_02.Left = 2.103429!
        Me.fldCntKn_02.MultiLine = False
        Me.fldCntKn_02.Name = "fldCntKn_02"
        Me.fldCntKn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldCntKn_02.Text = "999"
        Me.fldCntKn_02.Top = 2.276624!
        Me.fldCntKn_02.Width = 0.7395833!
        '
        'fldTanisuKn_02
        '
        Me.fldTanisuKn_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldTanisuKn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKn_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldTanisuKn_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKn_02.CanGrow = False
        Me.fldTanisuKn_02.Height = 0.2708333!
        Me.fldTanisuKn_02.Left = 2.843012!
        Me.fldTanisuKn_02.MultiLine = False
        Me.fldTanisuKn_02.Name = "fldTanisuKn_02"
        Me.fldTanisuKn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldTanisuKn_02.Text = "999,999,999"
        Me.fldTanisuKn_02.Top = 2.276624!
        Me.fldTanisuKn_02.Width = 0.7395833!
        '
        'fldHiyouKn_02
        '
        Me.fldHiyouKn_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldHiyouKn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKn_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldHiyouKn_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKn_02.CanGrow = False
        Me.fldHiyouKn_02.Height = 0.2708333!
        Me.fldHiyouKn_02.Left = 3.582596!
        Me.fldHiyouKn_02.MultiLine = False
        Me.fldHiyouKn_02.Name = "fldHiyouKn_02"
        Me.fldHiyouKn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldHiyouKn_02.Text = "999,999,999"
        Me.fldHiyouKn_02.Top = 2.276624!
        Me.fldHiyouKn_02.Width = 0.7395833!
        '
        'fldKrnKyfRec_02
        '
        Me.fldKrnKyfRec_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnKyfRec_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnKyfRec_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnKyfRec_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnKyfRec_02.CanGrow = False
        Me.fldKrnKyfRec_02.Height = 0.2708333!
        Me.fldKrnKyfRec_02.Left = 4.322179!
        Me.fldKrnKyfRec_02.MultiLine = False
        Me.fldKrnKyfRec_02.Name = "fldKrnKyfRec_02"
        Me.fldKrnKyfRec_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldKrnKyfRec_02.Text = "999,999,999"
        Me.fldKrnKyfRec_02.Top = 2.276624!
        Me.fldKrnKyfRec_02.Width = 0.7395833!
        '
        'fldKrnTbtRec_02
        '
        Me.fldKrnTbtRec_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnTbtRec_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnTbtRec_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnTbtRec_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnTbtRec_02.CanGrow = False
        Me.fldKrnTbtRec_02.Height = 0.2708333!
        Me.fldKrnTbtRec_02.Left = 5.061762!
        Me.fldKrnTbtRec_02.MultiLine = False
        Me.fldKrnTbtRec_02.Name = "fldKrnTbtRec_02"
        Me.fldKrnTbtRec_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldKrnTbtRec_02.Text = "999,999,999"
        Me.fldKrnTbtRec_02.Top = 2.276624!
        Me.fldKrnTbtRec_02.Width = 0.7395833!
        '
        'fldKrnRyoFtn_02
        '
        Me.fldKrnRyoFtn_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnRyoFtn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnRyoFtn_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnRyoFtn_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnRyoFtn_02.CanGrow = False
        Me.fldKrnRyoFtn_02.Height = 0.2708333!
        Me.fldKrnRyoFtn_02.Left = 5.801346!
        Me.fldKrnRyoFtn_02.MultiLine = False
        Me.fldKrnRyoFtn_02.Name = "fldKrnRyoFtn_02"
        Me.fldKrnRyoFtn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldKrnRyoFtn_02.Text = "999,999,999"
        Me.fldKrnRyoFtn_02.Top = 2.276624!
        Me.fldKrnRyoFtn_02.Width = 0.7395833!
        '
        'fldKrnJctJse_02
        '
        Me.fldKrnJctJse_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnJctJse_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnJctJse_02.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnJctJse_02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKrnJctJse_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnJctJse_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnJctJse_02.CanGrow = False
        Me.fldKrnJctJse_02.Height = 0.2708333!
        Me.fldKrnJctJse_02.Left = 6.540929!
        Me.fldKrnJctJse_02.MultiLine = False
        Me.fldKrnJctJse_02.Name = "fldKrnJctJse_02"
        Me.fldKrnJctJse_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldKrnJctJse_02.Text = "9,999,999"
        Me.fldKrnJctJse_02.Top = 2.276624!
        Me.fldKrnJctJse_02.Width = 0.6458333!
        '
        'fldSvcMeiKn_03
        '
        Me.fldSvcMeiKn_03.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcMeiKn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKn_03.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcMeiKn_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKn_03.CanGrow = False
        Me.fldSvcMeiKn_03.Height = 0.2708333!
        Me.fldSvcMeiKn_03.Left = 0.6346784!
        Me.fldSvcMeiKn_03.Name = "fldSvcMeiKn_03"
        Me.fldSvcMeiKn_03.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKn_03.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKn_03.Top = 2.547457!
        Me.fldSvcMeiKn_03.Width = 1.46875!
        '
        'fldCntKn_03
        '
        Me.fldCntKn_03.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCntKn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKn_03.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCntKn_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKn_03.CanGrow = False
        Me.fldCntKn_03.Height = 0.2708333!
        Me.fldCntKn_03.Left = 2.103429!
        Me.fldCntKn_03.MultiLine = False
        Me.fldCntKn_03.Name = "fldCntKn_03"
        Me.fldCntKn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldCntKn_03.Text = "999"
        Me.fldCntKn_03.Top = 2.547457!
        Me.fldCntKn_03.Width = 0.7395833!
        '
        'fldTanisuKn_03
        '
        Me.fldTanisuKn_03.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldTanisuKn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKn_03.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldTanisuKn_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKn_03.CanGrow = False
        Me.fldTanisuKn_03.Height = 0.2708333!
        Me.fldTanisuKn_03.Left = 2.843012!
        Me.fldTanisuKn_03.MultiLine = False
        Me.fldTanisuKn_03.Name = "fldTanisuKn_03"
        Me.fldTanisuKn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldTanisuKn_03.Text = "999,999,999"
        Me.fldTanisuKn_03.Top = 2.547457!
        Me.fldTanisuKn_03.Width = 0.7395833!
        '
        'fldHiyouKn_03
        '
        Me.fldHiyouKn_03.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldHiyouKn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKn_03.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldHiyouKn_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKn_03.CanGrow = False
        Me.fldHiyouKn_03.Height = 0.2708333!
        Me.fldHiyouKn_03.Left = 3.582596!
        Me.fldHiyouKn_03.MultiLine = False
        Me.fldHiyouKn_03.Name = "fldHiyouKn_03"
        Me.fldHiyouKn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldHiyouKn_03.Text = "999,999,999"
        Me.fldHiyouKn_03.Top = 2.547457!
        Me.fldHiyouKn_03.Width = 0.7395833!
        '
        'fldKrnKyfRec_03
        '
        Me.fldKrnKyfRec_03.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnKyfRec_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnKyfRec_03.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnKyfRec_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnKyfRec_03.CanGrow = False
        Me.fldKrnKyfRec_03.Height = 0.2708333!
        Me.fldKrnKyfRec_03.Left = 4.322179!
        Me.fldKrnKyfRec_03.MultiLine = False
        Me.fldKrnKyfRec_03.Name = "fldKrnKyfRec_03"
        Me.fldKrnKyfRec_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldKrnKyfRec_03.Text = "999,999,999"
        Me.fldKrnKyfRec_03.Top = 2.547457!
        Me.fldKrnKyfRec_03.Width = 0.7395833!
        '
        'fldKrnTbtRec_03
        '
        Me.fldKrnTbtRec_03.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnTbtRec_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnTbtRec_03.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnTbtRec_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnTbtRec_03.CanGrow = False
        Me.fldKrnTbtRec_03.Height = 0.2708333!
        Me.fldKrnTbtRec_03.Left = 5.061762!
        Me.fldKrnTbtRec_03.MultiLine = False
        Me.fldKrnTbtRec_03.Name = "fldKrnTbtRec_03"
        Me.fldKrnTbtRec_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldKrnTbtRec_03.Text = "999,999,999"
        Me.fldKrnTbtRec_03.Top = 2.547457!
        Me.fldKrnTbtRec_03.Width = 0.7395833!
        '
        'fldKrnRyoFtn_03
        '
        Me.fldKrnRyoFtn_03.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnRyoFtn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnRyoFtn_03.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnRyoFtn_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnRyoFtn_03.CanGrow = False
        Me.fldKrnRyoFtn_03.Height = 0.2708333!
        Me.fldKrnRyoFtn_03.Left = 5.801346!
        Me.fldKrnRyoFtn_03.MultiLine = False
        Me.fldKrnRyoFtn_03.Name = "fldKrnRyoFtn_03"
        Me.fldKrnRyoFtn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldKrnRyoFtn_03.Text = "999,999,999"
        Me.fldKrnRyoFtn_03.Top = 2.547457!
        Me.fldKrnRyoFtn_03.Width = 0.7395833!
        '
        'fldKrnJctJse_03
        '
        Me.fldKrnJctJse_03.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnJctJse_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnJctJse_03.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnJctJse_03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKrnJctJse_03.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKrnJctJse_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnJctJse_03.CanGrow = False
        Me.fldKrnJctJse_03.Height = 0.2708333!
        Me.fldKrnJctJse_03.Left = 6.540929!
        Me.fldKrnJctJse_03.MultiLine = False
        Me.fldKrnJctJse_03.Name = "fldKrnJctJse_03"
        Me.fldKrnJctJse_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldKrnJctJse_03.Text = "9,999,999"
        Me.fldKrnJctJse_03.Top = 2.547457!
        Me.fldKrnJctJse_03.Width = 0.6458333!
        '
        'Label67
        '
        Me.Label67.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label67.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label67.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label67.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label67.Height = 0.8125!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 0.4055118!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label67.Text = "特 例 訓 練 等 給 付 費"
        Me.Label67.Top = 2.005791!
        Me.Label67.Width = 0.2291667!
        '
        'Label72
        '
        Me.Label72.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label72.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label72.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label72.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label72.Height = 0.2604495!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 0.4055118!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label72.Text = "小　　　計"
        Me.Label72.Top = 2.818291!
        Me.Label72.Width = 1.697917!
        '
        'fldCntSumS
        '
        Me.fldCntSumS.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCntSumS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSumS.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCntSumS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSumS.CanGrow = False
        Me.fldCntSumS.Height = 0.2604495!
        Me.fldCntSumS.Left = 2.103429!
        Me.fldCntSumS.MultiLine = False
        Me.fldCntSumS.Name = "fldCntSumS"
        Me.fldCntSumS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldCntSumS.Text = "999"
        Me.fldCntSumS.Top = 2.818291!
        Me.fldCntSumS.Width = 0.7395833!
        '
        'fldTanisuSumS
        '
        Me.fldTanisuSumS.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldTanisuSumS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuSumS.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldTanisuSumS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTanisuSumS.CanGrow = False
        Me.fldTanisuSumS.Height = 0.2604495!
        Me.fldTanisuSumS.Left = 2.843012!
        Me.fldTanisuSumS.MultiLine = False
    End Sub

End Class
