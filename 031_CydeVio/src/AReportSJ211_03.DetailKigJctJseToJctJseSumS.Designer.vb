Partial Public Class AReportSJ211_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.fldKigJctJse_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_05.CanGrow = False
        Me.fldKigJctJse_05.Height = 0.2708333!
        Me.fldKigJctJse_05.Left = 6.540929!
        Me.fldKigJctJse_05.MultiLine = False
        Me.fldKigJctJse_05.Name = "fldKigJctJse_05"
        Me.fldKigJctJse_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-c" & _
                    "har-set: 1"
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
        Me.fldSvcMeiKg_06.Width = 1.46875!
        '
        'fldCntKg_06
        '
        Me.fldCntKg_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKg_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKg_06.CanGrow = False
        Me.fldCntKg_06.Height = 0.2708333!
        Me.fldCntKg_06.Left = 2.103429!
        Me.fldCntKg_06.MultiLine = False
        Me.fldCntKg_06.Name = "fldCntKg_06"
        Me.fldCntKg_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldCntKg_06.Text = "999"
        Me.fldCntKg_06.Top = 1.734957!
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
        Me.fldTanisuKg_06.Left = 2.843012!
        Me.fldTanisuKg_06.MultiLine = False
        Me.fldTanisuKg_06.Name = "fldTanisuKg_06"
        Me.fldTanisuKg_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldTanisuKg_06.Text = "999,999,999"
        Me.fldTanisuKg_06.Top = 1.734957!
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
        Me.fldHiyouKg_06.Left = 3.582596!
        Me.fldHiyouKg_06.MultiLine = False
        Me.fldHiyouKg_06.Name = "fldHiyouKg_06"
        Me.fldHiyouKg_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldHiyouKg_06.Text = "999,999,999"
        Me.fldHiyouKg_06.Top = 1.734957!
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
        Me.fldKigKyfRec_06.Left = 4.322179!
        Me.fldKigKyfRec_06.MultiLine = False
        Me.fldKigKyfRec_06.Name = "fldKigKyfRec_06"
        Me.fldKigKyfRec_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldKigKyfRec_06.Text = "999,999,999"
        Me.fldKigKyfRec_06.Top = 1.734957!
        Me.fldKigKyfRec_06.Width = 0.7395833!
        '
        'fldKigTbtRec_06
        '
        Me.fldKigTbtRec_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigTbtRec_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigTbtRec_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_06.CanGrow = False
        Me.fldKigTbtRec_06.Height = 0.2708333!
        Me.fldKigTbtRec_06.Left = 5.061762!
        Me.fldKigTbtRec_06.MultiLine = False
        Me.fldKigTbtRec_06.Name = "fldKigTbtRec_06"
        Me.fldKigTbtRec_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldKigTbtRec_06.Text = "999,999,999"
        Me.fldKigTbtRec_06.Top = 1.734957!
        Me.fldKigTbtRec_06.Width = 0.7395833!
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
        Me.fldKigRyoFtn_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldKigRyoFtn_06.Text = "999,999,999"
        Me.fldKigRyoFtn_06.Top = 1.734957!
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
        Me.fldKigJctJse_06.Left = 6.540929!
        Me.fldKigJctJse_06.MultiLine = False
        Me.fldKigJctJse_06.Name = "fldKigJctJse_06"
        Me.fldKigJctJse_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldKigJctJse_06.Text = "9,999,999"
        Me.fldKigJctJse_06.Top = 1.734957!
        Me.fldKigJctJse_06.Width = 0.6458333!
        '
        'fldSvcMeiKn_01
        '
        Me.fldSvcMeiKn_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKn_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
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
        Me.fldCntKn_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKn_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKn_01.CanGrow = False
        Me.fldCntKn_01.Height = 0.2708333!
        Me.fldCntKn_01.Left = 2.103429!
        Me.fldCntKn_01.MultiLine = False
        Me.fldCntKn_01.Name = "fldCntKn_01"
        Me.fldCntKn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldCntKn_01.Text = "999"
        Me.fldCntKn_01.Top = 2.005791!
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
        Me.fldTanisuKn_01.Left = 2.843012!
        Me.fldTanisuKn_01.MultiLine = False
        Me.fldTanisuKn_01.Name = "fldTanisuKn_01"
        Me.fldTanisuKn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldTanisuKn_01.Text = "999,999,999"
        Me.fldTanisuKn_01.Top = 2.005791!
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
        Me.fldHiyouKn_01.Left = 3.582596!
        Me.fldHiyouKn_01.MultiLine = False
        Me.fldHiyouKn_01.Name = "fldHiyouKn_01"
        Me.fldHiyouKn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldHiyouKn_01.Text = "999,999,999"
        Me.fldHiyouKn_01.Top = 2.005791!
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
        Me.fldKrnKyfRec_01.Left = 4.322179!
        Me.fldKrnKyfRec_01.MultiLine = False
        Me.fldKrnKyfRec_01.Name = "fldKrnKyfRec_01"
        Me.fldKrnKyfRec_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldKrnKyfRec_01.Text = "999,999,999"
        Me.fldKrnKyfRec_01.Top = 2.005791!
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
        Me.fldKrnTbtRec_01.Left = 5.061762!
        Me.fldKrnTbtRec_01.MultiLine = False
        Me.fldKrnTbtRec_01.Name = "fldKrnTbtRec_01"
        Me.fldKrnTbtRec_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldKrnTbtRec_01.Text = "999,999,999"
        Me.fldKrnTbtRec_01.Top = 2.005791!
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
        Me.fldKrnRyoFtn_01.Left = 5.801346!
        Me.fldKrnRyoFtn_01.MultiLine = False
        Me.fldKrnRyoFtn_01.Name = "fldKrnRyoFtn_01"
        Me.fldKrnRyoFtn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldKrnRyoFtn_01.Text = "999,999,999"
        Me.fldKrnRyoFtn_01.Top = 2.005791!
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
        Me.fldKrnJctJse_01.Left = 6.540929!
        Me.fldKrnJctJse_01.MultiLine = False
        Me.fldKrnJctJse_01.Name = "fldKrnJctJse_01"
        Me.fldKrnJctJse_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldKrnJctJse_01.Text = "9,999,999"
        Me.fldKrnJctJse_01.Top = 2.005791!
        Me.fldKrnJctJse_01.Width = 0.6458333!
        '
        'fldSvcMeiKn_02
        '
        Me.fldSvcMeiKn_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKn_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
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
        Me.fldCntKn_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKn_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKn_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKn_02.CanGrow = False
        Me.fldCntKn_02.Height = 0.2708333!
        Me.fldCntKn_02.Left = 2.103429!
        Me.fldCntKn_02.MultiLine = False
        Me.fldCntKn_02.Name = "fldCntKn_02"
        Me.fldCntKn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldCntKn_02.Text = "999"
        Me.fldCntKn_02.Top = 2.276624!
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
        Me.fldTanisuKn_02.Left = 2.843012!
        Me.fldTanisuKn_02.MultiLine = False
        Me.fldTanisuKn_02.Name = "fldTanisuKn_02"
        Me.fldTanisuKn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldTanisuKn_02.Text = "999,999,999"
        Me.fldTanisuKn_02.Top = 2.276624!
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
        Me.fldHiyouKn_02.Left = 3.582596!
        Me.fldHiyouKn_02.MultiLine = False
        Me.fldHiyouKn_02.Name = "fldHiyouKn_02"
        Me.fldHiyouKn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldHiyouKn_02.Text = "999,999,999"
        Me.fldHiyouKn_02.Top = 2.276624!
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
        Me.fldKrnKyfRec_02.Left = 4.322179!
        Me.fldKrnKyfRec_02.MultiLine = False
        Me.fldKrnKyfRec_02.Name = "fldKrnKyfRec_02"
        Me.fldKrnKyfRec_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldKrnKyfRec_02.Text = "999,999,999"
        Me.fldKrnKyfRec_02.Top = 2.276624!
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
        Me.fldKrnTbtRec_02.Left = 5.061762!
        Me.fldKrnTbtRec_02.MultiLine = False
        Me.fldKrnTbtRec_02.Name = "fldKrnTbtRec_02"
        Me.fldKrnTbtRec_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldKrnTbtRec_02.Text = "999,999,999"
        Me.fldKrnTbtRec_02.Top = 2.276624!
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
        Me.fldKrnRyoFtn_02.Left = 5.801346!
        Me.fldKrnRyoFtn_02.MultiLine = False
        Me.fldKrnRyoFtn_02.Name = "fldKrnRyoFtn_02"
        Me.fldKrnRyoFtn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldKrnRyoFtn_02.Text = "999,999,999"
        Me.fldKrnRyoFtn_02.Top = 2.276624!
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
        Me.fldKrnJctJse_02.Left = 6.540929!
        Me.fldKrnJctJse_02.MultiLine = False
        Me.fldKrnJctJse_02.Name = "fldKrnJctJse_02"
        Me.fldKrnJctJse_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldKrnJctJse_02.Text = "9,999,999"
        Me.fldKrnJctJse_02.Top = 2.276624!
        Me.fldKrnJctJse_02.Width = 0.6458333!
        '
        'fldSvcMeiKn_03
        '
        Me.fldSvcMeiKn_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKn_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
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
        Me.fldCntKn_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKn_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKn_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKn_03.CanGrow = False
        Me.fldCntKn_03.Height = 0.2708333!
        Me.fldCntKn_03.Left = 2.103429!
        Me.fldCntKn_03.MultiLine = False
        Me.fldCntKn_03.Name = "fldCntKn_03"
        Me.fldCntKn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldCntKn_03.Text = "999"
        Me.fldCntKn_03.Top = 2.547457!
        Me.fldCntKn_03.Width = 0.7395833!
        '
        'fldTanisuKn_03
        '
        Me.fldTanisuKn_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKn_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKn_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKn_03.CanGrow = False
        Me.fldTanisuKn_03.Height = 0.2708333!
        Me.fldTanisuKn_03.Left = 2.843012!
        Me.fldTanisuKn_03.MultiLine = False
        Me.fldTanisuKn_03.Name = "fldTanisuKn_03"
        Me.fldTanisuKn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldTanisuKn_03.Text = "999,999,999"
        Me.fldTanisuKn_03.Top = 2.547457!
        Me.fldTanisuKn_03.Width = 0.7395833!
        '
        'fldHiyouKn_03
        '
        Me.fldHiyouKn_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKn_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKn_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKn_03.CanGrow = False
        Me.fldHiyouKn_03.Height = 0.2708333!
        Me.fldHiyouKn_03.Left = 3.582596!
        Me.fldHiyouKn_03.MultiLine = False
        Me.fldHiyouKn_03.Name = "fldHiyouKn_03"
        Me.fldHiyouKn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldHiyouKn_03.Text = "999,999,999"
        Me.fldHiyouKn_03.Top = 2.547457!
        Me.fldHiyouKn_03.Width = 0.7395833!
        '
        'fldKrnKyfRec_03
        '
        Me.fldKrnKyfRec_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnKyfRec_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnKyfRec_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnKyfRec_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnKyfRec_03.CanGrow = False
        Me.fldKrnKyfRec_03.Height = 0.2708333!
        Me.fldKrnKyfRec_03.Left = 4.322179!
        Me.fldKrnKyfRec_03.MultiLine = False
        Me.fldKrnKyfRec_03.Name = "fldKrnKyfRec_03"
        Me.fldKrnKyfRec_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldKrnKyfRec_03.Text = "999,999,999"
        Me.fldKrnKyfRec_03.Top = 2.547457!
        Me.fldKrnKyfRec_03.Width = 0.7395833!
        '
        'fldKrnTbtRec_03
        '
        Me.fldKrnTbtRec_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnTbtRec_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnTbtRec_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnTbtRec_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnTbtRec_03.CanGrow = False
        Me.fldKrnTbtRec_03.Height = 0.2708333!
        Me.fldKrnTbtRec_03.Left = 5.061762!
        Me.fldKrnTbtRec_03.MultiLine = False
        Me.fldKrnTbtRec_03.Name = "fldKrnTbtRec_03"
        Me.fldKrnTbtRec_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldKrnTbtRec_03.Text = "999,999,999"
        Me.fldKrnTbtRec_03.Top = 2.547457!
        Me.fldKrnTbtRec_03.Width = 0.7395833!
        '
        'fldKrnRyoFtn_03
        '
        Me.fldKrnRyoFtn_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnRyoFtn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnRyoFtn_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnRyoFtn_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnRyoFtn_03.CanGrow = False
        Me.fldKrnRyoFtn_03.Height = 0.2708333!
        Me.fldKrnRyoFtn_03.Left = 5.801346!
        Me.fldKrnRyoFtn_03.MultiLine = False
        Me.fldKrnRyoFtn_03.Name = "fldKrnRyoFtn_03"
        Me.fldKrnRyoFtn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldKrnRyoFtn_03.Text = "999,999,999"
        Me.fldKrnRyoFtn_03.Top = 2.547457!
        Me.fldKrnRyoFtn_03.Width = 0.7395833!
        '
        'fldKrnJctJse_03
        '
        Me.fldKrnJctJse_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnJctJse_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnJctJse_03.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnJctJse_03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKrnJctJse_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnJctJse_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnJctJse_03.CanGrow = False
        Me.fldKrnJctJse_03.Height = 0.2708333!
        Me.fldKrnJctJse_03.Left = 6.540929!
        Me.fldKrnJctJse_03.MultiLine = False
        Me.fldKrnJctJse_03.Name = "fldKrnJctJse_03"
        Me.fldKrnJctJse_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldKrnJctJse_03.Text = "9,999,999"
        Me.fldKrnJctJse_03.Top = 2.547457!
        Me.fldKrnJctJse_03.Width = 0.6458333!
        '
        'Label67
        '
        Me.Label67.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label67.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label67.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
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
        Me.Label72.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label72.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label72.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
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
        Me.fldCntSumS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSumS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSumS.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSumS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSumS.CanGrow = False
        Me.fldCntSumS.Height = 0.2604495!
        Me.fldCntSumS.Left = 2.103429!
        Me.fldCntSumS.MultiLine = False
        Me.fldCntSumS.Name = "fldCntSumS"
        Me.fldCntSumS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldCntSumS.Text = "999"
        Me.fldCntSumS.Top = 2.818291!
        Me.fldCntSumS.Width = 0.7395833!
        '
        'fldTanisuSumS
        '
        Me.fldTanisuSumS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuSumS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuSumS.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuSumS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTanisuSumS.CanGrow = False
        Me.fldTanisuSumS.Height = 0.2604495!
        Me.fldTanisuSumS.Left = 2.843012!
        Me.fldTanisuSumS.MultiLine = False
        Me.fldTanisuSumS.Name = "fldTanisuSumS"
        Me.fldTanisuSumS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldTanisuSumS.Text = "999,999,999"
        Me.fldTanisuSumS.Top = 2.818291!
        Me.fldTanisuSumS.Width = 0.7395833!
        '
        'fldHiyouSumS
        '
        Me.fldHiyouSumS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSumS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouSumS.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSumS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHiyouSumS.CanGrow = False
        Me.fldHiyouSumS.Height = 0.2604495!
        Me.fldHiyouSumS.Left = 3.582596!
        Me.fldHiyouSumS.MultiLine = False
        Me.fldHiyouSumS.Name = "fldHiyouSumS"
        Me.fldHiyouSumS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldHiyouSumS.Text = "999,999,999"
        Me.fldHiyouSumS.Top = 2.818291!
        Me.fldHiyouSumS.Width = 0.7395833!
        '
        'fldKyfRecSumS
        '
        Me.fldKyfRecSumS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRecSumS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRecSumS.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRecSumS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfRecSumS.CanGrow = False
        Me.fldKyfRecSumS.Height = 0.2604495!
        Me.fldKyfRecSumS.Left = 4.322179!
        Me.fldKyfRecSumS.MultiLine = False
        Me.fldKyfRecSumS.Name = "fldKyfRecSumS"
        Me.fldKyfRecSumS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldKyfRecSumS.Text = "999,999,999"
        Me.fldKyfRecSumS.Top = 2.818291!
        Me.fldKyfRecSumS.Width = 0.7395833!
        '
        'fldTbtRecSumS
        '
        Me.fldTbtRecSumS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTbtRecSumS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTbtRecSumS.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTbtRecSumS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTbtRecSumS.CanGrow = False
        Me.fldTbtRecSumS.Height = 0.2604495!
        Me.fldTbtRecSumS.Left = 5.061762!
        Me.fldTbtRecSumS.MultiLine = False
        Me.fldTbtRecSumS.Name = "fldTbtRecSumS"
        Me.fldTbtRecSumS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldTbtRecSumS.Text = "999,999,999"
        Me.fldTbtRecSumS.Top = 2.818291!
        Me.fldTbtRecSumS.Width = 0.7395833!
        '
        'fldRyoFtnSumS
        '
        Me.fldRyoFtnSumS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnSumS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnSumS.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnSumS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnSumS.CanGrow = False
        Me.fldRyoFtnSumS.Height = 0.2604495!
        Me.fldRyoFtnSumS.Left = 5.801346!
        Me.fldRyoFtnSumS.MultiLine = False
        Me.fldRyoFtnSumS.Name = "fldRyoFtnSumS"
        Me.fldRyoFtnSumS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldRyoFtnSumS.Text = "999,999,999"
        Me.fldRyoFtnSumS.Top = 2.818291!
        Me.fldRyoFtnSumS.Width = 0.7395833!
        '
        'fldJctJseSumS
        '
        Me.fldJctJseSumS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJseSumS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJseSumS.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJseSumS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJseSumS.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJseSumS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJseSumS.CanGrow = False
        Me.fldJctJseSumS.Height = 0.2604495!
        Me.fldJctJseSumS.Left = 6.540929!
        Me.fldJctJseSumS.MultiLine = False
        Me.fldJctJseSumS.Name = "fldJctJseSumS"
        Me.fldJctJseSumS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo" & _
                    "-char-set: 1"
        Me.fldJctJseSumS.Text = "9,999,999"
        Me.fldJctJseSumS.Top = 2.818291!
        Me.fldJctJseSumS.Width = 0.6458333!
        '
        'Line4
        '
        Me.Line4.Height = 0.2440939!
        Me.Line4.Left = 2.843012!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 4.18504!
        Me.Line4.Width = 0.729167!
        Me.Line4.X1 = 2.843012!
        Me.Line4.X2 = 3.572179!
        Me.Line4.Y1 = 4.429134!
        Me.Line4.Y2 = 4.18504!
        '
        'Line6
        '
        Me.Line6.Height = 0.2440939!
        Me.Line6.Left = 5.061811!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 4.18504!
        Me.Line6.Width = 0.729167!
        Me.Line6.X1 = 5.061811!
        Me.Line6.X2 = 5.790978!
        Me.Line6.Y1 = 4.429134!
        Me.Line6.Y2 = 4.18504!
        '
        'Line7
        '
        Me.Line7.Height = 0.2440939!
        Me.Line7.Left = 5.801395!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 4.18504!
        Me.Line7.Width = 0.729166!
        Me.Line7.X1 = 5.801395!
        Me.Line7.X2 = 6.530561!
        Me.Line7.Y1 = 4.429134!
        Me.Line7.Y2 = 4.18504!
        '
        'Line8
        '
        Me.Line8.Height = 0.2440939!
        Me.Line8.Left = 3.582596!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 4.18504!
        Me.Line8.Width = 0.7291658!
        Me.Line8.X1 = 3.582596!
        Me.Line8.X2 = 4.311762!
        Me.Line8.Y1 = 4.429134!
        Me.Line8.Y2 = 4.18504!
        '
        'Line9
        '
        Me.Line9.Height = 0.2440939!
        Me.Line9.Left = 6.540978!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 4.18504!
        Me.Line9.Width = 0.645833!
        Me.Line9.X1 = 6.540978!
        Me.Line9.X2 = 7.186811!
        Me.Line9.Y1 = 4.429134!
        Me.Line9.Y2 = 4.18504!
        '
        'Line10
        '
        Me.Line10.Height = 0.2677171!
        Me.Line10.Left = 2.842979!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 3.102362!
        Me.Line10.Width = 0.7278872!
        Me.Line10.X1 = 2.842979!
        Me.Line10.X2 = 3.570866!
        Me.Line10.Y1 = 3.370079!
        Me.Line10.Y2 = 3.102362!
        '
        'Line11
        '
        Me.Line11.Height = 0.2604179!
        Me.Line11.Left = 2.842914!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 3.370291!
        Me.Line11.Width = 0.729167!
        Me.Line11.X1 = 2.842914!
        Me.Line11.X2 = 3.572081!
        Me.Line11.Y1 = 3.630709!
        Me.Line11.Y2 = 3.370291!
        '
        'Line12
        '
        Me.Line12.Height = 0.260416!
        Me.Line12.Left = 2.842914!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 3.641125!
    End Sub

End Class
