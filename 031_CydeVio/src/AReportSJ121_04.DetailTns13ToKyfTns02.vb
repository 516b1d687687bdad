Option Strict Off
Option Explicit On

Partial Public Class AReportSJ121_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Me.fldTns13_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTns13_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns13_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns13_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns13_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns13_04.CanGrow = False
        Me.fldTns13_04.Height = 0.1876815!
        Me.fldTns13_04.Left = 3.395374!
        Me.fldTns13_04.MultiLine = False
        Me.fldTns13_04.Name = "fldTns13_04"
        Me.fldTns13_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldTns13_04.Text = Nothing
        Me.fldTns13_04.Top = 2.979642!
        Me.fldTns13_04.Width = 0.1770833!
        '
        'fldCnt13_01
        '
        Me.fldCnt13_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt13_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCnt13_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt13_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCnt13_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt13_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt13_01.CanGrow = False
        Me.fldCnt13_01.Height = 0.1876815!
        Me.fldCnt13_01.Left = 3.572458!
        Me.fldCnt13_01.MultiLine = False
        Me.fldCnt13_01.Name = "fldCnt13_01"
        Me.fldCnt13_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldCnt13_01.Text = Nothing
        Me.fldCnt13_01.Top = 2.979642!
        Me.fldCnt13_01.Width = 0.1873849!
        '
        'fldCnt13_02
        '
        Me.fldCnt13_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt13_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCnt13_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt13_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt13_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt13_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt13_02.CanGrow = False
        Me.fldCnt13_02.Height = 0.1876815!
        Me.fldCnt13_02.Left = 3.749541!
        Me.fldCnt13_02.MultiLine = False
        Me.fldCnt13_02.Name = "fldCnt13_02"
        Me.fldCnt13_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldCnt13_02.Text = Nothing
        Me.fldCnt13_02.Top = 2.979642!
        Me.fldCnt13_02.Width = 0.1770833!
        '
        'fldSvcTns13_01
        '
        Me.fldSvcTns13_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcTns13_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcTns13_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns13_01.CanGrow = False
        Me.fldSvcTns13_01.Height = 0.1876815!
        Me.fldSvcTns13_01.Left = 3.926624!
        Me.fldSvcTns13_01.MultiLine = False
        Me.fldSvcTns13_01.Name = "fldSvcTns13_01"
        Me.fldSvcTns13_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcTns13_01.Text = Nothing
        Me.fldSvcTns13_01.Top = 2.979642!
        Me.fldSvcTns13_01.Width = 0.1875494!
        '
        'fldSvcTns13_02
        '
        Me.fldSvcTns13_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcTns13_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns13_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns13_02.CanGrow = False
        Me.fldSvcTns13_02.Height = 0.1876815!
        Me.fldSvcTns13_02.Left = 4.103708!
        Me.fldSvcTns13_02.MultiLine = False
        Me.fldSvcTns13_02.Name = "fldSvcTns13_02"
        Me.fldSvcTns13_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcTns13_02.Text = Nothing
        Me.fldSvcTns13_02.Top = 2.979642!
        Me.fldSvcTns13_02.Width = 0.1770833!
        '
        'fldSvcTns13_03
        '
        Me.fldSvcTns13_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcTns13_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns13_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns13_03.CanGrow = False
        Me.fldSvcTns13_03.Height = 0.1876815!
        Me.fldSvcTns13_03.Left = 4.280791!
        Me.fldSvcTns13_03.MultiLine = False
        Me.fldSvcTns13_03.Name = "fldSvcTns13_03"
        Me.fldSvcTns13_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcTns13_03.Text = Nothing
        Me.fldSvcTns13_03.Top = 2.979642!
        Me.fldSvcTns13_03.Width = 0.1770833!
        '
        'fldSvcTns13_04
        '
        Me.fldSvcTns13_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcTns13_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns13_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns13_04.CanGrow = False
        Me.fldSvcTns13_04.Height = 0.1876815!
        Me.fldSvcTns13_04.Left = 4.457874!
        Me.fldSvcTns13_04.MultiLine = False
        Me.fldSvcTns13_04.Name = "fldSvcTns13_04"
        Me.fldSvcTns13_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcTns13_04.Text = Nothing
        Me.fldSvcTns13_04.Top = 2.979642!
        Me.fldSvcTns13_04.Width = 0.1770833!
        '
        'fldSvcTns13_05
        '
        Me.fldSvcTns13_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcTns13_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns13_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns13_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns13_05.CanGrow = False
        Me.fldSvcTns13_05.Height = 0.1876815!
        Me.fldSvcTns13_05.Left = 4.634958!
        Me.fldSvcTns13_05.MultiLine = False
        Me.fldSvcTns13_05.Name = "fldSvcTns13_05"
        Me.fldSvcTns13_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcTns13_05.Text = Nothing
        Me.fldSvcTns13_05.Top = 2.979642!
        Me.fldSvcTns13_05.Width = 0.1770833!
        '
        'fldTekiyou13
        '
        Me.fldTekiyou13.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTekiyou13.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTekiyou13.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTekiyou13.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTekiyou13.CanGrow = False
        Me.fldTekiyou13.Height = 0.1876815!
        Me.fldTekiyou13.Left = 4.812041!
        Me.fldTekiyou13.MultiLine = False
        Me.fldTekiyou13.Name = "fldTekiyou13"
        Me.fldTekiyou13.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldTekiyou13.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou13.Top = 2.979642!
        Me.fldTekiyou13.Width = 1.947917!
        '
        'Label123
        '
        Me.Label123.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label123.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label123.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label123.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label123.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label123.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label123.Height = 2.813!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 0.207874!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label123.Text = "請 求 額 集 計 欄"
        Me.Label123.Top = 3.240407!
        Me.Label123.Width = 0.188!
        '
        'Label124
        '
        Me.Label124.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label124.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label124.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label124.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label124.Height = 0.1875!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 0.395374!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label124.Text = "サービス種類コード"
        Me.Label124.Top = 3.240407!
        Me.Label124.Width = 1.052083!
        '
        'fldSvcSyrCD01_01
        '
        Me.fldSvcSyrCD01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcSyrCD01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcSyrCD01_01.CanGrow = False
        Me.fldSvcSyrCD01_01.Height = 0.1875!
        Me.fldSvcSyrCD01_01.Left = 1.447458!
        Me.fldSvcSyrCD01_01.MultiLine = False
        Me.fldSvcSyrCD01_01.Name = "fldSvcSyrCD01_01"
        Me.fldSvcSyrCD01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcSyrCD01_01.Text = Nothing
        Me.fldSvcSyrCD01_01.Top = 3.240407!
        Me.fldSvcSyrCD01_01.Width = 0.1875815!
        '
        'fldSvcSyrCD01_02
        '
        Me.fldSvcSyrCD01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyrCD01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcSyrCD01_02.CanGrow = False
        Me.fldSvcSyrCD01_02.Height = 0.1875!
        Me.fldSvcSyrCD01_02.Left = 1.624541!
        Me.fldSvcSyrCD01_02.MultiLine = False
        Me.fldSvcSyrCD01_02.Name = "fldSvcSyrCD01_02"
        Me.fldSvcSyrCD01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcSyrCD01_02.Text = Nothing
        Me.fldSvcSyrCD01_02.Top = 3.240407!
        Me.fldSvcSyrCD01_02.Width = 0.1770833!
        '
        'fldSvcSyrMei01
        '
        Me.fldSvcSyrMei01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrMei01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyrMei01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcSyrMei01.CanGrow = False
        Me.fldSvcSyrMei01.Height = 0.1980314!
        Me.fldSvcSyrMei01.Left = 1.801575!
        Me.fldSvcSyrMei01.Name = "fldSvcSyrMei01"
        Me.fldSvcSyrMei01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcSyrMei01.Text = "１２３４５６ ７８９０１２"
        Me.fldSvcSyrMei01.Top = 3.240158!
        Me.fldSvcSyrMei01.Width = 0.7083333!
        '
        'fldSvcSyrCD02_01
        '
        Me.fldSvcSyrCD02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcSyrCD02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcSyrCD02_01.CanGrow = False
        Me.fldSvcSyrCD02_01.Height = 0.1875!
        Me.fldSvcSyrCD02_01.Left = 2.509958!
        Me.fldSvcSyrCD02_01.MultiLine = False
        Me.fldSvcSyrCD02_01.Name = "fldSvcSyrCD02_01"
        Me.fldSvcSyrCD02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcSyrCD02_01.Text = Nothing
        Me.fldSvcSyrCD02_01.Top = 3.240407!
        Me.fldSvcSyrCD02_01.Width = 0.1876801!
        '
        'fldSvcSyrCD02_02
        '
        Me.fldSvcSyrCD02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyrCD02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcSyrCD02_02.CanGrow = False
        Me.fldSvcSyrCD02_02.Height = 0.1875!
        Me.fldSvcSyrCD02_02.Left = 2.687041!
        Me.fldSvcSyrCD02_02.MultiLine = False
        Me.fldSvcSyrCD02_02.Name = "fldSvcSyrCD02_02"
        Me.fldSvcSyrCD02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcSyrCD02_02.Text = Nothing
        Me.fldSvcSyrCD02_02.Top = 3.240407!
        Me.fldSvcSyrCD02_02.Width = 0.1770833!
        '
        'fldSvcSyrMei02
        '
        Me.fldSvcSyrMei02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrMei02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyrMei02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrMei02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcSyrMei02.CanGrow = False
        Me.fldSvcSyrMei02.Height = 0.1977823!
        Me.fldSvcSyrMei02.Left = 2.864124!
        Me.fldSvcSyrMei02.Name = "fldSvcSyrMei02"
        Me.fldSvcSyrMei02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcSyrMei02.Text = "１２３４５６ ７８９０１２"
        Me.fldSvcSyrMei02.Top = 3.240407!
        Me.fldSvcSyrMei02.Width = 0.7083333!
        '
        'fldSvcSyrCD03_01
        '
        Me.fldSvcSyrCD03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcSyrCD03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcSyrCD03_01.CanGrow = False
        Me.fldSvcSyrCD03_01.Height = 0.1875!
        Me.fldSvcSyrCD03_01.Left = 3.572458!
        Me.fldSvcSyrCD03_01.MultiLine = False
        Me.fldSvcSyrCD03_01.Name = "fldSvcSyrCD03_01"
        Me.fldSvcSyrCD03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcSyrCD03_01.Text = Nothing
        Me.fldSvcSyrCD03_01.Top = 3.240407!
        Me.fldSvcSyrCD03_01.Width = 0.1873849!
        '
        'fldSvcSyrCD03_02
        '
        Me.fldSvcSyrCD03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyrCD03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcSyrCD03_02.CanGrow = False
        Me.fldSvcSyrCD03_02.Height = 0.1875!
        Me.fldSvcSyrCD03_02.Left = 3.749541!
        Me.fldSvcSyrCD03_02.MultiLine = False
        Me.fldSvcSyrCD03_02.Name = "fldSvcSyrCD03_02"
        Me.fldSvcSyrCD03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcSyrCD03_02.Text = Nothing
        Me.fldSvcSyrCD03_02.Top = 3.240407!
        Me.fldSvcSyrCD03_02.Width = 0.1770833!
        '
        'fldSvcSyrMei03
        '
        Me.fldSvcSyrMei03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrMei03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyrMei03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrMei03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcSyrMei03.CanGrow = False
        Me.fldSvcSyrMei03.Height = 0.1977823!
        Me.fldSvcSyrMei03.Left = 3.926624!
        Me.fldSvcSyrMei03.Name = "fldSvcSyrMei03"
        Me.fldSvcSyrMei03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcSyrMei03.Text = "１２３４５６ ７８９０１２"
        Me.fldSvcSyrMei03.Top = 3.240407!
        Me.fldSvcSyrMei03.Width = 0.7083333!
        '
        'fldSvcSyrCD04_01
        '
        Me.fldSvcSyrCD04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcSyrCD04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcSyrCD04_01.CanGrow = False
        Me.fldSvcSyrCD04_01.Height = 0.1875!
        Me.fldSvcSyrCD04_01.Left = 4.634958!
        Me.fldSvcSyrCD04_01.MultiLine = False
        Me.fldSvcSyrCD04_01.Name = "fldSvcSyrCD04_01"
        Me.fldSvcSyrCD04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcSyrCD04_01.Text = Nothing
        Me.fldSvcSyrCD04_01.Top = 3.240407!
        Me.fldSvcSyrCD04_01.Width = 0.1874831!
        '
        'fldSvcSyrCD04_02
        '
        Me.fldSvcSyrCD04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyrCD04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrCD04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcSyrCD04_02.CanGrow = False
        Me.fldSvcSyrCD04_02.Height = 0.1875!
        Me.fldSvcSyrCD04_02.Left = 4.812041!
        Me.fldSvcSyrCD04_02.MultiLine = False
        Me.fldSvcSyrCD04_02.Name = "fldSvcSyrCD04_02"
        Me.fldSvcSyrCD04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcSyrCD04_02.Text = Nothing
        Me.fldSvcSyrCD04_02.Top = 3.240407!
        Me.fldSvcSyrCD04_02.Width = 0.1770833!
        '
        'fldSvcSyrMei04
        '
        Me.fldSvcSyrMei04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrMei04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyrMei04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSyrMei04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcSyrMei04.CanGrow = False
        Me.fldSvcSyrMei04.Height = 0.1977823!
        Me.fldSvcSyrMei04.Left = 4.989124!
        Me.fldSvcSyrMei04.Name = "fldSvcSyrMei04"
        Me.fldSvcSyrMei04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcSyrMei04.Text = "１２３４５６ ７８９０１２"
        Me.fldSvcSyrMei04.Top = 3.240407!
        Me.fldSvcSyrMei04.Width = 0.7083333!
        '
        'Label126
        '
        Me.Label126.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label126.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label126.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label126.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label126.Height = 0.1875!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 0.395374!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label126.Text = "サービス利用日数"
        Me.Label126.Top = 3.427907!
        Me.Label126.Width = 1.052083!
        '
        'fldSvcNis01_01
        '
        Me.fldSvcNis01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcNis01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis01_01.CanGrow = False
        Me.fldSvcNis01_01.Height = 0.1875!
        Me.fldSvcNis01_01.Left = 1.447458!
        Me.fldSvcNis01_01.MultiLine = False
        Me.fldSvcNis01_01.Name = "fldSvcNis01_01"
        Me.fldSvcNis01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcNis01_01.Text = Nothing
        Me.fldSvcNis01_01.Top = 3.427907!
        Me.fldSvcNis01_01.Width = 0.1875815!
        '
        'fldSvcNis01_02
        '
        Me.fldSvcNis01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis01_02.CanGrow = False
        Me.fldSvcNis01_02.Height = 0.1875!
        Me.fldSvcNis01_02.Left = 1.624541!
        Me.fldSvcNis01_02.MultiLine = False
        Me.fldSvcNis01_02.Name = "fldSvcNis01_02"
        Me.fldSvcNis01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcNis01_02.Text = Nothing
        Me.fldSvcNis01_02.Top = 3.427907!
        Me.fldSvcNis01_02.Width = 0.1770833!
        '
        'Label127
        '
        Me.Label127.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label127.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label127.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Height = 0.1875!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 1.801624!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; vertical-align: middle"
        Me.Label127.Text = " 日"
        Me.Label127.Top = 3.427907!
        Me.Label127.Width = 0.7083333!
        '
        'fldSvcNis02_01
        '
        Me.fldSvcNis02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcNis02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis02_01.CanGrow = False
        Me.fldSvcNis02_01.Height = 0.1875!
        Me.fldSvcNis02_01.Left = 2.509958!
        Me.fldSvcNis02_01.MultiLine = False
        Me.fldSvcNis02_01.Name = "fldSvcNis02_01"
        Me.fldSvcNis02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcNis02_01.Text = Nothing
        Me.fldSvcNis02_01.Top = 3.427907!
        Me.fldSvcNis02_01.Width = 0.1876801!
        '
        'fldSvcNis02_02
        '
        Me.fldSvcNis02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis02_02.CanGrow = False
        Me.fldSvcNis02_02.Height = 0.1875!
        Me.fldSvcNis02_02.Left = 2.687041!
        Me.fldSvcNis02_02.MultiLine = False
        Me.fldSvcNis02_02.Name = "fldSvcNis02_02"
        Me.fldSvcNis02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcNis02_02.Text = Nothing
        Me.fldSvcNis02_02.Top = 3.427907!
        Me.fldSvcNis02_02.Width = 0.1770833!
        '
        'Label128
        '
        Me.Label128.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label128.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label128.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label128.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label128.Height = 0.1875!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 2.864124!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; vertical-align: middle"
        Me.Label128.Text = " 日"
        Me.Label128.Top = 3.427907!
        Me.Label128.Width = 0.7083333!
        '
        'fldSvcNis03_01
        '
        Me.fldSvcNis03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcNis03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis03_01.CanGrow = False
        Me.fldSvcNis03_01.Height = 0.1875!
        Me.fldSvcNis03_01.Left = 3.572458!
        Me.fldSvcNis03_01.MultiLine = False
        Me.fldSvcNis03_01.Name = "fldSvcNis03_01"
        Me.fldSvcNis03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcNis03_01.Text = Nothing
        Me.fldSvcNis03_01.Top = 3.427907!
        Me.fldSvcNis03_01.Width = 0.1873849!
        '
        'fldSvcNis03_02
        '
        Me.fldSvcNis03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis03_02.CanGrow = False
        Me.fldSvcNis03_02.Height = 0.1875!
        Me.fldSvcNis03_02.Left = 3.749541!
        Me.fldSvcNis03_02.MultiLine = False
        Me.fldSvcNis03_02.Name = "fldSvcNis03_02"
        Me.fldSvcNis03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcNis03_02.Text = Nothing
        Me.fldSvcNis03_02.Top = 3.427907!
        Me.fldSvcNis03_02.Width = 0.1770833!
        '
        'Label129
        '
        Me.Label129.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label129.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label129.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label129.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label129.Height = 0.1875!
        Me.Label129.HyperLink = Nothing
        Me.Label129.Left = 3.926624!
        Me.Label129.Name = "Label129"
        Me.Label129.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; vertical-align: middle"
        Me.Label129.Text = " 日"
        Me.Label129.Top = 3.427907!
        Me.Label129.Width = 0.7083333!
        '
        'fldSvcNis04_01
        '
        Me.fldSvcNis04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcNis04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis04_01.CanGrow = False
        Me.fldSvcNis04_01.Height = 0.1875!
        Me.fldSvcNis04_01.Left = 4.634958!
        Me.fldSvcNis04_01.MultiLine = False
        Me.fldSvcNis04_01.Name = "fldSvcNis04_01"
        Me.fldSvcNis04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcNis04_01.Text = Nothing
        Me.fldSvcNis04_01.Top = 3.427907!
        Me.fldSvcNis04_01.Width = 0.1874831!
        '
        'fldSvcNis04_02
        '
        Me.fldSvcNis04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNis04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis04_02.CanGrow = False
        Me.fldSvcNis04_02.Height = 0.1875!
        Me.fldSvcNis04_02.Left = 4.812041!
        Me.fldSvcNis04_02.MultiLine = False
        Me.fldSvcNis04_02.Name = "fldSvcNis04_02"
        Me.fldSvcNis04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcNis04_02.Text = Nothing
        Me.fldSvcNis04_02.Top = 3.427907!
        Me.fldSvcNis04_02.Width = 0.1770833!
        '
        'Label130
        '
        Me.Label130.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label130.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label130.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label130.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label130.Height = 0.1875!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 4.989124!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; vertical-align: middle"
        Me.Label130.Text = " 日"
        Me.Label130.Top = 3.427907!
        Me.Label130.Width = 0.7083333!
        '
        'Label125
        '
        Me.Label125.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label125.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label125.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label125.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label125.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label125.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label125.Height = 0.375!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 5.697458!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label125.Text = "合計"
        Me.Label125.Top = 3.240407!
        Me.Label125.Width = 1.0625!
        '
        'Label131
        '
        Me.Label131.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label131.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label131.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label131.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label131.Height = 0.1875!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 0.395374!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label131.Text = "給付単位数"
        Me.Label131.Top = 3.615407!
        Me.Label131.Width = 1.052083!
        '
        'fldKyfTns01_01
        '
        Me.fldKyfTns01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_01.CanGrow = False
        Me.fldKyfTns01_01.Height = 0.1875!
        Me.fldKyfTns01_01.Left = 1.447458!
        Me.fldKyfTns01_01.MultiLine = False
        Me.fldKyfTns01_01.Name = "fldKyfTns01_01"
        Me.fldKyfTns01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfTns01_01.Text = Nothing
        Me.fldKyfTns01_01.Top = 3.615407!
        Me.fldKyfTns01_01.Width = 0.1875815!
        '
        'fldKyfTns01_02
        '
        Me.fldKyfTns01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_02.CanGrow = False
        Me.fldKyfTns01_02.Height = 0.1875!
        Me.fldKyfTns01_02.Left = 1.624541!
        Me.fldKyfTns01_02.MultiLine = False
        Me.fldKyfTns01_02.Name = "fldKyfTns01_02"
        Me.fldKyfTns01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfTns01_02.Text = Nothing
        Me.fldKyfTns01_02.Top = 3.615407!
        Me.fldKyfTns01_02.Width = 0.1770833!
        '
        'fldKyfTns01_03
        '
        Me.fldKyfTns01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_03.CanGrow = False
        Me.fldKyfTns01_03.Height = 0.1875!
        Me.fldKyfTns01_03.Left = 1.801624!
        Me.fldKyfTns01_03.MultiLine = False
        Me.fldKyfTns01_03.Name = "fldKyfTns01_03"
        Me.fldKyfTns01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfTns01_03.Text = Nothing
        Me.fldKyfTns01_03.Top = 3.615407!
        Me.fldKyfTns01_03.Width = 0.1770833!
        '
        'fldKyfTns01_04
        '
        Me.fldKyfTns01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_04.CanGrow = False
        Me.fldKyfTns01_04.Height = 0.1875!
        Me.fldKyfTns01_04.Left = 1.978708!
        Me.fldKyfTns01_04.MultiLine = False
        Me.fldKyfTns01_04.Name = "fldKyfTns01_04"
        Me.fldKyfTns01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfTns01_04.Text = Nothing
        Me.fldKyfTns01_04.Top = 3.615407!
        Me.fldKyfTns01_04.Width = 0.1770833!
        '
        'fldKyfTns01_05
        '
        Me.fldKyfTns01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_05.CanGrow = False
        Me.fldKyfTns01_05.Height = 0.1875!
        Me.fldKyfTns01_05.Left = 2.155791!
        Me.fldKyfTns01_05.MultiLine = False
        Me.fldKyfTns01_05.Name = "fldKyfTns01_05"
        Me.fldKyfTns01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfTns01_05.Text = Nothing
        Me.fldKyfTns01_05.Top = 3.615407!
        Me.fldKyfTns01_05.Width = 0.1770833!
        '
        'fldKyfTns01_06
        '
        Me.fldKyfTns01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_06.CanGrow = False
        Me.fldKyfTns01_06.Height = 0.1875!
        Me.fldKyfTns01_06.Left = 2.332874!
        Me.fldKyfTns01_06.MultiLine = False
        Me.fldKyfTns01_06.Name = "fldKyfTns01_06"
        Me.fldKyfTns01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfTns01_06.Text = Nothing
        Me.fldKyfTns01_06.Top = 3.615407!
        Me.fldKyfTns01_06.Width = 0.1770833!
        '
        'fldKyfTns02_01
        '
        Me.fldKyfTns02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    End Sub
End Class
