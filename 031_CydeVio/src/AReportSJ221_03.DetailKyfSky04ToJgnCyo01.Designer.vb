Partial Public Class AReportSJ221_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()

        Me.fldKyfSky04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky04_06.CanGrow = False
        Me.fldKyfSky04_06.Height = 0.1875!
        Me.fldKyfSky04_06.Left = 5.521063!
        Me.fldKyfSky04_06.MultiLine = False
        Me.fldKyfSky04_06.Name = "fldKyfSky04_06"
        Me.fldKyfSky04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldKyfSky04_06.Text = Nothing
        Me.fldKyfSky04_06.Top = 4.188288!
        Me.fldKyfSky04_06.Width = 0.1770833!
        '
        'Line18
        '
        Me.Line18.Height = 0.1875!
        Me.Line18.Left = 5.698147!
        Me.Line18.LineWeight = 2.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 4.188288!
        Me.Line18.Width = 0.177083!
        Me.Line18.X1 = 5.87523!
        Me.Line18.X2 = 5.698147!
        Me.Line18.Y1 = 4.188288!
        Me.Line18.Y2 = 4.375788!
        '
        'Line19
        '
        Me.Line19.Height = 0.1875!
        Me.Line19.Left = 5.87523!
        Me.Line19.LineWeight = 2.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 4.188288!
        Me.Line19.Width = 0.177083!
        Me.Line19.X1 = 6.052313!
        Me.Line19.X2 = 5.87523!
        Me.Line19.Y1 = 4.188288!
        Me.Line19.Y2 = 4.375788!
        '
        'Line20
        '
        Me.Line20.Height = 0.1875!
        Me.Line20.Left = 6.052313!
        Me.Line20.LineWeight = 2.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 4.188288!
        Me.Line20.Width = 0.177084!
        Me.Line20.X1 = 6.229397!
        Me.Line20.X2 = 6.052313!
        Me.Line20.Y1 = 4.188288!
        Me.Line20.Y2 = 4.375788!
        '
        'Line21
        '
        Me.Line21.Height = 0.1875!
        Me.Line21.Left = 6.229397!
        Me.Line21.LineWeight = 2.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 4.188288!
        Me.Line21.Width = 0.177083!
        Me.Line21.X1 = 6.40648!
        Me.Line21.X2 = 6.229397!
        Me.Line21.Y1 = 4.188288!
        Me.Line21.Y2 = 4.375788!
        '
        'Line22
        '
        Me.Line22.Height = 0.1875!
        Me.Line22.Left = 6.40648!
        Me.Line22.LineWeight = 2.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 4.188288!
        Me.Line22.Width = 0.177083!
        Me.Line22.X1 = 6.583563!
        Me.Line22.X2 = 6.40648!
        Me.Line22.Y1 = 4.188288!
        Me.Line22.Y2 = 4.375788!
        '
        'Line23
        '
        Me.Line23.Height = 0.1875!
        Me.Line23.Left = 6.583563!
        Me.Line23.LineWeight = 2.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 4.188288!
        Me.Line23.Width = 0.177084!
        Me.Line23.X1 = 6.760647!
        Me.Line23.X2 = 6.583563!
        Me.Line23.Y1 = 4.188288!
        Me.Line23.Y2 = 4.375788!
        '
        'Label157
        '
        Me.Label157.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label157.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label157.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label157.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label157.Height = 0.1875!
        Me.Label157.HyperLink = Nothing
        Me.Label157.Left = 5.698147!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle" &
    ""
        Me.Label157.Text = Nothing
        Me.Label157.Top = 4.188288!
        Me.Label157.Width = 0.1770833!
        '
        'Label158
        '
        Me.Label158.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label158.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label158.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label158.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label158.Height = 0.1875!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 5.87523!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle" &
    ""
        Me.Label158.Text = Nothing
        Me.Label158.Top = 4.188288!
        Me.Label158.Width = 0.1770833!
        '
        'Label159
        '
        Me.Label159.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label159.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label159.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label159.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label159.Height = 0.1875!
        Me.Label159.HyperLink = Nothing
        Me.Label159.Left = 6.052313!
        Me.Label159.Name = "Label159"
        Me.Label159.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle" &
    ""
        Me.Label159.Text = Nothing
        Me.Label159.Top = 4.188288!
        Me.Label159.Width = 0.1770833!
        '
        'Label160
        '
        Me.Label160.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label160.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label160.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label160.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label160.Height = 0.1875!
        Me.Label160.HyperLink = Nothing
        Me.Label160.Left = 6.229397!
        Me.Label160.Name = "Label160"
        Me.Label160.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle" &
    ""
        Me.Label160.Text = Nothing
        Me.Label160.Top = 4.188288!
        Me.Label160.Width = 0.1770833!
        '
        'Label161
        '
        Me.Label161.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label161.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label161.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label161.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label161.Height = 0.1875!
        Me.Label161.HyperLink = Nothing
        Me.Label161.Left = 6.40648!
        Me.Label161.Name = "Label161"
        Me.Label161.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle" &
    ""
        Me.Label161.Text = Nothing
        Me.Label161.Top = 4.188288!
        Me.Label161.Width = 0.1770833!
        '
        'Label162
        '
        Me.Label162.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label162.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label162.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label162.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label162.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label162.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label162.Height = 0.1875!
        Me.Label162.HyperLink = Nothing
        Me.Label162.Left = 6.583563!
        Me.Label162.Name = "Label162"
        Me.Label162.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle" &
    ""
        Me.Label162.Text = Nothing
        Me.Label162.Top = 4.188288!
        Me.Label162.Width = 0.1770833!
        '
        'Label163
        '
        Me.Label163.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label163.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label163.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label163.Height = 0.1875!
        Me.Label163.HyperLink = Nothing
        Me.Label163.Left = 0.396063!
        Me.Label163.Name = "Label163"
        Me.Label163.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle" &
    ""
        Me.Label163.Text = "利用者負担額②"
        Me.Label163.Top = 4.375788!
        Me.Label163.Width = 1.052083!
        '
        'fldKyfRyoFtn01_01
        '
        Me.fldKyfRyoFtn01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfRyoFtn01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_01.CanGrow = False
        Me.fldKyfRyoFtn01_01.Height = 0.1875!
        Me.fldKyfRyoFtn01_01.Left = 1.448147!
        Me.fldKyfRyoFtn01_01.MultiLine = False
        Me.fldKyfRyoFtn01_01.Name = "fldKyfRyoFtn01_01"
        Me.fldKyfRyoFtn01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldKyfRyoFtn01_01.Text = Nothing
        Me.fldKyfRyoFtn01_01.Top = 4.375788!
        Me.fldKyfRyoFtn01_01.Width = 0.1875818!
        '
        'fldKyfRyoFtn01_02
        '
        Me.fldKyfRyoFtn01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_02.CanGrow = False
        Me.fldKyfRyoFtn01_02.Height = 0.1875!
        Me.fldKyfRyoFtn01_02.Left = 1.625229!
        Me.fldKyfRyoFtn01_02.MultiLine = False
        Me.fldKyfRyoFtn01_02.Name = "fldKyfRyoFtn01_02"
        Me.fldKyfRyoFtn01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldKyfRyoFtn01_02.Text = Nothing
        Me.fldKyfRyoFtn01_02.Top = 4.375788!
        Me.fldKyfRyoFtn01_02.Width = 0.1770833!
        '
        'fldKyfRyoFtn01_03
        '
        Me.fldKyfRyoFtn01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_03.CanGrow = False
        Me.fldKyfRyoFtn01_03.Height = 0.1875!
        Me.fldKyfRyoFtn01_03.Left = 1.802312!
        Me.fldKyfRyoFtn01_03.MultiLine = False
        Me.fldKyfRyoFtn01_03.Name = "fldKyfRyoFtn01_03"
        Me.fldKyfRyoFtn01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldKyfRyoFtn01_03.Text = Nothing
        Me.fldKyfRyoFtn01_03.Top = 4.375788!
        Me.fldKyfRyoFtn01_03.Width = 0.1770833!
        '
        'fldKyfRyoFtn01_04
        '
        Me.fldKyfRyoFtn01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_04.CanGrow = False
        Me.fldKyfRyoFtn01_04.Height = 0.1875!
        Me.fldKyfRyoFtn01_04.Left = 1.979397!
        Me.fldKyfRyoFtn01_04.MultiLine = False
        Me.fldKyfRyoFtn01_04.Name = "fldKyfRyoFtn01_04"
        Me.fldKyfRyoFtn01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldKyfRyoFtn01_04.Text = Nothing
        Me.fldKyfRyoFtn01_04.Top = 4.375788!
        Me.fldKyfRyoFtn01_04.Width = 0.1770833!
        '
        'fldKyfRyoFtn01_05
        '
        Me.fldKyfRyoFtn01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_05.CanGrow = False
        Me.fldKyfRyoFtn01_05.Height = 0.1875!
        Me.fldKyfRyoFtn01_05.Left = 2.15648!
        Me.fldKyfRyoFtn01_05.MultiLine = False
        Me.fldKyfRyoFtn01_05.Name = "fldKyfRyoFtn01_05"
        Me.fldKyfRyoFtn01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldKyfRyoFtn01_05.Text = Nothing
        Me.fldKyfRyoFtn01_05.Top = 4.375788!
        Me.fldKyfRyoFtn01_05.Width = 0.1770833!
        '
        'fldKyfRyoFtn01_06
        '
        Me.fldKyfRyoFtn01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_06.CanGrow = False
        Me.fldKyfRyoFtn01_06.Height = 0.1875!
        Me.fldKyfRyoFtn01_06.Left = 2.333563!
        Me.fldKyfRyoFtn01_06.MultiLine = False
        Me.fldKyfRyoFtn01_06.Name = "fldKyfRyoFtn01_06"
        Me.fldKyfRyoFtn01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldKyfRyoFtn01_06.Text = Nothing
        Me.fldKyfRyoFtn01_06.Top = 4.375788!
        Me.fldKyfRyoFtn01_06.Width = 0.1770833!
        '
        'fldKyfRyoFtn02_01
        '
        Me.fldKyfRyoFtn02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfRyoFtn02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_01.CanGrow = False
        Me.fldKyfRyoFtn02_01.Height = 0.1875!
        Me.fldKyfRyoFtn02_01.Left = 2.510647!
        Me.fldKyfRyoFtn02_01.MultiLine = False
        Me.fldKyfRyoFtn02_01.Name = "fldKyfRyoFtn02_01"
        Me.fldKyfRyoFtn02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldKyfRyoFtn02_01.Text = Nothing
        Me.fldKyfRyoFtn02_01.Top = 4.375788!
        Me.fldKyfRyoFtn02_01.Width = 0.1876803!
        '
        'fldKyfRyoFtn02_02
        '
        Me.fldKyfRyoFtn02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_02.CanGrow = False
        Me.fldKyfRyoFtn02_02.Height = 0.1875!
        Me.fldKyfRyoFtn02_02.Left = 2.68773!
        Me.fldKyfRyoFtn02_02.MultiLine = False
        Me.fldKyfRyoFtn02_02.Name = "fldKyfRyoFtn02_02"
        Me.fldKyfRyoFtn02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldKyfRyoFtn02_02.Text = Nothing
        Me.fldKyfRyoFtn02_02.Top = 4.375788!
        Me.fldKyfRyoFtn02_02.Width = 0.1770833!
        '
        'fldKyfRyoFtn02_03
        '
        Me.fldKyfRyoFtn02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_03.CanGrow = False
        Me.fldKyfRyoFtn02_03.Height = 0.1875!
        Me.fldKyfRyoFtn02_03.Left = 2.864813!
        Me.fldKyfRyoFtn02_03.MultiLine = False
        Me.fldKyfRyoFtn02_03.Name = "fldKyfRyoFtn02_03"
        Me.fldKyfRyoFtn02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldKyfRyoFtn02_03.Text = Nothing
        Me.fldKyfRyoFtn02_03.Top = 4.375788!
        Me.fldKyfRyoFtn02_03.Width = 0.1770833!
        '
        'fldKyfRyoFtn02_04
        '
        Me.fldKyfRyoFtn02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_04.CanGrow = False
        Me.fldKyfRyoFtn02_04.Height = 0.1875!
        Me.fldKyfRyoFtn02_04.Left = 3.041897!
        Me.fldKyfRyoFtn02_04.MultiLine = False
        Me.fldKyfRyoFtn02_04.Name = "fldKyfRyoFtn02_04"
        Me.fldKyfRyoFtn02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldKyfRyoFtn02_04.Text = Nothing
        Me.fldKyfRyoFtn02_04.Top = 4.375788!
        Me.fldKyfRyoFtn02_04.Width = 0.1770833!
        '
        'fldKyfRyoFtn02_05
        '
        Me.fldKyfRyoFtn02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_05.CanGrow = False
        Me.fldKyfRyoFtn02_05.Height = 0.1875!
        Me.fldKyfRyoFtn02_05.Left = 3.21898!
        Me.fldKyfRyoFtn02_05.MultiLine = False
        Me.fldKyfRyoFtn02_05.Name = "fldKyfRyoFtn02_05"
        Me.fldKyfRyoFtn02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldKyfRyoFtn02_05.Text = Nothing
        Me.fldKyfRyoFtn02_05.Top = 4.375788!
        Me.fldKyfRyoFtn02_05.Width = 0.1770833!
        '
        'fldKyfRyoFtn02_06
        '
        Me.fldKyfRyoFtn02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_06.CanGrow = False
        Me.fldKyfRyoFtn02_06.Height = 0.1875!
        Me.fldKyfRyoFtn02_06.Left = 3.396063!
        Me.fldKyfRyoFtn02_06.MultiLine = False
        Me.fldKyfRyoFtn02_06.Name = "fldKyfRyoFtn02_06"
        Me.fldKyfRyoFtn02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldKyfRyoFtn02_06.Text = Nothing
        Me.fldKyfRyoFtn02_06.Top = 4.375788!
        Me.fldKyfRyoFtn02_06.Width = 0.1770833!
        '
        'fldKyfRyoFtn03_01
        '
        Me.fldKyfRyoFtn03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfRyoFtn03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_01.CanGrow = False
        Me.fldKyfRyoFtn03_01.Height = 0.1875!
        Me.fldKyfRyoFtn03_01.Left = 3.573147!
        Me.fldKyfRyoFtn03_01.MultiLine = False
        Me.fldKyfRyoFtn03_01.Name = "fldKyfRyoFtn03_01"
        Me.fldKyfRyoFtn03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldKyfRyoFtn03_01.Text = Nothing
        Me.fldKyfRyoFtn03_01.Top = 4.375788!
        Me.fldKyfRyoFtn03_01.Width = 0.1873851!
        '
        'fldKyfRyoFtn03_02
        '
        Me.fldKyfRyoFtn03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_02.CanGrow = False
        Me.fldKyfRyoFtn03_02.Height = 0.1875!
        Me.fldKyfRyoFtn03_02.Left = 3.75023!
        Me.fldKyfRyoFtn03_02.MultiLine = False
        Me.fldKyfRyoFtn03_02.Name = "fldKyfRyoFtn03_02"
        Me.fldKyfRyoFtn03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldKyfRyoFtn03_02.Text = Nothing
        Me.fldKyfRyoFtn03_02.Top = 4.375788!
        Me.fldKyfRyoFtn03_02.Width = 0.1770833!
        '
        'fldKyfRyoFtn03_03
        '
        Me.fldKyfRyoFtn03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_03.CanGrow = False
        Me.fldKyfRyoFtn03_03.Height = 0.1875!
        Me.fldKyfRyoFtn03_03.Left = 3.927313!
        Me.fldKyfRyoFtn03_03.MultiLine = False
        Me.fldKyfRyoFtn03_03.Name = "fldKyfRyoFtn03_03"
        Me.fldKyfRyoFtn03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldKyfRyoFtn03_03.Text = Nothing
        Me.fldKyfRyoFtn03_03.Top = 4.375788!
        Me.fldKyfRyoFtn03_03.Width = 0.1770833!
        '
        'fldKyfRyoFtn03_04
        '
        Me.fldKyfRyoFtn03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_04.CanGrow = False
        Me.fldKyfRyoFtn03_04.Height = 0.1875!
        Me.fldKyfRyoFtn03_04.Left = 4.104397!
        Me.fldKyfRyoFtn03_04.MultiLine = False
        Me.fldKyfRyoFtn03_04.Name = "fldKyfRyoFtn03_04"
        Me.fldKyfRyoFtn03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldKyfRyoFtn03_04.Text = Nothing
        Me.fldKyfRyoFtn03_04.Top = 4.375788!
        Me.fldKyfRyoFtn03_04.Width = 0.1770833!
        '
        'fldKyfRyoFtn03_05
        '
        Me.fldKyfRyoFtn03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_05.CanGrow = False
        Me.fldKyfRyoFtn03_05.Height = 0.1875!
        Me.fldKyfRyoFtn03_05.Left = 4.28148!
        Me.fldKyfRyoFtn03_05.MultiLine = False
        Me.fldKyfRyoFtn03_05.Name = "fldKyfRyoFtn03_05"
        Me.fldKyfRyoFtn03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldKyfRyoFtn03_05.Text = Nothing
        Me.fldKyfRyoFtn03_05.Top = 4.375788!
        Me.fldKyfRyoFtn03_05.Width = 0.1770833!
        '
        'fldKyfRyoFtn03_06
        '
        Me.fldKyfRyoFtn03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_06.CanGrow = False
        Me.fldKyfRyoFtn03_06.Height = 0.1875!
        Me.fldKyfRyoFtn03_06.Left = 4.458563!
        Me.fldKyfRyoFtn03_06.MultiLine = False
        Me.fldKyfRyoFtn03_06.Name = "fldKyfRyoFtn03_06"
        Me.fldKyfRyoFtn03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldKyfRyoFtn03_06.Text = Nothing
        Me.fldKyfRyoFtn03_06.Top = 4.375788!
        Me.fldKyfRyoFtn03_06.Width = 0.1770833!
        '
        'fldKyfRyoFtn04_01
        '
        Me.fldKyfRyoFtn04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfRyoFtn04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn04_01.CanGrow = False
        Me.fldKyfRyoFtn04_01.Height = 0.1875!
        Me.fldKyfRyoFtn04_01.Left = 4.635647!
        Me.fldKyfRyoFtn04_01.MultiLine = False
        Me.fldKyfRyoFtn04_01.Name = "fldKyfRyoFtn04_01"
        Me.fldKyfRyoFtn04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldKyfRyoFtn04_01.Text = Nothing
        Me.fldKyfRyoFtn04_01.Top = 4.375788!
        Me.fldKyfRyoFtn04_01.Width = 0.1874836!
        '
        'fldKyfRyoFtn04_02
        '
        Me.fldKyfRyoFtn04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn04_02.CanGrow = False
        Me.fldKyfRyoFtn04_02.Height = 0.1875!
        Me.fldKyfRyoFtn04_02.Left = 4.81273!
        Me.fldKyfRyoFtn04_02.MultiLine = False
        Me.fldKyfRyoFtn04_02.Name = "fldKyfRyoFtn04_02"
        Me.fldKyfRyoFtn04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldKyfRyoFtn04_02.Text = Nothing
        Me.fldKyfRyoFtn04_02.Top = 4.375788!
        Me.fldKyfRyoFtn04_02.Width = 0.1770833!
        '
        'fldKyfRyoFtn04_03
        '
        Me.fldKyfRyoFtn04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn04_03.CanGrow = False
        Me.fldKyfRyoFtn04_03.Height = 0.1875!
        Me.fldKyfRyoFtn04_03.Left = 4.989813!
        Me.fldKyfRyoFtn04_03.MultiLine = False
        Me.fldKyfRyoFtn04_03.Name = "fldKyfRyoFtn04_03"
        Me.fldKyfRyoFtn04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldKyfRyoFtn04_03.Text = Nothing
        Me.fldKyfRyoFtn04_03.Top = 4.375788!
        Me.fldKyfRyoFtn04_03.Width = 0.1770833!
        '
        'fldKyfRyoFtn04_04
        '
        Me.fldKyfRyoFtn04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn04_04.CanGrow = False
        Me.fldKyfRyoFtn04_04.Height = 0.1875!
        Me.fldKyfRyoFtn04_04.Left = 5.166897!
        Me.fldKyfRyoFtn04_04.MultiLine = False
        Me.fldKyfRyoFtn04_04.Name = "fldKyfRyoFtn04_04"
        Me.fldKyfRyoFtn04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldKyfRyoFtn04_04.Text = Nothing
        Me.fldKyfRyoFtn04_04.Top = 4.375788!
        Me.fldKyfRyoFtn04_04.Width = 0.1770833!
        '
        'fldKyfRyoFtn04_05
        '
        Me.fldKyfRyoFtn04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn04_05.CanGrow = False
        Me.fldKyfRyoFtn04_05.Height = 0.1875!
        Me.fldKyfRyoFtn04_05.Left = 5.34398!
        Me.fldKyfRyoFtn04_05.MultiLine = False
        Me.fldKyfRyoFtn04_05.Name = "fldKyfRyoFtn04_05"
        Me.fldKyfRyoFtn04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldKyfRyoFtn04_05.Text = Nothing
        Me.fldKyfRyoFtn04_05.Top = 4.375788!
        Me.fldKyfRyoFtn04_05.Width = 0.1770833!
        '
        'fldKyfRyoFtn04_06
        '
        Me.fldKyfRyoFtn04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn04_06.CanGrow = False
        Me.fldKyfRyoFtn04_06.Height = 0.1875!
        Me.fldKyfRyoFtn04_06.Left = 5.521063!
        Me.fldKyfRyoFtn04_06.MultiLine = False
        Me.fldKyfRyoFtn04_06.Name = "fldKyfRyoFtn04_06"
        Me.fldKyfRyoFtn04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldKyfRyoFtn04_06.Text = Nothing
        Me.fldKyfRyoFtn04_06.Top = 4.375788!
        Me.fldKyfRyoFtn04_06.Width = 0.1770833!
        '
        'Line24
        '
        Me.Line24.Height = 0.1875!
        Me.Line24.Left = 5.87523!
        Me.Line24.LineWeight = 2.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 4.375788!
        Me.Line24.Width = 0.177083!
        Me.Line24.X1 = 6.052313!
        Me.Line24.X2 = 5.87523!
        Me.Line24.Y1 = 4.375788!
        Me.Line24.Y2 = 4.563288!
        '
        'Line25
        '
        Me.Line25.Height = 0.1875!
        Me.Line25.Left = 6.052313!
        Me.Line25.LineWeight = 2.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Top = 4.375788!
        Me.Line25.Width = 0.177084!
        Me.Line25.X1 = 6.229397!
        Me.Line25.X2 = 6.052313!
        Me.Line25.Y1 = 4.375788!
        Me.Line25.Y2 = 4.563288!
        '
        'Line26
        '
        Me.Line26.Height = 0.1875!
        Me.Line26.Left = 6.229397!
        Me.Line26.LineWeight = 2.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Top = 4.375788!
        Me.Line26.Width = 0.177083!
        Me.Line26.X1 = 6.40648!
        Me.Line26.X2 = 6.229397!
        Me.Line26.Y1 = 4.375788!
        Me.Line26.Y2 = 4.563288!
        '
        'Line27
        '
        Me.Line27.Height = 0.1875!
        Me.Line27.Left = 6.40648!
        Me.Line27.LineWeight = 2.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Top = 4.375788!
        Me.Line27.Width = 0.177083!
        Me.Line27.X1 = 6.583563!
        Me.Line27.X2 = 6.40648!
        Me.Line27.Y1 = 4.375788!
        Me.Line27.Y2 = 4.563288!
        '
        'Line28
        '
        Me.Line28.Height = 0.1875!
        Me.Line28.Left = 6.583563!
        Me.Line28.LineWeight = 2.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Top = 4.375788!
        Me.Line28.Width = 0.177084!
        Me.Line28.X1 = 6.760647!
        Me.Line28.X2 = 6.583563!
        Me.Line28.Y1 = 4.375788!
        Me.Line28.Y2 = 4.563288!
        '
        'Label164
        '
        Me.Label164.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label164.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label164.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label164.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label164.Height = 0.1875!
        Me.Label164.HyperLink = Nothing
        Me.Label164.Left = 5.698147!
        Me.Label164.Name = "Label164"
        Me.Label164.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle" &
    ""
        Me.Label164.Text = Nothing
        Me.Label164.Top = 4.375788!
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
        Me.Label165.Left = 5.87523!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle" &
    ""
        Me.Label165.Text = Nothing
        Me.Label165.Top = 4.375788!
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
        Me.Label166.Left = 6.052313!
        Me.Label166.Name = "Label166"
        Me.Label166.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle" &
    ""
        Me.Label166.Text = Nothing
        Me.Label166.Top = 4.375788!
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
        Me.Label167.Left = 6.229397!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle" &
    ""
        Me.Label167.Text = Nothing
        Me.Label167.Top = 4.375788!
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
        Me.Label168.Left = 6.40648!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle" &
    ""
        Me.Label168.Text = Nothing
        Me.Label168.Top = 4.375788!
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
        Me.Label169.Left = 6.583563!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle" &
    ""
        Me.Label169.Text = Nothing
        Me.Label169.Top = 4.375788!
        Me.Label169.Width = 0.1770833!
        '
        'Line29
        '
        Me.Line29.Height = 0.1875!
        Me.Line29.Left = 5.698147!
        Me.Line29.LineWeight = 2.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Top = 4.375788!
        Me.Line29.Width = 0.177083!
        Me.Line29.X1 = 5.87523!
        Me.Line29.X2 = 5.698147!
        Me.Line29.Y1 = 4.375788!
        Me.Line29.Y2 = 4.563288!
        '
        'Label170
        '
        Me.Label170.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label170.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label170.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label170.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label170.Height = 0.1875!
        Me.Label170.HyperLink = Nothing
        Me.Label170.Left = 0.396063!
        Me.Label170.Name = "Label170"
        Me.Label170.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle" &
    ""
        Me.Label170.Text = "上限月額調整(①②の内少ない数)"
        Me.Label170.Top = 4.563288!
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
        Me.fldJgnCyo01_01.Left = 1.448147!
        Me.fldJgnCyo01_01.MultiLine = False
        Me.fldJgnCyo01_01.Name = "fldJgnCyo01_01"
        Me.fldJgnCyo01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
    " 1"
        Me.fldJgnCyo01_01.Text = Nothing
        Me.fldJgnCyo01_01.Top = 4.563288!
        Me.fldJgnCyo01_01.Width = 0.1875818!
        '
        'fldJgnCyo01_02
        '
        Me.fldJgnCyo01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    End Sub

End Class
