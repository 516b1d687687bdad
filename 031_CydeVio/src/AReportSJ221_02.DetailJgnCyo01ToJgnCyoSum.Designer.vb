Imports System.Drawing
Imports System.Runtime.InteropServices
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ221_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    '''<summary>
    '''レポート デザイナーを使用して変更しないでください。
    '''</summary>
    <DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'Line24
        '
        Me.Line24.Height = 0.1875!
        Me.Line24.Left = 5.875328!
        Me.Line24.LineWeight = 2.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 4.563288!
        Me.Line24.Width = 0.177083!
        Me.Line24.X1 = 6.052411!
        Me.Line24.X2 = 5.875328!
        Me.Line24.Y1 = 4.563288!
        Me.Line24.Y2 = 4.750788!
        '
        'Line25
        '
        Me.Line25.Height = 0.1875!
        Me.Line25.Left = 6.052411!
        Me.Line25.LineWeight = 2.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Top = 4.563288!
        Me.Line25.Width = 0.177084!
        Me.Line25.X1 = 6.229495!
        Me.Line25.X2 = 6.052411!
        Me.Line25.Y1 = 4.563288!
        Me.Line25.Y2 = 4.750788!
        '
        'Line26
        '
        Me.Line26.Height = 0.1875!
        Me.Line26.Left = 6.229495!
        Me.Line26.LineWeight = 2.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Top = 4.563288!
        Me.Line26.Width = 0.177083!
        Me.Line26.X1 = 6.406578!
        Me.Line26.X2 = 6.229495!
        Me.Line26.Y1 = 4.563288!
        Me.Line26.Y2 = 4.750788!
        '
        'Line27
        '
        Me.Line27.Height = 0.1875!
        Me.Line27.Left = 6.406578!
        Me.Line27.LineWeight = 2.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Top = 4.563288!
        Me.Line27.Width = 0.177083!
        Me.Line27.X1 = 6.583661!
        Me.Line27.X2 = 6.406578!
        Me.Line27.Y1 = 4.563288!
        Me.Line27.Y2 = 4.750788!
        '
        'Line28
        '
        Me.Line28.Height = 0.1875!
        Me.Line28.Left = 6.583661!
        Me.Line28.LineWeight = 2.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Top = 4.563288!
        Me.Line28.Width = 0.177084!
        Me.Line28.X1 = 6.760745!
        Me.Line28.X2 = 6.583661!
        Me.Line28.Y1 = 4.563288!
        Me.Line28.Y2 = 4.750788!
        '
        'Label164
        '
        Me.Label164.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label164.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label164.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label164.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label164.Height = 0.1875!
        Me.Label164.HyperLink = Nothing
        Me.Label164.Left = 5.698245!
        Me.Label164.Name = "Label164"
        Me.Label164.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: mid" &
    "dle"
        Me.Label164.Text = Nothing
        Me.Label164.Top = 4.563288!
        Me.Label164.Width = 0.1770833!
        '
        'Label165
        '
        Me.Label165.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label165.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label165.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label165.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label165.Height = 0.1875!
        Me.Label165.HyperLink = Nothing
        Me.Label165.Left = 5.875328!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: mid" &
    "dle"
        Me.Label165.Text = Nothing
        Me.Label165.Top = 4.563288!
        Me.Label165.Width = 0.1770833!
        '
        'Label166
        '
        Me.Label166.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label166.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label166.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label166.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label166.Height = 0.1875!
        Me.Label166.HyperLink = Nothing
        Me.Label166.Left = 6.052411!
        Me.Label166.Name = "Label166"
        Me.Label166.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: mid" &
    "dle"
        Me.Label166.Text = Nothing
        Me.Label166.Top = 4.563288!
        Me.Label166.Width = 0.1770833!
        '
        'Label167
        '
        Me.Label167.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label167.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label167.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label167.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label167.Height = 0.1875!
        Me.Label167.HyperLink = Nothing
        Me.Label167.Left = 6.229495!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: mid" &
    "dle"
        Me.Label167.Text = Nothing
        Me.Label167.Top = 4.563288!
        Me.Label167.Width = 0.1770833!
        '
        'Label168
        '
        Me.Label168.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label168.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label168.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label168.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label168.Height = 0.1875!
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 6.406578!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: mid" &
    "dle"
        Me.Label168.Text = Nothing
        Me.Label168.Top = 4.563288!
        Me.Label168.Width = 0.1770833!
        '
        'Label169
        '
        Me.Label169.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label169.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label169.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label169.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label169.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label169.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label169.Height = 0.1875!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 6.583661!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: mid" &
    "dle"
        Me.Label169.Text = Nothing
        Me.Label169.Top = 4.563288!
        Me.Label169.Width = 0.1770833!
        '
        'Line29
        '
        Me.Line29.Height = 0.1875!
        Me.Line29.Left = 5.698245!
        Me.Line29.LineWeight = 2.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Top = 4.563288!
        Me.Line29.Width = 0.177083!
        Me.Line29.X1 = 5.875328!
        Me.Line29.X2 = 5.698245!
        Me.Line29.Y1 = 4.563288!
        Me.Line29.Y2 = 4.750788!
        '
        'Label170
        '
        Me.Label170.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label170.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label170.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label170.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label170.Height = 0.1875!
        Me.Label170.HyperLink = Nothing
        Me.Label170.Left = 0.3961615!
        Me.Label170.Name = "Label170"
        Me.Label170.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: mid" &
    "dle"
        Me.Label170.Text = "上限月額調整(①②の内少ない数)"
        Me.Label170.Top = 4.750788!
        Me.Label170.Width = 1.052083!
        '
        'fldJgnCyo01_01
        '
        Me.fldJgnCyo01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgnCyo01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_01.CanGrow = False
        Me.fldJgnCyo01_01.Height = 0.1875!
        Me.fldJgnCyo01_01.Left = 1.448245!
        Me.fldJgnCyo01_01.MultiLine = False
        Me.fldJgnCyo01_01.Name = "fldJgnCyo01_01"
        Me.fldJgnCyo01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo01_01.Text = Nothing
        Me.fldJgnCyo01_01.Top = 4.750788!
        Me.fldJgnCyo01_01.Width = 0.1875818!
        '
        'fldJgnCyo01_02
        '
        Me.fldJgnCyo01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_02.CanGrow = False
        Me.fldJgnCyo01_02.Height = 0.1875!
        Me.fldJgnCyo01_02.Left = 1.625328!
        Me.fldJgnCyo01_02.MultiLine = False
        Me.fldJgnCyo01_02.Name = "fldJgnCyo01_02"
        Me.fldJgnCyo01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo01_02.Text = Nothing
        Me.fldJgnCyo01_02.Top = 4.750788!
        Me.fldJgnCyo01_02.Width = 0.1770833!
        '
        'fldJgnCyo01_03
        '
        Me.fldJgnCyo01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_03.CanGrow = False
        Me.fldJgnCyo01_03.Height = 0.1875!
        Me.fldJgnCyo01_03.Left = 1.802411!
        Me.fldJgnCyo01_03.MultiLine = False
        Me.fldJgnCyo01_03.Name = "fldJgnCyo01_03"
        Me.fldJgnCyo01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo01_03.Text = Nothing
        Me.fldJgnCyo01_03.Top = 4.750788!
        Me.fldJgnCyo01_03.Width = 0.1770833!
        '
        'fldJgnCyo01_04
        '
        Me.fldJgnCyo01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_04.CanGrow = False
        Me.fldJgnCyo01_04.Height = 0.1875!
        Me.fldJgnCyo01_04.Left = 1.979495!
        Me.fldJgnCyo01_04.MultiLine = False
        Me.fldJgnCyo01_04.Name = "fldJgnCyo01_04"
        Me.fldJgnCyo01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo01_04.Text = Nothing
        Me.fldJgnCyo01_04.Top = 4.750788!
        Me.fldJgnCyo01_04.Width = 0.1770833!
        '
        'fldJgnCyo01_05
        '
        Me.fldJgnCyo01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_05.CanGrow = False
        Me.fldJgnCyo01_05.Height = 0.1875!
        Me.fldJgnCyo01_05.Left = 2.156578!
        Me.fldJgnCyo01_05.MultiLine = False
        Me.fldJgnCyo01_05.Name = "fldJgnCyo01_05"
        Me.fldJgnCyo01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo01_05.Text = Nothing
        Me.fldJgnCyo01_05.Top = 4.750788!
        Me.fldJgnCyo01_05.Width = 0.1770833!
        '
        'fldJgnCyo01_06
        '
        Me.fldJgnCyo01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_06.CanGrow = False
        Me.fldJgnCyo01_06.Height = 0.1875!
        Me.fldJgnCyo01_06.Left = 2.333661!
        Me.fldJgnCyo01_06.MultiLine = False
        Me.fldJgnCyo01_06.Name = "fldJgnCyo01_06"
        Me.fldJgnCyo01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo01_06.Text = Nothing
        Me.fldJgnCyo01_06.Top = 4.750788!
        Me.fldJgnCyo01_06.Width = 0.1770833!
        '
        'fldJgnCyo02_01
        '
        Me.fldJgnCyo02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgnCyo02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_01.CanGrow = False
        Me.fldJgnCyo02_01.Height = 0.1875!
        Me.fldJgnCyo02_01.Left = 2.510745!
        Me.fldJgnCyo02_01.MultiLine = False
        Me.fldJgnCyo02_01.Name = "fldJgnCyo02_01"
        Me.fldJgnCyo02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo02_01.Text = Nothing
        Me.fldJgnCyo02_01.Top = 4.750788!
        Me.fldJgnCyo02_01.Width = 0.1876803!
        '
        'fldJgnCyo02_02
        '
        Me.fldJgnCyo02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_02.CanGrow = False
        Me.fldJgnCyo02_02.Height = 0.1875!
        Me.fldJgnCyo02_02.Left = 2.687828!
        Me.fldJgnCyo02_02.MultiLine = False
        Me.fldJgnCyo02_02.Name = "fldJgnCyo02_02"
        Me.fldJgnCyo02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo02_02.Text = Nothing
        Me.fldJgnCyo02_02.Top = 4.750788!
        Me.fldJgnCyo02_02.Width = 0.1770833!
        '
        'fldJgnCyo02_03
        '
        Me.fldJgnCyo02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_03.CanGrow = False
        Me.fldJgnCyo02_03.Height = 0.1875!
        Me.fldJgnCyo02_03.Left = 2.864911!
        Me.fldJgnCyo02_03.MultiLine = False
        Me.fldJgnCyo02_03.Name = "fldJgnCyo02_03"
        Me.fldJgnCyo02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo02_03.Text = Nothing
        Me.fldJgnCyo02_03.Top = 4.750788!
        Me.fldJgnCyo02_03.Width = 0.1770833!
        '
        'fldJgnCyo02_04
        '
        Me.fldJgnCyo02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_04.CanGrow = False
        Me.fldJgnCyo02_04.Height = 0.1875!
        Me.fldJgnCyo02_04.Left = 3.041995!
        Me.fldJgnCyo02_04.MultiLine = False
        Me.fldJgnCyo02_04.Name = "fldJgnCyo02_04"
        Me.fldJgnCyo02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo02_04.Text = Nothing
        Me.fldJgnCyo02_04.Top = 4.750788!
        Me.fldJgnCyo02_04.Width = 0.1770833!
        '
        'fldJgnCyo02_05
        '
        Me.fldJgnCyo02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_05.CanGrow = False
        Me.fldJgnCyo02_05.Height = 0.1875!
        Me.fldJgnCyo02_05.Left = 3.219078!
        Me.fldJgnCyo02_05.MultiLine = False
        Me.fldJgnCyo02_05.Name = "fldJgnCyo02_05"
        Me.fldJgnCyo02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo02_05.Text = Nothing
        Me.fldJgnCyo02_05.Top = 4.750788!
        Me.fldJgnCyo02_05.Width = 0.1770833!
        '
        'fldJgnCyo02_06
        '
        Me.fldJgnCyo02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_06.CanGrow = False
        Me.fldJgnCyo02_06.Height = 0.1875!
        Me.fldJgnCyo02_06.Left = 3.396161!
        Me.fldJgnCyo02_06.MultiLine = False
        Me.fldJgnCyo02_06.Name = "fldJgnCyo02_06"
        Me.fldJgnCyo02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo02_06.Text = Nothing
        Me.fldJgnCyo02_06.Top = 4.750788!
        Me.fldJgnCyo02_06.Width = 0.1770833!
        '
        'fldJgnCyo03_01
        '
        Me.fldJgnCyo03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgnCyo03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo03_01.CanGrow = False
        Me.fldJgnCyo03_01.Height = 0.1875!
        Me.fldJgnCyo03_01.Left = 3.573245!
        Me.fldJgnCyo03_01.MultiLine = False
        Me.fldJgnCyo03_01.Name = "fldJgnCyo03_01"
        Me.fldJgnCyo03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo03_01.Text = Nothing
        Me.fldJgnCyo03_01.Top = 4.750788!
        Me.fldJgnCyo03_01.Width = 0.1873851!
        '
        'fldJgnCyo03_02
        '
        Me.fldJgnCyo03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo03_02.CanGrow = False
        Me.fldJgnCyo03_02.Height = 0.1875!
        Me.fldJgnCyo03_02.Left = 3.750328!
        Me.fldJgnCyo03_02.MultiLine = False
        Me.fldJgnCyo03_02.Name = "fldJgnCyo03_02"
        Me.fldJgnCyo03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo03_02.Text = Nothing
        Me.fldJgnCyo03_02.Top = 4.750788!
        Me.fldJgnCyo03_02.Width = 0.1770833!
        '
        'fldJgnCyo03_03
        '
        Me.fldJgnCyo03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo03_03.CanGrow = False
        Me.fldJgnCyo03_03.Height = 0.1875!
        Me.fldJgnCyo03_03.Left = 3.927411!
        Me.fldJgnCyo03_03.MultiLine = False
        Me.fldJgnCyo03_03.Name = "fldJgnCyo03_03"
        Me.fldJgnCyo03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo03_03.Text = Nothing
        Me.fldJgnCyo03_03.Top = 4.750788!
        Me.fldJgnCyo03_03.Width = 0.1770833!
        '
        'fldJgnCyo03_04
        '
        Me.fldJgnCyo03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo03_04.CanGrow = False
        Me.fldJgnCyo03_04.Height = 0.1875!
        Me.fldJgnCyo03_04.Left = 4.104495!
        Me.fldJgnCyo03_04.MultiLine = False
        Me.fldJgnCyo03_04.Name = "fldJgnCyo03_04"
        Me.fldJgnCyo03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo03_04.Text = Nothing
        Me.fldJgnCyo03_04.Top = 4.750788!
        Me.fldJgnCyo03_04.Width = 0.1770833!
        '
        'fldJgnCyo03_05
        '
        Me.fldJgnCyo03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo03_05.CanGrow = False
        Me.fldJgnCyo03_05.Height = 0.1875!
        Me.fldJgnCyo03_05.Left = 4.281578!
        Me.fldJgnCyo03_05.MultiLine = False
        Me.fldJgnCyo03_05.Name = "fldJgnCyo03_05"
        Me.fldJgnCyo03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo03_05.Text = Nothing
        Me.fldJgnCyo03_05.Top = 4.750788!
        Me.fldJgnCyo03_05.Width = 0.1770833!
        '
        'fldJgnCyo03_06
        '
        Me.fldJgnCyo03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo03_06.CanGrow = False
        Me.fldJgnCyo03_06.Height = 0.1875!
        Me.fldJgnCyo03_06.Left = 4.458661!
        Me.fldJgnCyo03_06.MultiLine = False
        Me.fldJgnCyo03_06.Name = "fldJgnCyo03_06"
        Me.fldJgnCyo03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo03_06.Text = Nothing
        Me.fldJgnCyo03_06.Top = 4.750788!
        Me.fldJgnCyo03_06.Width = 0.1770833!
        '
        'fldJgnCyo04_01
        '
        Me.fldJgnCyo04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgnCyo04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo04_01.CanGrow = False
        Me.fldJgnCyo04_01.Height = 0.1875!
        Me.fldJgnCyo04_01.Left = 4.635745!
        Me.fldJgnCyo04_01.MultiLine = False
        Me.fldJgnCyo04_01.Name = "fldJgnCyo04_01"
        Me.fldJgnCyo04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo04_01.Text = Nothing
        Me.fldJgnCyo04_01.Top = 4.750788!
        Me.fldJgnCyo04_01.Width = 0.1874836!
        '
        'fldJgnCyo04_02
        '
        Me.fldJgnCyo04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo04_02.CanGrow = False
        Me.fldJgnCyo04_02.Height = 0.1875!
        Me.fldJgnCyo04_02.Left = 4.812828!
        Me.fldJgnCyo04_02.MultiLine = False
        Me.fldJgnCyo04_02.Name = "fldJgnCyo04_02"
        Me.fldJgnCyo04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo04_02.Text = Nothing
        Me.fldJgnCyo04_02.Top = 4.750788!
        Me.fldJgnCyo04_02.Width = 0.1770833!
        '
        'fldJgnCyo04_03
        '
        Me.fldJgnCyo04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo04_03.CanGrow = False
        Me.fldJgnCyo04_03.Height = 0.1875!
        Me.fldJgnCyo04_03.Left = 4.989911!
        Me.fldJgnCyo04_03.MultiLine = False
        Me.fldJgnCyo04_03.Name = "fldJgnCyo04_03"
        Me.fldJgnCyo04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo04_03.Text = Nothing
        Me.fldJgnCyo04_03.Top = 4.750788!
        Me.fldJgnCyo04_03.Width = 0.1770833!
        '
        'fldJgnCyo04_04
        '
        Me.fldJgnCyo04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo04_04.CanGrow = False
        Me.fldJgnCyo04_04.Height = 0.1875!
        Me.fldJgnCyo04_04.Left = 5.166995!
        Me.fldJgnCyo04_04.MultiLine = False
        Me.fldJgnCyo04_04.Name = "fldJgnCyo04_04"
        Me.fldJgnCyo04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo04_04.Text = Nothing
        Me.fldJgnCyo04_04.Top = 4.750788!
        Me.fldJgnCyo04_04.Width = 0.1770833!
        '
        'fldJgnCyo04_05
        '
        Me.fldJgnCyo04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo04_05.CanGrow = False
        Me.fldJgnCyo04_05.Height = 0.1875!
        Me.fldJgnCyo04_05.Left = 5.344078!
        Me.fldJgnCyo04_05.MultiLine = False
        Me.fldJgnCyo04_05.Name = "fldJgnCyo04_05"
        Me.fldJgnCyo04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo04_05.Text = Nothing
        Me.fldJgnCyo04_05.Top = 4.750788!
        Me.fldJgnCyo04_05.Width = 0.1770833!
        '
        'fldJgnCyo04_06
        '
        Me.fldJgnCyo04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo04_06.CanGrow = False
        Me.fldJgnCyo04_06.Height = 0.1875!
        Me.fldJgnCyo04_06.Left = 5.521161!
        Me.fldJgnCyo04_06.MultiLine = False
        Me.fldJgnCyo04_06.Name = "fldJgnCyo04_06"
        Me.fldJgnCyo04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo04_06.Text = Nothing
        Me.fldJgnCyo04_06.Top = 4.750788!
        Me.fldJgnCyo04_06.Width = 0.1770833!
        '
        'fldJgnCyoSum_01
        '
        Me.fldJgnCyoSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgnCyoSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_01.CanGrow = False
        Me.fldJgnCyoSum_01.Height = 0.1875!
        Me.fldJgnCyoSum_01.Left = 5.698245!
        Me.fldJgnCyoSum_01.MultiLine = False
        Me.fldJgnCyoSum_01.Name = "fldJgnCyoSum_01"
        Me.fldJgnCyoSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyoSum_01.Text = Nothing
        Me.fldJgnCyoSum_01.Top = 4.750788!
        Me.fldJgnCyoSum_01.Width = 0.1875823!
        '
        'fldJgnCyoSum_02
        '
        Me.fldJgnCyoSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_02.CanGrow = False
        Me.fldJgnCyoSum_02.Height = 0.1875!
        Me.fldJgnCyoSum_02.Left = 5.875328!
        Me.fldJgnCyoSum_02.MultiLine = False
        Me.fldJgnCyoSum_02.Name = "fldJgnCyoSum_02"
        Me.fldJgnCyoSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyoSum_02.Text = Nothing
        Me.fldJgnCyoSum_02.Top = 4.750788!
        Me.fldJgnCyoSum_02.Width = 0.1770833!
        '
        'fldJgnCyoSum_03
        '
        Me.fldJgnCyoSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_03.CanGrow = False
        Me.fldJgnCyoSum_03.Height = 0.1875!
        Me.fldJgnCyoSum_03.Left = 6.052411!
        Me.fldJgnCyoSum_03.MultiLine = False
        Me.fldJgnCyoSum_03.Name = "fldJgnCyoSum_03"
        Me.fldJgnCyoSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyoSum_03.Text = Nothing
        Me.fldJgnCyoSum_03.Top = 4.750788!
        Me.fldJgnCyoSum_03.Width = 0.1770833!
        '
        'fldJgnCyoSum_04
        '
        Me.fldJgnCyoSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_04.CanGrow = False
        Me.fldJgnCyoSum_04.Height = 0.1875!
        Me.fldJgnCyoSum_04.Left = 6.229495!
        Me.fldJgnCyoSum_04.MultiLine = False
        Me.fldJgnCyoSum_04.Name = "fldJgnCyoSum_04"
        Me.fldJgnCyoSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyoSum_04.Text = Nothing
        Me.fldJgnCyoSum_04.Top = 4.750788!
        Me.fldJgnCyoSum_04.Width = 0.1770833!
        '
        'fldJgnCyoSum_05
        '
        Me.fldJgnCyoSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_05.CanGrow = False
        Me.fldJgnCyoSum_05.Height = 0.1875!
        Me.fldJgnCyoSum_05.Left = 6.406578!
        Me.fldJgnCyoSum_05.MultiLine = False
        Me.fldJgnCyoSum_05.Name = "fldJgnCyoSum_05"
        Me.fldJgnCyoSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyoSum_05.Text = Nothing
        Me.fldJgnCyoSum_05.Top = 4.750788!
        Me.fldJgnCyoSum_05.Width = 0.1770833!
        '
        'fldJgnCyoSum_06
        '
        Me.fldJgnCyoSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgnCyoSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_06.CanGrow = False
        Me.fldJgnCyoSum_06.Height = 0.1875!
        Me.fldJgnCyoSum_06.Left = 6.583661!
        Me.fldJgnCyoSum_06.MultiLine = False
        Me.fldJgnCyoSum_06.Name = "fldJgnCyoSum_06"
        Me.fldJgnCyoSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyoSum_06.Text = Nothing
        Me.fldJgnCyoSum_06.Top = 4.750788!
        Me.fldJgnCyoSum_06.Width = 0.1770833!
        '
        'Label173
        '
        Me.Label173.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label173.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label173.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label173.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label173.Height = 0.1875!
        Me.Label173.HyperLink = Nothing
        Me.Label173.Left = 0.3961615!
        Me.Label173.Name = "Label173"
        Me.Label173.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: mid" &
    "dle"
        Me.Label173.Text = "調整後利用者負担額"
        Me.Label173.Top = 4.938288!
        Me.Label173.Width = 1.052083!
        '
        'Label174
        '
        Me.Label174.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label174.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label174.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label174.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label174.Height = 0.1875!
        Me.Label174.HyperLink = Nothing
        Me.Label174.Left = 0.3961615!
        Me.Label174.Name = "Label174"
        Me.Label174.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 6pt; text-align: center; vertical-align: mid" &
    "dle"
        Me.Label174.Text = "上限額管理後利用者負担額"
        Me.Label174.Top = 5.125788!
        Me.Label174.Width = 1.052083!
        '
        'Label186
        '
        Me.Label186.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label186.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label186.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label186.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label186.Height = 0.1875!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 0.3961615!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: mid" &
    "dle"
        Me.Label186.Text = "決定利用者負担額"
        Me.Label186.Top = 5.313288!
        Me.Label186.Width = 1.052083!
        '
        'Label189
        '
        Me.Label189.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label189.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label189.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label189.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label189.Height = 0.5625!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 0.3961615!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: mid" &
    "dle"
        Me.Label189.Text = "請 求 額"
        Me.Label189.Top = 5.500788!
        Me.Label189.Width = 0.1875!
        '
        'Label175
        '
        Me.Label175.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label175.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label175.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label175.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label175.Height = 0.1875!
        Me.Label175.HyperLink = Nothing
        Me.Label175.Left = 0.5836614!
        Me.Label175.Name = "Label175"
        Me.Label175.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: mid" &
    "dle"
        Me.Label175.Text = "給付費"
        Me.Label175.Top = 5.500788!
        Me.Label175.Width = 0.8645833!
        '
        'Label176
        '
        Me.Label176.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label176.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label176.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label176.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label176.Height = 0.1875!
        Me.Label176.HyperLink = Nothing
        Me.Label176.Left = 0.5836614!
        Me.Label176.Name = "Label176"
        Me.Label176.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: mid" &
    "dle"
        Me.Label176.Text = "特別対策費"
        Me.Label176.Top = 5.875788!
        Me.Label176.Width = 0.8645833!
        '
        'Label177
        '
        Me.Label177.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label177.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label177.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label177.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
    End Sub

End Class
