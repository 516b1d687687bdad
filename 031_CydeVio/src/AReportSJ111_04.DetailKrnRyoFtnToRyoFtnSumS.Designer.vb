Partial Public Class AReportSJ111_04
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "Designer generated code"
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me.fldKrnRyoFtn_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnRyoFtn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKrnRyoFtn_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKrnRyoFtn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKrnRyoFtn_01.CanGrow = False
        Me.fldKrnRyoFtn_01.Height = 0.2708333!
        Me.fldKrnRyoFtn_01.Left = 5.801739!
        Me.fldKrnRyoFtn_01.MultiLine = False
        Me.fldKrnRyoFtn_01.Name = "fldKrnRyoFtn_01"
        Me.fldKrnRyoFtn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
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
        Me.fldKrnJctJse_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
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
        Me.fldSvcMeiKn_02.Width = 2.208928!
        '
        'fldCntKn_02
        '
        Me.fldCntKn_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKn_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKn_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKn_02.CanGrow = False
        Me.fldCntKn_02.Height = 0.2708333!
        Me.fldCntKn_02.Left = 2.844!
        Me.fldCntKn_02.MultiLine = False
        Me.fldCntKn_02.Name = "fldCntKn_02"
        Me.fldCntKn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.fldCntKn_02.Text = "999"
        Me.fldCntKn_02.Top = 2.553!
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
        Me.fldTanisuKn_02.Left = 3.584!
        Me.fldTanisuKn_02.MultiLine = False
        Me.fldTanisuKn_02.Name = "fldTanisuKn_02"
        Me.fldTanisuKn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.fldTanisuKn_02.Text = "999,999,999"
        Me.fldTanisuKn_02.Top = 2.553!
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
        Me.fldHiyouKn_02.Left = 4.324!
        Me.fldHiyouKn_02.MultiLine = False
        Me.fldHiyouKn_02.Name = "fldHiyouKn_02"
        Me.fldHiyouKn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.fldHiyouKn_02.Text = "999,999,999"
        Me.fldHiyouKn_02.Top = 2.553!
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
        Me.fldKrnKyfRec_02.Left = 5.062!
        Me.fldKrnKyfRec_02.MultiLine = False
        Me.fldKrnKyfRec_02.Name = "fldKrnKyfRec_02"
        Me.fldKrnKyfRec_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.fldKrnKyfRec_02.Text = "999,999,999"
        Me.fldKrnKyfRec_02.Top = 2.553!
        Me.fldKrnKyfRec_02.Width = 0.7395833!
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
        Me.fldKrnRyoFtn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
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
        Me.fldKrnJctJse_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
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
        Me.fldSvcMeiKn_03.Width = 2.208928!
        '
        'fldCntKn_03
        '
        Me.fldCntKn_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKn_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKn_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKn_03.CanGrow = False
        Me.fldCntKn_03.Height = 0.2708333!
        Me.fldCntKn_03.Left = 2.844!
        Me.fldCntKn_03.MultiLine = False
        Me.fldCntKn_03.Name = "fldCntKn_03"
        Me.fldCntKn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.fldCntKn_03.Text = "999"
        Me.fldCntKn_03.Top = 2.824!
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
        Me.fldTanisuKn_03.Left = 3.584!
        Me.fldTanisuKn_03.MultiLine = False
        Me.fldTanisuKn_03.Name = "fldTanisuKn_03"
        Me.fldTanisuKn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.fldTanisuKn_03.Text = "999,999,999"
        Me.fldTanisuKn_03.Top = 2.824!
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
        Me.fldHiyouKn_03.Left = 4.324!
        Me.fldHiyouKn_03.MultiLine = False
        Me.fldHiyouKn_03.Name = "fldHiyouKn_03"
        Me.fldHiyouKn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.fldHiyouKn_03.Text = "999,999,999"
        Me.fldHiyouKn_03.Top = 2.824!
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
        Me.fldKrnKyfRec_03.Left = 5.062!
        Me.fldKrnKyfRec_03.MultiLine = False
        Me.fldKrnKyfRec_03.Name = "fldKrnKyfRec_03"
        Me.fldKrnKyfRec_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.fldKrnKyfRec_03.Text = "999,999,999"
        Me.fldKrnKyfRec_03.Top = 2.824!
        Me.fldKrnKyfRec_03.Width = 0.7395833!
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
        Me.fldKrnRyoFtn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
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
        Me.fldKrnJctJse_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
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
        Me.fldSvcMeiKn_04.Width = 2.208928!
        '
        'fldCntKn_04
        '
        Me.fldCntKn_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKn_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKn_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKn_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKn_04.CanGrow = False
        Me.fldCntKn_04.Height = 0.2708333!
        Me.fldCntKn_04.Left = 2.844!
        Me.fldCntKn_04.MultiLine = False
        Me.fldCntKn_04.Name = "fldCntKn_04"
        Me.fldCntKn_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.fldCntKn_04.Text = "999"
        Me.fldCntKn_04.Top = 3.094!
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
        Me.fldTanisuKn_04.Left = 3.584!
        Me.fldTanisuKn_04.MultiLine = False
        Me.fldTanisuKn_04.Name = "fldTanisuKn_04"
        Me.fldTanisuKn_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.fldTanisuKn_04.Text = "999,999,999"
        Me.fldTanisuKn_04.Top = 3.095!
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
        Me.fldHiyouKn_04.Left = 4.324!
        Me.fldHiyouKn_04.MultiLine = False
        Me.fldHiyouKn_04.Name = "fldHiyouKn_04"
        Me.fldHiyouKn_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.fldHiyouKn_04.Text = "999,999,999"
        Me.fldHiyouKn_04.Top = 3.094!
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
        Me.fldKrnKyfRec_04.Left = 5.064!
        Me.fldKrnKyfRec_04.MultiLine = False
        Me.fldKrnKyfRec_04.Name = "fldKrnKyfRec_04"
        Me.fldKrnKyfRec_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.fldKrnKyfRec_04.Text = "999,999,999"
        Me.fldKrnKyfRec_04.Top = 3.094!
        Me.fldKrnKyfRec_04.Width = 0.7395833!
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
        Me.fldKrnRyoFtn_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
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
        Me.fldKrnJctJse_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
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
        Me.Label2.Text = ""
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
        Me.fldSvcMeiTs_02.Width = 2.210142!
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
        Me.fldSvcMeiTs_01.Width = 2.208961!
        '
        'fldCntTs_01
        '
        Me.fldCntTs_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntTs_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntTs_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntTs_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntTs_01.CanGrow = False
        Me.fldCntTs_01.Height = 0.2708333!
        Me.fldCntTs_01.Left = 2.844!
        Me.fldCntTs_01.MultiLine = False
        Me.fldCntTs_01.Name = "fldCntTs_01"
        Me.fldCntTs_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.fldCntTs_01.Text = "999"
        Me.fldCntTs_01.Top = 3.376!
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
        Me.fldTanisuTs_01.Left = 3.584!
        Me.fldTanisuTs_01.MultiLine = False
        Me.fldTanisuTs_01.Name = "fldTanisuTs_01"
        Me.fldTanisuTs_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.fldTanisuTs_01.Text = "999,999,999"
        Me.fldTanisuTs_01.Top = 3.376!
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
        Me.fldHiyouTs_01.Left = 4.324!
        Me.fldHiyouTs_01.MultiLine = False
        Me.fldHiyouTs_01.Name = "fldHiyouTs_01"
        Me.fldHiyouTs_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.fldHiyouTs_01.Text = "999,999,999"
        Me.fldHiyouTs_01.Top = 3.376!
        Me.fldHiyouTs_01.Width = 0.7395833!
        '
        'fldTskKyfRec_01
        '
        Me.fldTskKyfRec_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTskKyfRec_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTskKyfRec_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTskKyfRec_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTskKyfRec_01.CanGrow = False
        Me.fldTskKyfRec_01.Height = 0.2708333!
        Me.fldTskKyfRec_01.Left = 5.062!
        Me.fldTskKyfRec_01.MultiLine = False
        Me.fldTskKyfRec_01.Name = "fldTskKyfRec_01"
        Me.fldTskKyfRec_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.fldTskKyfRec_01.Text = "999,999,999"
        Me.fldTskKyfRec_01.Top = 3.376!
        Me.fldTskKyfRec_01.Width = 0.7395833!
        '
        'fldCntTs_02
        '
        Me.fldCntTs_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntTs_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntTs_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntTs_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntTs_02.CanGrow = False
        Me.fldCntTs_02.Height = 0.2708333!
        Me.fldCntTs_02.Left = 2.844!
        Me.fldCntTs_02.MultiLine = False
        Me.fldCntTs_02.Name = "fldCntTs_02"
        Me.fldCntTs_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.fldCntTs_02.Text = "999"
        Me.fldCntTs_02.Top = 3.648!
        Me.fldCntTs_02.Width = 0.7395833!
        '
        'fldTanisuTs_02
        '
        Me.fldTanisuTs_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuTs_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuTs_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuTs_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuTs_02.CanGrow = False
        Me.fldTanisuTs_02.Height = 0.2708333!
        Me.fldTanisuTs_02.Left = 3.584!
        Me.fldTanisuTs_02.MultiLine = False
        Me.fldTanisuTs_02.Name = "fldTanisuTs_02"
        Me.fldTanisuTs_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.fldTanisuTs_02.Text = "999,999,999"
        Me.fldTanisuTs_02.Top = 3.649!
        Me.fldTanisuTs_02.Width = 0.7395833!
        '
        'fldHiyouTs_02
        '
        Me.fldHiyouTs_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouTs_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouTs_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouTs_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouTs_02.CanGrow = False
        Me.fldHiyouTs_02.Height = 0.2708333!
        Me.fldHiyouTs_02.Left = 4.324!
        Me.fldHiyouTs_02.MultiLine = False
        Me.fldHiyouTs_02.Name = "fldHiyouTs_02"
        Me.fldHiyouTs_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.fldHiyouTs_02.Text = "999,999,999"
        Me.fldHiyouTs_02.Top = 3.649!
        Me.fldHiyouTs_02.Width = 0.7395833!
        '
        'fldTskKyfRec_02
        '
        Me.fldTskKyfRec_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTskKyfRec_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTskKyfRec_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTskKyfRec_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTskKyfRec_02.CanGrow = False
        Me.fldTskKyfRec_02.Height = 0.2708333!
        Me.fldTskKyfRec_02.Left = 5.064!
        Me.fldTskKyfRec_02.MultiLine = False
        Me.fldTskKyfRec_02.Name = "fldTskKyfRec_02"
        Me.fldTskKyfRec_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.fldTskKyfRec_02.Text = "999,999,999"
        Me.fldTskKyfRec_02.Top = 3.649!
        Me.fldTskKyfRec_02.Width = 0.7395833!
        '
        'TextBox2
        '
        Me.TextBox2.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.TextBox2.CanGrow = False
        Me.TextBox2.Height = 0.2708333!
        Me.TextBox2.Left = 5.801575!
        Me.TextBox2.MultiLine = False
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.TextBox2.Text = Nothing
        Me.TextBox2.Top = 3.375984!
        Me.TextBox2.Width = 0.7395833!
        '
        'fldTskJctJse_01
        '
        Me.fldTskJctJse_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTskJctJse_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTskJctJse_01.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTskJctJse_01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTskJctJse_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTskJctJse_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTskJctJse_01.CanGrow = False
        Me.fldTskJctJse_01.Height = 0.2708333!
        Me.fldTskJctJse_01.Left = 6.541224!
        Me.fldTskJctJse_01.MultiLine = False
        Me.fldTskJctJse_01.Name = "fldTskJctJse_01"
        Me.fldTskJctJse_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.fldTskJctJse_01.Text = "9,999,999"
        Me.fldTskJctJse_01.Top = 3.375984!
        Me.fldTskJctJse_01.Width = 0.6458333!
        '
        'Label135
        '
        Me.Label135.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label135.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label135.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label135.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label135.Height = 0.2716535!
        Me.Label135.HyperLink = Nothing
        Me.Label135.Left = 5.062992!
        Me.Label135.Name = "Label135"
        Me.Label135.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label135.Text = ""
        Me.Label135.Top = 3.648818!
        Me.Label135.Width = 0.7401575!
        '
        'Label13
        '
        Me.Label13.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Height = 0.2716535!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 5.80315!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label13.Text = ""
        Me.Label13.Top = 3.648818!
        Me.Label13.Width = 0.7401577!
        '
        'fldTskJctJse_02
        '
        Me.fldTskJctJse_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTskJctJse_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTskJctJse_02.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTskJctJse_02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTskJctJse_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTskJctJse_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTskJctJse_02.CanGrow = False
        Me.fldTskJctJse_02.Height = 0.2708333!
        Me.fldTskJctJse_02.Left = 6.541191!
        Me.fldTskJctJse_02.MultiLine = False
        Me.fldTskJctJse_02.Name = "fldTskJctJse_02"
        Me.fldTskJctJse_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.fldTskJctJse_02.Text = "9,999,999"
        Me.fldTskJctJse_02.Top = 3.648818!
        Me.fldTskJctJse_02.Width = 0.6458335!
        '
        'Label62
        '
        Me.Label62.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label62.Height = 0.2708333!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 0.4055118!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label62.Text = "小　　　計"
        Me.Label62.Top = 3.932284!
        Me.Label62.Width = 2.438488!
        '
        'fldCntSumS
        '
        Me.fldCntSumS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSumS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSumS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldCntSumS.CanGrow = False
        Me.fldCntSumS.Height = 0.2708333!
        Me.fldCntSumS.Left = 2.844!
        Me.fldCntSumS.MultiLine = False
        Me.fldCntSumS.Name = "fldCntSumS"
        Me.fldCntSumS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.fldCntSumS.Text = "999"
        Me.fldCntSumS.Top = 3.93!
        Me.fldCntSumS.Width = 0.7395833!
        '
        'fldTanisuSumS
        '
        Me.fldTanisuSumS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuSumS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuSumS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldTanisuSumS.CanGrow = False
        Me.fldTanisuSumS.Height = 0.2708333!
        Me.fldTanisuSumS.Left = 3.584!
        Me.fldTanisuSumS.MultiLine = False
        Me.fldTanisuSumS.Name = "fldTanisuSumS"
        Me.fldTanisuSumS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.fldTanisuSumS.Text = "999,999,999"
        Me.fldTanisuSumS.Top = 3.93!
        Me.fldTanisuSumS.Width = 0.7395833!
        '
        'fldHiyouSumS
        '
        Me.fldHiyouSumS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSumS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouSumS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldHiyouSumS.CanGrow = False
        Me.fldHiyouSumS.Height = 0.2708333!
        Me.fldHiyouSumS.Left = 4.324!
        Me.fldHiyouSumS.MultiLine = False
        Me.fldHiyouSumS.Name = "fldHiyouSumS"
        Me.fldHiyouSumS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.fldHiyouSumS.Text = "999,999,999"
        Me.fldHiyouSumS.Top = 3.93!
        Me.fldHiyouSumS.Width = 0.7395833!
        '
        'fldKyfRecSumS
        '
        Me.fldKyfRecSumS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRecSumS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRecSumS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldKyfRecSumS.CanGrow = False
        Me.fldKyfRecSumS.Height = 0.2708333!
        Me.fldKyfRecSumS.Left = 5.062!
        Me.fldKyfRecSumS.MultiLine = False
        Me.fldKyfRecSumS.Name = "fldKyfRecSumS"
        Me.fldKyfRecSumS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.fldKyfRecSumS.Text = "999,999,999"
        Me.fldKyfRecSumS.Top = 3.93!
        Me.fldKyfRecSumS.Width = 0.7395833!
        '
        'fldRyoFtnSumS
        '
        Me.fldRyoFtnSumS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnSumS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnSumS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldRyoFtnSumS.CanGrow = False
        Me.fldRyoFtnSumS.Height = 0.2708333!
        Me.fldRyoFtnSumS.Left = 5.801461!
        Me.fldRyoFtnSumS.MultiLine = False
        Me.fldRyoFtnSumS.Name = "fldRyoFtnSumS"
    End Sub
#End Region

End Class
