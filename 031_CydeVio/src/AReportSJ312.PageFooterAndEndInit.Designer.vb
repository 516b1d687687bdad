Partial Public Class AReportSJ312
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region " Designer Generated Code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
        'コード変更は ActiveReports デザイナを使用して行ってください。
        Me.PageFooter.Height = 1.135417!
        Me.PageFooter.Name = "PageFooter"
        Me.Label44.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label44.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label44.Height = 0.21875!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 5.0625!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label44.Text = "小計"
        Me.Label44.Top = 0!
        Me.Label44.Width = 0.8854167!
        Me.fldPageCnt_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageCnt_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageCnt_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageCnt_01.CanGrow = False
        Me.fldPageCnt_01.Height = 0.21875!
        Me.fldPageCnt_01.Left = 5.59375!
        Me.fldPageCnt_01.MultiLine = False
        Me.fldPageCnt_01.Name = "fldPageCnt_01"
        Me.fldPageCnt_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldPageCnt_01.Text = Nothing
        Me.fldPageCnt_01.Top = 0.75!
        Me.fldPageCnt_01.Width = 0.1875!
        Me.fldPageCnt_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageCnt_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldPageCnt_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageCnt_02.CanGrow = False
        Me.fldPageCnt_02.Height = 0.21875!
        Me.fldPageCnt_02.Left = 5.78125!
        Me.fldPageCnt_02.MultiLine = False
        Me.fldPageCnt_02.Name = "fldPageCnt_02"
        Me.fldPageCnt_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldPageCnt_02.Text = Nothing
        Me.fldPageCnt_02.Top = 0.75!
        Me.fldPageCnt_02.Width = 0.1875!
        Me.Label48.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label48.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label48.Height = 0.21875!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 5.96875!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label48.Text = "枚中"
        Me.Label48.Top = 0.75!
        Me.Label48.Width = 0.375!
        Me.fldPageNo_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageNo_01.CanGrow = False
        Me.fldPageNo_01.Height = 0.21875!
        Me.fldPageNo_01.Left = 6.34375!
        Me.fldPageNo_01.MultiLine = False
        Me.fldPageNo_01.Name = "fldPageNo_01"
        Me.fldPageNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldPageNo_01.Text = Nothing
        Me.fldPageNo_01.Top = 0.75!
        Me.fldPageNo_01.Width = 0.1875!
        Me.fldPageNo_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldPageNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageNo_02.CanGrow = False
        Me.fldPageNo_02.Height = 0.21875!
        Me.fldPageNo_02.Left = 6.53125!
        Me.fldPageNo_02.MultiLine = False
        Me.fldPageNo_02.Name = "fldPageNo_02"
        Me.fldPageNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldPageNo_02.Text = Nothing
        Me.fldPageNo_02.Top = 0.75!
        Me.fldPageNo_02.Width = 0.1875!
        Me.Label49.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label49.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label49.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label49.Height = 0.21875!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 6.71875!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label49.Text = "枚目"
        Me.Label49.Top = 0.75!
        Me.Label49.Width = 0.375!
        Me.fldRcpSumF_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpSumF_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpSumF_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpSumF_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpSumF_01.CanGrow = False
        Me.fldRcpSumF_01.Height = 0.21875!
        Me.fldRcpSumF_01.Left = 5.947917!
        Me.fldRcpSumF_01.MultiLine = False
        Me.fldRcpSumF_01.Name = "fldRcpSumF_01"
        Me.fldRcpSumF_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldRcpSumF_01.Text = Nothing
        Me.fldRcpSumF_01.Top = 0!
        Me.fldRcpSumF_01.Width = 0.1770833!
        Me.fldRcpSumF_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpSumF_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpSumF_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpSumF_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpSumF_02.CanGrow = False
        Me.fldRcpSumF_02.Height = 0.21875!
        Me.fldRcpSumF_02.Left = 6.125!
        Me.fldRcpSumF_02.MultiLine = False
        Me.fldRcpSumF_02.Name = "fldRcpSumF_02"
        Me.fldRcpSumF_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldRcpSumF_02.Text = Nothing
        Me.fldRcpSumF_02.Top = 0!
        Me.fldRcpSumF_02.Width = 0.1770833!
        Me.fldRcpSumF_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpSumF_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpSumF_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpSumF_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpSumF_03.CanGrow = False
        Me.fldRcpSumF_03.Height = 0.21875!
        Me.fldRcpSumF_03.Left = 6.302083!
        Me.fldRcpSumF_03.MultiLine = False
        Me.fldRcpSumF_03.Name = "fldRcpSumF_03"
        Me.fldRcpSumF_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldRcpSumF_03.Text = Nothing
        Me.fldRcpSumF_03.Top = 0!
        Me.fldRcpSumF_03.Width = 0.1770833!
        Me.fldRcpSumF_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpSumF_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpSumF_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpSumF_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpSumF_04.CanGrow = False
        Me.fldRcpSumF_04.Height = 0.21875!
        Me.fldRcpSumF_04.Left = 6.479167!
        Me.fldRcpSumF_04.MultiLine = False
        Me.fldRcpSumF_04.Name = "fldRcpSumF_04"
        Me.fldRcpSumF_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldRcpSumF_04.Text = Nothing
        Me.fldRcpSumF_04.Top = 0!
        Me.fldRcpSumF_04.Width = 0.1770833!
        Me.fldRcpSumF_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpSumF_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpSumF_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpSumF_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpSumF_05.CanGrow = False
        Me.fldRcpSumF_05.Height = 0.21875!
        Me.fldRcpSumF_05.Left = 6.65625!
        Me.fldRcpSumF_05.MultiLine = False
        Me.fldRcpSumF_05.Name = "fldRcpSumF_05"
        Me.fldRcpSumF_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldRcpSumF_05.Text = Nothing
        Me.fldRcpSumF_05.Top = 0!
        Me.fldRcpSumF_05.Width = 0.1770833!
        Me.fldRcpSumF_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpSumF_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpSumF_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpSumF_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpSumF_06.CanGrow = False
        Me.fldRcpSumF_06.Height = 0.21875!
        Me.fldRcpSumF_06.Left = 6.833333!
        Me.fldRcpSumF_06.MultiLine = False
        Me.fldRcpSumF_06.Name = "fldRcpSumF_06"
        Me.fldRcpSumF_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldRcpSumF_06.Text = Nothing
        Me.fldRcpSumF_06.Top = 0!
        Me.fldRcpSumF_06.Width = 0.1770833!
        Me.Label190.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label190.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label190.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label190.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label190.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label190.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label190.Height = 0.21875!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 7.010417!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label190.Text = "円"
        Me.Label190.Top = 0!
        Me.Label190.Width = 0.1770833!
        Me.fldSyoKei.Height = 0.2291667!
        Me.fldSyoKei.Left = 1.75!
        Me.fldSyoKei.Name = "fldSyoKei"
        Me.fldSyoKei.Style = "font-size: 9pt; ddo-char-set: 1"
        Me.fldSyoKei.Text = "fldSyoKei"
        Me.fldSyoKei.Top = 0!
        Me.fldSyoKei.Visible = False
        Me.fldSyoKei.Width = 1.583333!
        Me.fldPageCnt.CanGrow = False
        Me.fldPageCnt.Height = 0.1875!
        Me.fldPageCnt.Left = 3.520833!
        Me.fldPageCnt.MultiLine = False
        Me.fldPageCnt.Name = "fldPageCnt"
        Me.fldPageCnt.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldPageCnt.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.fldPageCnt.Text = "fldPageCnt"
        Me.fldPageCnt.Top = 0.75!
        Me.fldPageCnt.Visible = False
        Me.fldPageCnt.Width = 0.84375!
        Me.fldPageNo.CanGrow = False
        Me.fldPageNo.Height = 0.1875!
        Me.fldPageNo.Left = 4.458333!
        Me.fldPageNo.MultiLine = False
        Me.fldPageNo.Name = "fldPageNo"
        Me.fldPageNo.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldPageNo.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
        Me.fldPageNo.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.fldPageNo.Text = "fldPageNo"
        Me.fldPageNo.Top = 0.75!
        Me.fldPageNo.Visible = False
        Me.fldPageNo.Width = 0.84375!
        '
        'AReportSJ312
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0.4166666!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0.6299213!
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.4375!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: B" & _
                    "lack; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.fldNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYearD_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYearD_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonthD_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonthD_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDayD_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDayD_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyMeiKana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuD_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuD_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuD_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuD_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRcpD_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRcpD_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRcpD_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRcpD_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRcpD_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMeisaiCnt_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMeisaiCnt_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMeisaiCnt_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYear2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYear2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonth2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonth2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label188, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldChiikiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTniTnk_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTniTnk_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTniTnk_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTniTnk_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldPageCnt_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldPageCnt_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldPageNo_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldPageNo_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRcpSumF_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRcpSumF_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRcpSumF_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRcpSumF_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRcpSumF_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRcpSumF_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSyoKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldPageCnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldPageNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

End Class
