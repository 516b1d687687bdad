Partial Public Class AReportSJ311
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'fldJgyNo_10
        '
        Me.fldJgyNo_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_10.CanGrow = False
        Me.fldJgyNo_10.Height = 0.2291667!
        Me.fldJgyNo_10.Left = 6.75958!
        Me.fldJgyNo_10.MultiLine = False
        Me.fldJgyNo_10.Name = "fldJgyNo_10"
        Me.fldJgyNo_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: mi" &
            "ddle; ddo-char-set: 1"
        Me.fldJgyNo_10.Text = "9"
        Me.fldJgyNo_10.Top = 1.239764!
        Me.fldJgyNo_10.Width = 0.2813652!
        '
        'Label22
        '
        Me.Label22.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label22.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label22.Height = 0.90625!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 3.457628!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label22.Text = "住　所" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（所在地）"
        Me.Label22.Top = 1.46893!
        Me.Label22.Width = 0.8541667!
        '
        'Label23
        '
        Me.Label23.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label23.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label23.Height = 0.2291667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 3.457628!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: mid" &
            "dle"
        Me.Label23.Text = "電話番号"
        Me.Label23.Top = 2.37518!
        Me.Label23.Width = 0.8541667!
        '
        'Label24
        '
        Me.Label24.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label24.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label24.Height = 0.6979167!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 3.457628!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: mid" &
            "dle"
        Me.Label24.Text = "名　称"
        Me.Label24.Top = 2.604347!
        Me.Label24.Width = 0.8541667!
        '
        'fldJgyPostCD
        '
        Me.fldJgyPostCD.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyPostCD.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyPostCD.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyPostCD.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyPostCD.CanGrow = False
        Me.fldJgyPostCD.Height = 0.1770833!
        Me.fldJgyPostCD.Left = 4.520129!
        Me.fldJgyPostCD.MultiLine = False
        Me.fldJgyPostCD.Name = "fldJgyPostCD"
        Me.fldJgyPostCD.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: top; ddo-char-set: 1"
        Me.fldJgyPostCD.Text = "１２３４５６７８９●１２３４５６"
        Me.fldJgyPostCD.Top = 1.46893!
        Me.fldJgyPostCD.Width = 2.520817!
        '
        'Label27
        '
        Me.Label27.Height = 0.2395833!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 5.707612!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-family: 'ＭＳ 明朝'; font-size: 11pt; text-align: center; vertical-align: middle" &
            "; ddo-char-set: 1"
        Me.Label27.Text = "年"
        Me.Label27.Top = 0.7916667!
        Me.Label27.Width = 0.1875!
        '
        'Label28
        '
        Me.Label28.Height = 0.2395833!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 4.957612!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-family: 'ＭＳ 明朝'; font-size: 11pt; text-align: center; vertical-align: middle" &
            "; ddo-char-set: 1"
        Me.Label28.Text = "平成"
        Me.Label28.Top = 0.7916667!
        Me.Label28.Width = 0.375!
        '
        'fldYear1
        '
        Me.fldYear1.CanGrow = False
        Me.fldYear1.Height = 0.2395833!
        Me.fldYear1.Left = 5.332612!
        Me.fldYear1.MultiLine = False
        Me.fldYear1.Name = "fldYear1"
        Me.fldYear1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: midd" &
            "le; ddo-char-set: 1"
        Me.fldYear1.Text = "８８"
        Me.fldYear1.Top = 0.7916667!
        Me.fldYear1.Width = 0.375!
        '
        'Label29
        '
        Me.Label29.Height = 0.2395833!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 6.270112!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-family: 'ＭＳ 明朝'; font-size: 11pt; text-align: center; vertical-align: middle" &
            "; ddo-char-set: 1"
        Me.Label29.Text = "月"
        Me.Label29.Top = 0.7916667!
        Me.Label29.Width = 0.1875!
        '
        'fldMonth1
        '
        Me.fldMonth1.CanGrow = False
        Me.fldMonth1.Height = 0.2395833!
        Me.fldMonth1.Left = 5.895112!
        Me.fldMonth1.MultiLine = False
        Me.fldMonth1.Name = "fldMonth1"
        Me.fldMonth1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: midd" &
            "le; ddo-char-set: 1"
        Me.fldMonth1.Text = "８８"
        Me.fldMonth1.Top = 0.7916667!
        Me.fldMonth1.Width = 0.375!
        '
        'Label30
        '
        Me.Label30.Height = 0.2395833!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 6.832612!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-family: 'ＭＳ 明朝'; font-size: 11pt; text-align: center; vertical-align: middle" &
            "; ddo-char-set: 1"
        Me.Label30.Text = "日"
        Me.Label30.Top = 0.7916667!
        Me.Label30.Width = 0.1875!
        '
        'fldDay1
        '
        Me.fldDay1.CanGrow = False
        Me.fldDay1.Height = 0.2395833!
        Me.fldDay1.Left = 6.457612!
        Me.fldDay1.MultiLine = False
        Me.fldDay1.Name = "fldDay1"
        Me.fldDay1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: midd" &
            "le; ddo-char-set: 1"
        Me.fldDay1.Text = "８８"
        Me.fldDay1.Top = 0.7916667!
        Me.fldDay1.Width = 0.375!
        '
        'Label31
        '
        Me.Label31.Height = 0.2395833!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.168504!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "font-family: 'ＭＳ 明朝'; font-size: 12pt; text-align: center; vertical-align: middle" &
            "; ddo-char-set: 1"
        Me.Label31.Text = "（ 請 求 先 ）"
        Me.Label31.Top = 0.9688977!
        Me.Label31.Width = 1.197884!
        '
        'Label32
        '
        Me.Label32.Height = 0.1978513!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 2.574803!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-family: 'ＭＳ 明朝'; font-size: 12pt; text-align: center; vertical-align: bottom" &
            "; ddo-char-set: 1"
        Me.Label32.Text = "殿"
        Me.Label32.Top = 2.239763!
        Me.Label32.Width = 0.1873031!
        '
        'Label33
        '
        Me.Label33.Height = 0.1979167!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.2519685!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.Label33.Text = "下記のとおり請求します。"
        Me.Label33.Top = 2.934646!
        Me.Label33.Width = 1.583333!
        '
        'fldSyucyouMei
        '
        Me.fldSyucyouMei.CanGrow = False
        Me.fldSyucyouMei.Height = 0.5208333!
        Me.fldSyucyouMei.Left = 0.2519685!
        Me.fldSyucyouMei.Name = "fldSyucyouMei"
        Me.fldSyucyouMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: bottom; ddo-char-set:" &
            " 1"
        Me.fldSyucyouMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９"
        Me.fldSyucyouMei.Top = 1.916536!
        Me.fldSyucyouMei.Width = 2.242126!
        '
        'Label50
        '
        Me.Label50.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label50.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label50.Height = 0.1770833!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 4.311795!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: top" &
            ""
        Me.Label50.Text = "〒"
        Me.Label50.Top = 1.46893!
        Me.Label50.Width = 0.2083333!
        '
        'fldJgyAddress
        '
        Me.fldJgyAddress.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyAddress.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyAddress.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyAddress.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyAddress.CanGrow = False
        Me.fldJgyAddress.Height = 0.7291667!
        Me.fldJgyAddress.Left = 4.311795!
        Me.fldJgyAddress.Name = "fldJgyAddress"
        Me.fldJgyAddress.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldJgyAddress.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２" &
            "３４５６７８９●１２３４５６７８９●１２３４"
        Me.fldJgyAddress.Top = 1.646014!
        Me.fldJgyAddress.Width = 2.72915!
        '
        'fldJgyTelephone
        '
        Me.fldJgyTelephone.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyTelephone.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyTelephone.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyTelephone.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyTelephone.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyTelephone.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyTelephone.CanGrow = False
        Me.fldJgyTelephone.Height = 0.2291667!
        Me.fldJgyTelephone.Left = 4.311795!
        Me.fldJgyTelephone.Name = "fldJgyTelephone"
        Me.fldJgyTelephone.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldJgyTelephone.Text = "12345-1234-12345"
        Me.fldJgyTelephone.Top = 2.37518!
        Me.fldJgyTelephone.Width = 2.72915!
        '
        'fldJgyMei
        '
        Me.fldJgyMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMei.CanGrow = False
        Me.fldJgyMei.Height = 0.6979167!
        Me.fldJgyMei.Left = 4.311795!
        Me.fldJgyMei.Name = "fldJgyMei"
        Me.fldJgyMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldJgyMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２" &
            "３４５６７８９●１２３４５６７８９●１２３４"
        Me.fldJgyMei.Top = 2.604347!
        Me.fldJgyMei.Width = 2.72915!
        '
        'Label25
        '
        Me.Label25.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label25.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label25.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label25.Height = 0.4479167!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 3.457628!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: mid" &
            "dle"
        Me.Label25.Text = "職・氏名"
        Me.Label25.Top = 3.302264!
        Me.Label25.Width = 0.8541667!
        '
        'fldJgyKanrisyaMei
        '
        Me.fldJgyKanrisyaMei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyKanrisyaMei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyKanrisyaMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyKanrisyaMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyKanrisyaMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyKanrisyaMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyKanrisyaMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyKanrisyaMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyKanrisyaMei.CanGrow = False
        Me.fldJgyKanrisyaMei.Height = 0.4479167!
        Me.fldJgyKanrisyaMei.Left = 4.311795!
        Me.fldJgyKanrisyaMei.Name = "fldJgyKanrisyaMei"
        Me.fldJgyKanrisyaMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldJgyKanrisyaMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２"
        Me.fldJgyKanrisyaMei.Top = 3.302264!
        Me.fldJgyKanrisyaMei.Width = 2.72915!
        '
        'CrossSectionBox1
        '
        Me.CrossSectionBox1.Bottom = 1.09!
        Me.CrossSectionBox1.Left = 0.04!
        Me.CrossSectionBox1.LineWeight = 1.0!
        Me.CrossSectionBox1.Name = "CrossSectionBox1"
        Me.CrossSectionBox1.Right = 7.39!
        Me.CrossSectionBox1.Top = 0.2!
        '
        'AReportSJ311
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.4166666!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.6299213!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.4375!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: B" &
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
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
