Option Strict Off
Option Explicit On

Partial Public Class AReportSJ311
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "InitializeComponent"
    '*********************************************************************************
    '機能：デザイナー
    '
    '引数：なし
    '
    '戻値：なし
    '
    '備考：Initialize コンポーネント
    '*********************************************************************************
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.fldSvcCD_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD_02.CanGrow = False
        Me.fldSvcCD_02.Height = 0.21875!
        Me.fldSvcCD_02.Left = 4.53125!
        Me.fldSvcCD_02.MultiLine = False
        Me.fldSvcCD_02.Name = "fldSvcCD_02"
        Me.fldSvcCD_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSvcCD_02.Text = Nothing
        Me.fldSvcCD_02.Top = 0.21875!
        Me.fldSvcCD_02.Width = 0.1770833!
        '
        'fldSvcCD_03
        '
        Me.fldSvcCD_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD_03.CanGrow = False
        Me.fldSvcCD_03.Height = 0.21875!
        Me.fldSvcCD_03.Left = 4.708333!
        Me.fldSvcCD_03.MultiLine = False
        Me.fldSvcCD_03.Name = "fldSvcCD_03"
        Me.fldSvcCD_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSvcCD_03.Text = Nothing
        Me.fldSvcCD_03.Top = 0.21875!
        Me.fldSvcCD_03.Width = 0.1770833!
        '
        'fldSvcCD_04
        '
        Me.fldSvcCD_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD_04.CanGrow = False
        Me.fldSvcCD_04.Height = 0.21875!
        Me.fldSvcCD_04.Left = 4.885417!
        Me.fldSvcCD_04.MultiLine = False
        Me.fldSvcCD_04.Name = "fldSvcCD_04"
        Me.fldSvcCD_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSvcCD_04.Text = Nothing
        Me.fldSvcCD_04.Top = 0.21875!
        Me.fldSvcCD_04.Width = 0.1770833!
        '
        'fldSvcCD_05
        '
        Me.fldSvcCD_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD_05.CanGrow = False
        Me.fldSvcCD_05.Height = 0.21875!
        Me.fldSvcCD_05.Left = 5.0625!
        Me.fldSvcCD_05.MultiLine = False
        Me.fldSvcCD_05.Name = "fldSvcCD_05"
        Me.fldSvcCD_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSvcCD_05.Text = Nothing
        Me.fldSvcCD_05.Top = 0.21875!
        Me.fldSvcCD_05.Width = 0.1770833!
        '
        'fldSvcCD_06
        '
        Me.fldSvcCD_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD_06.CanGrow = False
        Me.fldSvcCD_06.Height = 0.21875!
        Me.fldSvcCD_06.Left = 5.239583!
        Me.fldSvcCD_06.MultiLine = False
        Me.fldSvcCD_06.Name = "fldSvcCD_06"
        Me.fldSvcCD_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSvcCD_06.Text = Nothing
        Me.fldSvcCD_06.Top = 0.21875!
        Me.fldSvcCD_06.Width = 0.1770833!
        '
        'fldTanisuD_01
        '
        Me.fldTanisuD_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuD_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTanisuD_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuD_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuD_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuD_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuD_01.CanGrow = False
        Me.fldTanisuD_01.Height = 0.21875!
        Me.fldTanisuD_01.Left = 5.416667!
        Me.fldTanisuD_01.MultiLine = False
        Me.fldTanisuD_01.Name = "fldTanisuD_01"
        Me.fldTanisuD_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldTanisuD_01.Text = Nothing
        Me.fldTanisuD_01.Top = 0.21875!
        Me.fldTanisuD_01.Width = 0.1770833!
        '
        'fldTanisuD_02
        '
        Me.fldTanisuD_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuD_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTanisuD_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuD_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuD_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuD_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuD_02.CanGrow = False
        Me.fldTanisuD_02.Height = 0.21875!
        Me.fldTanisuD_02.Left = 5.59375!
        Me.fldTanisuD_02.MultiLine = False
        Me.fldTanisuD_02.Name = "fldTanisuD_02"
        Me.fldTanisuD_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldTanisuD_02.Text = Nothing
        Me.fldTanisuD_02.Top = 0.21875!
        Me.fldTanisuD_02.Width = 0.1770833!
        '
        'fldTanisuD_03
        '
        Me.fldTanisuD_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuD_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTanisuD_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuD_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuD_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuD_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuD_03.CanGrow = False
        Me.fldTanisuD_03.Height = 0.21875!
        Me.fldTanisuD_03.Left = 5.770833!
        Me.fldTanisuD_03.MultiLine = False
        Me.fldTanisuD_03.Name = "fldTanisuD_03"
        Me.fldTanisuD_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldTanisuD_03.Text = Nothing
        Me.fldTanisuD_03.Top = 0.21875!
        Me.fldTanisuD_03.Width = 0.1770833!
        '
        'fldTanisuD_04
        '
        Me.fldTanisuD_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuD_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTanisuD_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuD_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuD_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuD_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuD_04.CanGrow = False
        Me.fldTanisuD_04.Height = 0.21875!
        Me.fldTanisuD_04.Left = 5.947917!
        Me.fldTanisuD_04.MultiLine = False
        Me.fldTanisuD_04.Name = "fldTanisuD_04"
        Me.fldTanisuD_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldTanisuD_04.Text = Nothing
        Me.fldTanisuD_04.Top = 0.21875!
        Me.fldTanisuD_04.Width = 0.1770833!
        '
        'Label191
        '
        Me.Label191.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label191.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label191.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label191.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label191.Height = 0.21875!
        Me.Label191.HyperLink = Nothing
        Me.Label191.Left = 6.125!
        Me.Label191.Name = "Label191"
        Me.Label191.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.Label191.Text = "請求額"
        Me.Label191.Top = 0.0!
        Me.Label191.Width = 1.0625!
        '
        'fldRcpD_01
        '
        Me.fldRcpD_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpD_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpD_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpD_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpD_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpD_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpD_01.CanGrow = False
        Me.fldRcpD_01.Height = 0.21875!
        Me.fldRcpD_01.Left = 6.125!
        Me.fldRcpD_01.MultiLine = False
        Me.fldRcpD_01.Name = "fldRcpD_01"
        Me.fldRcpD_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldRcpD_01.Text = Nothing
        Me.fldRcpD_01.Top = 0.21875!
        Me.fldRcpD_01.Width = 0.1770833!
        '
        'fldRcpD_02
        '
        Me.fldRcpD_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpD_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpD_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpD_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpD_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpD_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpD_02.CanGrow = False
        Me.fldRcpD_02.Height = 0.21875!
        Me.fldRcpD_02.Left = 6.302083!
        Me.fldRcpD_02.MultiLine = False
        Me.fldRcpD_02.Name = "fldRcpD_02"
        Me.fldRcpD_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldRcpD_02.Text = Nothing
        Me.fldRcpD_02.Top = 0.21875!
        Me.fldRcpD_02.Width = 0.1770833!
        '
        'fldRcpD_03
        '
        Me.fldRcpD_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpD_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpD_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpD_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpD_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpD_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpD_03.CanGrow = False
        Me.fldRcpD_03.Height = 0.21875!
        Me.fldRcpD_03.Left = 6.479167!
        Me.fldRcpD_03.MultiLine = False
        Me.fldRcpD_03.Name = "fldRcpD_03"
        Me.fldRcpD_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldRcpD_03.Text = Nothing
        Me.fldRcpD_03.Top = 0.21875!
        Me.fldRcpD_03.Width = 0.1770833!
        '
        'fldRcpD_04
        '
        Me.fldRcpD_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpD_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpD_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpD_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpD_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpD_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpD_04.CanGrow = False
        Me.fldRcpD_04.Height = 0.21875!
        Me.fldRcpD_04.Left = 6.65625!
        Me.fldRcpD_04.MultiLine = False
        Me.fldRcpD_04.Name = "fldRcpD_04"
        Me.fldRcpD_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldRcpD_04.Text = Nothing
        Me.fldRcpD_04.Top = 0.21875!
        Me.fldRcpD_04.Width = 0.1770833!
        '
        'fldRcpD_05
        '
        Me.fldRcpD_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpD_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpD_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpD_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpD_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpD_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpD_05.CanGrow = False
        Me.fldRcpD_05.Height = 0.21875!
        Me.fldRcpD_05.Left = 6.833333!
        Me.fldRcpD_05.MultiLine = False
        Me.fldRcpD_05.Name = "fldRcpD_05"
        Me.fldRcpD_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldRcpD_05.Text = Nothing
        Me.fldRcpD_05.Top = 0.21875!
        Me.fldRcpD_05.Width = 0.1770833!
        '
        'Label192
        '
        Me.Label192.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label192.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label192.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label192.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label192.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label192.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label192.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label192.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label192.Height = 0.21875!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 7.010417!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.Label192.Text = "円"
        Me.Label192.Top = 0.21875!
        Me.Label192.Width = 0.1770833!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label12, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.fldSeikyuSumH1_01, Me.Label5, Me.fldSeikyuSumH1_02, Me.Label6, Me.fldSeikyuSumH1_03, Me.Label7, Me.fldSeikyuSumH1_04, Me.Label8, Me.fldSeikyuSumH1_05, Me.Label9, Me.fldSeikyuSumH1_06, Me.Label10, Me.fldSeikyuSumH1_07, Me.Label11, Me.Label13, Me.Label14, Me.fldMeisaiCnt_01, Me.fldMeisaiCnt_02, Me.fldMeisaiCnt_03, Me.Label17, Me.fldYear2_01, Me.fldYear2_02, Me.Label18, Me.fldMonth2_01, Me.fldMonth2_02, Me.Label19, Me.Label26, Me.Label188, Me.Label15, Me.fldChiikiKbn, Me.Label189, Me.fldTniTnk_01, Me.fldTniTnk_02, Me.fldTniTnk_03, Me.fldTniTnk_04, Me.Label16, Me.Label20, Me.Label21, Me.fldJgyNo_01, Me.fldJgyNo_02, Me.fldJgyNo_03, Me.fldJgyNo_04, Me.fldJgyNo_05, Me.fldJgyNo_06, Me.fldJgyNo_07, Me.fldJgyNo_08, Me.fldJgyNo_09, Me.fldJgyNo_10, Me.Label22, Me.Label23, Me.Label24, Me.fldJgyPostCD, Me.Label27, Me.Label28, Me.fldYear1, Me.Label29, Me.fldMonth1, Me.Label30, Me.fldDay1, Me.Label31, Me.Label32, Me.Label33, Me.fldSyucyouMei, Me.Label50, Me.fldJgyAddress, Me.fldJgyTelephone, Me.fldJgyMei, Me.Label25, Me.fldJgyKanrisyaMei, Me.CrossSectionBox1})
        Me.PageHeader.Height = 4.874016!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label12
        '
        Me.Label12.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label12.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label12.Height = 0.2291667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 3.71875!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label12.Text = "区　分"
        Me.Label12.Top = 4.083333!
        Me.Label12.Width = 0.65625!
        '
        'Label1
        '
        Me.Label1.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label1.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label1.Height = 0.2291667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.25!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5.5pt; text-align: left; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.Label1.Text = "項番"
        Me.Label1.Top = 4.645833!
        Me.Label1.Width = 0.1976378!
        '
        'Label2
        '
        Me.Label2.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label2.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label2.Height = 0.2291667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.4270833!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.Label2.Text = "支給決定障害者等"
        Me.Label2.Top = 4.645833!
        Me.Label2.Width = 3.927083!
        '
        'Label3
        '
        Me.Label3.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label3.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label3.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label3.Height = 0.2291667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 4.354167!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.Label3.Text = "請求額計算欄"
        Me.Label3.Top = 4.645833!
        Me.Label3.Width = 2.833333!
        '
        'Label4
        '
        Me.Label4.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label4.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label4.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label4.Height = 0.4583333!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.25!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.Label4.Text = "請求金額"
        Me.Label4.Top = 4.083333!
        Me.Label4.Width = 0.8229167!
        '
        'fldSeikyuSumH1_01
        '
        Me.fldSeikyuSumH1_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_01.CanGrow = False
        Me.fldSeikyuSumH1_01.Height = 0.34375!
        Me.fldSeikyuSumH1_01.Left = 1.072917!
        Me.fldSeikyuSumH1_01.MultiLine = False
        Me.fldSeikyuSumH1_01.Name = "fldSeikyuSumH1_01"
        Me.fldSeikyuSumH1_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 24pt; text-align: center; vertical-align:" & _
            " middle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_01.Text = Nothing
        Me.fldSeikyuSumH1_01.Top = 4.197917!
        Me.fldSeikyuSumH1_01.Width = 0.3645833!
        '
        'Label5
        '
        Me.Label5.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label5.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label5.Height = 0.1454075!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 1.072917!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label5.Text = "百万"
        Me.Label5.Top = 4.083333!
        Me.Label5.Width = 0.3645833!
        '
        'fldSeikyuSumH1_02
        '
        Me.fldSeikyuSumH1_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_02.CanGrow = False
        Me.fldSeikyuSumH1_02.Height = 0.34375!
        Me.fldSeikyuSumH1_02.Left = 1.4375!
        Me.fldSeikyuSumH1_02.MultiLine = False
        Me.fldSeikyuSumH1_02.Name = "fldSeikyuSumH1_02"
        Me.fldSeikyuSumH1_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 24pt; text-align: center; vertical-align:" & _
            " middle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_02.Text = Nothing
        Me.fldSeikyuSumH1_02.Top = 4.197917!
        Me.fldSeikyuSumH1_02.Width = 0.3645833!
        '
        'Label6
        '
        Me.Label6.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label6.Height = 0.1454075!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 1.4375!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label6.Text = Nothing
        Me.Label6.Top = 4.083333!
        Me.Label6.Width = 0.3645833!
        '
        'fldSeikyuSumH1_03
        '
        Me.fldSeikyuSumH1_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_03.CanGrow = False
        Me.fldSeikyuSumH1_03.Height = 0.34375!
        Me.fldSeikyuSumH1_03.Left = 1.802083!
        Me.fldSeikyuSumH1_03.MultiLine = False
        Me.fldSeikyuSumH1_03.Name = "fldSeikyuSumH1_03"
        Me.fldSeikyuSumH1_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 24pt; text-align: center; vertical-align:" & _
            " middle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_03.Text = Nothing
        Me.fldSeikyuSumH1_03.Top = 4.197917!
        Me.fldSeikyuSumH1_03.Width = 0.3645833!
        '
        'Label7
        '
        Me.Label7.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label7.Height = 0.1454075!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 1.802083!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label7.Text = Nothing
        Me.Label7.Top = 4.083333!
        Me.Label7.Width = 0.3645833!
        '
        'fldSeikyuSumH1_04
        '
        Me.fldSeikyuSumH1_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_04.CanGrow = False
        Me.fldSeikyuSumH1_04.Height = 0.34375!
        Me.fldSeikyuSumH1_04.Left = 2.166667!
        Me.fldSeikyuSumH1_04.MultiLine = False
        Me.fldSeikyuSumH1_04.Name = "fldSeikyuSumH1_04"
        Me.fldSeikyuSumH1_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 24pt; text-align: center; vertical-align:" & _
            " middle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_04.Text = Nothing
        Me.fldSeikyuSumH1_04.Top = 4.197917!
        Me.fldSeikyuSumH1_04.Width = 0.3645833!
        '
        'Label8
        '
        Me.Label8.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label8.Height = 0.1454075!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 2.166667!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label8.Text = "千"
        Me.Label8.Top = 4.083333!
        Me.Label8.Width = 0.3645833!
        '
        'fldSeikyuSumH1_05
        '
        Me.fldSeikyuSumH1_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_05.CanGrow = False
        Me.fldSeikyuSumH1_05.Height = 0.34375!
        Me.fldSeikyuSumH1_05.Left = 2.53125!
        Me.fldSeikyuSumH1_05.MultiLine = False
        Me.fldSeikyuSumH1_05.Name = "fldSeikyuSumH1_05"
        Me.fldSeikyuSumH1_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 24pt; text-align: center; vertical-align:" & _
            " middle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_05.Text = Nothing
        Me.fldSeikyuSumH1_05.Top = 4.197917!
        Me.fldSeikyuSumH1_05.Width = 0.3645833!
        '
        'Label9
        '
        Me.Label9.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label9.Height = 0.1454075!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 2.53125!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label9.Text = Nothing
        Me.Label9.Top = 4.083333!
        Me.Label9.Width = 0.3645833!
        '
        'fldSeikyuSumH1_06
        '
        Me.fldSeikyuSumH1_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_06.CanGrow = False
        Me.fldSeikyuSumH1_06.Height = 0.34375!
        Me.fldSeikyuSumH1_06.Left = 2.895833!
        Me.fldSeikyuSumH1_06.MultiLine = False
        Me.fldSeikyuSumH1_06.Name = "fldSeikyuSumH1_06"
        Me.fldSeikyuSumH1_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 24pt; text-align: center; vertical-align:" & _
            " middle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_06.Text = Nothing
        Me.fldSeikyuSumH1_06.Top = 4.197917!
        Me.fldSeikyuSumH1_06.Width = 0.3645833!
        '
        'Label10
        '
        Me.Label10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label10.Height = 0.1454075!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 2.895833!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label10.Text = Nothing
        Me.Label10.Top = 4.083333!
        Me.Label10.Width = 0.3645833!
        '
        'fldSeikyuSumH1_07
        '
        Me.fldSeikyuSumH1_07.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_07.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_07.CanGrow = False
        Me.fldSeikyuSumH1_07.Height = 0.34375!
        Me.fldSeikyuSumH1_07.Left = 3.260417!
        Me.fldSeikyuSumH1_07.MultiLine = False
        Me.fldSeikyuSumH1_07.Name = "fldSeikyuSumH1_07"
        Me.fldSeikyuSumH1_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 24pt; text-align: center; vertical-align:" & _
            " middle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_07.Text = Nothing
        Me.fldSeikyuSumH1_07.Top = 4.197917!
        Me.fldSeikyuSumH1_07.Width = 0.3645833!
        '
        'Label11
        '
        Me.Label11.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label11.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label11.Height = 0.1454075!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 3.260417!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label11.Text = "円"
        Me.Label11.Top = 4.083333!
        Me.Label11.Width = 0.3645833!
        '
        'Label13
        '
        Me.Label13.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label13.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label13.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Height = 0.2291667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 3.718504!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label13.Text = "相談支援"
        Me.Label13.Top = 4.312599!
        Me.Label13.Width = 0.65625!
        '
        'Label14
        '
        Me.Label14.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label14.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label14.Height = 0.2291667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.375!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label14.Text = "件数"
        Me.Label14.Top = 4.083333!
        Me.Label14.Width = 0.5625!
        '
        'fldMeisaiCnt_01
        '
        Me.fldMeisaiCnt_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMeisaiCnt_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMeisaiCnt_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMeisaiCnt_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMeisaiCnt_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMeisaiCnt_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMeisaiCnt_01.CanGrow = False
        Me.fldMeisaiCnt_01.Height = 0.2291667!
        Me.fldMeisaiCnt_01.Left = 4.374754!
        Me.fldMeisaiCnt_01.MultiLine = False
        Me.fldMeisaiCnt_01.Name = "fldMeisaiCnt_01"
        Me.fldMeisaiCnt_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align:" & _
            " middle; ddo-char-set: 1"
        Me.fldMeisaiCnt_01.Text = Nothing
        Me.fldMeisaiCnt_01.Top = 4.312599!
        Me.fldMeisaiCnt_01.Width = 0.1875!
        '
        'fldMeisaiCnt_02
        '
        Me.fldMeisaiCnt_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMeisaiCnt_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMeisaiCnt_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMeisaiCnt_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMeisaiCnt_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMeisaiCnt_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMeisaiCnt_02.CanGrow = False
        Me.fldMeisaiCnt_02.Height = 0.2291667!
        Me.fldMeisaiCnt_02.Left = 4.562254!
        Me.fldMeisaiCnt_02.MultiLine = False
        Me.fldMeisaiCnt_02.Name = "fldMeisaiCnt_02"
        Me.fldMeisaiCnt_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align:" & _
            " middle; ddo-char-set: 1"
        Me.fldMeisaiCnt_02.Text = Nothing
        Me.fldMeisaiCnt_02.Top = 4.312599!
        Me.fldMeisaiCnt_02.Width = 0.1875!
        '
        'fldMeisaiCnt_03
        '
        Me.fldMeisaiCnt_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMeisaiCnt_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMeisaiCnt_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMeisaiCnt_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMeisaiCnt_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMeisaiCnt_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMeisaiCnt_03.CanGrow = False
        Me.fldMeisaiCnt_03.Height = 0.2291667!
        Me.fldMeisaiCnt_03.Left = 4.749754!
        Me.fldMeisaiCnt_03.MultiLine = False
        Me.fldMeisaiCnt_03.Name = "fldMeisaiCnt_03"
        Me.fldMeisaiCnt_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align:" & _
            " middle; ddo-char-set: 1"
        Me.fldMeisaiCnt_03.Text = Nothing
        Me.fldMeisaiCnt_03.Top = 4.312599!
        Me.fldMeisaiCnt_03.Width = 0.1875!
        '
        'Label17
        '
        Me.Label17.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label17.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label17.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label17.Height = 0.2291667!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.25!
    End Sub
#End Region

End Class
