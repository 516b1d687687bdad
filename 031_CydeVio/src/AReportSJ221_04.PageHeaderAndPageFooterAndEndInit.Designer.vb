Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ221_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは ActiveReport デザイナで必要です。
    'ActiveReport デザイナで修正するにはこの方法を使用してください。 
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Me.LabelYoshiki.Height = 0.1979167!
        Me.LabelYoshiki.HyperLink = Nothing
        Me.LabelYoshiki.Left = 0.1141241!
        Me.LabelYoshiki.Name = "LabelYoshiki"
        Me.LabelYoshiki.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.LabelYoshiki.Text = "(様式第六)"
        Me.LabelYoshiki.Top = 0.0!
        Me.LabelYoshiki.Width = 0.7916667!
        '
        'CrossSectionBox1
        '
        Me.CrossSectionBox1.Bottom = 0.33!
        Me.CrossSectionBox1.Left = 0.04!
        Me.CrossSectionBox1.LineWeight = 1.0!
        Me.CrossSectionBox1.Name = "CrossSectionBox1"
        Me.CrossSectionBox1.Right = 6.97!
        Me.CrossSectionBox1.Top = 0.21!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.fldPageCnt_01, Me.fldPageCnt_02, Me.Label184, Me.fldPageNo_01, Me.fldPageNo_02, Me.Label185})
        Me.PageFooter.Height = 0.3819444!
        Me.PageFooter.Name = "PageFooter"
        '
        'fldPageCnt_01
        '
        Me.fldPageCnt_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageCnt_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageCnt_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageCnt_01.CanGrow = False
        Me.fldPageCnt_01.Height = 0.1875!
        Me.fldPageCnt_01.Left = 5.342914!
        Me.fldPageCnt_01.MultiLine = False
        Me.fldPageCnt_01.Name = "fldPageCnt_01"
        Me.fldPageCnt_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
        Me.fldPageCnt_01.Text = Nothing
        Me.fldPageCnt_01.Top = 0.05157481!
        Me.fldPageCnt_01.Width = 0.1770833!
        '
        'fldPageCnt_02
        '
        Me.fldPageCnt_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageCnt_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldPageCnt_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageCnt_02.CanGrow = False
        Me.fldPageCnt_02.Height = 0.1875!
        Me.fldPageCnt_02.Left = 5.519997!
        Me.fldPageCnt_02.MultiLine = False
        Me.fldPageCnt_02.Name = "fldPageCnt_02"
        Me.fldPageCnt_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
        Me.fldPageCnt_02.Text = Nothing
        Me.fldPageCnt_02.Top = 0.05157481!
        Me.fldPageCnt_02.Width = 0.1770833!
        '
        'Label184
        '
        Me.Label184.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label184.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label184.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label184.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label184.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label184.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label184.Height = 0.1875!
        Me.Label184.HyperLink = Nothing
        Me.Label184.Left = 5.69708!
        Me.Label184.Name = "Label184"
        Me.Label184.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label184.Text = "枚中"
        Me.Label184.Top = 0.05157481!
        Me.Label184.Width = 0.3541667!
        '
        'fldPageNo_01
        '
        Me.fldPageNo_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageNo_01.CanGrow = False
        Me.fldPageNo_01.Height = 0.1875!
        Me.fldPageNo_01.Left = 6.051247!
        Me.fldPageNo_01.MultiLine = False
        Me.fldPageNo_01.Name = "fldPageNo_01"
        Me.fldPageNo_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
        Me.fldPageNo_01.Text = Nothing
        Me.fldPageNo_01.Top = 0.05157481!
        Me.fldPageNo_01.Width = 0.1770833!
        '
        'fldPageNo_02
        '
        Me.fldPageNo_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldPageNo_02.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldPageNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageNo_02.CanGrow = False
        Me.fldPageNo_02.Height = 0.1875!
        Me.fldPageNo_02.Left = 6.22833!
        Me.fldPageNo_02.MultiLine = False
        Me.fldPageNo_02.Name = "fldPageNo_02"
        Me.fldPageNo_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
        Me.fldPageNo_02.Text = Nothing
        Me.fldPageNo_02.Top = 0.05157481!
        Me.fldPageNo_02.Width = 0.1770833!
        '
        'Label185
        '
        Me.Label185.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label185.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label185.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label185.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label185.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label185.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label185.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label185.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label185.Height = 0.1875!
        Me.Label185.HyperLink = Nothing
        Me.Label185.Left = 6.405414!
        Me.Label185.Name = "Label185"
        Me.Label185.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label185.Text = "枚目"
        Me.Label185.Top = 0.05157481!
        Me.Label185.Width = 0.3541667!
        '
        'AReportSJ221_04
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.6496063!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.5905512!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.020833!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: B" & _
            "lack; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSybCD1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSybCD1_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYearS1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYearS1_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonthS1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonthS1_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDayS1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDayS1_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYearE1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYearE1_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonthE1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonthE1_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDayE1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDayE1_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoCnt1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoCnt1_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSybCD2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSybCD2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYearS2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYearS2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonthS2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonthS2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDayS2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDayS2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYearE2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYearE2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonthE2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonthE2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDayE2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDayE2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoCnt2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoCnt2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNxMei01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD01_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD01_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD01_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD01_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns01_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns01_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns01_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns01_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns01_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTekiyou01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNxMei02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD02_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD02_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD02_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD02_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns02_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns02_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns02_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns02_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns02_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTekiyou02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNxMei03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD03_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD03_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD03_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD03_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD03_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD03_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns03_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns03_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns03_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns03_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt03_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt03_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns03_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns03_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns03_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns03_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns03_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTekiyou03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNxMei04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD04_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD04_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD04_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD04_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD04_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD04_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns04_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns04_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns04_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns04_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt04_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt04_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns04_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns04_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns04_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns04_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns04_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTekiyou04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNxMei05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD05_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD05_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD05_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD05_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD05_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD05_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns05_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns05_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns05_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns05_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt05_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt05_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns05_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns05_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns05_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns05_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns05_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTekiyou05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNxMei06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD06_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD06_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD06_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD06_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD06_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD06_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns06_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns06_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns06_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns06_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt06_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt06_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns06_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns06_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns06_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns06_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns06_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTekiyou06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNxMei07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD07_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD07_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD07_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD07_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD07_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD07_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns07_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns07_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns07_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns07_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt07_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt07_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns07_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns07_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns07_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns07_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns07_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTekiyou07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNxMei08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD08_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD08_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD08_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD08_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD08_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD08_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns08_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns08_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns08_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns08_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt08_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt08_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns08_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns08_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns08_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns08_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns08_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTekiyou08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNxMei09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD09_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD09_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD09_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD09_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD09_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD09_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns09_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns09_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns09_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns09_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt09_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt09_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns09_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns09_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns09_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns09_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns09_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTekiyou09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNxMei10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD10_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD10_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD10_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD10_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD10_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD10_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns10_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns10_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns10_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns10_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt10_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt10_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns10_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns10_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns10_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns10_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns10_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTekiyou10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNxMei11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD11_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD11_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD11_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD11_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD11_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD11_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns11_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns11_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns11_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns11_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt11_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt11_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns11_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns11_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns11_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns11_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns11_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTekiyou11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNxMei12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD12_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD12_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD12_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD12_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD12_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD12_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns12_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns12_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns12_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns12_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt12_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt12_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns12_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns12_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns12_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns12_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns12_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTekiyou12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNxMei13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD13_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD13_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD13_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD13_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD13_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD13_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns13_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns13_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns13_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns13_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt13_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt13_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns13_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns13_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns13_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns13_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns13_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTekiyou13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrCD01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrCD01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrMei01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrCD02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrCD02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrMei02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrCD03_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrCD03_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrMei03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrCD04_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrCD04_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrMei04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNis01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNis01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNis02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNis02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNis03_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNis03_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNis04_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNis04_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns01_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns01_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns01_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns01_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns02_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns02_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns02_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns02_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns03_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns03_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns03_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns03_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns03_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns03_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns04_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns04_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns04_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns04_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns04_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns04_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTnsSum_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTnsSum_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTnsSum_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTnsSum_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTnsSum_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTnsSum_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanTnk01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanTnk01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanTnk01_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanTnk01_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanTnk02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanTnk02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanTnk02_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanTnk02_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanTnk03_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanTnk03_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanTnk03_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanTnk03_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanTnk04_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanTnk04_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanTnk04_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanTnk04_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label154, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl01_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl01_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl01_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl01_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl02_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl02_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl02_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl02_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl03_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl03_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl03_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl03_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl03_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl03_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl04_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl04_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl04_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl04_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl04_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl04_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtlSum_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtlSum_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtlSum_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtlSum_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtlSum_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtlSum_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label156, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky01_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky01_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky01_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky01_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky02_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky02_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky02_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky02_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky03_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky03_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky03_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky03_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky03_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky03_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky04_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky04_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky04_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky04_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky04_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky04_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label159, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label160, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label161, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label163, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn01_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn01_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn01_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn01_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn02_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn02_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn02_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn02_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn03_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn03_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn03_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn03_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn03_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn03_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn04_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn04_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn04_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn04_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn04_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn04_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label166, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label170, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo01_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo01_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo01_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo01_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo02_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo02_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo02_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo02_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo03_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo03_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo03_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo03_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo03_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo03_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo04_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo04_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo04_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo04_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo04_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo04_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyoSum_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyoSum_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyoSum_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyoSum_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyoSum_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyoSum_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label174, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label177, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn01_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn01_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn01_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn01_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn02_01, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
