Partial Public Class AReportSJ111_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは Microsoft Active Report Designer で必要です。
    'Active Report Designer で変更できます。
    'コード エディターを使用して変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.fldKigJctJse_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_01.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKigJctJse_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKigJctJse_01.CanGrow = False
        Me.fldKigJctJse_01.Height = 0.2708333!
        Me.fldKigJctJse_01.Left = 6.541322!
        Me.fldKigJctJse_01.MultiLine = False
        Me.fldKigJctJse_01.Name = "fldKigJctJse_01"
        Me.fldKigJctJse_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-c" &
    "har-set: 1"
        Me.fldKigJctJse_01.Text = "9,999,999"
        Me.fldKigJctJse_01.Top = 0.3755906!
        Me.fldKigJctJse_01.Width = 0.6458333!
        '
        'fldSvcMeiKg_02
        '
        Me.fldSvcMeiKg_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_02.CanGrow = False
        Me.fldSvcMeiKg_02.Height = 0.2813815!
        Me.fldSvcMeiKg_02.Left = 0.6350722!
        Me.fldSvcMeiKg_02.Name = "fldSvcMeiKg_02"
        Me.fldSvcMeiKg_02.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKg_02.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKg_02.Top = 0.6464236!
        Me.fldSvcMeiKg_02.Width = 1.46875!
        '
        'fldCntKg_02
        '
        Me.fldCntKg_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKg_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKg_02.CanGrow = False
        Me.fldCntKg_02.Height = 0.2708333!
        Me.fldCntKg_02.Left = 2.103822!
        Me.fldCntKg_02.MultiLine = False
        Me.fldCntKg_02.Name = "fldCntKg_02"
        Me.fldCntKg_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.fldCntKg_02.Text = "999"
        Me.fldCntKg_02.Top = 0.6464236!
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
        Me.fldTanisuKg_02.Left = 2.843405!
        Me.fldTanisuKg_02.MultiLine = False
        Me.fldTanisuKg_02.Name = "fldTanisuKg_02"
        Me.fldTanisuKg_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.fldTanisuKg_02.Text = "999,999,999"
        Me.fldTanisuKg_02.Top = 0.6464236!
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
        Me.fldHiyouKg_02.Left = 3.582989!
        Me.fldHiyouKg_02.MultiLine = False
        Me.fldHiyouKg_02.Name = "fldHiyouKg_02"
        Me.fldHiyouKg_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.fldHiyouKg_02.Text = "999,999,999"
        Me.fldHiyouKg_02.Top = 0.6464236!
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
        Me.fldKigKyfRec_02.Left = 4.322572!
        Me.fldKigKyfRec_02.MultiLine = False
        Me.fldKigKyfRec_02.Name = "fldKigKyfRec_02"
        Me.fldKigKyfRec_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.fldKigKyfRec_02.Text = "999,999,999"
        Me.fldKigKyfRec_02.Top = 0.6464236!
        Me.fldKigKyfRec_02.Width = 0.7395833!
        '
        'fldKigTbtRec_02
        '
        Me.fldKigTbtRec_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigTbtRec_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigTbtRec_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_02.CanGrow = False
        Me.fldKigTbtRec_02.Height = 0.2708333!
        Me.fldKigTbtRec_02.Left = 5.062156!
        Me.fldKigTbtRec_02.MultiLine = False
        Me.fldKigTbtRec_02.Name = "fldKigTbtRec_02"
        Me.fldKigTbtRec_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.fldKigTbtRec_02.Text = "999,999,999"
        Me.fldKigTbtRec_02.Top = 0.6464236!
        Me.fldKigTbtRec_02.Width = 0.7395833!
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
        Me.fldKigRyoFtn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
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
        Me.fldKigJctJse_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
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
        Me.fldSvcMeiKg_03.Width = 1.46875!
        '
        'fldCntKg_03
        '
        Me.fldCntKg_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKg_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKg_03.CanGrow = False
        Me.fldCntKg_03.Height = 0.2708333!
        Me.fldCntKg_03.Left = 2.103822!
        Me.fldCntKg_03.MultiLine = False
        Me.fldCntKg_03.Name = "fldCntKg_03"
        Me.fldCntKg_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.fldCntKg_03.Text = "999"
        Me.fldCntKg_03.Top = 0.9172571!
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
        Me.fldTanisuKg_03.Left = 2.843405!
        Me.fldTanisuKg_03.MultiLine = False
        Me.fldTanisuKg_03.Name = "fldTanisuKg_03"
        Me.fldTanisuKg_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.fldTanisuKg_03.Text = "999,999,999"
        Me.fldTanisuKg_03.Top = 0.9172571!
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
        Me.fldHiyouKg_03.Left = 3.582989!
        Me.fldHiyouKg_03.MultiLine = False
        Me.fldHiyouKg_03.Name = "fldHiyouKg_03"
        Me.fldHiyouKg_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.fldHiyouKg_03.Text = "999,999,999"
        Me.fldHiyouKg_03.Top = 0.9172571!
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
        Me.fldKigKyfRec_03.Left = 4.322572!
        Me.fldKigKyfRec_03.MultiLine = False
        Me.fldKigKyfRec_03.Name = "fldKigKyfRec_03"
        Me.fldKigKyfRec_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.fldKigKyfRec_03.Text = "999,999,999"
        Me.fldKigKyfRec_03.Top = 0.9172571!
        Me.fldKigKyfRec_03.Width = 0.7395833!
        '
        'fldKigTbtRec_03
        '
        Me.fldKigTbtRec_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigTbtRec_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigTbtRec_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_03.CanGrow = False
        Me.fldKigTbtRec_03.Height = 0.2708333!
        Me.fldKigTbtRec_03.Left = 5.062156!
        Me.fldKigTbtRec_03.MultiLine = False
        Me.fldKigTbtRec_03.Name = "fldKigTbtRec_03"
        Me.fldKigTbtRec_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.fldKigTbtRec_03.Text = "999,999,999"
        Me.fldKigTbtRec_03.Top = 0.9172571!
        Me.fldKigTbtRec_03.Width = 0.7395833!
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
        Me.fldKigRyoFtn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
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
        Me.fldKigJctJse_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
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
        Me.fldSvcMeiKg_04.Width = 1.46875!
        '
        'fldCntKg_04
        '
        Me.fldCntKg_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKg_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKg_04.CanGrow = False
        Me.fldCntKg_04.Height = 0.2708333!
        Me.fldCntKg_04.Left = 2.103822!
        Me.fldCntKg_04.MultiLine = False
        Me.fldCntKg_04.Name = "fldCntKg_04"
        Me.fldCntKg_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.fldCntKg_04.Text = "999"
        Me.fldCntKg_04.Top = 1.188091!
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
        Me.fldTanisuKg_04.Left = 2.843405!
        Me.fldTanisuKg_04.MultiLine = False
        Me.fldTanisuKg_04.Name = "fldTanisuKg_04"
        Me.fldTanisuKg_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.fldTanisuKg_04.Text = "999,999,999"
        Me.fldTanisuKg_04.Top = 1.188091!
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
        Me.fldHiyouKg_04.Left = 3.582989!
        Me.fldHiyouKg_04.MultiLine = False
        Me.fldHiyouKg_04.Name = "fldHiyouKg_04"
        Me.fldHiyouKg_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.fldHiyouKg_04.Text = "999,999,999"
        Me.fldHiyouKg_04.Top = 1.188091!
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
        Me.fldKigKyfRec_04.Left = 4.322572!
        Me.fldKigKyfRec_04.MultiLine = False
        Me.fldKigKyfRec_04.Name = "fldKigKyfRec_04"
        Me.fldKigKyfRec_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.fldKigKyfRec_04.Text = "999,999,999"
        Me.fldKigKyfRec_04.Top = 1.188091!
        Me.fldKigKyfRec_04.Width = 0.7395833!
        '
        'fldKigTbtRec_04
        '
        Me.fldKigTbtRec_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigTbtRec_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigTbtRec_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_04.CanGrow = False
        Me.fldKigTbtRec_04.Height = 0.2708333!
        Me.fldKigTbtRec_04.Left = 5.062156!
        Me.fldKigTbtRec_04.MultiLine = False
        Me.fldKigTbtRec_04.Name = "fldKigTbtRec_04"
        Me.fldKigTbtRec_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.fldKigTbtRec_04.Text = "999,999,999"
        Me.fldKigTbtRec_04.Top = 1.188091!
        Me.fldKigTbtRec_04.Width = 0.7395833!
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
        Me.fldKigRyoFtn_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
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
        Me.fldKigJctJse_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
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
        Me.fldSvcMeiKg_05.Width = 1.46875!
        '
        'fldCntKg_05
        '
        Me.fldCntKg_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKg_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKg_05.CanGrow = False
        Me.fldCntKg_05.Height = 0.2708333!
        Me.fldCntKg_05.Left = 2.103822!
        Me.fldCntKg_05.MultiLine = False
        Me.fldCntKg_05.Name = "fldCntKg_05"
        Me.fldCntKg_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.fldCntKg_05.Text = "999"
        Me.fldCntKg_05.Top = 1.458924!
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
        Me.fldTanisuKg_05.Left = 2.843405!
        Me.fldTanisuKg_05.MultiLine = False
        Me.fldTanisuKg_05.Name = "fldTanisuKg_05"
        Me.fldTanisuKg_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.fldTanisuKg_05.Text = "999,999,999"
        Me.fldTanisuKg_05.Top = 1.458924!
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
        Me.fldHiyouKg_05.Left = 3.582989!
        Me.fldHiyouKg_05.MultiLine = False
        Me.fldHiyouKg_05.Name = "fldHiyouKg_05"
        Me.fldHiyouKg_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.fldHiyouKg_05.Text = "999,999,999"
        Me.fldHiyouKg_05.Top = 1.458924!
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
        Me.fldKigKyfRec_05.Left = 4.322572!
        Me.fldKigKyfRec_05.MultiLine = False
        Me.fldKigKyfRec_05.Name = "fldKigKyfRec_05"
        Me.fldKigKyfRec_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.fldKigKyfRec_05.Text = "999,999,999"
        Me.fldKigKyfRec_05.Top = 1.458924!
        Me.fldKigKyfRec_05.Width = 0.7395833!
        '
        'fldKigTbtRec_05
        '
        Me.fldKigTbtRec_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigTbtRec_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigTbtRec_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_05.CanGrow = False
        Me.fldKigTbtRec_05.Height = 0.2708333!
        Me.fldKigTbtRec_05.Left = 5.062156!
        Me.fldKigTbtRec_05.MultiLine = False
        Me.fldKigTbtRec_05.Name = "fldKigTbtRec_05"
        Me.fldKigTbtRec_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.fldKigTbtRec_05.Text = "999,999,999"
        Me.fldKigTbtRec_05.Top = 1.458924!
        Me.fldKigTbtRec_05.Width = 0.7395833!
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
        Me.fldKigRyoFtn_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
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
        Me.fldKigJctJse_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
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
        Me.fldCntKg_06.Left = 2.103822!
        Me.fldCntKg_06.MultiLine = False
        Me.fldCntKg_06.Name = "fldCntKg_06"
        Me.fldCntKg_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.fldCntKg_06.Text = "999"
        Me.fldCntKg_06.Top = 1.729757!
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
        Me.fldTanisuKg_06.Left = 2.843405!
        Me.fldTanisuKg_06.MultiLine = False
        Me.fldTanisuKg_06.Name = "fldTanisuKg_06"
        Me.fldTanisuKg_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.fldTanisuKg_06.Text = "999,999,999"
        Me.fldTanisuKg_06.Top = 1.729757!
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
        Me.fldHiyouKg_06.Left = 3.582989!
        Me.fldHiyouKg_06.MultiLine = False
        Me.fldHiyouKg_06.Name = "fldHiyouKg_06"
        Me.fldHiyouKg_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.fldHiyouKg_06.Text = "999,999,999"
        Me.fldHiyouKg_06.Top = 1.729757!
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
        Me.fldKigKyfRec_06.Left = 4.322572!
        Me.fldKigKyfRec_06.MultiLine = False
        Me.fldKigKyfRec_06.Name = "fldKigKyfRec_06"
        Me.fldKigKyfRec_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.fldKigKyfRec_06.Text = "999,999,999"
        Me.fldKigKyfRec_06.Top = 1.729757!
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
        Me.fldKigTbtRec_06.Left = 5.062156!
        Me.fldKigTbtRec_06.MultiLine = False
        Me.fldKigTbtRec_06.Name = "fldKigTbtRec_06"
        Me.fldKigTbtRec_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.fldKigTbtRec_06.Text = "999,999,999"
        Me.fldKigTbtRec_06.Top = 1.729757!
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
        Me.fldKigRyoFtn_06.Left = 5.801739!
        Me.fldKigRyoFtn_06.MultiLine = False
        Me.fldKigRyoFtn_06.Name = "fldKigRyoFtn_06"
        Me.fldKigRyoFtn_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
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
        Me.fldKigJctJse_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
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
        Me.fldCntKg_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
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
        Me.fldTanisuKg_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.fldTanisuKg_07.Text = "999,999,999"
        Me.fldTanisuKg_07.Top = 2.000591!
        Me.fldTanisuKg_07.Width = 0.7395833!
        '
        'fldHiyouKg_07
        '
        Me.fldHiyouKg_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    End Sub

End Class
