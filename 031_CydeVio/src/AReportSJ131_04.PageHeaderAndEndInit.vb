Partial Public Class AReportSJ131_04
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "YJrptSJ131_04_28"

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AReportSJ131_04))
        Me.fldKekkaGaku_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKekkaGaku_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_01.CanGrow = False
        Me.fldKekkaGaku_01.Height = 0.2083333!
        Me.fldKekkaGaku_01.Left = 5.874279!
        Me.fldKekkaGaku_01.MultiLine = False
        Me.fldKekkaGaku_01.Name = "fldKekkaGaku_01"
        Me.fldKekkaGaku_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldKekkaGaku_01.Text = Nothing
        Me.fldKekkaGaku_01.Top = 3.322917!
        Me.fldKekkaGaku_01.Width = 0.1770833!
        '
        'fldKekkaGaku_02
        '
        Me.fldKekkaGaku_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKekkaGaku_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_02.CanGrow = False
        Me.fldKekkaGaku_02.Height = 0.2083333!
        Me.fldKekkaGaku_02.Left = 6.051362!
        Me.fldKekkaGaku_02.MultiLine = False
        Me.fldKekkaGaku_02.Name = "fldKekkaGaku_02"
        Me.fldKekkaGaku_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldKekkaGaku_02.Text = Nothing
        Me.fldKekkaGaku_02.Top = 3.322917!
        Me.fldKekkaGaku_02.Width = 0.1770833!
        '
        'fldKekkaGaku_03
        '
        Me.fldKekkaGaku_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKekkaGaku_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_03.CanGrow = False
        Me.fldKekkaGaku_03.Height = 0.2083333!
        Me.fldKekkaGaku_03.Left = 6.228445!
        Me.fldKekkaGaku_03.MultiLine = False
        Me.fldKekkaGaku_03.Name = "fldKekkaGaku_03"
        Me.fldKekkaGaku_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldKekkaGaku_03.Text = Nothing
        Me.fldKekkaGaku_03.Top = 3.322917!
        Me.fldKekkaGaku_03.Width = 0.1770833!
        '
        'fldKekkaGaku_04
        '
        Me.fldKekkaGaku_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKekkaGaku_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_04.CanGrow = False
        Me.fldKekkaGaku_04.Height = 0.2083333!
        Me.fldKekkaGaku_04.Left = 6.405529!
        Me.fldKekkaGaku_04.MultiLine = False
        Me.fldKekkaGaku_04.Name = "fldKekkaGaku_04"
        Me.fldKekkaGaku_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldKekkaGaku_04.Text = Nothing
        Me.fldKekkaGaku_04.Top = 3.322917!
        Me.fldKekkaGaku_04.Width = 0.1770833!
        '
        'fldKekkaGaku_05
        '
        Me.fldKekkaGaku_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKekkaGaku_05.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_05.CanGrow = False
        Me.fldKekkaGaku_05.Height = 0.2083333!
        Me.fldKekkaGaku_05.Left = 6.582612!
        Me.fldKekkaGaku_05.MultiLine = False
        Me.fldKekkaGaku_05.Name = "fldKekkaGaku_05"
        Me.fldKekkaGaku_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldKekkaGaku_05.Text = Nothing
        Me.fldKekkaGaku_05.Top = 3.322917!
        Me.fldKekkaGaku_05.Width = 0.1770833!
        '
        'Label78
        '
        Me.Label78.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label78.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label78.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label78.Height = 0.2083333!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 1.426362!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label78.Text = "事業所名称"
        Me.Label78.Top = 3.53125!
        Me.Label78.Width = 0.7708333!
        '
        'fldJgyMeiK
        '
        Me.fldJgyMeiK.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiK.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMeiK.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiK.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMeiK.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiK.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMeiK.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiK.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMeiK.CanGrow = False
        Me.fldJgyMeiK.Height = 0.2083333!
        Me.fldJgyMeiK.Left = 2.197195!
        Me.fldJgyMeiK.MultiLine = False
        Me.fldJgyMeiK.Name = "fldJgyMeiK"
        Me.fldJgyMeiK.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgyMeiK.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９"
        Me.fldJgyMeiK.Top = 3.53125!
        Me.fldJgyMeiK.Width = 4.5625!
        '
        'Label192
        '
        Me.Label192.Height = 0.1979167!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 0.0930282!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.Label192.Text = "(様式第三)"
        Me.Label192.Top = 0.0!
        Me.Label192.Width = 0.7916667!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0625!
        Me.PageFooter.Name = "PageFooter"
        '
        'CrossSectionBox1
        '
        Me.CrossSectionBox1.Bottom = 0.03110236!
        Me.CrossSectionBox1.Left = 0.01913361!
        Me.CrossSectionBox1.LineWeight = 1.0!
        Me.CrossSectionBox1.Name = "CrossSectionBox1"
        Me.CrossSectionBox1.Right = 6.949132!
        Me.CrossSectionBox1.Top = 0.21!
        '
        'AReportSJ131_04
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.6496063!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.4133858!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.010417!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; font-s" &
                    "ize: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'Times New Roman'; font-style: italic; font-variant: inherit; font-weight: bol" &
                    "d; font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; font-s" &
                    "ize: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("", "Heading4", "Normal"))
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
        CType(Me.fldNyuin1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNyuin1_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldGaihaku1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldGaihaku1_02, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.fldNyuin2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNyuin2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldGaihaku2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldGaihaku2_02, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrCD01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrCD01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrMei01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrCD02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrCD02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrMei02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNis01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNis01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNis02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNis02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label155, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label188, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNKJgyNo_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNKJgyNo_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNKJgyNo_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNKJgyNo_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNKJgyNo_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNKJgyNo_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNKJgyNo_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNKJgyNo_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNKJgyNo_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNKJgyNo_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNKNissuu_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNKNissuu_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNKJgyMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtlSum_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtlSum_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtlSum_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtlSum_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtlSum_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtlSum_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label159, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label160, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label161, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTkfScySky_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTkfScySky_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTkfScySky_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTkfScySky_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTkfScySky_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTkfSgk_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTkfSgk_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTkfSgk_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTkfSgk_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTkfSgk_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.fldJgnCyoSum_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyoSum_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyoSum_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyoSum_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyoSum_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyoSum_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn01_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn01_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn01_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn01_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn02_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn02_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn02_05, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region
End Class
