Partial Public Class AReportSJ221_02
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "InitializeComponentPart17"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Me.Label177.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label177.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label177.Height = 0.1875!
        Me.Label177.HyperLink = Nothing
        Me.Label177.Left = 0.3961615!
        Me.Label177.Name = "Label177"
        Me.Label177.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: midd" &
    "le"
        Me.Label177.Text = "自治体助成分請求額"
        Me.Label177.Top = 6.063288!
        Me.Label177.Width = 1.052083!
        '
        'fldCyoRyoFtn01_01
        '
        Me.fldCyoRyoFtn01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn01_01.CanGrow = false
        Me.fldCyoRyoFtn01_01.Height = 0.1875!
        Me.fldCyoRyoFtn01_01.Left = 1.448245!
        Me.fldCyoRyoFtn01_01.MultiLine = false
        Me.fldCyoRyoFtn01_01.Name = "fldCyoRyoFtn01_01"
        Me.fldCyoRyoFtn01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtn01_01.Text = Nothing
        Me.fldCyoRyoFtn01_01.Top = 4.938288!
        Me.fldCyoRyoFtn01_01.Width = 0.1875818!
        '
        'fldCyoRyoFtn01_02
        '
        Me.fldCyoRyoFtn01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn01_02.CanGrow = false
        Me.fldCyoRyoFtn01_02.Height = 0.1875!
        Me.fldCyoRyoFtn01_02.Left = 1.625328!
        Me.fldCyoRyoFtn01_02.MultiLine = false
        Me.fldCyoRyoFtn01_02.Name = "fldCyoRyoFtn01_02"
        Me.fldCyoRyoFtn01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtn01_02.Text = Nothing
        Me.fldCyoRyoFtn01_02.Top = 4.938288!
        Me.fldCyoRyoFtn01_02.Width = 0.1770833!
        '
        'fldCyoRyoFtn01_03
        '
        Me.fldCyoRyoFtn01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn01_03.CanGrow = false
        Me.fldCyoRyoFtn01_03.Height = 0.1875!
        Me.fldCyoRyoFtn01_03.Left = 1.802411!
        Me.fldCyoRyoFtn01_03.MultiLine = false
        Me.fldCyoRyoFtn01_03.Name = "fldCyoRyoFtn01_03"
        Me.fldCyoRyoFtn01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtn01_03.Text = Nothing
        Me.fldCyoRyoFtn01_03.Top = 4.938288!
        Me.fldCyoRyoFtn01_03.Width = 0.1770833!
        '
        'fldCyoRyoFtn01_04
        '
        Me.fldCyoRyoFtn01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn01_04.CanGrow = false
        Me.fldCyoRyoFtn01_04.Height = 0.1875!
        Me.fldCyoRyoFtn01_04.Left = 1.979495!
        Me.fldCyoRyoFtn01_04.MultiLine = false
        Me.fldCyoRyoFtn01_04.Name = "fldCyoRyoFtn01_04"
        Me.fldCyoRyoFtn01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtn01_04.Text = Nothing
        Me.fldCyoRyoFtn01_04.Top = 4.938288!
        Me.fldCyoRyoFtn01_04.Width = 0.1770833!
        '
        'fldCyoRyoFtn01_05
        '
        Me.fldCyoRyoFtn01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn01_05.CanGrow = false
        Me.fldCyoRyoFtn01_05.Height = 0.1875!
        Me.fldCyoRyoFtn01_05.Left = 2.156578!
        Me.fldCyoRyoFtn01_05.MultiLine = false
        Me.fldCyoRyoFtn01_05.Name = "fldCyoRyoFtn01_05"
        Me.fldCyoRyoFtn01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtn01_05.Text = Nothing
        Me.fldCyoRyoFtn01_05.Top = 4.938288!
        Me.fldCyoRyoFtn01_05.Width = 0.1770833!
        '
        'fldCyoRyoFtn01_06
        '
        Me.fldCyoRyoFtn01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn01_06.CanGrow = false
        Me.fldCyoRyoFtn01_06.Height = 0.1875!
        Me.fldCyoRyoFtn01_06.Left = 2.333661!
        Me.fldCyoRyoFtn01_06.MultiLine = false
        Me.fldCyoRyoFtn01_06.Name = "fldCyoRyoFtn01_06"
        Me.fldCyoRyoFtn01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtn01_06.Text = Nothing
        Me.fldCyoRyoFtn01_06.Top = 4.938288!
        Me.fldCyoRyoFtn01_06.Width = 0.1770833!
        '
        'fldCyoRyoFtn02_01
        '
        Me.fldCyoRyoFtn02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_01.CanGrow = false
        Me.fldCyoRyoFtn02_01.Height = 0.1875!
        Me.fldCyoRyoFtn02_01.Left = 2.510745!
        Me.fldCyoRyoFtn02_01.MultiLine = false
        Me.fldCyoRyoFtn02_01.Name = "fldCyoRyoFtn02_01"
        Me.fldCyoRyoFtn02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtn02_01.Text = Nothing
        Me.fldCyoRyoFtn02_01.Top = 4.938288!
        Me.fldCyoRyoFtn02_01.Width = 0.1876803!
        '
        'fldCyoRyoFtn02_02
        '
        Me.fldCyoRyoFtn02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_02.CanGrow = false
        Me.fldCyoRyoFtn02_02.Height = 0.1875!
        Me.fldCyoRyoFtn02_02.Left = 2.687828!
        Me.fldCyoRyoFtn02_02.MultiLine = false
        Me.fldCyoRyoFtn02_02.Name = "fldCyoRyoFtn02_02"
        Me.fldCyoRyoFtn02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtn02_02.Text = Nothing
        Me.fldCyoRyoFtn02_02.Top = 4.938288!
        Me.fldCyoRyoFtn02_02.Width = 0.1770833!
        '
        'fldCyoRyoFtn02_03
        '
        Me.fldCyoRyoFtn02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_03.CanGrow = false
        Me.fldCyoRyoFtn02_03.Height = 0.1875!
        Me.fldCyoRyoFtn02_03.Left = 2.864911!
        Me.fldCyoRyoFtn02_03.MultiLine = false
        Me.fldCyoRyoFtn02_03.Name = "fldCyoRyoFtn02_03"
        Me.fldCyoRyoFtn02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtn02_03.Text = Nothing
        Me.fldCyoRyoFtn02_03.Top = 4.938288!
        Me.fldCyoRyoFtn02_03.Width = 0.1770833!
        '
        'fldCyoRyoFtn02_04
        '
        Me.fldCyoRyoFtn02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_04.CanGrow = false
        Me.fldCyoRyoFtn02_04.Height = 0.1875!
        Me.fldCyoRyoFtn02_04.Left = 3.041995!
        Me.fldCyoRyoFtn02_04.MultiLine = false
        Me.fldCyoRyoFtn02_04.Name = "fldCyoRyoFtn02_04"
        Me.fldCyoRyoFtn02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtn02_04.Text = Nothing
        Me.fldCyoRyoFtn02_04.Top = 4.938288!
        Me.fldCyoRyoFtn02_04.Width = 0.1770833!
        '
        'fldCyoRyoFtn02_05
        '
        Me.fldCyoRyoFtn02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_05.CanGrow = false
        Me.fldCyoRyoFtn02_05.Height = 0.1875!
        Me.fldCyoRyoFtn02_05.Left = 3.219078!
        Me.fldCyoRyoFtn02_05.MultiLine = false
        Me.fldCyoRyoFtn02_05.Name = "fldCyoRyoFtn02_05"
        Me.fldCyoRyoFtn02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtn02_05.Text = Nothing
        Me.fldCyoRyoFtn02_05.Top = 4.938288!
        Me.fldCyoRyoFtn02_05.Width = 0.1770833!
        '
        'fldCyoRyoFtn02_06
        '
        Me.fldCyoRyoFtn02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_06.CanGrow = false
        Me.fldCyoRyoFtn02_06.Height = 0.1875!
        Me.fldCyoRyoFtn02_06.Left = 3.396161!
        Me.fldCyoRyoFtn02_06.MultiLine = false
        Me.fldCyoRyoFtn02_06.Name = "fldCyoRyoFtn02_06"
        Me.fldCyoRyoFtn02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtn02_06.Text = Nothing
        Me.fldCyoRyoFtn02_06.Top = 4.938288!
        Me.fldCyoRyoFtn02_06.Width = 0.1770833!
        '
        'fldCyoRyoFtn03_01
        '
        Me.fldCyoRyoFtn03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn03_01.CanGrow = false
        Me.fldCyoRyoFtn03_01.Height = 0.1875!
        Me.fldCyoRyoFtn03_01.Left = 3.573245!
        Me.fldCyoRyoFtn03_01.MultiLine = false
        Me.fldCyoRyoFtn03_01.Name = "fldCyoRyoFtn03_01"
        Me.fldCyoRyoFtn03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtn03_01.Text = Nothing
        Me.fldCyoRyoFtn03_01.Top = 4.938288!
        Me.fldCyoRyoFtn03_01.Width = 0.1873851!
        '
        'fldCyoRyoFtn03_02
        '
        Me.fldCyoRyoFtn03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn03_02.CanGrow = false
        Me.fldCyoRyoFtn03_02.Height = 0.1875!
        Me.fldCyoRyoFtn03_02.Left = 3.750328!
        Me.fldCyoRyoFtn03_02.MultiLine = false
        Me.fldCyoRyoFtn03_02.Name = "fldCyoRyoFtn03_02"
        Me.fldCyoRyoFtn03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtn03_02.Text = Nothing
        Me.fldCyoRyoFtn03_02.Top = 4.938288!
        Me.fldCyoRyoFtn03_02.Width = 0.1770833!
        '
        'fldCyoRyoFtn03_03
        '
        Me.fldCyoRyoFtn03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn03_03.CanGrow = false
        Me.fldCyoRyoFtn03_03.Height = 0.1875!
        Me.fldCyoRyoFtn03_03.Left = 3.927411!
        Me.fldCyoRyoFtn03_03.MultiLine = false
        Me.fldCyoRyoFtn03_03.Name = "fldCyoRyoFtn03_03"
        Me.fldCyoRyoFtn03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtn03_03.Text = Nothing
        Me.fldCyoRyoFtn03_03.Top = 4.938288!
        Me.fldCyoRyoFtn03_03.Width = 0.1770833!
        '
        'fldCyoRyoFtn03_04
        '
        Me.fldCyoRyoFtn03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn03_04.CanGrow = false
        Me.fldCyoRyoFtn03_04.Height = 0.1875!
        Me.fldCyoRyoFtn03_04.Left = 4.104495!
        Me.fldCyoRyoFtn03_04.MultiLine = false
        Me.fldCyoRyoFtn03_04.Name = "fldCyoRyoFtn03_04"
        Me.fldCyoRyoFtn03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtn03_04.Text = Nothing
        Me.fldCyoRyoFtn03_04.Top = 4.938288!
        Me.fldCyoRyoFtn03_04.Width = 0.1770833!
        '
        'fldCyoRyoFtn03_05
        '
        Me.fldCyoRyoFtn03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn03_05.CanGrow = false
        Me.fldCyoRyoFtn03_05.Height = 0.1875!
        Me.fldCyoRyoFtn03_05.Left = 4.281578!
        Me.fldCyoRyoFtn03_05.MultiLine = false
        Me.fldCyoRyoFtn03_05.Name = "fldCyoRyoFtn03_05"
        Me.fldCyoRyoFtn03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtn03_05.Text = Nothing
        Me.fldCyoRyoFtn03_05.Top = 4.938288!
        Me.fldCyoRyoFtn03_05.Width = 0.1770833!
        '
        'fldCyoRyoFtn03_06
        '
        Me.fldCyoRyoFtn03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn03_06.CanGrow = false
        Me.fldCyoRyoFtn03_06.Height = 0.1875!
        Me.fldCyoRyoFtn03_06.Left = 4.458661!
        Me.fldCyoRyoFtn03_06.MultiLine = false
        Me.fldCyoRyoFtn03_06.Name = "fldCyoRyoFtn03_06"
        Me.fldCyoRyoFtn03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtn03_06.Text = Nothing
        Me.fldCyoRyoFtn03_06.Top = 4.938288!
        Me.fldCyoRyoFtn03_06.Width = 0.1770833!
        '
        'fldCyoRyoFtn04_01
        '
        Me.fldCyoRyoFtn04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn04_01.CanGrow = false
        Me.fldCyoRyoFtn04_01.Height = 0.1875!
        Me.fldCyoRyoFtn04_01.Left = 4.635745!
        Me.fldCyoRyoFtn04_01.MultiLine = false
        Me.fldCyoRyoFtn04_01.Name = "fldCyoRyoFtn04_01"
        Me.fldCyoRyoFtn04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtn04_01.Text = Nothing
        Me.fldCyoRyoFtn04_01.Top = 4.938288!
        Me.fldCyoRyoFtn04_01.Width = 0.1874836!
        '
        'fldCyoRyoFtn04_02
        '
        Me.fldCyoRyoFtn04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn04_02.CanGrow = false
        Me.fldCyoRyoFtn04_02.Height = 0.1875!
        Me.fldCyoRyoFtn04_02.Left = 4.812828!
        Me.fldCyoRyoFtn04_02.MultiLine = false
        Me.fldCyoRyoFtn04_02.Name = "fldCyoRyoFtn04_02"
        Me.fldCyoRyoFtn04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtn04_02.Text = Nothing
        Me.fldCyoRyoFtn04_02.Top = 4.938288!
        Me.fldCyoRyoFtn04_02.Width = 0.1770833!
        '
        'fldCyoRyoFtn04_03
        '
        Me.fldCyoRyoFtn04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn04_03.CanGrow = false
        Me.fldCyoRyoFtn04_03.Height = 0.1875!
        Me.fldCyoRyoFtn04_03.Left = 4.989911!
        Me.fldCyoRyoFtn04_03.MultiLine = false
        Me.fldCyoRyoFtn04_03.Name = "fldCyoRyoFtn04_03"
        Me.fldCyoRyoFtn04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtn04_03.Text = Nothing
        Me.fldCyoRyoFtn04_03.Top = 4.938288!
        Me.fldCyoRyoFtn04_03.Width = 0.1770833!
        '
        'fldCyoRyoFtn04_04
        '
        Me.fldCyoRyoFtn04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn04_04.CanGrow = false
        Me.fldCyoRyoFtn04_04.Height = 0.1875!
        Me.fldCyoRyoFtn04_04.Left = 5.166995!
        Me.fldCyoRyoFtn04_04.MultiLine = false
        Me.fldCyoRyoFtn04_04.Name = "fldCyoRyoFtn04_04"
        Me.fldCyoRyoFtn04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtn04_04.Text = Nothing
        Me.fldCyoRyoFtn04_04.Top = 4.938288!
        Me.fldCyoRyoFtn04_04.Width = 0.1770833!
        '
        'fldCyoRyoFtn04_05
        '
        Me.fldCyoRyoFtn04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn04_05.CanGrow = false
        Me.fldCyoRyoFtn04_05.Height = 0.1875!
        Me.fldCyoRyoFtn04_05.Left = 5.344078!
        Me.fldCyoRyoFtn04_05.MultiLine = false
        Me.fldCyoRyoFtn04_05.Name = "fldCyoRyoFtn04_05"
        Me.fldCyoRyoFtn04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtn04_05.Text = Nothing
        Me.fldCyoRyoFtn04_05.Top = 4.938288!
        Me.fldCyoRyoFtn04_05.Width = 0.1770833!
        '
        'fldCyoRyoFtn04_06
        '
        Me.fldCyoRyoFtn04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn04_06.CanGrow = false
        Me.fldCyoRyoFtn04_06.Height = 0.1875!
        Me.fldCyoRyoFtn04_06.Left = 5.521161!
        Me.fldCyoRyoFtn04_06.MultiLine = false
        Me.fldCyoRyoFtn04_06.Name = "fldCyoRyoFtn04_06"
        Me.fldCyoRyoFtn04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtn04_06.Text = Nothing
        Me.fldCyoRyoFtn04_06.Top = 4.938288!
        Me.fldCyoRyoFtn04_06.Width = 0.1770833!
        '
        'fldCyoRyoFtnSum_01
        '
        Me.fldCyoRyoFtnSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtnSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtnSum_01.CanGrow = false
        Me.fldCyoRyoFtnSum_01.Height = 0.1875!
        Me.fldCyoRyoFtnSum_01.Left = 5.698245!
        Me.fldCyoRyoFtnSum_01.MultiLine = false
        Me.fldCyoRyoFtnSum_01.Name = "fldCyoRyoFtnSum_01"
        Me.fldCyoRyoFtnSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtnSum_01.Text = Nothing
        Me.fldCyoRyoFtnSum_01.Top = 4.938288!
        Me.fldCyoRyoFtnSum_01.Width = 0.1875823!
        '
        'fldCyoRyoFtnSum_02
        '
        Me.fldCyoRyoFtnSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtnSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtnSum_02.CanGrow = false
        Me.fldCyoRyoFtnSum_02.Height = 0.1875!
        Me.fldCyoRyoFtnSum_02.Left = 5.875328!
        Me.fldCyoRyoFtnSum_02.MultiLine = false
        Me.fldCyoRyoFtnSum_02.Name = "fldCyoRyoFtnSum_02"
        Me.fldCyoRyoFtnSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtnSum_02.Text = Nothing
        Me.fldCyoRyoFtnSum_02.Top = 4.938288!
        Me.fldCyoRyoFtnSum_02.Width = 0.1770833!
        '
        'fldCyoRyoFtnSum_03
        '
        Me.fldCyoRyoFtnSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtnSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtnSum_03.CanGrow = false
        Me.fldCyoRyoFtnSum_03.Height = 0.1875!
        Me.fldCyoRyoFtnSum_03.Left = 6.052411!
        Me.fldCyoRyoFtnSum_03.MultiLine = false
        Me.fldCyoRyoFtnSum_03.Name = "fldCyoRyoFtnSum_03"
        Me.fldCyoRyoFtnSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtnSum_03.Text = Nothing
        Me.fldCyoRyoFtnSum_03.Top = 4.938288!
        Me.fldCyoRyoFtnSum_03.Width = 0.1770833!
        '
        'fldCyoRyoFtnSum_04
        '
        Me.fldCyoRyoFtnSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtnSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtnSum_04.CanGrow = false
        Me.fldCyoRyoFtnSum_04.Height = 0.1875!
        Me.fldCyoRyoFtnSum_04.Left = 6.229495!
        Me.fldCyoRyoFtnSum_04.MultiLine = false
        Me.fldCyoRyoFtnSum_04.Name = "fldCyoRyoFtnSum_04"
        Me.fldCyoRyoFtnSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtnSum_04.Text = Nothing
        Me.fldCyoRyoFtnSum_04.Top = 4.938288!
        Me.fldCyoRyoFtnSum_04.Width = 0.1770833!
        '
        'fldCyoRyoFtnSum_05
        '
        Me.fldCyoRyoFtnSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtnSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtnSum_05.CanGrow = false
        Me.fldCyoRyoFtnSum_05.Height = 0.1875!
        Me.fldCyoRyoFtnSum_05.Left = 6.406578!
        Me.fldCyoRyoFtnSum_05.MultiLine = false
        Me.fldCyoRyoFtnSum_05.Name = "fldCyoRyoFtnSum_05"
        Me.fldCyoRyoFtnSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtnSum_05.Text = Nothing
        Me.fldCyoRyoFtnSum_05.Top = 4.938288!
        Me.fldCyoRyoFtnSum_05.Width = 0.1770833!
        '
        'fldCyoRyoFtnSum_06
        '
        Me.fldCyoRyoFtnSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtnSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtnSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtnSum_06.CanGrow = false
        Me.fldCyoRyoFtnSum_06.Height = 0.1875!
        Me.fldCyoRyoFtnSum_06.Left = 6.583661!
        Me.fldCyoRyoFtnSum_06.MultiLine = false
        Me.fldCyoRyoFtnSum_06.Name = "fldCyoRyoFtnSum_06"
        Me.fldCyoRyoFtnSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldCyoRyoFtnSum_06.Text = Nothing
        Me.fldCyoRyoFtnSum_06.Top = 4.938288!
        Me.fldCyoRyoFtnSum_06.Width = 0.1770833!
        '
        'fldJgkRyoFtn01_01
        '
        Me.fldJgkRyoFtn01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn01_01.CanGrow = false
        Me.fldJgkRyoFtn01_01.Height = 0.1875!
        Me.fldJgkRyoFtn01_01.Left = 1.448245!
        Me.fldJgkRyoFtn01_01.MultiLine = false
        Me.fldJgkRyoFtn01_01.Name = "fldJgkRyoFtn01_01"
        Me.fldJgkRyoFtn01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldJgkRyoFtn01_01.Text = Nothing
        Me.fldJgkRyoFtn01_01.Top = 5.125788!
        Me.fldJgkRyoFtn01_01.Width = 0.1875818!
        '
        'fldJgkRyoFtn01_02
        '
        Me.fldJgkRyoFtn01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn01_02.CanGrow = false
        Me.fldJgkRyoFtn01_02.Height = 0.1875!
        Me.fldJgkRyoFtn01_02.Left = 1.625328!
        Me.fldJgkRyoFtn01_02.MultiLine = false
        Me.fldJgkRyoFtn01_02.Name = "fldJgkRyoFtn01_02"
        Me.fldJgkRyoFtn01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldJgkRyoFtn01_02.Text = Nothing
        Me.fldJgkRyoFtn01_02.Top = 5.125788!
        Me.fldJgkRyoFtn01_02.Width = 0.1770833!
        '
        'fldJgkRyoFtn01_03
        '
        Me.fldJgkRyoFtn01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn01_03.CanGrow = false
        Me.fldJgkRyoFtn01_03.Height = 0.1875!
        Me.fldJgkRyoFtn01_03.Left = 1.802411!
        Me.fldJgkRyoFtn01_03.MultiLine = false
        Me.fldJgkRyoFtn01_03.Name = "fldJgkRyoFtn01_03"
        Me.fldJgkRyoFtn01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldJgkRyoFtn01_03.Text = Nothing
        Me.fldJgkRyoFtn01_03.Top = 5.125788!
        Me.fldJgkRyoFtn01_03.Width = 0.1770833!
        '
        'fldJgkRyoFtn01_04
        '
        Me.fldJgkRyoFtn01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn01_04.CanGrow = false
        Me.fldJgkRyoFtn01_04.Height = 0.1875!
        Me.fldJgkRyoFtn01_04.Left = 1.979495!
        Me.fldJgkRyoFtn01_04.MultiLine = false
        Me.fldJgkRyoFtn01_04.Name = "fldJgkRyoFtn01_04"
        Me.fldJgkRyoFtn01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldJgkRyoFtn01_04.Text = Nothing
        Me.fldJgkRyoFtn01_04.Top = 5.125788!
        Me.fldJgkRyoFtn01_04.Width = 0.1770833!
        '
        'fldJgkRyoFtn01_05
        '
        Me.fldJgkRyoFtn01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn01_05.CanGrow = false
        Me.fldJgkRyoFtn01_05.Height = 0.1875!
        Me.fldJgkRyoFtn01_05.Left = 2.156578!
        Me.fldJgkRyoFtn01_05.MultiLine = false
        Me.fldJgkRyoFtn01_05.Name = "fldJgkRyoFtn01_05"
        Me.fldJgkRyoFtn01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldJgkRyoFtn01_05.Text = Nothing
        Me.fldJgkRyoFtn01_05.Top = 5.125788!
        Me.fldJgkRyoFtn01_05.Width = 0.1770833!
        '
        'fldJgkRyoFtn01_06
        '
        Me.fldJgkRyoFtn01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn01_06.CanGrow = false
        Me.fldJgkRyoFtn01_06.Height = 0.1875!
        Me.fldJgkRyoFtn01_06.Left = 2.333661!
        Me.fldJgkRyoFtn01_06.MultiLine = false
        Me.fldJgkRyoFtn01_06.Name = "fldJgkRyoFtn01_06"
        Me.fldJgkRyoFtn01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldJgkRyoFtn01_06.Text = Nothing
        Me.fldJgkRyoFtn01_06.Top = 5.125788!
        Me.fldJgkRyoFtn01_06.Width = 0.1770833!
        '
        'fldJgkRyoFtn02_01
        '
        Me.fldJgkRyoFtn02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn02_01.CanGrow = false
        Me.fldJgkRyoFtn02_01.Height = 0.1875!
        Me.fldJgkRyoFtn02_01.Left = 2.510745!
        Me.fldJgkRyoFtn02_01.MultiLine = false
        Me.fldJgkRyoFtn02_01.Name = "fldJgkRyoFtn02_01"
        Me.fldJgkRyoFtn02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldJgkRyoFtn02_01.Text = Nothing
        Me.fldJgkRyoFtn02_01.Top = 5.125788!
        Me.fldJgkRyoFtn02_01.Width = 0.1876803!
        '
        'fldJgkRyoFtn02_02
        '
        Me.fldJgkRyoFtn02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn02_02.CanGrow = false
        Me.fldJgkRyoFtn02_02.Height = 0.1875!
        Me.fldJgkRyoFtn02_02.Left = 2.687828!
        Me.fldJgkRyoFtn02_02.MultiLine = false
        Me.fldJgkRyoFtn02_02.Name = "fldJgkRyoFtn02_02"
        Me.fldJgkRyoFtn02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldJgkRyoFtn02_02.Text = Nothing
        Me.fldJgkRyoFtn02_02.Top = 5.125788!
        Me.fldJgkRyoFtn02_02.Width = 0.1770833!
        '
        'fldJgkRyoFtn02_03
        '
        Me.fldJgkRyoFtn02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn02_03.CanGrow = false
        Me.fldJgkRyoFtn02_03.Height = 0.1875!
        Me.fldJgkRyoFtn02_03.Left = 2.864911!
        Me.fldJgkRyoFtn02_03.MultiLine = false
        Me.fldJgkRyoFtn02_03.Name = "fldJgkRyoFtn02_03"
        Me.fldJgkRyoFtn02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldJgkRyoFtn02_03.Text = Nothing
        Me.fldJgkRyoFtn02_03.Top = 5.125788!
        Me.fldJgkRyoFtn02_03.Width = 0.1770833!
        '
        'fldJgkRyoFtn02_04
        '
        Me.fldJgkRyoFtn02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn02_04.CanGrow = false
        Me.fldJgkRyoFtn02_04.Height = 0.1875!
        Me.fldJgkRyoFtn02_04.Left = 3.041995!
        Me.fldJgkRyoFtn02_04.MultiLine = false
        Me.fldJgkRyoFtn02_04.Name = "fldJgkRyoFtn02_04"
        Me.fldJgkRyoFtn02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldJgkRyoFtn02_04.Text = Nothing
        Me.fldJgkRyoFtn02_04.Top = 5.125788!
        Me.fldJgkRyoFtn02_04.Width = 0.1770833!
        '
        'fldJgkRyoFtn02_05
        '
        Me.fldJgkRyoFtn02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn02_05.CanGrow = false
        Me.fldJgkRyoFtn02_05.Height = 0.1875!
        Me.fldJgkRyoFtn02_05.Left = 3.219078!
        Me.fldJgkRyoFtn02_05.MultiLine = false
        Me.fldJgkRyoFtn02_05.Name = "fldJgkRyoFtn02_05"
        Me.fldJgkRyoFtn02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldJgkRyoFtn02_05.Text = Nothing
        Me.fldJgkRyoFtn02_05.Top = 5.125788!
        Me.fldJgkRyoFtn02_05.Width = 0.1770833!
        '
        'fldJgkRyoFtn02_06
        '
        Me.fldJgkRyoFtn02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn02_06.CanGrow = false
        Me.fldJgkRyoFtn02_06.Height = 0.1875!
        Me.fldJgkRyoFtn02_06.Left = 3.396161!
        Me.fldJgkRyoFtn02_06.MultiLine = false
        Me.fldJgkRyoFtn02_06.Name = "fldJgkRyoFtn02_06"
        Me.fldJgkRyoFtn02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldJgkRyoFtn02_06.Text = Nothing
        Me.fldJgkRyoFtn02_06.Top = 5.125788!
        Me.fldJgkRyoFtn02_06.Width = 0.1770833!
        '
        'fldJgkRyoFtn03_01
        '
        Me.fldJgkRyoFtn03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn03_01.CanGrow = false
        Me.fldJgkRyoFtn03_01.Height = 0.1875!
        Me.fldJgkRyoFtn03_01.Left = 3.573245!
        Me.fldJgkRyoFtn03_01.MultiLine = false
        Me.fldJgkRyoFtn03_01.Name = "fldJgkRyoFtn03_01"
        Me.fldJgkRyoFtn03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" &
    ""
        Me.fldJgkRyoFtn03_01.Text = Nothing
        Me.fldJgkRyoFtn03_01.Top = 5.125788!
    End Sub
#End Region
End Class
