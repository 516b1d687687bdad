Partial Public Class AReportRJ411
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AReportRJ411))
        '
        'Label24
        '
        Me.Label24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Height = 1.312598!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 3.468504!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label24.Text = "事業所及び" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その事業所" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の名称"
        Me.Label24.Top = 1.207874!
        Me.Label24.Width = 0.8125!
        '
        'fldJgyNoS_01
        '
        Me.fldJgyNoS_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_01.CanGrow = False
        Me.fldJgyNoS_01.Height = 0.2292325!
        Me.fldJgyNoS_01.Left = 4.281136!
        Me.fldJgyNoS_01.MultiLine = False
        Me.fldJgyNoS_01.Name = "fldJgyNoS_01"
        Me.fldJgyNoS_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: top; dd" &
            "o-char-set: 1"
        Me.fldJgyNoS_01.Text = "9"
        Me.fldJgyNoS_01.Top = 0.9791339!
        Me.fldJgyNoS_01.Width = 0.2708333!
        '
        'fldJgyNoS_02
        '
        Me.fldJgyNoS_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_02.CanGrow = False
        Me.fldJgyNoS_02.Height = 0.2292325!
        Me.fldJgyNoS_02.Left = 4.55197!
        Me.fldJgyNoS_02.MultiLine = False
        Me.fldJgyNoS_02.Name = "fldJgyNoS_02"
        Me.fldJgyNoS_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: top; dd" &
            "o-char-set: 1"
        Me.fldJgyNoS_02.Text = "9"
        Me.fldJgyNoS_02.Top = 0.9791339!
        Me.fldJgyNoS_02.Width = 0.2708333!
        '
        'fldJgyNoS_03
        '
        Me.fldJgyNoS_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_03.CanGrow = False
        Me.fldJgyNoS_03.Height = 0.2292325!
        Me.fldJgyNoS_03.Left = 4.822803!
        Me.fldJgyNoS_03.MultiLine = False
        Me.fldJgyNoS_03.Name = "fldJgyNoS_03"
        Me.fldJgyNoS_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: top; dd" &
            "o-char-set: 1"
        Me.fldJgyNoS_03.Text = "9"
        Me.fldJgyNoS_03.Top = 0.9791339!
        Me.fldJgyNoS_03.Width = 0.2708333!
        '
        'fldJgyNoS_04
        '
        Me.fldJgyNoS_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_04.CanGrow = False
        Me.fldJgyNoS_04.Height = 0.2292325!
        Me.fldJgyNoS_04.Left = 5.093636!
        Me.fldJgyNoS_04.MultiLine = False
        Me.fldJgyNoS_04.Name = "fldJgyNoS_04"
        Me.fldJgyNoS_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: top; dd" &
            "o-char-set: 1"
        Me.fldJgyNoS_04.Text = "9"
        Me.fldJgyNoS_04.Top = 0.9791339!
        Me.fldJgyNoS_04.Width = 0.2708333!
        '
        'fldJgyNoS_05
        '
        Me.fldJgyNoS_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_05.CanGrow = False
        Me.fldJgyNoS_05.Height = 0.2292325!
        Me.fldJgyNoS_05.Left = 5.36447!
        Me.fldJgyNoS_05.MultiLine = False
        Me.fldJgyNoS_05.Name = "fldJgyNoS_05"
        Me.fldJgyNoS_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: top; dd" &
            "o-char-set: 1"
        Me.fldJgyNoS_05.Text = "9"
        Me.fldJgyNoS_05.Top = 0.9791339!
        Me.fldJgyNoS_05.Width = 0.2708333!
        '
        'fldJgyNoS_06
        '
        Me.fldJgyNoS_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_06.CanGrow = False
        Me.fldJgyNoS_06.Height = 0.2292325!
        Me.fldJgyNoS_06.Left = 5.635303!
        Me.fldJgyNoS_06.MultiLine = False
        Me.fldJgyNoS_06.Name = "fldJgyNoS_06"
        Me.fldJgyNoS_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: top; dd" &
            "o-char-set: 1"
        Me.fldJgyNoS_06.Text = "9"
        Me.fldJgyNoS_06.Top = 0.9791339!
        Me.fldJgyNoS_06.Width = 0.2708333!
        '
        'fldJgyNoS_07
        '
        Me.fldJgyNoS_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_07.CanGrow = False
        Me.fldJgyNoS_07.Height = 0.2292325!
        Me.fldJgyNoS_07.Left = 5.906136!
        Me.fldJgyNoS_07.MultiLine = False
        Me.fldJgyNoS_07.Name = "fldJgyNoS_07"
        Me.fldJgyNoS_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: top; dd" &
            "o-char-set: 1"
        Me.fldJgyNoS_07.Text = "9"
        Me.fldJgyNoS_07.Top = 0.9791339!
        Me.fldJgyNoS_07.Width = 0.2708333!
        '
        'fldJgyNoS_08
        '
        Me.fldJgyNoS_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_08.CanGrow = False
        Me.fldJgyNoS_08.Height = 0.2292325!
        Me.fldJgyNoS_08.Left = 6.17697!
        Me.fldJgyNoS_08.MultiLine = False
        Me.fldJgyNoS_08.Name = "fldJgyNoS_08"
        Me.fldJgyNoS_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: top; dd" &
            "o-char-set: 1"
        Me.fldJgyNoS_08.Text = "9"
        Me.fldJgyNoS_08.Top = 0.9791339!
        Me.fldJgyNoS_08.Width = 0.2708333!
        '
        'fldJgyNoS_09
        '
        Me.fldJgyNoS_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_09.CanGrow = False
        Me.fldJgyNoS_09.Height = 0.2292325!
        Me.fldJgyNoS_09.Left = 6.447803!
        Me.fldJgyNoS_09.MultiLine = False
        Me.fldJgyNoS_09.Name = "fldJgyNoS_09"
        Me.fldJgyNoS_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: top; dd" &
            "o-char-set: 1"
        Me.fldJgyNoS_09.Text = "9"
        Me.fldJgyNoS_09.Top = 0.9791339!
        Me.fldJgyNoS_09.Width = 0.2708333!
        '
        'fldJgyNoS_10
        '
        Me.fldJgyNoS_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_10.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_10.CanGrow = False
        Me.fldJgyNoS_10.Height = 0.2292325!
        Me.fldJgyNoS_10.Left = 6.718636!
        Me.fldJgyNoS_10.MultiLine = False
        Me.fldJgyNoS_10.Name = "fldJgyNoS_10"
        Me.fldJgyNoS_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: top; dd" &
            "o-char-set: 1"
        Me.fldJgyNoS_10.Text = "9"
        Me.fldJgyNoS_10.Top = 0.9791339!
        Me.fldJgyNoS_10.Width = 0.2813648!
        '
        'fldJgyMeiS
        '
        Me.fldJgyMeiS.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMeiS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMeiS.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMeiS.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMeiS.CanGrow = False
        Me.fldJgyMeiS.Height = 1.312598!
        Me.fldJgyMeiS.Left = 4.281103!
        Me.fldJgyMeiS.Name = "fldJgyMeiS"
        Me.fldJgyMeiS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgyMeiS.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２" &
            "３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２"
        Me.fldJgyMeiS.Top = 1.207874!
        Me.fldJgyMeiS.Width = 2.718865!
        '
        'Label189
        '
        Me.Label189.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label189.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label189.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label189.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label189.Height = 0.229134!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 0.2291339!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "color: Black; font-family: 'ＭＳ Ｐ明朝'; font-size: 10pt; text-align: center; vertical-al" &
            "ign: middle"
        Me.Label189.Text = "市町村番号"
        Me.Label189.Top = 0.9791339!
        Me.Label189.Width = 1.208333!
        '
        'fldCityCD_01
        '
        Me.fldCityCD_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCityCD_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCityCD_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCityCD_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCityCD_01.CanGrow = False
        Me.fldCityCD_01.Height = 0.229134!
        Me.fldCityCD_01.Left = 1.437467!
        Me.fldCityCD_01.MultiLine = False
        Me.fldCityCD_01.Name = "fldCityCD_01"
        Me.fldCityCD_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: middle; d" &
            "do-char-set: 1"
        Me.fldCityCD_01.Text = "9"
        Me.fldCityCD_01.Top = 0.9791339!
        Me.fldCityCD_01.Width = 0.1770833!
        '
        'fldCityCD_02
        '
        Me.fldCityCD_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCityCD_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCityCD_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCityCD_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCityCD_02.CanGrow = False
        Me.fldCityCD_02.Height = 0.229134!
        Me.fldCityCD_02.Left = 1.614551!
        Me.fldCityCD_02.MultiLine = False
        Me.fldCityCD_02.Name = "fldCityCD_02"
        Me.fldCityCD_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: middle; d" &
            "do-char-set: 1"
        Me.fldCityCD_02.Text = "9"
        Me.fldCityCD_02.Top = 0.9791339!
        Me.fldCityCD_02.Width = 0.1770833!
        '
        'fldCityCD_03
        '
        Me.fldCityCD_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCityCD_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCityCD_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCityCD_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCityCD_03.CanGrow = False
        Me.fldCityCD_03.Height = 0.229134!
        Me.fldCityCD_03.Left = 1.791732!
        Me.fldCityCD_03.MultiLine = False
        Me.fldCityCD_03.Name = "fldCityCD_03"
        Me.fldCityCD_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: middle; d" &
            "do-char-set: 1"
        Me.fldCityCD_03.Text = "9"
        Me.fldCityCD_03.Top = 0.9791339!
        Me.fldCityCD_03.Width = 0.1770833!
        '
        'fldCityCD_04
        '
        Me.fldCityCD_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCityCD_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCityCD_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCityCD_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCityCD_04.CanGrow = False
        Me.fldCityCD_04.Height = 0.229134!
        Me.fldCityCD_04.Left = 1.968717!
        Me.fldCityCD_04.MultiLine = False
        Me.fldCityCD_04.Name = "fldCityCD_04"
        Me.fldCityCD_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: middle; d" &
            "do-char-set: 1"
        Me.fldCityCD_04.Text = "9"
        Me.fldCityCD_04.Top = 0.9791339!
        Me.fldCityCD_04.Width = 0.1770833!
        '
        'fldCityCD_05
        '
        Me.fldCityCD_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCityCD_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCityCD_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCityCD_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCityCD_05.CanGrow = False
        Me.fldCityCD_05.Height = 0.229134!
        Me.fldCityCD_05.Left = 2.1458!
        Me.fldCityCD_05.MultiLine = False
        Me.fldCityCD_05.Name = "fldCityCD_05"
        Me.fldCityCD_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: middle; d" &
            "do-char-set: 1"
        Me.fldCityCD_05.Text = "9"
        Me.fldCityCD_05.Top = 0.9791339!
        Me.fldCityCD_05.Width = 0.1770833!
        '
        'fldCityCD_06
        '
        Me.fldCityCD_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCityCD_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCityCD_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCityCD_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCityCD_06.CanGrow = False
        Me.fldCityCD_06.Height = 0.229134!
        Me.fldCityCD_06.Left = 2.322884!
        Me.fldCityCD_06.MultiLine = False
        Me.fldCityCD_06.Name = "fldCityCD_06"
        Me.fldCityCD_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: middle; d" &
            "do-char-set: 1"
        Me.fldCityCD_06.Text = "9"
        Me.fldCityCD_06.Top = 0.9791339!
        Me.fldCityCD_06.Width = 0.1770833!
        '
        'Label190
        '
        Me.Label190.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label190.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label190.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label190.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label190.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label190.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label190.Height = 0.229134!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 2.499967!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label190.Text = Nothing
        Me.Label190.Top = 0.9791339!
        Me.Label190.Width = 0.7083333!
        '
        'Label67
        '
        Me.Label67.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label67.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label67.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label67.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Height = 0.4375!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 0.2290523!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "color: Black; font-family: 'ＭＳ Ｐ明朝'; font-size: 10pt; text-align: justify; text-justif" &
            "y: distribute-all-lines; vertical-align: middle"
        Me.Label67.Text = "受給者証番号"
        Me.Label67.Top = 1.20812!
        Me.Label67.Width = 1.208333!
        '
        'fldJkyNo_01
        '
        Me.fldJkyNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_01.CanGrow = False
        Me.fldJkyNo_01.Height = 0.4375!
        Me.fldJkyNo_01.Left = 1.437386!
        Me.fldJkyNo_01.MultiLine = False
        Me.fldJkyNo_01.Name = "fldJkyNo_01"
        Me.fldJkyNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle; d" &
            "do-char-set: 1"
        Me.fldJkyNo_01.Text = "9"
        Me.fldJkyNo_01.Top = 1.20812!
        Me.fldJkyNo_01.Width = 0.1770833!
        '
        'fldJkyNo_02
        '
        Me.fldJkyNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_02.CanGrow = False
        Me.fldJkyNo_02.Height = 0.4375!
        Me.fldJkyNo_02.Left = 1.614469!
        Me.fldJkyNo_02.MultiLine = False
        Me.fldJkyNo_02.Name = "fldJkyNo_02"
        Me.fldJkyNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle; d" &
            "do-char-set: 1"
        Me.fldJkyNo_02.Text = "9"
        Me.fldJkyNo_02.Top = 1.20812!
        Me.fldJkyNo_02.Width = 0.1770833!
        '
        'fldJkyNo_03
        '
        Me.fldJkyNo_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_03.CanGrow = False
        Me.fldJkyNo_03.Height = 0.4375!
        Me.fldJkyNo_03.Left = 1.791552!
        Me.fldJkyNo_03.MultiLine = False
        Me.fldJkyNo_03.Name = "fldJkyNo_03"
        Me.fldJkyNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle; d" &
            "do-char-set: 1"
        Me.fldJkyNo_03.Text = "9"
        Me.fldJkyNo_03.Top = 1.20812!
        Me.fldJkyNo_03.Width = 0.1770833!
        '
        'fldJkyNo_04
        '
        Me.fldJkyNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_04.CanGrow = False
        Me.fldJkyNo_04.Height = 0.4375!
        Me.fldJkyNo_04.Left = 1.968636!
        Me.fldJkyNo_04.MultiLine = False
        Me.fldJkyNo_04.Name = "fldJkyNo_04"
        Me.fldJkyNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle; d" &
            "do-char-set: 1"
        Me.fldJkyNo_04.Text = "9"
        Me.fldJkyNo_04.Top = 1.20812!
        Me.fldJkyNo_04.Width = 0.1770833!
        '
        'fldJkyNo_05
        '
        Me.fldJkyNo_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_05.CanGrow = False
        Me.fldJkyNo_05.Height = 0.4375!
        Me.fldJkyNo_05.Left = 2.145719!
        Me.fldJkyNo_05.MultiLine = False
        Me.fldJkyNo_05.Name = "fldJkyNo_05"
        Me.fldJkyNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle; d" &
            "do-char-set: 1"
        Me.fldJkyNo_05.Text = "9"
        Me.fldJkyNo_05.Top = 1.20812!
        Me.fldJkyNo_05.Width = 0.1770833!
        '
        'fldJkyNo_06
        '
        Me.fldJkyNo_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_06.CanGrow = False
        Me.fldJkyNo_06.Height = 0.4375!
        Me.fldJkyNo_06.Left = 2.322802!
        Me.fldJkyNo_06.MultiLine = False
        Me.fldJkyNo_06.Name = "fldJkyNo_06"
        Me.fldJkyNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle; d" &
            "do-char-set: 1"
        Me.fldJkyNo_06.Text = "9"
        Me.fldJkyNo_06.Top = 1.20812!
        Me.fldJkyNo_06.Width = 0.1770833!
        '
        'fldJkyNo_07
        '
        Me.fldJkyNo_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_07.CanGrow = False
        Me.fldJkyNo_07.Height = 0.4375!
        Me.fldJkyNo_07.Left = 2.499886!
        Me.fldJkyNo_07.MultiLine = False
        Me.fldJkyNo_07.Name = "fldJkyNo_07"
        Me.fldJkyNo_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle; d" &
            "do-char-set: 1"
        Me.fldJkyNo_07.Text = "9"
        Me.fldJkyNo_07.Top = 1.20812!
        Me.fldJkyNo_07.Width = 0.1770833!
        '
        'fldJkyNo_08
        '
        Me.fldJkyNo_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_08.CanGrow = False
        Me.fldJkyNo_08.Height = 0.4375!
        Me.fldJkyNo_08.Left = 2.676969!
        Me.fldJkyNo_08.MultiLine = False
        Me.fldJkyNo_08.Name = "fldJkyNo_08"
        Me.fldJkyNo_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle; d" &
            "do-char-set: 1"
        Me.fldJkyNo_08.Text = "9"
        Me.fldJkyNo_08.Top = 1.20812!
        Me.fldJkyNo_08.Width = 0.1770833!
        '
        'fldJkyNo_09
        '
        Me.fldJkyNo_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_09.CanGrow = False
        Me.fldJkyNo_09.Height = 0.4375!
        Me.fldJkyNo_09.Left = 2.854052!
        Me.fldJkyNo_09.MultiLine = False
        Me.fldJkyNo_09.Name = "fldJkyNo_09"
        Me.fldJkyNo_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle; d" &
            "do-char-set: 1"
        Me.fldJkyNo_09.Text = "9"
        Me.fldJkyNo_09.Top = 1.20812!
        Me.fldJkyNo_09.Width = 0.1770833!
        '
        'fldJkyNo_10
        '
        Me.fldJkyNo_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_10.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_10.CanGrow = False
        Me.fldJkyNo_10.Height = 0.4375!
        Me.fldJkyNo_10.Left = 3.031136!
        Me.fldJkyNo_10.MultiLine = False
        Me.fldJkyNo_10.Name = "fldJkyNo_10"
        Me.fldJkyNo_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle; d" &
            "do-char-set: 1"
        Me.fldJkyNo_10.Text = "9"
        Me.fldJkyNo_10.Top = 1.20812!
        Me.fldJkyNo_10.Width = 0.1770833!
        '
        'Label68
        '
        Me.Label68.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label68.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label68.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label68.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Height = 0.4375!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 0.2290523!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Black; font-family: 'ＭＳ Ｐ明朝'; font-size: 10pt; text-align: justify; text-justif" &
            "y: distribute-all-lines; vertical-align: middle"
        Me.Label68.Text = "支給決定障害者等  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "氏名"
        Me.Label68.Top = 1.64562!
        Me.Label68.Width = 1.208333!
        '
        'fldJkyMei
        '
        Me.fldJkyMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyMei.CanGrow = False
        Me.fldJkyMei.Height = 0.4375!
        Me.fldJkyMei.Left = 1.437386!
        Me.fldJkyMei.Name = "fldJkyMei"
        Me.fldJkyMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldJkyMei.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldJkyMei.Top = 1.64562!
        Me.fldJkyMei.Width = 1.770833!
        '
        'Label69
        '
        Me.Label69.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label69.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label69.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Height = 0.4375!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 0.2290523!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 10pt; text-align: justify; text-justif" &
            "y: distribute-all-lines; vertical-align: middle"
        Me.Label69.Text = "支給決定に係る" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "障害児氏名"
        Me.Label69.Top = 2.08312!
        Me.Label69.Width = 1.208333!
        '
        'fldJidouMei
        '
        Me.fldJidouMei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJidouMei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJidouMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJidouMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJidouMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJidouMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJidouMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJidouMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJidouMei.CanGrow = False
        Me.fldJidouMei.Height = 0.4375!
        Me.fldJidouMei.Left = 1.437386!
        Me.fldJidouMei.Name = "fldJidouMei"
        Me.fldJidouMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldJidouMei.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldJidouMei.Top = 2.08312!
        Me.fldJidouMei.Width = 1.770833!
        '
        'fldNengou
        '
        Me.fldNengou.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNengou.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNengou.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNengou.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNengou.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNengou.CanGrow = False
        Me.fldNengou.Height = 0.218504!
        Me.fldNengou.Left = 4.822835!
        Me.fldNengou.MultiLine = False
        Me.fldNengou.Name = "fldNengou"
        Me.fldNengou.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; vertical-align: middle; dd" &
            "o-char-set: 1"
        Me.fldNengou.Text = "平成"
        Me.fldNengou.Top = 0.6559055!
        Me.fldNengou.Width = 0.4566929!
        '
        'fldYear_01
        '
        Me.fldYear_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYear_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYear_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYear_01.CanGrow = False
        Me.fldYear_01.Height = 0.21875!
        Me.fldYear_01.Left = 5.281103!
        Me.fldYear_01.MultiLine = False
        Me.fldYear_01.Name = "fldYear_01"
        Me.fldYear_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" &
            "do-char-set: 1"
        Me.fldYear_01.Text = "９"
        Me.fldYear_01.Top = 0.6559055!
        Me.fldYear_01.Width = 0.2708333!
        '
        'fldYear_02
        '
        Me.fldYear_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYear_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYear_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYear_02.CanGrow = False
        Me.fldYear_02.Height = 0.21875!
        Me.fldYear_02.Left = 5.552083!
        Me.fldYear_02.MultiLine = False
        Me.fldYear_02.Name = "fldYear_02"
        Me.fldYear_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" &
            "do-char-set: 1"
        Me.fldYear_02.Text = "９"
        Me.fldYear_02.Top = 0.65625!
        Me.fldYear_02.Width = 0.2708333!
        '
        'Label64
        '
        Me.Label64.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label64.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label64.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label64.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label64.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label64.Height = 0.21875!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 5.822917!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label64.Text = "年"
        Me.Label64.Top = 0.65625!
        Me.Label64.Width = 0.2708333!
        '
        'fldMonth_01
        '
        Me.fldMonth_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonth_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonth_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonth_01.CanGrow = False
        Me.fldMonth_01.Height = 0.21875!
        Me.fldMonth_01.Left = 6.09375!
        Me.fldMonth_01.MultiLine = False
        Me.fldMonth_01.Name = "fldMonth_01"
        Me.fldMonth_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" &
            "do-char-set: 1"
        Me.fldMonth_01.Text = "９"
        Me.fldMonth_01.Top = 0.65625!
        Me.fldMonth_01.Width = 0.2708333!
        '
        'fldMonth_02
        '
        Me.fldMonth_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonth_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonth_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonth_02.CanGrow = False
        Me.fldMonth_02.Height = 0.21875!
        Me.fldMonth_02.Left = 6.364583!
        Me.fldMonth_02.MultiLine = False
        Me.fldMonth_02.Name = "fldMonth_02"
        Me.fldMonth_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" &
            "do-char-set: 1"
        Me.fldMonth_02.Text = "９"
        Me.fldMonth_02.Top = 0.65625!
        Me.fldMonth_02.Width = 0.2708333!
        '
        'Label65
        '
        Me.Label65.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label65.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label65.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label65.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label65.Height = 0.21875!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 6.635417!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label65.Text = "月分"
        Me.Label65.Top = 0.65625!
        Me.Label65.Width = 0.3645837!
        '
        'AReportRJ411
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0.511811!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0.8661417!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.302083!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; f" &
            "ont-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'Times New Roman'; font-style: italic; font-variant: inherit; font-weight: b" &
            "old; font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit", "Heading2", "Normal"))

    End Sub

End Class
