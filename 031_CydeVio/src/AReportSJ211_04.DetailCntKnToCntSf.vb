Partial Public Class AReportSJ211_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'fldCntKn_01
        '
        Me.fldCntKn_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCntKn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCntKn_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCntKn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCntKn_01.CanGrow = false
        Me.fldCntKn_01.Height = 0.2708333!
        Me.fldCntKn_01.Left = 2.855!
        Me.fldCntKn_01.MultiLine = false
        Me.fldCntKn_01.Name = "fldCntKn_01"
        Me.fldCntKn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
            "le; ddo-char-set: 1"
        Me.fldCntKn_01.Text = "999"
        Me.fldCntKn_01.Top = 2.006!
        Me.fldCntKn_01.Width = 0.7395833!
        '
        'fldTanisuKn_01
        '
        Me.fldTanisuKn_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldTanisuKn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKn_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldTanisuKn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanisuKn_01.CanGrow = false
        Me.fldTanisuKn_01.Height = 0.2708333!
        Me.fldTanisuKn_01.Left = 3.583!
        Me.fldTanisuKn_01.MultiLine = false
        Me.fldTanisuKn_01.Name = "fldTanisuKn_01"
        Me.fldTanisuKn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
            "le; ddo-char-set: 1"
        Me.fldTanisuKn_01.Text = "999,999,999"
        Me.fldTanisuKn_01.Top = 2.006!
        Me.fldTanisuKn_01.Width = 0.7395833!
        '
        'fldHiyouKn_01
        '
        Me.fldHiyouKn_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldHiyouKn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKn_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldHiyouKn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldHiyouKn_01.CanGrow = false
        Me.fldHiyouKn_01.Height = 0.2708333!
        Me.fldHiyouKn_01.Left = 4.322!
        Me.fldHiyouKn_01.MultiLine = false
        Me.fldHiyouKn_01.Name = "fldHiyouKn_01"
        Me.fldHiyouKn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
            "le; ddo-char-set: 1"
        Me.fldHiyouKn_01.Text = "999,999,999"
        Me.fldHiyouKn_01.Top = 2.006!
        Me.fldHiyouKn_01.Width = 0.7395833!
        '
        'fldKrnKyfRec_01
        '
        Me.fldKrnKyfRec_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldKrnKyfRec_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnKyfRec_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldKrnKyfRec_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKrnKyfRec_01.CanGrow = false
        Me.fldKrnKyfRec_01.Height = 0.2708333!
        Me.fldKrnKyfRec_01.Left = 5.062!
        Me.fldKrnKyfRec_01.MultiLine = false
        Me.fldKrnKyfRec_01.Name = "fldKrnKyfRec_01"
        Me.fldKrnKyfRec_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
            "le; ddo-char-set: 1"
        Me.fldKrnKyfRec_01.Text = "999,999,999"
        Me.fldKrnKyfRec_01.Top = 2.006!
        Me.fldKrnKyfRec_01.Width = 0.7395833!
        '
        'fldKrnRyoFtn_01
        '
        Me.fldKrnRyoFtn_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldKrnRyoFtn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnRyoFtn_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldKrnRyoFtn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKrnRyoFtn_01.CanGrow = false
        Me.fldKrnRyoFtn_01.Height = 0.2708333!
        Me.fldKrnRyoFtn_01.Left = 5.801346!
        Me.fldKrnRyoFtn_01.MultiLine = false
        Me.fldKrnRyoFtn_01.Name = "fldKrnRyoFtn_01"
        Me.fldKrnRyoFtn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
            "le; ddo-char-set: 1"
        Me.fldKrnRyoFtn_01.Text = "999,999,999"
        Me.fldKrnRyoFtn_01.Top = 2.005791!
        Me.fldKrnRyoFtn_01.Width = 0.7395833!
        '
        'fldKrnJctJse_01
        '
        Me.fldKrnJctJse_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldKrnJctJse_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnJctJse_01.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldKrnJctJse_01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKrnJctJse_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldKrnJctJse_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKrnJctJse_01.CanGrow = false
        Me.fldKrnJctJse_01.Height = 0.2708333!
        Me.fldKrnJctJse_01.Left = 6.540929!
        Me.fldKrnJctJse_01.MultiLine = false
        Me.fldKrnJctJse_01.Name = "fldKrnJctJse_01"
        Me.fldKrnJctJse_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
            "le; ddo-char-set: 1"
        Me.fldKrnJctJse_01.Text = "9,999,999"
        Me.fldKrnJctJse_01.Top = 2.005791!
        Me.fldKrnJctJse_01.Width = 0.6458333!
        '
        'fldSvcMeiKn_02
        '
        Me.fldSvcMeiKn_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcMeiKn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKn_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcMeiKn_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKn_02.CanGrow = false
        Me.fldSvcMeiKn_02.Height = 0.2708333!
        Me.fldSvcMeiKn_02.Left = 0.6346784!
        Me.fldSvcMeiKn_02.Name = "fldSvcMeiKn_02"
        Me.fldSvcMeiKn_02.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKn_02.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKn_02.Top = 2.276624!
        Me.fldSvcMeiKn_02.Width = 2.230322!
        '
        'fldCntKn_02
        '
        Me.fldCntKn_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCntKn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCntKn_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCntKn_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKn_02.CanGrow = false
        Me.fldCntKn_02.Height = 0.2708333!
        Me.fldCntKn_02.Left = 2.855!
        Me.fldCntKn_02.MultiLine = false
        Me.fldCntKn_02.Name = "fldCntKn_02"
        Me.fldCntKn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
            "le; ddo-char-set: 1"
        Me.fldCntKn_02.Text = "999"
        Me.fldCntKn_02.Top = 2.277!
        Me.fldCntKn_02.Width = 0.7395833!
        '
        'fldTanisuKn_02
        '
        Me.fldTanisuKn_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldTanisuKn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKn_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldTanisuKn_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKn_02.CanGrow = false
        Me.fldTanisuKn_02.Height = 0.2708333!
        Me.fldTanisuKn_02.Left = 3.583!
        Me.fldTanisuKn_02.MultiLine = false
        Me.fldTanisuKn_02.Name = "fldTanisuKn_02"
        Me.fldTanisuKn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
            "le; ddo-char-set: 1"
        Me.fldTanisuKn_02.Text = "999,999,999"
        Me.fldTanisuKn_02.Top = 2.277!
        Me.fldTanisuKn_02.Width = 0.7395833!
        '
        'fldHiyouKn_02
        '
        Me.fldHiyouKn_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldHiyouKn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKn_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldHiyouKn_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKn_02.CanGrow = false
        Me.fldHiyouKn_02.Height = 0.2708333!
        Me.fldHiyouKn_02.Left = 4.322!
        Me.fldHiyouKn_02.MultiLine = false
        Me.fldHiyouKn_02.Name = "fldHiyouKn_02"
        Me.fldHiyouKn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
            "le; ddo-char-set: 1"
        Me.fldHiyouKn_02.Text = "999,999,999"
        Me.fldHiyouKn_02.Top = 2.277!
        Me.fldHiyouKn_02.Width = 0.7395833!
        '
        'fldKrnKyfRec_02
        '
        Me.fldKrnKyfRec_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldKrnKyfRec_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnKyfRec_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldKrnKyfRec_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnKyfRec_02.CanGrow = false
        Me.fldKrnKyfRec_02.Height = 0.2708333!
        Me.fldKrnKyfRec_02.Left = 5.062!
        Me.fldKrnKyfRec_02.MultiLine = false
        Me.fldKrnKyfRec_02.Name = "fldKrnKyfRec_02"
        Me.fldKrnKyfRec_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
            "le; ddo-char-set: 1"
        Me.fldKrnKyfRec_02.Text = "999,999,999"
        Me.fldKrnKyfRec_02.Top = 2.277!
        Me.fldKrnKyfRec_02.Width = 0.7395833!
        '
        'fldKrnRyoFtn_02
        '
        Me.fldKrnRyoFtn_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldKrnRyoFtn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnRyoFtn_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldKrnRyoFtn_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnRyoFtn_02.CanGrow = false
        Me.fldKrnRyoFtn_02.Height = 0.2708333!
        Me.fldKrnRyoFtn_02.Left = 5.801346!
        Me.fldKrnRyoFtn_02.MultiLine = false
        Me.fldKrnRyoFtn_02.Name = "fldKrnRyoFtn_02"
        Me.fldKrnRyoFtn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
            "le; ddo-char-set: 1"
        Me.fldKrnRyoFtn_02.Text = "999,999,999"
        Me.fldKrnRyoFtn_02.Top = 2.276624!
        Me.fldKrnRyoFtn_02.Width = 0.7395833!
        '
        'fldKrnJctJse_02
        '
        Me.fldKrnJctJse_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldKrnJctJse_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnJctJse_02.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldKrnJctJse_02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKrnJctJse_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldKrnJctJse_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnJctJse_02.CanGrow = false
        Me.fldKrnJctJse_02.Height = 0.2708333!
        Me.fldKrnJctJse_02.Left = 6.540929!
        Me.fldKrnJctJse_02.MultiLine = false
        Me.fldKrnJctJse_02.Name = "fldKrnJctJse_02"
        Me.fldKrnJctJse_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
            "le; ddo-char-set: 1"
        Me.fldKrnJctJse_02.Text = "9,999,999"
        Me.fldKrnJctJse_02.Top = 2.276624!
        Me.fldKrnJctJse_02.Width = 0.6458333!
        '
        'fldSvcMeiKn_03
        '
        Me.fldSvcMeiKn_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcMeiKn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKn_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcMeiKn_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKn_03.CanGrow = false
        Me.fldSvcMeiKn_03.Height = 0.2708333!
        Me.fldSvcMeiKn_03.Left = 0.6346784!
        Me.fldSvcMeiKn_03.Name = "fldSvcMeiKn_03"
        Me.fldSvcMeiKn_03.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKn_03.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKn_03.Top = 2.547457!
        Me.fldSvcMeiKn_03.Width = 2.230322!
        '
        'fldCntKn_03
        '
        Me.fldCntKn_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCntKn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCntKn_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCntKn_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKn_03.CanGrow = false
        Me.fldCntKn_03.Height = 0.2708333!
        Me.fldCntKn_03.Left = 2.855!
        Me.fldCntKn_03.MultiLine = false
        Me.fldCntKn_03.Name = "fldCntKn_03"
        Me.fldCntKn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
            "le; ddo-char-set: 1"
        Me.fldCntKn_03.Text = "999"
        Me.fldCntKn_03.Top = 2.547!
        Me.fldCntKn_03.Width = 0.7395833!
        '
        'fldTanisuKn_03
        '
        Me.fldTanisuKn_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldTanisuKn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKn_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldTanisuKn_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKn_03.CanGrow = false
        Me.fldTanisuKn_03.Height = 0.2708333!
        Me.fldTanisuKn_03.Left = 3.583!
        Me.fldTanisuKn_03.MultiLine = false
        Me.fldTanisuKn_03.Name = "fldTanisuKn_03"
        Me.fldTanisuKn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
            "le; ddo-char-set: 1"
        Me.fldTanisuKn_03.Text = "999,999,999"
        Me.fldTanisuKn_03.Top = 2.547!
        Me.fldTanisuKn_03.Width = 0.7395833!
        '
        'fldHiyouKn_03
        '
        Me.fldHiyouKn_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldHiyouKn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKn_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldHiyouKn_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKn_03.CanGrow = false
        Me.fldHiyouKn_03.Height = 0.2708333!
        Me.fldHiyouKn_03.Left = 4.322!
        Me.fldHiyouKn_03.MultiLine = false
        Me.fldHiyouKn_03.Name = "fldHiyouKn_03"
        Me.fldHiyouKn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
            "le; ddo-char-set: 1"
        Me.fldHiyouKn_03.Text = "999,999,999"
        Me.fldHiyouKn_03.Top = 2.547!
        Me.fldHiyouKn_03.Width = 0.7395833!
        '
        'fldKrnKyfRec_03
        '
        Me.fldKrnKyfRec_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldKrnKyfRec_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnKyfRec_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldKrnKyfRec_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnKyfRec_03.CanGrow = false
        Me.fldKrnKyfRec_03.Height = 0.2708333!
        Me.fldKrnKyfRec_03.Left = 5.062!
        Me.fldKrnKyfRec_03.MultiLine = false
        Me.fldKrnKyfRec_03.Name = "fldKrnKyfRec_03"
        Me.fldKrnKyfRec_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
            "le; ddo-char-set: 1"
        Me.fldKrnKyfRec_03.Text = "999,999,999"
        Me.fldKrnKyfRec_03.Top = 2.547!
        Me.fldKrnKyfRec_03.Width = 0.7395833!
        '
        'fldKrnRyoFtn_03
        '
        Me.fldKrnRyoFtn_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldKrnRyoFtn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnRyoFtn_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldKrnRyoFtn_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnRyoFtn_03.CanGrow = false
        Me.fldKrnRyoFtn_03.Height = 0.2708333!
        Me.fldKrnRyoFtn_03.Left = 5.801346!
        Me.fldKrnRyoFtn_03.MultiLine = false
        Me.fldKrnRyoFtn_03.Name = "fldKrnRyoFtn_03"
        Me.fldKrnRyoFtn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
            "le; ddo-char-set: 1"
        Me.fldKrnRyoFtn_03.Text = "999,999,999"
        Me.fldKrnRyoFtn_03.Top = 2.547457!
        Me.fldKrnRyoFtn_03.Width = 0.7395833!
        '
        'fldKrnJctJse_03
        '
        Me.fldKrnJctJse_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldKrnJctJse_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnJctJse_03.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldKrnJctJse_03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKrnJctJse_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldKrnJctJse_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnJctJse_03.CanGrow = false
        Me.fldKrnJctJse_03.Height = 0.2708333!
        Me.fldKrnJctJse_03.Left = 6.540929!
        Me.fldKrnJctJse_03.MultiLine = false
        Me.fldKrnJctJse_03.Name = "fldKrnJctJse_03"
        Me.fldKrnJctJse_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
            "le; ddo-char-set: 1"
        Me.fldKrnJctJse_03.Text = "9,999,999"
        Me.fldKrnJctJse_03.Top = 2.547457!
        Me.fldKrnJctJse_03.Width = 0.6458333!
        '
        'Label67
        '
        Me.Label67.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label67.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label67.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label67.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label67.Height = 0.8125!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 0.4055118!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: midd"& _ 
            "le"
        Me.Label67.Text = "特 例 訓 練 等 給 付 費"
        Me.Label67.Top = 2.005791!
        Me.Label67.Width = 0.2291667!
        '
        'Label72
        '
        Me.Label72.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label72.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label72.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label72.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label72.Height = 0.2604495!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 0.4055118!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: midd"& _ 
            "le"
        Me.Label72.Text = "小　　　計"
        Me.Label72.Top = 2.818291!
        Me.Label72.Width = 2.459488!
        '
        'fldCntSumS
        '
        Me.fldCntSumS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCntSumS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCntSumS.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCntSumS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCntSumS.CanGrow = false
        Me.fldCntSumS.Height = 0.2604495!
        Me.fldCntSumS.Left = 2.855!
        Me.fldCntSumS.MultiLine = false
        Me.fldCntSumS.Name = "fldCntSumS"
        Me.fldCntSumS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
            "le; ddo-char-set: 1"
        Me.fldCntSumS.Text = "999"
        Me.fldCntSumS.Top = 2.818!
        Me.fldCntSumS.Width = 0.7395833!
        '
        'fldTanisuSumS
        '
        Me.fldTanisuSumS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldTanisuSumS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuSumS.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldTanisuSumS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanisuSumS.CanGrow = false
        Me.fldTanisuSumS.Height = 0.2604495!
        Me.fldTanisuSumS.Left = 3.583!
        Me.fldTanisuSumS.MultiLine = false
        Me.fldTanisuSumS.Name = "fldTanisuSumS"
        Me.fldTanisuSumS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
            "le; ddo-char-set: 1"
        Me.fldTanisuSumS.Text = "999,999,999"
        Me.fldTanisuSumS.Top = 2.818!
        Me.fldTanisuSumS.Width = 0.7395833!
        '
        'fldHiyouSumS
        '
        Me.fldHiyouSumS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldHiyouSumS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouSumS.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldHiyouSumS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldHiyouSumS.CanGrow = false
        Me.fldHiyouSumS.Height = 0.2604495!
        Me.fldHiyouSumS.Left = 4.322!
        Me.fldHiyouSumS.MultiLine = false
        Me.fldHiyouSumS.Name = "fldHiyouSumS"
        Me.fldHiyouSumS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
            "le; ddo-char-set: 1"
        Me.fldHiyouSumS.Text = "999,999,999"
        Me.fldHiyouSumS.Top = 2.818!
        Me.fldHiyouSumS.Width = 0.7395833!
        '
        'fldKyfRecSumS
        '
        Me.fldKyfRecSumS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldKyfRecSumS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRecSumS.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldKyfRecSumS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfRecSumS.CanGrow = false
        Me.fldKyfRecSumS.Height = 0.2604495!
        Me.fldKyfRecSumS.Left = 5.062!
        Me.fldKyfRecSumS.MultiLine = false
        Me.fldKyfRecSumS.Name = "fldKyfRecSumS"
        Me.fldKyfRecSumS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
            "le; ddo-char-set: 1"
        Me.fldKyfRecSumS.Text = "999,999,999"
        Me.fldKyfRecSumS.Top = 2.818!
        Me.fldKyfRecSumS.Width = 0.7395833!
        '
        'fldRyoFtnSumS
        '
        Me.fldRyoFtnSumS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldRyoFtnSumS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnSumS.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldRyoFtnSumS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldRyoFtnSumS.CanGrow = false
        Me.fldRyoFtnSumS.Height = 0.2604495!
        Me.fldRyoFtnSumS.Left = 5.801346!
        Me.fldRyoFtnSumS.MultiLine = false
        Me.fldRyoFtnSumS.Name = "fldRyoFtnSumS"
        Me.fldRyoFtnSumS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
            "le; ddo-char-set: 1"
        Me.fldRyoFtnSumS.Text = "999,999,999"
        Me.fldRyoFtnSumS.Top = 2.818291!
        Me.fldRyoFtnSumS.Width = 0.7395833!
        '
        'fldJctJseSumS
        '
        Me.fldJctJseSumS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJctJseSumS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJseSumS.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJctJseSumS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJctJseSumS.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJctJseSumS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJctJseSumS.CanGrow = false
        Me.fldJctJseSumS.Height = 0.2604495!
        Me.fldJctJseSumS.Left = 6.540929!
        Me.fldJctJseSumS.MultiLine = false
        Me.fldJctJseSumS.Name = "fldJctJseSumS"
        Me.fldJctJseSumS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
            "le; ddo-char-set: 1"
        Me.fldJctJseSumS.Text = "9,999,999"
        Me.fldJctJseSumS.Top = 2.818291!
        Me.fldJctJseSumS.Width = 0.6458333!
        '
        'Line4
        '
        Me.Line4.Height = 0.2440939!
        Me.Line4.Left = 3.58!
        Me.Line4.LineWeight = 1!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 4.189906!
        Me.Line4.Width = 0.7411747!
        Me.Line4.X1 = 3.58!
        Me.Line4.X2 = 4.321175!
        Me.Line4.Y1 = 4.434!
        Me.Line4.Y2 = 4.189906!
        '
        'Line7
        '
        Me.Line7.Height = 0.2440939!
        Me.Line7.Left = 5.801395!
        Me.Line7.LineWeight = 1!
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
        Me.Line8.Height = 0.2550936!
        Me.Line8.Left = 4.32!
        Me.Line8.LineWeight = 1!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 4.184906!
        Me.Line8.Width = 0.742166!
        Me.Line8.X1 = 4.32!
        Me.Line8.X2 = 5.062166!
        Me.Line8.Y1 = 4.44!
        Me.Line8.Y2 = 4.184906!
        '
        'Line9
        '
        Me.Line9.Height = 0.2440939!
        Me.Line9.Left = 6.540978!
        Me.Line9.LineWeight = 1!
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
        Me.Line10.Left = 3.58!
        Me.Line10.LineWeight = 1!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 3.102283!
        Me.Line10.Width = 0.7428875!
        Me.Line10.X1 = 3.58!
        Me.Line10.X2 = 4.322887!
        Me.Line10.Y1 = 3.37!
        Me.Line10.Y2 = 3.102283!
        '
        'Line11
        '
        Me.Line11.Height = 0.2694178!
        Me.Line11.Left = 3.58!
        Me.Line11.LineWeight = 1!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 3.370582!
        Me.Line11.Width = 0.7521672!
        Me.Line11.X1 = 3.58!
        Me.Line11.X2 = 4.332167!
        Me.Line11.Y1 = 3.64!
        Me.Line11.Y2 = 3.370582!
        '
        'Line12
        '
        Me.Line12.Height = 0.2684159!
        Me.Line12.Left = 3.58!
        Me.Line12.LineWeight = 1!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 3.641584!
        Me.Line12.Width = 0.7521672!
        Me.Line12.X1 = 3.58!
        Me.Line12.X2 = 4.332167!
        Me.Line12.Y1 = 3.91!
        Me.Line12.Y2 = 3.641584!
        '
        'Line13
        '
        Me.Line13.Height = 0.2612703!
        Me.Line13.Left = 3.58!
        Me.Line13.LineWeight = 1!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 3.91173!
        Me.Line13.Width = 0.7421675!
        Me.Line13.X1 = 3.58!
        Me.Line13.X2 = 4.322167!
        Me.Line13.Y1 = 4.173!
        Me.Line13.Y2 = 3.91173!
        '
        'Line14
        '
        Me.Line14.Height = 0.2777169!
        Me.Line14.Left = 4.32!
        Me.Line14.LineWeight = 1!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 3.092283!
        Me.Line14.Width = 0.742166!
        Me.Line14.X1 = 4.32!
        Me.Line14.X2 = 5.062166!
        Me.Line14.Y1 = 3.37!
        Me.Line14.Y2 = 3.092283!
        '
        'Line15
        '
        Me.Line15.Height = 0.26!
        Me.Line15.Left = 4.32!
        Me.Line15.LineWeight = 1!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 3.38!
        Me.Line15.Width = 0.742166!
        Me.Line15.X1 = 4.32!
        Me.Line15.X2 = 5.062166!
        Me.Line15.Y1 = 3.64!
        Me.Line15.Y2 = 3.38!
        '
        'Line16
        '
        Me.Line16.Height = 0.2520001!
        Me.Line16.Left = 4.32!
        Me.Line16.LineWeight = 1!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 3.65!
        Me.Line16.Width = 0.742166!
        Me.Line16.X1 = 4.32!
        Me.Line16.X2 = 5.062166!
        Me.Line16.Y1 = 3.902!
        Me.Line16.Y2 = 3.65!
        '
        'Line17
        '
        Me.Line17.Height = 0.2612703!
        Me.Line17.Left = 4.333!
        Me.Line17.LineWeight = 1!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 3.91173!
        Me.Line17.Width = 0.729166!
        Me.Line17.X1 = 4.333!
        Me.Line17.X2 = 5.062166!
        Me.Line17.Y1 = 4.173!
        Me.Line17.Y2 = 3.91173!
        '
        'Line22
        '
        Me.Line22.Height = 0.2677171!
        Me.Line22.Left = 5.801313!
        Me.Line22.LineWeight = 1!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 3.102362!
        Me.Line22.Width = 0.729166!
        Me.Line22.X1 = 5.801313!
        Me.Line22.X2 = 6.530479!
        Me.Line22.Y1 = 3.370079!
        Me.Line22.Y2 = 3.102362!
        '
        'Line23
        '
        Me.Line23.Height = 0.2604179!
        Me.Line23.Left = 5.801248!
        Me.Line23.LineWeight = 1!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 3.370291!
        Me.Line23.Width = 0.729166!
        Me.Line23.X1 = 5.801248!
        Me.Line23.X2 = 6.530414!
        Me.Line23.Y1 = 3.630709!
        Me.Line23.Y2 = 3.370291!
        '
        'Line24
        '
        Me.Line24.Height = 0.260416!
        Me.Line24.Left = 5.801248!
        Me.Line24.LineWeight = 1!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 3.641125!
        Me.Line24.Width = 0.729166!
        Me.Line24.X1 = 5.801248!
        Me.Line24.X2 = 6.530414!
        Me.Line24.Y1 = 3.901541!
        Me.Line24.Y2 = 3.641125!
        '
        'Line25
        '
        Me.Line25.Height = 0.2612703!
        Me.Line25.Left = 5.801248!
        Me.Line25.LineWeight = 1!
        Me.Line25.Name = "Line25"
        Me.Line25.Top = 3.911959!
        Me.Line25.Width = 0.729166!
        Me.Line25.X1 = 5.801248!
        Me.Line25.X2 = 6.530414!
        Me.Line25.Y1 = 4.173229!
        Me.Line25.Y2 = 3.911959!
        '
        'Line26
        '
        Me.Line26.Height = 0.2795281!
        Me.Line26.Left = 6.540896!
        Me.Line26.LineWeight = 1!
        Me.Line26.Name = "Line26"
        Me.Line26.Top = 3.090551!
        Me.Line26.Width = 0.645833!
        Me.Line26.X1 = 6.540896!
        Me.Line26.X2 = 7.186729!
        Me.Line26.Y1 = 3.370079!
        Me.Line26.Y2 = 3.090551!
        '
        'Line27
        '
        Me.Line27.Height = 0.2604179!
        Me.Line27.Left = 6.540831!
        Me.Line27.LineWeight = 1!
        Me.Line27.Name = "Line27"
        Me.Line27.Top = 3.370291!
        Me.Line27.Width = 0.645833!
        Me.Line27.X1 = 6.540831!
        Me.Line27.X2 = 7.186664!
        Me.Line27.Y1 = 3.630709!
        Me.Line27.Y2 = 3.370291!
        '
        'Line28
        '
        Me.Line28.Height = 0.260416!
        Me.Line28.Left = 6.540831!
        Me.Line28.LineWeight = 1!
        Me.Line28.Name = "Line28"
        Me.Line28.Top = 3.641125!
        Me.Line28.Width = 0.645833!
        Me.Line28.X1 = 6.540831!
        Me.Line28.X2 = 7.186664!
        Me.Line28.Y1 = 3.901541!
        Me.Line28.Y2 = 3.641125!
        '
        'Line29
        '
        Me.Line29.Height = 0.2612703!
        Me.Line29.Left = 6.540831!
        Me.Line29.LineWeight = 1!
        Me.Line29.Name = "Line29"
        Me.Line29.Top = 3.911959!
        Me.Line29.Width = 0.645833!
        Me.Line29.X1 = 6.540831!
        Me.Line29.X2 = 7.186664!
        Me.Line29.Y1 = 4.173229!
        Me.Line29.Y2 = 3.911959!
        '
        'Label61
        '
        Me.Label61.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label61.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label61.Height = 1.104331!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0.4054791!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: top"
        Me.Label61.Text = "高" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "障" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "害" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "福" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "祉" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "サ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "丨" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ビ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ス" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "費"
        Me.Label61.Top = 3.088977!
        Me.Label61.Width = 0.2291667!
        '
        'fldSvcMeiSf_01
        '
        Me.fldSvcMeiSf_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcMeiSf_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiSf_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcMeiSf_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcMeiSf_01.CanGrow = false
        Me.fldSvcMeiSf_01.Height = 0.2811025!
        Me.fldSvcMeiSf_01.Left = 0.6346457!
        Me.fldSvcMeiSf_01.Name = "fldSvcMeiSf_01"
        Me.fldSvcMeiSf_01.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiSf_01.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiSf_01.Top = 3.088977!
        Me.fldSvcMeiSf_01.Width = 2.230355!
        '
        'fldCntSf_01
        '
        Me.fldCntSf_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCntSf_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCntSf_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCntSf_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCntSf_01.CanGrow = false
        Me.fldCntSf_01.Height = 0.2811025!
        Me.fldCntSf_01.Left = 2.855!
        Me.fldCntSf_01.MultiLine = false
        Me.fldCntSf_01.Name = "fldCntSf_01"
        Me.fldCntSf_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
            "le; ddo-char-set: 1"
        Me.fldCntSf_01.Text = "999"
        Me.fldCntSf_01.Top = 3.089!
        Me.fldCntSf_01.Width = 0.7395833!
        '
        'fldSgfKyfRec_01
        '
        Me.fldSgfKyfRec_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSgfKyfRec_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSgfKyfRec_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSgfKyfRec_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSgfKyfRec_01.CanGrow = false
        Me.fldSgfKyfRec_01.Height = 0.2811025!
        Me.fldSgfKyfRec_01.Left = 5.062!
        Me.fldSgfKyfRec_01.MultiLine = false
        Me.fldSgfKyfRec_01.Name = "fldSgfKyfRec_01"
        Me.fldSgfKyfRec_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd"& _ 
            "le; ddo-char-set: 1"
        Me.fldSgfKyfRec_01.Text = "999,999,999"
        Me.fldSgfKyfRec_01.Top = 3.089!
        Me.fldSgfKyfRec_01.Width = 0.7395833!
        '
        'Label77
        '
        Me.Label77.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label77.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label77.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label77.Height = 0.2811025!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 4.322!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: midd"& _ 
            "le"
        Me.Label77.Text = Nothing
        Me.Label77.Top = 3.089!
        Me.Label77.Width = 0.7395833!
        '
        'Label85
        '
        Me.Label85.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label85.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label85.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label85.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label85.Height = 0.2811025!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 5.801313!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: midd"& _ 
            "le"
        Me.Label85.Text = Nothing
        Me.Label85.Top = 3.088977!
        Me.Label85.Width = 0.7395833!
        '
        'Label89
        '
        Me.Label89.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label89.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label89.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label89.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label89.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label89.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label89.Height = 0.2811025!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 6.540896!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: midd"& _ 
            "le"
        Me.Label89.Text = Nothing
        Me.Label89.Top = 3.088977!
        Me.Label89.Width = 0.6458333!
        '
        'fldSvcMeiSf_02
        '
        Me.fldSvcMeiSf_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcMeiSf_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiSf_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcMeiSf_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiSf_02.CanGrow = false
        Me.fldSvcMeiSf_02.Height = 0.2708333!
        Me.fldSvcMeiSf_02.Left = 0.6345804!
        Me.fldSvcMeiSf_02.Name = "fldSvcMeiSf_02"
        Me.fldSvcMeiSf_02.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiSf_02.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiSf_02.Top = 3.370291!
        Me.fldSvcMeiSf_02.Width = 2.23042!
        '
        'fldCntSf_02
        '
        Me.fldCntSf_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCntSf_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCntSf_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCntSf_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntSf_02.CanGrow = false
        Me.fldCntSf_02.Height = 0.2708333!
        Me.fldCntSf_02.Left = 2.855!
        Me.fldCntSf_02.MultiLine = false
        Me.fldCntSf_02.Name = "fldCntSf_02"
    End Sub
End Class
