Partial Public Class AReportSJ111_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.fldHiyouKg_02.Height = 0.2708333!
        Me.fldHiyouKg_02.Left = 4.324!
        Me.fldHiyouKg_02.MultiLine = False
        Me.fldHiyouKg_02.Name = "fldHiyouKg_02"
        Me.fldHiyouKg_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldHiyouKg_02.Text = "999,999,999"
        Me.fldHiyouKg_02.Top = 0.646!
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
        Me.fldKigKyfRec_02.Left = 5.064!
        Me.fldKigKyfRec_02.MultiLine = False
        Me.fldKigKyfRec_02.Name = "fldKigKyfRec_02"
        Me.fldKigKyfRec_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldKigKyfRec_02.Text = "999,999,999"
        Me.fldKigKyfRec_02.Top = 0.646!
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
        Me.fldKigRyoFtn_02.Left = 5.801739!
        Me.fldKigRyoFtn_02.MultiLine = False
        Me.fldKigRyoFtn_02.Name = "fldKigRyoFtn_02"
        Me.fldKigRyoFtn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldKigRyoFtn_02.Text = "999,999,999"
        Me.fldKigRyoFtn_02.Top = 0.6464236!
        Me.fldKigRyoFtn_02.Width = 0.7395833!
        '
        'fldKigJctJse_02
        '
        Me.fldKigJctJse_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_02.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKigJctJse_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_02.CanGrow = False
        Me.fldKigJctJse_02.Height = 0.2708333!
        Me.fldKigJctJse_02.Left = 6.541322!
        Me.fldKigJctJse_02.MultiLine = False
        Me.fldKigJctJse_02.Name = "fldKigJctJse_02"
        Me.fldKigJctJse_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldKigJctJse_02.Text = "9,999,999"
        Me.fldKigJctJse_02.Top = 0.6464236!
        Me.fldKigJctJse_02.Width = 0.6458333!
        '
        'fldSvcMeiKg_03
        '
        Me.fldSvcMeiKg_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_03.CanGrow = False
        Me.fldSvcMeiKg_03.Height = 0.2813815!
        Me.fldSvcMeiKg_03.Left = 0.6350722!
        Me.fldSvcMeiKg_03.Name = "fldSvcMeiKg_03"
        Me.fldSvcMeiKg_03.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKg_03.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKg_03.Top = 0.9172571!
        Me.fldSvcMeiKg_03.Width = 2.208928!
        '
        'fldCntKg_03
        '
        Me.fldCntKg_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKg_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKg_03.CanGrow = False
        Me.fldCntKg_03.Height = 0.2708333!
        Me.fldCntKg_03.Left = 2.844!
        Me.fldCntKg_03.MultiLine = False
        Me.fldCntKg_03.Name = "fldCntKg_03"
        Me.fldCntKg_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" &
            "le; ddo-char-set: 1"
        Me.fldCntKg_03.Text = "999"
        Me.fldCntKg_03.Top = 0.9170001!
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
        Me.fldTanisuKg_03.Left = 3.584!
        Me.fldTanisuKg_03.MultiLine = False
        Me.fldTanisuKg_03.Name = "fldTanisuKg_03"
        Me.fldTanisuKg_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldTanisuKg_03.Text = "999,999,999"
        Me.fldTanisuKg_03.Top = 0.9170001!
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
        Me.fldHiyouKg_03.Left = 4.324!
        Me.fldHiyouKg_03.MultiLine = False
        Me.fldHiyouKg_03.Name = "fldHiyouKg_03"
        Me.fldHiyouKg_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldHiyouKg_03.Text = "999,999,999"
        Me.fldHiyouKg_03.Top = 0.9170001!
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
        Me.fldKigKyfRec_03.Left = 5.064!
        Me.fldKigKyfRec_03.MultiLine = False
        Me.fldKigKyfRec_03.Name = "fldKigKyfRec_03"
        Me.fldKigKyfRec_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldKigKyfRec_03.Text = "999,999,999"
        Me.fldKigKyfRec_03.Top = 0.9170001!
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
        Me.fldKigRyoFtn_03.Left = 5.801739!
        Me.fldKigRyoFtn_03.MultiLine = False
        Me.fldKigRyoFtn_03.Name = "fldKigRyoFtn_03"
        Me.fldKigRyoFtn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldKigRyoFtn_03.Text = "999,999,999"
        Me.fldKigRyoFtn_03.Top = 0.9172571!
        Me.fldKigRyoFtn_03.Width = 0.7395833!
        '
        'fldKigJctJse_03
        '
        Me.fldKigJctJse_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_03.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKigJctJse_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_03.CanGrow = False
        Me.fldKigJctJse_03.Height = 0.2708333!
        Me.fldKigJctJse_03.Left = 6.541322!
        Me.fldKigJctJse_03.MultiLine = False
        Me.fldKigJctJse_03.Name = "fldKigJctJse_03"
        Me.fldKigJctJse_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldKigJctJse_03.Text = "9,999,999"
        Me.fldKigJctJse_03.Top = 0.9172571!
        Me.fldKigJctJse_03.Width = 0.6458333!
        '
        'fldSvcMeiKg_04
        '
        Me.fldSvcMeiKg_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_04.CanGrow = False
        Me.fldSvcMeiKg_04.Height = 0.2813815!
        Me.fldSvcMeiKg_04.Left = 0.6350722!
        Me.fldSvcMeiKg_04.Name = "fldSvcMeiKg_04"
        Me.fldSvcMeiKg_04.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKg_04.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKg_04.Top = 1.188091!
        Me.fldSvcMeiKg_04.Width = 2.208928!
        '
        'fldCntKg_04
        '
        Me.fldCntKg_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKg_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKg_04.CanGrow = False
        Me.fldCntKg_04.Height = 0.2708333!
        Me.fldCntKg_04.Left = 2.844!
        Me.fldCntKg_04.MultiLine = False
        Me.fldCntKg_04.Name = "fldCntKg_04"
        Me.fldCntKg_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldCntKg_04.Text = "999"
        Me.fldCntKg_04.Top = 1.188!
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
        Me.fldTanisuKg_04.Left = 3.584!
        Me.fldTanisuKg_04.MultiLine = False
        Me.fldTanisuKg_04.Name = "fldTanisuKg_04"
        Me.fldTanisuKg_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldTanisuKg_04.Text = "999,999,999"
        Me.fldTanisuKg_04.Top = 1.188!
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
        Me.fldHiyouKg_04.Left = 4.324!
        Me.fldHiyouKg_04.MultiLine = False
        Me.fldHiyouKg_04.Name = "fldHiyouKg_04"
        Me.fldHiyouKg_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldHiyouKg_04.Text = "999,999,999"
        Me.fldHiyouKg_04.Top = 1.188!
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
        Me.fldKigKyfRec_04.Left = 5.064!
        Me.fldKigKyfRec_04.MultiLine = False
        Me.fldKigKyfRec_04.Name = "fldKigKyfRec_04"
        Me.fldKigKyfRec_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldKigKyfRec_04.Text = "999,999,999"
        Me.fldKigKyfRec_04.Top = 1.188!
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
        Me.fldKigRyoFtn_04.Left = 5.801739!
        Me.fldKigRyoFtn_04.MultiLine = False
        Me.fldKigRyoFtn_04.Name = "fldKigRyoFtn_04"
        Me.fldKigRyoFtn_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldKigRyoFtn_04.Text = "999,999,999"
        Me.fldKigRyoFtn_04.Top = 1.188091!
        Me.fldKigRyoFtn_04.Width = 0.7395833!
        '
        'fldKigJctJse_04
        '
        Me.fldKigJctJse_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_04.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKigJctJse_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_04.CanGrow = False
        Me.fldKigJctJse_04.Height = 0.2708333!
        Me.fldKigJctJse_04.Left = 6.541322!
        Me.fldKigJctJse_04.MultiLine = False
        Me.fldKigJctJse_04.Name = "fldKigJctJse_04"
        Me.fldKigJctJse_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldKigJctJse_04.Text = "9,999,999"
        Me.fldKigJctJse_04.Top = 1.188091!
        Me.fldKigJctJse_04.Width = 0.6458333!
        '
        'fldSvcMeiKg_05
        '
        Me.fldSvcMeiKg_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_05.CanGrow = False
        Me.fldSvcMeiKg_05.Height = 0.2813815!
        Me.fldSvcMeiKg_05.Left = 0.6350722!
        Me.fldSvcMeiKg_05.Name = "fldSvcMeiKg_05"
        Me.fldSvcMeiKg_05.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKg_05.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKg_05.Top = 1.458924!
        Me.fldSvcMeiKg_05.Width = 2.208928!
        '
        'fldCntKg_05
        '
        Me.fldCntKg_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKg_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKg_05.CanGrow = False
        Me.fldCntKg_05.Height = 0.2708333!
        Me.fldCntKg_05.Left = 2.844!
        Me.fldCntKg_05.MultiLine = False
        Me.fldCntKg_05.Name = "fldCntKg_05"
        Me.fldCntKg_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldCntKg_05.Text = "999"
        Me.fldCntKg_05.Top = 1.459!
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
        Me.fldTanisuKg_05.Left = 3.584!
        Me.fldTanisuKg_05.MultiLine = False
        Me.fldTanisuKg_05.Name = "fldTanisuKg_05"
        Me.fldTanisuKg_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldTanisuKg_05.Text = "999,999,999"
        Me.fldTanisuKg_05.Top = 1.459!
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
        Me.fldHiyouKg_05.Left = 4.324!
        Me.fldHiyouKg_05.MultiLine = False
        Me.fldHiyouKg_05.Name = "fldHiyouKg_05"
        Me.fldHiyouKg_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldHiyouKg_05.Text = "999,999,999"
        Me.fldHiyouKg_05.Top = 1.459!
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
        Me.fldKigKyfRec_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldKigKyfRec_05.Text = "999,999,999"
        Me.fldKigKyfRec_05.Top = 1.459!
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
        Me.fldKigRyoFtn_05.Left = 5.801739!
        Me.fldKigRyoFtn_05.MultiLine = False
        Me.fldKigRyoFtn_05.Name = "fldKigRyoFtn_05"
        Me.fldKigRyoFtn_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldKigRyoFtn_05.Text = "999,999,999"
        Me.fldKigRyoFtn_05.Top = 1.458924!
        Me.fldKigRyoFtn_05.Width = 0.7395833!
        '
        'fldKigJctJse_05
        '
        Me.fldKigJctJse_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_05.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKigJctJse_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_05.CanGrow = False
        Me.fldKigJctJse_05.Height = 0.2708333!
        Me.fldKigJctJse_05.Left = 6.541322!
        Me.fldKigJctJse_05.MultiLine = False
        Me.fldKigJctJse_05.Name = "fldKigJctJse_05"
        Me.fldKigJctJse_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldKigJctJse_05.Text = "9,999,999"
        Me.fldKigJctJse_05.Top = 1.458924!
        Me.fldKigJctJse_05.Width = 0.6458333!
        '
        'fldSvcMeiKg_06
        '
        Me.fldSvcMeiKg_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_06.CanGrow = False
        Me.fldSvcMeiKg_06.Height = 0.2813815!
        Me.fldSvcMeiKg_06.Left = 0.6350722!
        Me.fldSvcMeiKg_06.Name = "fldSvcMeiKg_06"
        Me.fldSvcMeiKg_06.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKg_06.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKg_06.Top = 1.729757!
        Me.fldSvcMeiKg_06.Width = 2.208928!
        '
        'fldCntKg_06
        '
        Me.fldCntKg_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKg_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKg_06.CanGrow = False
        Me.fldCntKg_06.Height = 0.2708333!
        Me.fldCntKg_06.Left = 2.844!
        Me.fldCntKg_06.MultiLine = False
        Me.fldCntKg_06.Name = "fldCntKg_06"
        Me.fldCntKg_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldCntKg_06.Text = "999"
        Me.fldCntKg_06.Top = 1.729!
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
        Me.fldTanisuKg_06.Left = 3.584!
        Me.fldTanisuKg_06.MultiLine = False
        Me.fldTanisuKg_06.Name = "fldTanisuKg_06"
        Me.fldTanisuKg_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldTanisuKg_06.Text = "999,999,999"
        Me.fldTanisuKg_06.Top = 1.73!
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
        Me.fldHiyouKg_06.Left = 4.324!
        Me.fldHiyouKg_06.MultiLine = False
        Me.fldHiyouKg_06.Name = "fldHiyouKg_06"
        Me.fldHiyouKg_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldHiyouKg_06.Text = "999,999,999"
        Me.fldHiyouKg_06.Top = 1.73!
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
        Me.fldKigKyfRec_06.Left = 5.064!
        Me.fldKigKyfRec_06.MultiLine = False
        Me.fldKigKyfRec_06.Name = "fldKigKyfRec_06"
        Me.fldKigKyfRec_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldKigKyfRec_06.Text = "999,999,999"
        Me.fldKigKyfRec_06.Top = 1.73!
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
        Me.fldKigRyoFtn_06.Left = 5.801739!
        Me.fldKigRyoFtn_06.MultiLine = False
        Me.fldKigRyoFtn_06.Name = "fldKigRyoFtn_06"
        Me.fldKigRyoFtn_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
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
        Me.fldKigJctJse_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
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
        Me.fldSvcMeiKg_07.Width = 2.208928!
        '
        'fldCntKg_07
        '
        Me.fldCntKg_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKg_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKg_07.CanGrow = False
        Me.fldCntKg_07.Height = 0.2708333!
        Me.fldCntKg_07.Left = 2.844!
        Me.fldCntKg_07.MultiLine = False
        Me.fldCntKg_07.Name = "fldCntKg_07"
        Me.fldCntKg_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldCntKg_07.Text = "999"
        Me.fldCntKg_07.Top = 2.0!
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
        Me.fldTanisuKg_07.Left = 3.584!
        Me.fldTanisuKg_07.MultiLine = False
        Me.fldTanisuKg_07.Name = "fldTanisuKg_07"
        Me.fldTanisuKg_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldTanisuKg_07.Text = "999,999,999"
        Me.fldTanisuKg_07.Top = 2.0!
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
        Me.fldHiyouKg_07.Left = 4.324!
        Me.fldHiyouKg_07.MultiLine = False
        Me.fldHiyouKg_07.Name = "fldHiyouKg_07"
        Me.fldHiyouKg_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldHiyouKg_07.Text = "999,999,999"
        Me.fldHiyouKg_07.Top = 2.001!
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
        Me.fldKigKyfRec_07.Left = 5.062!
        Me.fldKigKyfRec_07.MultiLine = False
        Me.fldKigKyfRec_07.Name = "fldKigKyfRec_07"
        Me.fldKigKyfRec_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldKigKyfRec_07.Text = "999,999,999"
        Me.fldKigKyfRec_07.Top = 2.001!
        Me.fldKigKyfRec_07.Width = 0.7395833!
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
        Me.fldKigRyoFtn_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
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
        Me.fldKigJctJse_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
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
        Me.Label61.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: mid" & "dle"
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
        Me.fldSvcMeiKn_01.Width = 2.208928!
        '
        'fldCntKn_01
        '
        Me.fldCntKn_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKn_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKn_01.CanGrow = False
        Me.fldCntKn_01.Height = 0.2708333!
        Me.fldCntKn_01.Left = 2.844!
        Me.fldCntKn_01.MultiLine = False
        Me.fldCntKn_01.Name = "fldCntKn_01"
        Me.fldCntKn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldCntKn_01.Text = "999"
        Me.fldCntKn_01.Top = 2.282!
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
        Me.fldTanisuKn_01.Left = 3.584!
        Me.fldTanisuKn_01.MultiLine = False
        Me.fldTanisuKn_01.Name = "fldTanisuKn_01"
        Me.fldTanisuKn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldTanisuKn_01.Text = "999,999,999"
        Me.fldTanisuKn_01.Top = 2.282!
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
        Me.fldHiyouKn_01.Left = 4.324!
        Me.fldHiyouKn_01.MultiLine = False
        Me.fldHiyouKn_01.Name = "fldHiyouKn_01"
        Me.fldHiyouKn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldHiyouKn_01.Text = "999,999,999"
        Me.fldHiyouKn_01.Top = 2.282!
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
        Me.fldKrnKyfRec_01.Left = 5.064!
        Me.fldKrnKyfRec_01.MultiLine = False
        Me.fldKrnKyfRec_01.Name = "fldKrnKyfRec_01"
        Me.fldKrnKyfRec_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: midd" & "le; ddo-char-set: 1"
        Me.fldKrnKyfRec_01.Text = "999,999,999"
        Me.fldKrnKyfRec_01.Top = 2.282!
        Me.fldKrnKyfRec_01.Width = 0.7395833!
    End Sub

End Class
