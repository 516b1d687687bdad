Option Strict Off
Option Explicit On
Imports DataDynamics.ActiveReports

Partial Public Class AReportSJ121_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        Me.fldKyfSky04_05.Border.TopStyle = BorderLineStyle.ThickSolid
        Me.fldKyfSky04_05.CanGrow = False
        Me.fldKyfSky04_05.Height = 0.1875!
        Me.fldKyfSky04_05.Left = 5.343291!
        Me.fldKyfSky04_05.MultiLine = False
        Me.fldKyfSky04_05.Name = "fldKyfSky04_05"
        Me.fldKyfSky04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfSky04_05.Text = Nothing
        Me.fldKyfSky04_05.Top = 4.365407!
        Me.fldKyfSky04_05.Width = 0.1770833!
        '
        'fldKyfSky04_06
        '
        Me.fldKyfSky04_06.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfSky04_06.Border.LeftStyle = BorderLineStyle.Solid
        Me.fldKyfSky04_06.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfSky04_06.Border.TopStyle = BorderLineStyle.ThickSolid
        Me.fldKyfSky04_06.CanGrow = False
        Me.fldKyfSky04_06.Height = 0.1875!
        Me.fldKyfSky04_06.Left = 5.520374!
        Me.fldKyfSky04_06.MultiLine = False
        Me.fldKyfSky04_06.Name = "fldKyfSky04_06"
        Me.fldKyfSky04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfSky04_06.Text = Nothing
        Me.fldKyfSky04_06.Top = 4.365407!
        Me.fldKyfSky04_06.Width = 0.1770833!
        '
        'Line18
        '
        Me.Line18.Height = 0.1875!
        Me.Line18.Left = 5.697458!
        Me.Line18.LineWeight = 2.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 4.365407!
        Me.Line18.Width = 0.177083!
        Me.Line18.X1 = 5.874541!
        Me.Line18.X2 = 5.697458!
        Me.Line18.Y1 = 4.365407!
        Me.Line18.Y2 = 4.552907!
        '
        'Line19
        '
        Me.Line19.Height = 0.1875!
        Me.Line19.Left = 5.874541!
        Me.Line19.LineWeight = 2.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 4.365407!
        Me.Line19.Width = 0.177083!
        Me.Line19.X1 = 6.051624!
        Me.Line19.X2 = 5.874541!
        Me.Line19.Y1 = 4.365407!
        Me.Line19.Y2 = 4.552907!
        '
        'Line20
        '
        Me.Line20.Height = 0.1875!
        Me.Line20.Left = 6.051624!
        Me.Line20.LineWeight = 2.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 4.365407!
        Me.Line20.Width = 0.177084!
        Me.Line20.X1 = 6.228708!
        Me.Line20.X2 = 6.051624!
        Me.Line20.Y1 = 4.365407!
        Me.Line20.Y2 = 4.552907!
        '
        'Line21
        '
        Me.Line21.Height = 0.1875!
        Me.Line21.Left = 6.228708!
        Me.Line21.LineWeight = 2.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 4.365407!
        Me.Line21.Width = 0.177083!
        Me.Line21.X1 = 6.405791!
        Me.Line21.X2 = 6.228708!
        Me.Line21.Y1 = 4.365407!
        Me.Line21.Y2 = 4.552907!
        '
        'Line22
        '
        Me.Line22.Height = 0.1875!
        Me.Line22.Left = 6.405791!
        Me.Line22.LineWeight = 2.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 4.365407!
        Me.Line22.Width = 0.177083!
        Me.Line22.X1 = 6.582874!
        Me.Line22.X2 = 6.405791!
        Me.Line22.Y1 = 4.365407!
        Me.Line22.Y2 = 4.552907!
        '
        'Line23
        '
        Me.Line23.Height = 0.1875!
        Me.Line23.Left = 6.582874!
        Me.Line23.LineWeight = 2.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 4.365407!
        Me.Line23.Width = 0.177084!
        Me.Line23.X1 = 6.759958!
        Me.Line23.X2 = 6.582874!
        Me.Line23.Y1 = 4.365407!
        Me.Line23.Y2 = 4.552907!
        '
        'Label157
        '
        Me.Label157.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label157.Border.LeftStyle = BorderLineStyle.ThickSolid
        Me.Label157.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label157.Border.TopStyle = BorderLineStyle.ThickSolid
        Me.Label157.Height = 0.1875!
        Me.Label157.HyperLink = Nothing
        Me.Label157.Left = 5.697458!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label157.Text = Nothing
        Me.Label157.Top = 4.365407!
        Me.Label157.Width = 0.1770833!
        '
        'Label158
        '
        Me.Label158.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label158.Border.LeftStyle = BorderLineStyle.Solid
        Me.Label158.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label158.Border.TopStyle = BorderLineStyle.ThickSolid
        Me.Label158.Height = 0.1875!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 5.874541!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label158.Text = Nothing
        Me.Label158.Top = 4.365407!
        Me.Label158.Width = 0.1770833!
        '
        'Label159
        '
        Me.Label159.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label159.Border.LeftStyle = BorderLineStyle.Solid
        Me.Label159.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label159.Border.TopStyle = BorderLineStyle.ThickSolid
        Me.Label159.Height = 0.1875!
        Me.Label159.HyperLink = Nothing
        Me.Label159.Left = 6.051624!
        Me.Label159.Name = "Label159"
        Me.Label159.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label159.Text = Nothing
        Me.Label159.Top = 4.365407!
        Me.Label159.Width = 0.1770833!
        '
        'Label160
        '
        Me.Label160.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label160.Border.LeftStyle = BorderLineStyle.Solid
        Me.Label160.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label160.Border.TopStyle = BorderLineStyle.ThickSolid
        Me.Label160.Height = 0.1875!
        Me.Label160.HyperLink = Nothing
        Me.Label160.Left = 6.228708!
        Me.Label160.Name = "Label160"
        Me.Label160.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label160.Text = Nothing
        Me.Label160.Top = 4.365407!
        Me.Label160.Width = 0.1770833!
        '
        'Label161
        '
        Me.Label161.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label161.Border.LeftStyle = BorderLineStyle.Solid
        Me.Label161.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label161.Border.TopStyle = BorderLineStyle.ThickSolid
        Me.Label161.Height = 0.1875!
        Me.Label161.HyperLink = Nothing
        Me.Label161.Left = 6.405791!
        Me.Label161.Name = "Label161"
        Me.Label161.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label161.Text = Nothing
        Me.Label161.Top = 4.365407!
        Me.Label161.Width = 0.1770833!
        '
        'Label162
        '
        Me.Label162.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label162.Border.LeftStyle = BorderLineStyle.Solid
        Me.Label162.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label162.Border.RightStyle = BorderLineStyle.ThickSolid
        Me.Label162.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label162.Border.TopStyle = BorderLineStyle.ThickSolid
        Me.Label162.Height = 0.1875!
        Me.Label162.HyperLink = Nothing
        Me.Label162.Left = 6.582874!
        Me.Label162.Name = "Label162"
        Me.Label162.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label162.Text = Nothing
        Me.Label162.Top = 4.365407!
        Me.Label162.Width = 0.1770833!
        '
        'Label163
        '
        Me.Label163.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label163.Border.LeftStyle = BorderLineStyle.Solid
        Me.Label163.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label163.Border.TopStyle = BorderLineStyle.Solid
        Me.Label163.Height = 0.1875!
        Me.Label163.HyperLink = Nothing
        Me.Label163.Left = 0.7912074!
        Me.Label163.Name = "Label163"
        Me.Label163.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 6pt; text-align: center; vertical-align: middle"
        Me.Label163.Text = "利用者負担額②"
        Me.Label163.Top = 4.552907!
        Me.Label163.Width = 0.65625!
        '
        'fldKyfRyoFtn01_01
        '
        Me.fldKyfRyoFtn01_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn01_01.Border.LeftStyle = BorderLineStyle.ThickSolid
        Me.fldKyfRyoFtn01_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn01_01.Border.TopStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_01.CanGrow = False
        Me.fldKyfRyoFtn01_01.Height = 0.1875!
        Me.fldKyfRyoFtn01_01.Left = 1.447458!
        Me.fldKyfRyoFtn01_01.MultiLine = False
        Me.fldKyfRyoFtn01_01.Name = "fldKyfRyoFtn01_01"
        Me.fldKyfRyoFtn01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn01_01.Text = Nothing
        Me.fldKyfRyoFtn01_01.Top = 4.552907!
        Me.fldKyfRyoFtn01_01.Width = 0.1875815!
        '
        'fldKyfRyoFtn01_02
        '
        Me.fldKyfRyoFtn01_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn01_02.Border.LeftStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn01_02.Border.TopStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_02.CanGrow = False
        Me.fldKyfRyoFtn01_02.Height = 0.1875!
        Me.fldKyfRyoFtn01_02.Left = 1.624541!
        Me.fldKyfRyoFtn01_02.MultiLine = False
        Me.fldKyfRyoFtn01_02.Name = "fldKyfRyoFtn01_02"
        Me.fldKyfRyoFtn01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn01_02.Text = Nothing
        Me.fldKyfRyoFtn01_02.Top = 4.552907!
        Me.fldKyfRyoFtn01_02.Width = 0.1770833!
        '
        'fldKyfRyoFtn01_03
        '
        Me.fldKyfRyoFtn01_03.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn01_03.Border.LeftStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_03.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn01_03.Border.TopStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_03.CanGrow = False
        Me.fldKyfRyoFtn01_03.Height = 0.1875!
        Me.fldKyfRyoFtn01_03.Left = 1.801624!
        Me.fldKyfRyoFtn01_03.MultiLine = False
        Me.fldKyfRyoFtn01_03.Name = "fldKyfRyoFtn01_03"
        Me.fldKyfRyoFtn01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn01_03.Text = Nothing
        Me.fldKyfRyoFtn01_03.Top = 4.552907!
        Me.fldKyfRyoFtn01_03.Width = 0.1770833!
        '
        'fldKyfRyoFtn01_04
        '
        Me.fldKyfRyoFtn01_04.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn01_04.Border.LeftStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_04.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn01_04.Border.TopStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_04.CanGrow = False
        Me.fldKyfRyoFtn01_04.Height = 0.1875!
        Me.fldKyfRyoFtn01_04.Left = 1.978708!
        Me.fldKyfRyoFtn01_04.MultiLine = False
        Me.fldKyfRyoFtn01_04.Name = "fldKyfRyoFtn01_04"
        Me.fldKyfRyoFtn01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn01_04.Text = Nothing
        Me.fldKyfRyoFtn01_04.Top = 4.552907!
        Me.fldKyfRyoFtn01_04.Width = 0.1770833!
        '
        'fldKyfRyoFtn01_05
        '
        Me.fldKyfRyoFtn01_05.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn01_05.Border.LeftStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_05.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn01_05.Border.TopStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_05.CanGrow = False
        Me.fldKyfRyoFtn01_05.Height = 0.1875!
        Me.fldKyfRyoFtn01_05.Left = 2.155791!
        Me.fldKyfRyoFtn01_05.MultiLine = False
        Me.fldKyfRyoFtn01_05.Name = "fldKyfRyoFtn01_05"
        Me.fldKyfRyoFtn01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn01_05.Text = Nothing
        Me.fldKyfRyoFtn01_05.Top = 4.552907!
        Me.fldKyfRyoFtn01_05.Width = 0.1770833!
        '
        'fldKyfRyoFtn01_06
        '
        Me.fldKyfRyoFtn01_06.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn01_06.Border.LeftStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_06.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn01_06.Border.TopStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_06.CanGrow = False
        Me.fldKyfRyoFtn01_06.Height = 0.1875!
        Me.fldKyfRyoFtn01_06.Left = 2.332874!
        Me.fldKyfRyoFtn01_06.MultiLine = False
        Me.fldKyfRyoFtn01_06.Name = "fldKyfRyoFtn01_06"
        Me.fldKyfRyoFtn01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn01_06.Text = Nothing
        Me.fldKyfRyoFtn01_06.Top = 4.552907!
        Me.fldKyfRyoFtn01_06.Width = 0.1770833!
        '
        'fldKyfRyoFtn02_01
        '
        Me.fldKyfRyoFtn02_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn02_01.Border.LeftStyle = BorderLineStyle.ThickSolid
        Me.fldKyfRyoFtn02_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn02_01.Border.TopStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_01.CanGrow = False
        Me.fldKyfRyoFtn02_01.Height = 0.1875!
        Me.fldKyfRyoFtn02_01.Left = 2.509958!
        Me.fldKyfRyoFtn02_01.MultiLine = False
        Me.fldKyfRyoFtn02_01.Name = "fldKyfRyoFtn02_01"
        Me.fldKyfRyoFtn02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn02_01.Text = Nothing
        Me.fldKyfRyoFtn02_01.Top = 4.552907!
        Me.fldKyfRyoFtn02_01.Width = 0.1876801!
        '
        'fldKyfRyoFtn02_02
        '
        Me.fldKyfRyoFtn02_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn02_02.Border.LeftStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn02_02.Border.TopStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_02.CanGrow = False
        Me.fldKyfRyoFtn02_02.Height = 0.1875!
        Me.fldKyfRyoFtn02_02.Left = 2.687041!
        Me.fldKyfRyoFtn02_02.MultiLine = False
        Me.fldKyfRyoFtn02_02.Name = "fldKyfRyoFtn02_02"
        Me.fldKyfRyoFtn02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn02_02.Text = Nothing
        Me.fldKyfRyoFtn02_02.Top = 4.552907!
        Me.fldKyfRyoFtn02_02.Width = 0.1770833!
        '
        'fldKyfRyoFtn02_03
        '
        Me.fldKyfRyoFtn02_03.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn02_03.Border.LeftStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_03.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn02_03.Border.TopStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_03.CanGrow = False
        Me.fldKyfRyoFtn02_03.Height = 0.1875!
        Me.fldKyfRyoFtn02_03.Left = 2.864124!
        Me.fldKyfRyoFtn02_03.MultiLine = False
        Me.fldKyfRyoFtn02_03.Name = "fldKyfRyoFtn02_03"
        Me.fldKyfRyoFtn02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn02_03.Text = Nothing
        Me.fldKyfRyoFtn02_03.Top = 4.552907!
        Me.fldKyfRyoFtn02_03.Width = 0.1770833!
        '
        'fldKyfRyoFtn02_04
        '
        Me.fldKyfRyoFtn02_04.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn02_04.Border.LeftStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_04.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn02_04.Border.TopStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_04.CanGrow = False
        Me.fldKyfRyoFtn02_04.Height = 0.1875!
        Me.fldKyfRyoFtn02_04.Left = 3.041208!
        Me.fldKyfRyoFtn02_04.MultiLine = False
        Me.fldKyfRyoFtn02_04.Name = "fldKyfRyoFtn02_04"
        Me.fldKyfRyoFtn02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn02_04.Text = Nothing
        Me.fldKyfRyoFtn02_04.Top = 4.552907!
        Me.fldKyfRyoFtn02_04.Width = 0.1770833!
        '
        'fldKyfRyoFtn02_05
        '
        Me.fldKyfRyoFtn02_05.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn02_05.Border.LeftStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_05.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn02_05.Border.TopStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_05.CanGrow = False
        Me.fldKyfRyoFtn02_05.Height = 0.1875!
        Me.fldKyfRyoFtn02_05.Left = 3.218291!
        Me.fldKyfRyoFtn02_05.MultiLine = False
        Me.fldKyfRyoFtn02_05.Name = "fldKyfRyoFtn02_05"
        Me.fldKyfRyoFtn02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn02_05.Text = Nothing
        Me.fldKyfRyoFtn02_05.Top = 4.552907!
        Me.fldKyfRyoFtn02_05.Width = 0.1770833!
        '
        'fldKyfRyoFtn02_06
        '
        Me.fldKyfRyoFtn02_06.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn02_06.Border.LeftStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_06.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn02_06.Border.TopStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_06.CanGrow = False
        Me.fldKyfRyoFtn02_06.Height = 0.1875!
        Me.fldKyfRyoFtn02_06.Left = 3.395374!
        Me.fldKyfRyoFtn02_06.MultiLine = False
        Me.fldKyfRyoFtn02_06.Name = "fldKyfRyoFtn02_06"
        Me.fldKyfRyoFtn02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn02_06.Text = Nothing
        Me.fldKyfRyoFtn02_06.Top = 4.552907!
        Me.fldKyfRyoFtn02_06.Width = 0.1770833!
        '
        'fldKyfRyoFtn03_01
        '
        Me.fldKyfRyoFtn03_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn03_01.Border.LeftStyle = BorderLineStyle.ThickSolid
        Me.fldKyfRyoFtn03_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn03_01.Border.TopStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_01.CanGrow = False
        Me.fldKyfRyoFtn03_01.Height = 0.1875!
        Me.fldKyfRyoFtn03_01.Left = 3.572458!
        Me.fldKyfRyoFtn03_01.MultiLine = False
        Me.fldKyfRyoFtn03_01.Name = "fldKyfRyoFtn03_01"
        Me.fldKyfRyoFtn03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn03_01.Text = Nothing
        Me.fldKyfRyoFtn03_01.Top = 4.552907!
        Me.fldKyfRyoFtn03_01.Width = 0.1873849!
        '
        'fldKyfRyoFtn03_02
        '
        Me.fldKyfRyoFtn03_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn03_02.Border.LeftStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn03_02.Border.TopStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_02.CanGrow = False
        Me.fldKyfRyoFtn03_02.Height = 0.1875!
        Me.fldKyfRyoFtn03_02.Left = 3.749541!
        Me.fldKyfRyoFtn03_02.MultiLine = False
        Me.fldKyfRyoFtn03_02.Name = "fldKyfRyoFtn03_02"
        Me.fldKyfRyoFtn03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn03_02.Text = Nothing
        Me.fldKyfRyoFtn03_02.Top = 4.552907!
        Me.fldKyfRyoFtn03_02.Width = 0.1770833!
        '
        'fldKyfRyoFtn03_03
        '
        Me.fldKyfRyoFtn03_03.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn03_03.Border.LeftStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_03.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn03_03.Border.TopStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_03.CanGrow = False
        Me.fldKyfRyoFtn03_03.Height = 0.1875!
        Me.fldKyfRyoFtn03_03.Left = 3.926624!
        Me.fldKyfRyoFtn03_03.MultiLine = False
        Me.fldKyfRyoFtn03_03.Name = "fldKyfRyoFtn03_03"
        Me.fldKyfRyoFtn03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn03_03.Text = Nothing
        Me.fldKyfRyoFtn03_03.Top = 4.552907!
        Me.fldKyfRyoFtn03_03.Width = 0.1770833!
        '
        'fldKyfRyoFtn03_04
        '
        Me.fldKyfRyoFtn03_04.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn03_04.Border.LeftStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_04.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn03_04.Border.TopStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_04.CanGrow = False
        Me.fldKyfRyoFtn03_04.Height = 0.1875!
        Me.fldKyfRyoFtn03_04.Left = 4.103708!
        Me.fldKyfRyoFtn03_04.MultiLine = False
        Me.fldKyfRyoFtn03_04.Name = "fldKyfRyoFtn03_04"
        Me.fldKyfRyoFtn03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn03_04.Text = Nothing
        Me.fldKyfRyoFtn03_04.Top = 4.552907!
        Me.fldKyfRyoFtn03_04.Width = 0.1770833!
        '
        'fldKyfRyoFtn03_05
        '
        Me.fldKyfRyoFtn03_05.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn03_05.Border.LeftStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_05.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn03_05.Border.TopStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_05.CanGrow = False
        Me.fldKyfRyoFtn03_05.Height = 0.1875!
        Me.fldKyfRyoFtn03_05.Left = 4.280791!
        Me.fldKyfRyoFtn03_05.MultiLine = False
        Me.fldKyfRyoFtn03_05.Name = "fldKyfRyoFtn03_05"
        Me.fldKyfRyoFtn03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn03_05.Text = Nothing
        Me.fldKyfRyoFtn03_05.Top = 4.552907!
        Me.fldKyfRyoFtn03_05.Width = 0.1770833!
        '
        'fldKyfRyoFtn03_06
        '
        Me.fldKyfRyoFtn03_06.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn03_06.Border.LeftStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_06.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn03_06.Border.TopStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_06.CanGrow = False
        Me.fldKyfRyoFtn03_06.Height = 0.1875!
        Me.fldKyfRyoFtn03_06.Left = 4.457874!
        Me.fldKyfRyoFtn03_06.MultiLine = False
        Me.fldKyfRyoFtn03_06.Name = "fldKyfRyoFtn03_06"
        Me.fldKyfRyoFtn03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn03_06.Text = Nothing
        Me.fldKyfRyoFtn03_06.Top = 4.552907!
        Me.fldKyfRyoFtn03_06.Width = 0.1770833!
        '
        'fldKyfRyoFtn04_01
        '
        Me.fldKyfRyoFtn04_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn04_01.Border.LeftStyle = BorderLineStyle.ThickSolid
        Me.fldKyfRyoFtn04_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn04_01.Border.TopStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn04_01.CanGrow = False
        Me.fldKyfRyoFtn04_01.Height = 0.1875!
        Me.fldKyfRyoFtn04_01.Left = 4.634958!
        Me.fldKyfRyoFtn04_01.MultiLine = False
        Me.fldKyfRyoFtn04_01.Name = "fldKyfRyoFtn04_01"
        Me.fldKyfRyoFtn04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn04_01.Text = Nothing
        Me.fldKyfRyoFtn04_01.Top = 4.552907!
        Me.fldKyfRyoFtn04_01.Width = 0.1874831!
        '
        'fldKyfRyoFtn04_02
        '
        Me.fldKyfRyoFtn04_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn04_02.Border.LeftStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn04_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn04_02.Border.TopStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn04_02.CanGrow = False
        Me.fldKyfRyoFtn04_02.Height = 0.1875!
        Me.fldKyfRyoFtn04_02.Left = 4.812041!
        Me.fldKyfRyoFtn04_02.MultiLine = False
        Me.fldKyfRyoFtn04_02.Name = "fldKyfRyoFtn04_02"
        Me.fldKyfRyoFtn04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn04_02.Text = Nothing
        Me.fldKyfRyoFtn04_02.Top = 4.552907!
        Me.fldKyfRyoFtn04_02.Width = 0.1770833!
        '
        'fldKyfRyoFtn04_03
        '
        Me.fldKyfRyoFtn04_03.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn04_03.Border.LeftStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn04_03.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn04_03.Border.TopStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn04_03.CanGrow = False
        Me.fldKyfRyoFtn04_03.Height = 0.1875!
        Me.fldKyfRyoFtn04_03.Left = 4.989124!
        Me.fldKyfRyoFtn04_03.MultiLine = False
        Me.fldKyfRyoFtn04_03.Name = "fldKyfRyoFtn04_03"
        Me.fldKyfRyoFtn04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn04_03.Text = Nothing
        Me.fldKyfRyoFtn04_03.Top = 4.552907!
        Me.fldKyfRyoFtn04_03.Width = 0.1770833!
        '
        'fldKyfRyoFtn04_04
        '
        Me.fldKyfRyoFtn04_04.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn04_04.Border.LeftStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn04_04.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn04_04.Border.TopStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn04_04.CanGrow = False
        Me.fldKyfRyoFtn04_04.Height = 0.1875!
        Me.fldKyfRyoFtn04_04.Left = 5.166208!
        Me.fldKyfRyoFtn04_04.MultiLine = False
        Me.fldKyfRyoFtn04_04.Name = "fldKyfRyoFtn04_04"
        Me.fldKyfRyoFtn04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn04_04.Text = Nothing
        Me.fldKyfRyoFtn04_04.Top = 4.552907!
        Me.fldKyfRyoFtn04_04.Width = 0.1770833!
        '
        'fldKyfRyoFtn04_05
        '
        Me.fldKyfRyoFtn04_05.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn04_05.Border.LeftStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn04_05.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn04_05.Border.TopStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn04_05.CanGrow = False
        Me.fldKyfRyoFtn04_05.Height = 0.1875!
        Me.fldKyfRyoFtn04_05.Left = 5.343291!
        Me.fldKyfRyoFtn04_05.MultiLine = False
        Me.fldKyfRyoFtn04_05.Name = "fldKyfRyoFtn04_05"
        Me.fldKyfRyoFtn04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn04_05.Text = Nothing
        Me.fldKyfRyoFtn04_05.Top = 4.552907!
        Me.fldKyfRyoFtn04_05.Width = 0.1770833!
        '
        'fldKyfRyoFtn04_06
        '
        Me.fldKyfRyoFtn04_06.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn04_06.Border.LeftStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn04_06.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfRyoFtn04_06.Border.TopStyle = BorderLineStyle.Solid
        Me.fldKyfRyoFtn04_06.CanGrow = False
        Me.fldKyfRyoFtn04_06.Height = 0.1875!
        Me.fldKyfRyoFtn04_06.Left = 5.520374!
        Me.fldKyfRyoFtn04_06.MultiLine = False
        Me.fldKyfRyoFtn04_06.Name = "fldKyfRyoFtn04_06"
        Me.fldKyfRyoFtn04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfRyoFtn04_06.Text = Nothing
        Me.fldKyfRyoFtn04_06.Top = 4.552907!
        Me.fldKyfRyoFtn04_06.Width = 0.1770833!
        '
        'Line24
        '
        Me.Line24.Height = 0.1875!
        Me.Line24.Left = 5.874541!
        Me.Line24.LineWeight = 2.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 4.552907!
        Me.Line24.Width = 0.177083!
        Me.Line24.X1 = 6.051624!
        Me.Line24.X2 = 5.874541!
        Me.Line24.Y1 = 4.552907!
        Me.Line24.Y2 = 4.740407!
        '
        'Line25
        '
        Me.Line25.Height = 0.1875!
        Me.Line25.Left = 6.051624!
        Me.Line25.LineWeight = 2.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Top = 4.552907!
        Me.Line25.Width = 0.177084!
        Me.Line25.X1 = 6.228708!
        Me.Line25.X2 = 6.051624!
        Me.Line25.Y1 = 4.552907!
        Me.Line25.Y2 = 4.740407!
        '
        'Line26
        '
        Me.Line26.Height = 0.1875!
        Me.Line26.Left = 6.228708!
        Me.Line26.LineWeight = 2.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Top = 4.552907!
        Me.Line26.Width = 0.177083!
        Me.Line26.X1 = 6.405791!
        Me.Line26.X2 = 6.228708!
        Me.Line26.Y1 = 4.552907!
        Me.Line26.Y2 = 4.740407!
        '
        'Line27
        '
        Me.Line27.Height = 0.1875!
        Me.Line27.Left = 6.405791!
        Me.Line27.LineWeight = 2.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Top = 4.552907!
        Me.Line27.Width = 0.177083!
        Me.Line27.X1 = 6.582874!
        Me.Line27.X2 = 6.405791!
        Me.Line27.Y1 = 4.552907!
        Me.Line27.Y2 = 4.740407!
        '
        'Line28
        '
        Me.Line28.Height = 0.1875!
        Me.Line28.Left = 6.582874!
        Me.Line28.LineWeight = 2.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Top = 4.552907!
        Me.Line28.Width = 0.177084!
        Me.Line28.X1 = 6.759958!
        Me.Line28.X2 = 6.582874!
        Me.Line28.Y1 = 4.552907!
        Me.Line28.Y2 = 4.740407!
        '
        'Label164
        '
        Me.Label164.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label164.Border.LeftStyle = BorderLineStyle.ThickSolid
        Me.Label164.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label164.Border.TopStyle = BorderLineStyle.Solid
        Me.Label164.Height = 0.1875!
        Me.Label164.HyperLink = Nothing
        Me.Label164.Left = 5.697458!
        Me.Label164.Name = "Label164"
        Me.Label164.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label164.Text = Nothing
        Me.Label164.Top = 4.552907!
        Me.Label164.Width = 0.1770833!
        '
        'Label165
        '
        Me.Label165.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label165.Border.LeftStyle = BorderLineStyle.Solid
        Me.Label165.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label165.Border.TopStyle = BorderLineStyle.Solid
        Me.Label165.Height = 0.1875!
        Me.Label165.HyperLink = Nothing
        Me.Label165.Left = 5.874541!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label165.Text = Nothing
        Me.Label165.Top = 4.552907!
        Me.Label165.Width = 0.1770833!
        '
        'Label166
        '
        Me.Label166.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label166.Border.LeftStyle = BorderLineStyle.Solid
        Me.Label166.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label166.Border.TopStyle = BorderLineStyle.Solid
        Me.Label166.Height = 0.1875!
        Me.Label166.HyperLink = Nothing
        Me.Label166.Left = 6.051624!
        Me.Label166.Name = "Label166"
        Me.Label166.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label166.Text = Nothing
        Me.Label166.Top = 4.552907!
        Me.Label166.Width = 0.1770833!
        '
        'Label167
        '
        Me.Label167.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label167.Border.LeftStyle = BorderLineStyle.Solid
        Me.Label167.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label167.Border.TopStyle = BorderLineStyle.Solid
        Me.Label167.Height = 0.1875!
        Me.Label167.HyperLink = Nothing
        Me.Label167.Left = 6.228708!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label167.Text = Nothing
        Me.Label167.Top = 4.552907!
        Me.Label167.Width = 0.1770833!
        '
        'Label168
        '
        Me.Label168.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label168.Border.LeftStyle = BorderLineStyle.Solid
        Me.Label168.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label168.Border.TopStyle = BorderLineStyle.Solid
        Me.Label168.Height = 0.1875!
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 6.405791!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label168.Text = Nothing
        Me.Label168.Top = 4.552907!
        Me.Label168.Width = 0.1770833!
        '
        'Label169
        '
        Me.Label169.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label169.Border.LeftStyle = BorderLineStyle.Solid
        Me.Label169.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label169.Border.RightStyle = BorderLineStyle.ThickSolid
        Me.Label169.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label169.Border.TopStyle = BorderLineStyle.Solid
        Me.Label169.Height = 0.1875!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 6.582874!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label169.Text = Nothing
        Me.Label169.Top = 4.552907!
        Me.Label169.Width = 0.1770833!
        '
        'Line29
        '
        Me.Line29.Height = 0.1875!
        Me.Line29.Left = 5.697458!
        Me.Line29.LineWeight = 2.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Top = 4.552907!
        Me.Line29.Width = 0.177083!
        Me.Line29.X1 = 5.874541!
        Me.Line29.X2 = 5.697458!
        Me.Line29.Y1 = 4.552907!
        Me.Line29.Y2 = 4.740407!
        '
        'Label170
        '
        Me.Label170.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label170.Border.LeftStyle = BorderLineStyle.ThickSolid
        Me.Label170.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label170.Border.TopStyle = BorderLineStyle.Solid
        Me.Label170.Height = 0.1875!
        Me.Label170.HyperLink = Nothing
        Me.Label170.Left = 0.395374!
        Me.Label170.Name = "Label170"
        Me.Label170.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label170.Text = "上限月額調整(①②の内少ない数)"
        Me.Label170.Top = 4.740407!
        Me.Label170.Width = 1.052083!
        '
        'fldJgnCyo01_01
        '
        Me.fldJgnCyo01_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldJgnCyo01_01.Border.LeftStyle = BorderLineStyle.ThickSolid
        Me.fldJgnCyo01_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
    End Sub

End Class
