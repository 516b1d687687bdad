Partial Public Class AReportSJ111_03
    Inherits DataDynamics.ActiveReports.ActiveReport


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.fldSeikyuSumH1_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSeikyuSumH1_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_05.CanGrow = False
        Me.fldSeikyuSumH1_05.Height = 0.3125!
        Me.fldSeikyuSumH1_05.Left = 3.405528!
        Me.fldSeikyuSumH1_05.MultiLine = False
        Me.fldSeikyuSumH1_05.Name = "fldSeikyuSumH1_05"
        Me.fldSeikyuSumH1_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: middle; dd" & _
            "o-char-set: 1"
        Me.fldSeikyuSumH1_05.Text = "9"
        Me.fldSeikyuSumH1_05.Top = 4.541667!
        Me.fldSeikyuSumH1_05.Width = 0.5!
        '
        'fldSeikyuSumH1_06
        '
        Me.fldSeikyuSumH1_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSeikyuSumH1_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_06.CanGrow = False
        Me.fldSeikyuSumH1_06.Height = 0.3125!
        Me.fldSeikyuSumH1_06.Left = 3.905528!
        Me.fldSeikyuSumH1_06.MultiLine = False
        Me.fldSeikyuSumH1_06.Name = "fldSeikyuSumH1_06"
        Me.fldSeikyuSumH1_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: middle; dd" & _
            "o-char-set: 1"
        Me.fldSeikyuSumH1_06.Text = "9"
        Me.fldSeikyuSumH1_06.Top = 4.541667!
        Me.fldSeikyuSumH1_06.Width = 0.5!
        '
        'fldSeikyuSumH1_07
        '
        Me.fldSeikyuSumH1_07.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSeikyuSumH1_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_07.CanGrow = False
        Me.fldSeikyuSumH1_07.Height = 0.3125!
        Me.fldSeikyuSumH1_07.Left = 4.405529!
        Me.fldSeikyuSumH1_07.MultiLine = False
        Me.fldSeikyuSumH1_07.Name = "fldSeikyuSumH1_07"
        Me.fldSeikyuSumH1_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: middle; dd" & _
            "o-char-set: 1"
        Me.fldSeikyuSumH1_07.Text = "9"
        Me.fldSeikyuSumH1_07.Top = 4.541667!
        Me.fldSeikyuSumH1_07.Width = 0.5!
        '
        'fldSeikyuSumH1_08
        '
        Me.fldSeikyuSumH1_08.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSeikyuSumH1_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_08.CanGrow = False
        Me.fldSeikyuSumH1_08.Height = 0.3125!
        Me.fldSeikyuSumH1_08.Left = 4.905529!
        Me.fldSeikyuSumH1_08.MultiLine = False
        Me.fldSeikyuSumH1_08.Name = "fldSeikyuSumH1_08"
        Me.fldSeikyuSumH1_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: middle; dd" & _
            "o-char-set: 1"
        Me.fldSeikyuSumH1_08.Text = "9"
        Me.fldSeikyuSumH1_08.Top = 4.541667!
        Me.fldSeikyuSumH1_08.Width = 0.5!
        '
        'fldSeikyuSumH1_09
        '
        Me.fldSeikyuSumH1_09.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSeikyuSumH1_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_09.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldSeikyuSumH1_09.CanGrow = False
        Me.fldSeikyuSumH1_09.Height = 0.3125!
        Me.fldSeikyuSumH1_09.Left = 5.405529!
        Me.fldSeikyuSumH1_09.MultiLine = False
        Me.fldSeikyuSumH1_09.Name = "fldSeikyuSumH1_09"
        Me.fldSeikyuSumH1_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: middle; dd" & _
            "o-char-set: 1"
        Me.fldSeikyuSumH1_09.Text = "9"
        Me.fldSeikyuSumH1_09.Top = 4.541667!
        Me.fldSeikyuSumH1_09.Width = 0.5!
        '
        'CrossSectionBox1
        '
        Me.CrossSectionBox1.Bottom = 0.12!
        Me.CrossSectionBox1.Left = 0.04!
        Me.CrossSectionBox1.LineWeight = 1.0!
        Me.CrossSectionBox1.Name = "CrossSectionBox1"
        Me.CrossSectionBox1.Right = 7.39!
        Me.CrossSectionBox1.Top = 0.2!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.1666667!
        Me.PageFooter.Name = "PageFooter"
        '
        'AReportSJ111_03
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.4166666!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.7086614!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.4375!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; " & _
                    "color: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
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
        CType(Me.fldSvcMeiKg_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntKg_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuKg_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouKg_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigKyfRec_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigTbtRec_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigRyoFtn_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigJctJse_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.fldSvcMeiKn_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntKn_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuKn_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouKn_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnKyfRec_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnTbtRec_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnRyoFtn_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnJctJse_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiTs_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiTs_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntTs_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuTs_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouTs_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTskKyfRec_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntTs_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuTs_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouTs_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTskKyfRec_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTskJctJse_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTskJctJse_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntSumS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuSumS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouSumS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRecSumS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTbtRecSumS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtnSumS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJctJseSumS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntTkf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouTkf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRecTkf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRiyouFtnTkf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSyafukuTkf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJctJseTkf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRecSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTkbTshSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtnSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJctJseSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
