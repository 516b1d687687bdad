Partial Public Class AReportSJ211_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'Label65
        '
        Me.Label65.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label65.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label65.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label65.Height = 0.2708333!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 0.4055118!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "font-family: "& Global.Microsoft.VisualBasic.ChrW(39)&"ＭＳ Ｐ明朝"&Global.Microsoft.VisualBasic.ChrW(39)&"; font-size: 11p"& _ 
    "t; text-align: center; vertical-align: middle"
        Me.Label65.Text = "合　　　計"
        Me.Label65.Top = 4.442914!
        Me.Label65.Width = 1.697917!
        '
        'fldCntSumG
        '
        Me.fldCntSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCntSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCntSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCntSumG.CanGrow = False
        Me.fldCntSumG.Height = 0.2708333!
        Me.fldCntSumG.Left = 2.103429!
        Me.fldCntSumG.MultiLine = False
        Me.fldCntSumG.Name = "fldCntSumG"
        Me.fldCntSumG.Style = "font-family: "& Global.Microsoft.VisualBasic.ChrW(39)&"ＭＳ ゴシック"&Global.Microsoft.VisualBasic.ChrW(39)&"; font-size: 9pt; tex"& _ 
    "t-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldCntSumG.Text = "999"
        Me.fldCntSumG.Top = 4.442914!
        Me.fldCntSumG.Width = 0.7395833!
        '
        'fldTanisuSumG
        '
        Me.fldTanisuSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanisuSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanisuSumG.CanGrow = False
        Me.fldTanisuSumG.Height = 0.2708333!
        Me.fldTanisuSumG.Left = 2.843012!
        Me.fldTanisuSumG.MultiLine = False
        Me.fldTanisuSumG.Name = "fldTanisuSumG"
        Me.fldTanisuSumG.Style = "font-family: "& Global.Microsoft.VisualBasic.ChrW(39)&"ＭＳ ゴシック"&Global.Microsoft.VisualBasic.ChrW(39)&"; font-size: 9pt; tex"& _ 
    "t-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldTanisuSumG.Text = "999,999,999"
        Me.fldTanisuSumG.Top = 4.442914!
        Me.fldTanisuSumG.Width = 0.7395833!
        '
        'fldHiyouSumG
        '
        Me.fldHiyouSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldHiyouSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldHiyouSumG.CanGrow = False
        Me.fldHiyouSumG.Height = 0.2708333!
        Me.fldHiyouSumG.Left = 3.582596!
        Me.fldHiyouSumG.MultiLine = False
        Me.fldHiyouSumG.Name = "fldHiyouSumG"
        Me.fldHiyouSumG.Style = "font-family: "& Global.Microsoft.VisualBasic.ChrW(39)&"ＭＳ ゴシック"&Global.Microsoft.VisualBasic.ChrW(39)&"; font-size: 9pt; tex"& _ 
    "t-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldHiyouSumG.Text = "999,999,999"
        Me.fldHiyouSumG.Top = 4.442914!
        Me.fldHiyouSumG.Width = 0.7395833!
        '
        'fldKyfRecSumG
        '
        Me.fldKyfRecSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRecSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfRecSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRecSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRecSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRecSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfRecSumG.CanGrow = False
        Me.fldKyfRecSumG.Height = 0.2708333!
        Me.fldKyfRecSumG.Left = 4.322179!
        Me.fldKyfRecSumG.MultiLine = False
        Me.fldKyfRecSumG.Name = "fldKyfRecSumG"
        Me.fldKyfRecSumG.Style = "font-family: "& Global.Microsoft.VisualBasic.ChrW(39)&"ＭＳ ゴシック"&Global.Microsoft.VisualBasic.ChrW(39)&"; font-size: 9pt; tex"& _ 
    "t-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRecSumG.Text = "999,999,999"
        Me.fldKyfRecSumG.Top = 4.442914!
        Me.fldKyfRecSumG.Width = 0.7395833!
        '
        'fldTkbTshSumG
        '
        Me.fldTkbTshSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkbTshSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkbTshSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkbTshSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkbTshSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkbTshSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkbTshSumG.CanGrow = False
        Me.fldTkbTshSumG.Height = 0.2708333!
        Me.fldTkbTshSumG.Left = 5.061762!
        Me.fldTkbTshSumG.MultiLine = False
        Me.fldTkbTshSumG.Name = "fldTkbTshSumG"
        Me.fldTkbTshSumG.Style = "font-family: "& Global.Microsoft.VisualBasic.ChrW(39)&"ＭＳ ゴシック"&Global.Microsoft.VisualBasic.ChrW(39)&"; font-size: 9pt; tex"& _ 
    "t-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldTkbTshSumG.Text = "999,999,999"
        Me.fldTkbTshSumG.Top = 4.442914!
        Me.fldTkbTshSumG.Width = 0.7395833!
        '
        'fldRyoFtnSumG
        '
        Me.fldRyoFtnSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldRyoFtnSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldRyoFtnSumG.CanGrow = False
        Me.fldRyoFtnSumG.Height = 0.2708333!
        Me.fldRyoFtnSumG.Left = 5.801346!
        Me.fldRyoFtnSumG.MultiLine = False
        Me.fldRyoFtnSumG.Name = "fldRyoFtnSumG"
        Me.fldRyoFtnSumG.Style = "font-family: "& Global.Microsoft.VisualBasic.ChrW(39)&"ＭＳ ゴシック"&Global.Microsoft.VisualBasic.ChrW(39)&"; font-size: 9pt; tex"& _ 
    "t-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldRyoFtnSumG.Text = "999,999,999"
        Me.fldRyoFtnSumG.Top = 4.442914!
        Me.fldRyoFtnSumG.Width = 0.7395833!
        '
        'fldJctJseSumG
        '
        Me.fldJctJseSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJseSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJctJseSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJseSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJseSumG.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJseSumG.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJctJseSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJseSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJctJseSumG.CanGrow = False
        Me.fldJctJseSumG.Height = 0.2708333!
        Me.fldJctJseSumG.Left = 6.540929!
        Me.fldJctJseSumG.MultiLine = False
        Me.fldJctJseSumG.Name = "fldJctJseSumG"
        Me.fldJctJseSumG.Style = "font-family: "& Global.Microsoft.VisualBasic.ChrW(39)&"ＭＳ ゴシック"&Global.Microsoft.VisualBasic.ChrW(39)&"; font-size: 9pt; tex"& _ 
    "t-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.fldJctJseSumG.Text = "9,999,999"
        Me.fldJctJseSumG.Top = 4.442914!
        Me.fldJctJseSumG.Width = 0.6458333!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.1875!
        Me.PageFooter.Name = "PageFooter"
        '
        'AReportSJ211_03
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.4173228!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.6692914!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.427083!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size"& _ 
                    ": 10pt; color: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyPostCD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYear1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonth1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSyucyouMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyTelephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyKanrisyaMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYear2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYear2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonth2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonth2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiKg_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntKg_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuKg_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouKg_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigKyfRec_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigTbtRec_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigRyoFtn_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigJctJse_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiKg_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntKg_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuKg_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouKg_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigKyfRec_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigTbtRec_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigRyoFtn_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigJctJse_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiKg_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntKg_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuKg_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouKg_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigKyfRec_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigTbtRec_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigRyoFtn_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigJctJse_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiKg_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntKg_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuKg_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouKg_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigKyfRec_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigTbtRec_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigRyoFtn_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigJctJse_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiKg_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntKg_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuKg_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouKg_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigKyfRec_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigTbtRec_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigRyoFtn_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigJctJse_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiKg_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntKg_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuKg_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouKg_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigKyfRec_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigTbtRec_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigRyoFtn_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigJctJse_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiKn_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntKn_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuKn_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouKn_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnKyfRec_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnTbtRec_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnRyoFtn_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnJctJse_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiKn_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntKn_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuKn_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouKn_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnKyfRec_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnTbtRec_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnRyoFtn_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnJctJse_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiKn_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntKn_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuKn_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouKn_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnKyfRec_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnTbtRec_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnRyoFtn_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnJctJse_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntSumS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuSumS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouSumS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRecSumS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTbtRecSumS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtnSumS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJctJseSumS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiSf_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntSf_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSgfKyfRec_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiSf_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntSf_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSgfKyfRec_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiSf_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntSf_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSgfKyfRec_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiSf_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntSf_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSgfKyfRec_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntTkf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRecTkf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRecSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTkbTshSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtnSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJctJseSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
