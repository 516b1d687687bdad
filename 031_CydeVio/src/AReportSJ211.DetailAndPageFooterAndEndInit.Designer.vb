Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Imports IxtaTix.YJClib
Imports YJComWait.YJCmsgbox
Imports DordaVo.YJCdmy010

Partial Public Class AReportSJ211
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.Label86.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middl" & _
            "e"
        Me.Label86.Text = Nothing
        Me.Label86.Top = 3.748918!
        Me.Label86.Width = 0.7395833!
        Me.Line23.Height = 0.302083!
        Me.Line23.Left = 5.801346!
        Me.Line23.LineWeight = 1.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 3.748918!
        Me.Line23.Width = 0.739583!
        Me.Line23.X1 = 5.801346!
        Me.Line23.X2 = 6.540929!
        Me.Line23.Y1 = 4.051001!
        Me.Line23.Y2 = 3.748918!
        Me.Label87.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label87.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label87.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label87.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label87.Height = 0.3020833!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 5.801346!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middl" & _
            "e"
        Me.Label87.Text = Nothing
        Me.Label87.Top = 4.051001!
        Me.Label87.Width = 0.7395833!
        Me.Line24.Height = 0.302083!
        Me.Line24.Left = 5.801346!
        Me.Line24.LineWeight = 1.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 4.051001!
        Me.Line24.Width = 0.739583!
        Me.Line24.X1 = 5.801346!
        Me.Line24.X2 = 6.540929!
        Me.Line24.Y1 = 4.353084!
        Me.Line24.Y2 = 4.051001!
        Me.Label88.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label88.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label88.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label88.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label88.Height = 0.3020833!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 5.801346!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middl" & _
            "e"
        Me.Label88.Text = Nothing
        Me.Label88.Top = 4.353084!
        Me.Label88.Width = 0.7395833!
        Me.Line25.Height = 0.302084!
        Me.Line25.Left = 5.801346!
        Me.Line25.LineWeight = 1.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Top = 4.353084!
        Me.Line25.Width = 0.739583!
        Me.Line25.X1 = 5.801346!
        Me.Line25.X2 = 6.540929!
        Me.Line25.Y1 = 4.655168!
        Me.Line25.Y2 = 4.353084!
        Me.Label89.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label89.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label89.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label89.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label89.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label89.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label89.Height = 0.3020833!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 6.540929!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middl" & _
            "e"
        Me.Label89.Text = Nothing
        Me.Label89.Top = 3.446834!
        Me.Label89.Width = 0.6458333!
        Me.Line26.Height = 0.302084!
        Me.Line26.Left = 6.540929!
        Me.Line26.LineWeight = 1.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Top = 3.446834!
        Me.Line26.Width = 0.645833!
        Me.Line26.X1 = 6.540929!
        Me.Line26.X2 = 7.186762!
        Me.Line26.Y1 = 3.748918!
        Me.Line26.Y2 = 3.446834!
        Me.Label90.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label90.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label90.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label90.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label90.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label90.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label90.Height = 0.3020833!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 6.540929!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middl" & _
            "e"
        Me.Label90.Text = Nothing
        Me.Label90.Top = 3.748918!
        Me.Label90.Width = 0.6458333!
        Me.Line27.Height = 0.302083!
        Me.Line27.Left = 6.540929!
        Me.Line27.LineWeight = 1.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Top = 3.748918!
        Me.Line27.Width = 0.645833!
        Me.Line27.X1 = 6.540929!
        Me.Line27.X2 = 7.186762!
        Me.Line27.Y1 = 4.051001!
        Me.Line27.Y2 = 3.748918!
        Me.Label91.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label91.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label91.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label91.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label91.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label91.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label91.Height = 0.3020833!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 6.540929!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middl" & _
            "e"
        Me.Label91.Text = Nothing
        Me.Label91.Top = 4.051001!
        Me.Label91.Width = 0.6458333!
        Me.Line28.Height = 0.302083!
        Me.Line28.Left = 6.540929!
        Me.Line28.LineWeight = 1.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Top = 4.051001!
        Me.Line28.Width = 0.645833!
        Me.Line28.X1 = 6.540929!
        Me.Line28.X2 = 7.186762!
        Me.Line28.Y1 = 4.353084!
        Me.Line28.Y2 = 4.051001!
        Me.Label92.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label92.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label92.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label92.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label92.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label92.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label92.Height = 0.3020833!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 6.540929!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middl" & _
            "e"
        Me.Label92.Text = Nothing
        Me.Label92.Top = 4.353084!
        Me.Label92.Width = 0.6458333!
        Me.Line29.Height = 0.302084!
        Me.Line29.Left = 6.540929!
        Me.Line29.LineWeight = 1.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Top = 4.353084!
        Me.Line29.Width = 0.645833!
        Me.Line29.X1 = 6.540929!
        Me.Line29.X2 = 7.186762!
        Me.Line29.Y1 = 4.655168!
        Me.Line29.Y2 = 4.353084!
        Me.Line5.Height = 0!
        Me.Line5.Left = 0.04092848!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 5.467668!
        Me.Line5.Width = 7.354167!
        Me.Line5.X1 = 0.04092848!
        Me.Line5.X2 = 7.395096!
        Me.Line5.Y1 = 5.467668!
        Me.Line5.Y2 = 5.467668!
        Me.PageFooter.Height = 0.1653543!
        Me.PageFooter.Name = "PageFooter"
        '
        'AReportSJ211
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0.4173228!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0.5905512!
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.437008!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color" & _
                    ": Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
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
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiSf_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntSf_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSgfKyfRec_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiSf_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntSf_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSgfKyfRec_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiSf_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntSf_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSgfKyfRec_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiSf_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntSf_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSgfKyfRec_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntTkf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRecTkf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRecSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTkbTshSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtnSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJctJseSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
