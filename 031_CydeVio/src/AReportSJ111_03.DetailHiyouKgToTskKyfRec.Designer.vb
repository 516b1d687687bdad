Partial Public Class AReportSJ111_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'fldHiyouKg_07
        '
        Me.fldHiyouKg_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_07.CanGrow = False
        Me.fldHiyouKg_07.Height = 0.2708333!
        Me.fldHiyouKg_07.Left = 3.582989!
        Me.fldHiyouKg_07.MultiLine = False
        Me.fldHiyouKg_07.Name = "fldHiyouKg_07"
        Me.fldHiyouKg_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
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
        Me.fldKigKyfRec_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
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
        Me.fldKigTbtRec_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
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
        Me.fldKigRyoFtn_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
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
        Me.fldKigJctJse_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldKigJctJse_07.Text = "9,999,999"
        Me.fldKigJctJse_07.Top = 2.000591!
        Me.fldKigJctJse_07.Width = 0.6458333!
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
        Me.Label61.Top = 2.28189!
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
        Me.fldSvcMeiKn_01.Top = 2.28189!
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
        Me.fldCntKn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldCntKn_01.Text = "999"
        Me.fldCntKn_01.Top = 2.28189!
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
        Me.fldTanisuKn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldTanisuKn_01.Text = "999,999,999"
        Me.fldTanisuKn_01.Top = 2.28189!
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
        Me.fldHiyouKn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldHiyouKn_01.Text = "999,999,999"
        Me.fldHiyouKn_01.Top = 2.28189!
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
        Me.fldKrnKyfRec_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldKrnKyfRec_01.Text = "999,999,999"
        Me.fldKrnKyfRec_01.Top = 2.28189!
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
        Me.fldKrnTbtRec_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldKrnTbtRec_01.Text = "999,999,999"
        Me.fldKrnTbtRec_01.Top = 2.28189!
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
        Me.fldKrnRyoFtn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldKrnRyoFtn_01.Text = "999,999,999"
        Me.fldKrnRyoFtn_01.Top = 2.28189!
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
        Me.fldKrnJctJse_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldKrnJctJse_01.Text = "9,999,999"
        Me.fldKrnJctJse_01.Top = 2.28189!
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
        Me.fldSvcMeiKn_02.Top = 2.552724!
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
        Me.fldCntKn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldCntKn_02.Text = "999"
        Me.fldCntKn_02.Top = 2.552724!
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
        Me.fldTanisuKn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldTanisuKn_02.Text = "999,999,999"
        Me.fldTanisuKn_02.Top = 2.552724!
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
        Me.fldHiyouKn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldHiyouKn_02.Text = "999,999,999"
        Me.fldHiyouKn_02.Top = 2.552724!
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
        Me.fldKrnKyfRec_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldKrnKyfRec_02.Text = "999,999,999"
        Me.fldKrnKyfRec_02.Top = 2.552724!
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
        Me.fldKrnTbtRec_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldKrnTbtRec_02.Text = "999,999,999"
        Me.fldKrnTbtRec_02.Top = 2.552724!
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
        Me.fldKrnRyoFtn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldKrnRyoFtn_02.Text = "999,999,999"
        Me.fldKrnRyoFtn_02.Top = 2.552724!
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
        Me.fldKrnJctJse_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldKrnJctJse_02.Text = "9,999,999"
        Me.fldKrnJctJse_02.Top = 2.552724!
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
        Me.fldSvcMeiKn_03.Top = 2.823557!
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
        Me.fldCntKn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldCntKn_03.Text = "999"
        Me.fldCntKn_03.Top = 2.823557!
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
        Me.fldTanisuKn_03.Left = 2.843405!
        Me.fldTanisuKn_03.MultiLine = False
        Me.fldTanisuKn_03.Name = "fldTanisuKn_03"
        Me.fldTanisuKn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldTanisuKn_03.Text = "999,999,999"
        Me.fldTanisuKn_03.Top = 2.823557!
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
        Me.fldHiyouKn_03.Left = 3.582989!
        Me.fldHiyouKn_03.MultiLine = False
        Me.fldHiyouKn_03.Name = "fldHiyouKn_03"
        Me.fldHiyouKn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldHiyouKn_03.Text = "999,999,999"
        Me.fldHiyouKn_03.Top = 2.823557!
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
        Me.fldKrnKyfRec_03.Left = 4.322572!
        Me.fldKrnKyfRec_03.MultiLine = False
        Me.fldKrnKyfRec_03.Name = "fldKrnKyfRec_03"
        Me.fldKrnKyfRec_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldKrnKyfRec_03.Text = "999,999,999"
        Me.fldKrnKyfRec_03.Top = 2.823557!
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
        Me.fldKrnTbtRec_03.Left = 5.062156!
        Me.fldKrnTbtRec_03.MultiLine = False
        Me.fldKrnTbtRec_03.Name = "fldKrnTbtRec_03"
        Me.fldKrnTbtRec_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldKrnTbtRec_03.Text = "999,999,999"
        Me.fldKrnTbtRec_03.Top = 2.823557!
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
        Me.fldKrnRyoFtn_03.Left = 5.801739!
        Me.fldKrnRyoFtn_03.MultiLine = False
        Me.fldKrnRyoFtn_03.Name = "fldKrnRyoFtn_03"
        Me.fldKrnRyoFtn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldKrnRyoFtn_03.Text = "999,999,999"
        Me.fldKrnRyoFtn_03.Top = 2.823557!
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
        Me.fldKrnJctJse_03.Left = 6.541322!
        Me.fldKrnJctJse_03.MultiLine = False
        Me.fldKrnJctJse_03.Name = "fldKrnJctJse_03"
        Me.fldKrnJctJse_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldKrnJctJse_03.Text = "9,999,999"
        Me.fldKrnJctJse_03.Top = 2.823557!
        Me.fldKrnJctJse_03.Width = 0.6458333!
        '
        'fldSvcMeiKn_04
        '
        Me.fldSvcMeiKn_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKn_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKn_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKn_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKn_04.CanGrow = False
        Me.fldSvcMeiKn_04.Height = 0.2815956!
        Me.fldSvcMeiKn_04.Left = 0.6350722!
        Me.fldSvcMeiKn_04.Name = "fldSvcMeiKn_04"
        Me.fldSvcMeiKn_04.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKn_04.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKn_04.Top = 3.09439!
        Me.fldSvcMeiKn_04.Width = 1.46875!
        '
        'fldCntKn_04
        '
        Me.fldCntKn_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKn_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKn_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKn_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKn_04.CanGrow = False
        Me.fldCntKn_04.Height = 0.2708333!
        Me.fldCntKn_04.Left = 2.103822!
        Me.fldCntKn_04.MultiLine = False
        Me.fldCntKn_04.Name = "fldCntKn_04"
        Me.fldCntKn_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldCntKn_04.Text = "999"
        Me.fldCntKn_04.Top = 3.09439!
        Me.fldCntKn_04.Width = 0.7395833!
        '
        'fldTanisuKn_04
        '
        Me.fldTanisuKn_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKn_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKn_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKn_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKn_04.CanGrow = False
        Me.fldTanisuKn_04.Height = 0.2708333!
        Me.fldTanisuKn_04.Left = 2.843405!
        Me.fldTanisuKn_04.MultiLine = False
        Me.fldTanisuKn_04.Name = "fldTanisuKn_04"
        Me.fldTanisuKn_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldTanisuKn_04.Text = "999,999,999"
        Me.fldTanisuKn_04.Top = 3.09439!
        Me.fldTanisuKn_04.Width = 0.7395833!
        '
        'fldHiyouKn_04
        '
        Me.fldHiyouKn_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKn_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKn_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKn_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKn_04.CanGrow = False
        Me.fldHiyouKn_04.Height = 0.2708333!
        Me.fldHiyouKn_04.Left = 3.582989!
        Me.fldHiyouKn_04.MultiLine = False
        Me.fldHiyouKn_04.Name = "fldHiyouKn_04"
        Me.fldHiyouKn_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldHiyouKn_04.Text = "999,999,999"
        Me.fldHiyouKn_04.Top = 3.09439!
        Me.fldHiyouKn_04.Width = 0.7395833!
        '
        'fldKrnKyfRec_04
        '
        Me.fldKrnKyfRec_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnKyfRec_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnKyfRec_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnKyfRec_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnKyfRec_04.CanGrow = False
        Me.fldKrnKyfRec_04.Height = 0.2708333!
        Me.fldKrnKyfRec_04.Left = 4.322572!
        Me.fldKrnKyfRec_04.MultiLine = False
        Me.fldKrnKyfRec_04.Name = "fldKrnKyfRec_04"
        Me.fldKrnKyfRec_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldKrnKyfRec_04.Text = "999,999,999"
        Me.fldKrnKyfRec_04.Top = 3.09439!
        Me.fldKrnKyfRec_04.Width = 0.7395833!
        '
        'fldKrnTbtRec_04
        '
        Me.fldKrnTbtRec_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnTbtRec_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnTbtRec_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnTbtRec_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnTbtRec_04.CanGrow = False
        Me.fldKrnTbtRec_04.Height = 0.2708333!
        Me.fldKrnTbtRec_04.Left = 5.062156!
        Me.fldKrnTbtRec_04.MultiLine = False
        Me.fldKrnTbtRec_04.Name = "fldKrnTbtRec_04"
        Me.fldKrnTbtRec_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldKrnTbtRec_04.Text = "999,999,999"
        Me.fldKrnTbtRec_04.Top = 3.09439!
        Me.fldKrnTbtRec_04.Width = 0.7395833!
        '
        'fldKrnRyoFtn_04
        '
        Me.fldKrnRyoFtn_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnRyoFtn_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnRyoFtn_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnRyoFtn_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnRyoFtn_04.CanGrow = False
        Me.fldKrnRyoFtn_04.Height = 0.2708333!
        Me.fldKrnRyoFtn_04.Left = 5.801739!
        Me.fldKrnRyoFtn_04.MultiLine = False
        Me.fldKrnRyoFtn_04.Name = "fldKrnRyoFtn_04"
        Me.fldKrnRyoFtn_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldKrnRyoFtn_04.Text = "999,999,999"
        Me.fldKrnRyoFtn_04.Top = 3.09439!
        Me.fldKrnRyoFtn_04.Width = 0.7395833!
        '
        'fldKrnJctJse_04
        '
        Me.fldKrnJctJse_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnJctJse_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnJctJse_04.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnJctJse_04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKrnJctJse_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnJctJse_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnJctJse_04.CanGrow = False
        Me.fldKrnJctJse_04.Height = 0.2708333!
        Me.fldKrnJctJse_04.Left = 6.541322!
        Me.fldKrnJctJse_04.MultiLine = False
        Me.fldKrnJctJse_04.Name = "fldKrnJctJse_04"
        Me.fldKrnJctJse_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldKrnJctJse_04.Text = "9,999,999"
        Me.fldKrnJctJse_04.Top = 3.09439!
        Me.fldKrnJctJse_04.Width = 0.6458333!
        '
        'Label2
        '
        Me.Label2.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label2.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label2.Height = 0.5629921!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.4059055!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label2.Text = "小 規 模 住 居 等 加 算"
        Me.Label2.Top = 3.377166!
        Me.Label2.Width = 0.2291667!
        '
        'Label3
        '
        Me.Label3.Height = 0.4897637!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.4133858!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label3.Text = "地域相談"
        Me.Label3.Top = 3.416535!
        Me.Label3.Width = 0.1181102!
        '
        'Label12
        '
        Me.Label12.Height = 0.511811!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.511811!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label12.Text = "支援給付費"
        Me.Label12.Top = 3.385827!
        Me.Label12.Width = 0.1181103!
        '
        'fldSvcMeiTs_02
        '
        Me.fldSvcMeiTs_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiTs_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiTs_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiTs_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiTs_02.CanGrow = False
        Me.fldSvcMeiTs_02.Height = 0.2815956!
        Me.fldSvcMeiTs_02.Left = 0.6338583!
        Me.fldSvcMeiTs_02.Name = "fldSvcMeiTs_02"
        Me.fldSvcMeiTs_02.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiTs_02.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiTs_02.Top = 3.648818!
        Me.fldSvcMeiTs_02.Width = 1.46875!
        '
        'fldSvcMeiTs_01
        '
        Me.fldSvcMeiTs_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiTs_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiTs_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiTs_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcMeiTs_01.CanGrow = False
        Me.fldSvcMeiTs_01.Height = 0.2812828!
        Me.fldSvcMeiTs_01.Left = 0.6350394!
        Me.fldSvcMeiTs_01.Name = "fldSvcMeiTs_01"
        Me.fldSvcMeiTs_01.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiTs_01.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiTs_01.Top = 3.377166!
        Me.fldSvcMeiTs_01.Width = 1.46875!
        '
        'fldCntTs_01
        '
        Me.fldCntTs_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntTs_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntTs_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntTs_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntTs_01.CanGrow = False
        Me.fldCntTs_01.Height = 0.2708333!
        Me.fldCntTs_01.Left = 2.103725!
        Me.fldCntTs_01.MultiLine = False
        Me.fldCntTs_01.Name = "fldCntTs_01"
        Me.fldCntTs_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldCntTs_01.Text = "999"
        Me.fldCntTs_01.Top = 3.375984!
        Me.fldCntTs_01.Width = 0.7395833!
        '
        'fldTanisuTs_01
        '
        Me.fldTanisuTs_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuTs_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuTs_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuTs_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTanisuTs_01.CanGrow = False
        Me.fldTanisuTs_01.Height = 0.2708333!
        Me.fldTanisuTs_01.Left = 2.843307!
        Me.fldTanisuTs_01.MultiLine = False
        Me.fldTanisuTs_01.Name = "fldTanisuTs_01"
        Me.fldTanisuTs_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldTanisuTs_01.Text = "999,999,999"
        Me.fldTanisuTs_01.Top = 3.375984!
        Me.fldTanisuTs_01.Width = 0.7395833!
        '
        'fldHiyouTs_01
        '
        Me.fldHiyouTs_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouTs_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouTs_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouTs_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHiyouTs_01.CanGrow = False
        Me.fldHiyouTs_01.Height = 0.2708333!
        Me.fldHiyouTs_01.Left = 3.582891!
        Me.fldHiyouTs_01.MultiLine = False
        Me.fldHiyouTs_01.Name = "fldHiyouTs_01"
        Me.fldHiyouTs_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldHiyouTs_01.Text = "999,999,999"
        Me.fldHiyouTs_01.Top = 3.375984!
        Me.fldHiyouTs_01.Width = 0.7395833!
        '
        'fldTskKyfRec_01
        '
        Me.fldTskKyfRec_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    End Sub
End Class
