Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ121_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは ActiveReport デザイナで必要です。
    'ActiveReport デザイナを使用して変更できます。
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        '
        'fldRcpTkbTsh01_01
        '
        Me.fldRcpTkbTsh01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpTkbTsh01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_01.CanGrow = False
        Me.fldRcpTkbTsh01_01.Height = 0.1875!
        Me.fldRcpTkbTsh01_01.Left = 1.447458!
        Me.fldRcpTkbTsh01_01.MultiLine = False
        Me.fldRcpTkbTsh01_01.Name = "fldRcpTkbTsh01_01"
        Me.fldRcpTkbTsh01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTsh01_01.Text = Nothing
        Me.fldRcpTkbTsh01_01.Top = 6.052907!
        Me.fldRcpTkbTsh01_01.Width = 0.1875815!
        '
        'fldRcpTkbTsh01_02
        '
        Me.fldRcpTkbTsh01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_02.CanGrow = False
        Me.fldRcpTkbTsh01_02.Height = 0.1875!
        Me.fldRcpTkbTsh01_02.Left = 1.624541!
        Me.fldRcpTkbTsh01_02.MultiLine = False
        Me.fldRcpTkbTsh01_02.Name = "fldRcpTkbTsh01_02"
        Me.fldRcpTkbTsh01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTsh01_02.Text = Nothing
        Me.fldRcpTkbTsh01_02.Top = 6.052907!
        Me.fldRcpTkbTsh01_02.Width = 0.1770833!
        '
        'fldRcpTkbTsh01_03
        '
        Me.fldRcpTkbTsh01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_03.CanGrow = False
        Me.fldRcpTkbTsh01_03.Height = 0.1875!
        Me.fldRcpTkbTsh01_03.Left = 1.801624!
        Me.fldRcpTkbTsh01_03.MultiLine = False
        Me.fldRcpTkbTsh01_03.Name = "fldRcpTkbTsh01_03"
        Me.fldRcpTkbTsh01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTsh01_03.Text = Nothing
        Me.fldRcpTkbTsh01_03.Top = 6.052907!
        Me.fldRcpTkbTsh01_03.Width = 0.1770833!
        '
        'fldRcpTkbTsh01_04
        '
        Me.fldRcpTkbTsh01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_04.CanGrow = False
        Me.fldRcpTkbTsh01_04.Height = 0.1875!
        Me.fldRcpTkbTsh01_04.Left = 1.978708!
        Me.fldRcpTkbTsh01_04.MultiLine = False
        Me.fldRcpTkbTsh01_04.Name = "fldRcpTkbTsh01_04"
        Me.fldRcpTkbTsh01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTsh01_04.Text = Nothing
        Me.fldRcpTkbTsh01_04.Top = 6.052907!
        Me.fldRcpTkbTsh01_04.Width = 0.1770833!
        '
        'fldRcpTkbTsh01_05
        '
        Me.fldRcpTkbTsh01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_05.CanGrow = False
        Me.fldRcpTkbTsh01_05.Height = 0.1875!
        Me.fldRcpTkbTsh01_05.Left = 2.155791!
        Me.fldRcpTkbTsh01_05.MultiLine = False
        Me.fldRcpTkbTsh01_05.Name = "fldRcpTkbTsh01_05"
        Me.fldRcpTkbTsh01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTsh01_05.Text = Nothing
        Me.fldRcpTkbTsh01_05.Top = 6.052907!
        Me.fldRcpTkbTsh01_05.Width = 0.1770833!
        '
        'fldRcpTkbTsh01_06
        '
        Me.fldRcpTkbTsh01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_06.CanGrow = False
        Me.fldRcpTkbTsh01_06.Height = 0.1875!
        Me.fldRcpTkbTsh01_06.Left = 2.332874!
        Me.fldRcpTkbTsh01_06.MultiLine = False
        Me.fldRcpTkbTsh01_06.Name = "fldRcpTkbTsh01_06"
        Me.fldRcpTkbTsh01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTsh01_06.Text = Nothing
        Me.fldRcpTkbTsh01_06.Top = 6.052907!
        Me.fldRcpTkbTsh01_06.Width = 0.1770833!
        '
        'fldRcpTkbTsh02_01
        '
        Me.fldRcpTkbTsh02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpTkbTsh02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_01.CanGrow = False
        Me.fldRcpTkbTsh02_01.Height = 0.1875!
        Me.fldRcpTkbTsh02_01.Left = 2.509958!
        Me.fldRcpTkbTsh02_01.MultiLine = False
        Me.fldRcpTkbTsh02_01.Name = "fldRcpTkbTsh02_01"
        Me.fldRcpTkbTsh02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTsh02_01.Text = Nothing
        Me.fldRcpTkbTsh02_01.Top = 6.052907!
        Me.fldRcpTkbTsh02_01.Width = 0.1876801!
        '
        'fldRcpTkbTsh02_02
        '
        Me.fldRcpTkbTsh02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_02.CanGrow = False
        Me.fldRcpTkbTsh02_02.Height = 0.1875!
        Me.fldRcpTkbTsh02_02.Left = 2.687041!
        Me.fldRcpTkbTsh02_02.MultiLine = False
        Me.fldRcpTkbTsh02_02.Name = "fldRcpTkbTsh02_02"
        Me.fldRcpTkbTsh02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTsh02_02.Text = Nothing
        Me.fldRcpTkbTsh02_02.Top = 6.052907!
        Me.fldRcpTkbTsh02_02.Width = 0.1770833!
        '
        'fldRcpTkbTsh02_03
        '
        Me.fldRcpTkbTsh02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_03.CanGrow = False
        Me.fldRcpTkbTsh02_03.Height = 0.1875!
        Me.fldRcpTkbTsh02_03.Left = 2.864124!
        Me.fldRcpTkbTsh02_03.MultiLine = False
        Me.fldRcpTkbTsh02_03.Name = "fldRcpTkbTsh02_03"
        Me.fldRcpTkbTsh02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTsh02_03.Text = Nothing
        Me.fldRcpTkbTsh02_03.Top = 6.052907!
        Me.fldRcpTkbTsh02_03.Width = 0.1770833!
        '
        'fldRcpTkbTsh02_04
        '
        Me.fldRcpTkbTsh02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_04.CanGrow = False
        Me.fldRcpTkbTsh02_04.Height = 0.1875!
        Me.fldRcpTkbTsh02_04.Left = 3.041208!
        Me.fldRcpTkbTsh02_04.MultiLine = False
        Me.fldRcpTkbTsh02_04.Name = "fldRcpTkbTsh02_04"
        Me.fldRcpTkbTsh02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTsh02_04.Text = Nothing
        Me.fldRcpTkbTsh02_04.Top = 6.052907!
        Me.fldRcpTkbTsh02_04.Width = 0.1770833!
        '
        'fldRcpTkbTsh02_05
        '
        Me.fldRcpTkbTsh02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_05.CanGrow = False
        Me.fldRcpTkbTsh02_05.Height = 0.1875!
        Me.fldRcpTkbTsh02_05.Left = 3.218291!
        Me.fldRcpTkbTsh02_05.MultiLine = False
        Me.fldRcpTkbTsh02_05.Name = "fldRcpTkbTsh02_05"
        Me.fldRcpTkbTsh02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTsh02_05.Text = Nothing
        Me.fldRcpTkbTsh02_05.Top = 6.052907!
        Me.fldRcpTkbTsh02_05.Width = 0.1770833!
        '
        'fldRcpTkbTsh02_06
        '
        Me.fldRcpTkbTsh02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_06.CanGrow = False
        Me.fldRcpTkbTsh02_06.Height = 0.1875!
        Me.fldRcpTkbTsh02_06.Left = 3.395374!
        Me.fldRcpTkbTsh02_06.MultiLine = False
        Me.fldRcpTkbTsh02_06.Name = "fldRcpTkbTsh02_06"
        Me.fldRcpTkbTsh02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTsh02_06.Text = Nothing
        Me.fldRcpTkbTsh02_06.Top = 6.052907!
        Me.fldRcpTkbTsh02_06.Width = 0.1770833!
        '
        'fldRcpTkbTsh03_01
        '
        Me.fldRcpTkbTsh03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpTkbTsh03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh03_01.CanGrow = False
        Me.fldRcpTkbTsh03_01.Height = 0.1875!
        Me.fldRcpTkbTsh03_01.Left = 3.572458!
        Me.fldRcpTkbTsh03_01.MultiLine = False
        Me.fldRcpTkbTsh03_01.Name = "fldRcpTkbTsh03_01"
        Me.fldRcpTkbTsh03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTsh03_01.Text = Nothing
        Me.fldRcpTkbTsh03_01.Top = 6.052907!
        Me.fldRcpTkbTsh03_01.Width = 0.1873849!
        '
        'fldRcpTkbTsh03_02
        '
        Me.fldRcpTkbTsh03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh03_02.CanGrow = False
        Me.fldRcpTkbTsh03_02.Height = 0.1875!
        Me.fldRcpTkbTsh03_02.Left = 3.749541!
        Me.fldRcpTkbTsh03_02.MultiLine = False
        Me.fldRcpTkbTsh03_02.Name = "fldRcpTkbTsh03_02"
        Me.fldRcpTkbTsh03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTsh03_02.Text = Nothing
        Me.fldRcpTkbTsh03_02.Top = 6.052907!
        Me.fldRcpTkbTsh03_02.Width = 0.1770833!
        '
        'fldRcpTkbTsh03_03
        '
        Me.fldRcpTkbTsh03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh03_03.CanGrow = False
        Me.fldRcpTkbTsh03_03.Height = 0.1875!
        Me.fldRcpTkbTsh03_03.Left = 3.926624!
        Me.fldRcpTkbTsh03_03.MultiLine = False
        Me.fldRcpTkbTsh03_03.Name = "fldRcpTkbTsh03_03"
        Me.fldRcpTkbTsh03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTsh03_03.Text = Nothing
        Me.fldRcpTkbTsh03_03.Top = 6.052907!
        Me.fldRcpTkbTsh03_03.Width = 0.1770833!
        '
        'fldRcpTkbTsh03_04
        '
        Me.fldRcpTkbTsh03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh03_04.CanGrow = False
        Me.fldRcpTkbTsh03_04.Height = 0.1875!
        Me.fldRcpTkbTsh03_04.Left = 4.103708!
        Me.fldRcpTkbTsh03_04.MultiLine = False
        Me.fldRcpTkbTsh03_04.Name = "fldRcpTkbTsh03_04"
        Me.fldRcpTkbTsh03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTsh03_04.Text = Nothing
        Me.fldRcpTkbTsh03_04.Top = 6.052907!
        Me.fldRcpTkbTsh03_04.Width = 0.1770833!
        '
        'fldRcpTkbTsh03_05
        '
        Me.fldRcpTkbTsh03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh03_05.CanGrow = False
        Me.fldRcpTkbTsh03_05.Height = 0.1875!
        Me.fldRcpTkbTsh03_05.Left = 4.280791!
        Me.fldRcpTkbTsh03_05.MultiLine = False
        Me.fldRcpTkbTsh03_05.Name = "fldRcpTkbTsh03_05"
        Me.fldRcpTkbTsh03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTsh03_05.Text = Nothing
        Me.fldRcpTkbTsh03_05.Top = 6.052907!
        Me.fldRcpTkbTsh03_05.Width = 0.1770833!
        '
        'fldRcpTkbTsh03_06
        '
        Me.fldRcpTkbTsh03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh03_06.CanGrow = False
        Me.fldRcpTkbTsh03_06.Height = 0.1875!
        Me.fldRcpTkbTsh03_06.Left = 4.457874!
        Me.fldRcpTkbTsh03_06.MultiLine = False
        Me.fldRcpTkbTsh03_06.Name = "fldRcpTkbTsh03_06"
        Me.fldRcpTkbTsh03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTsh03_06.Text = Nothing
        Me.fldRcpTkbTsh03_06.Top = 6.052907!
        Me.fldRcpTkbTsh03_06.Width = 0.1770833!
        '
        'fldRcpTkbTsh04_01
        '
        Me.fldRcpTkbTsh04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpTkbTsh04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh04_01.CanGrow = False
        Me.fldRcpTkbTsh04_01.Height = 0.1875!
        Me.fldRcpTkbTsh04_01.Left = 4.634958!
        Me.fldRcpTkbTsh04_01.MultiLine = False
        Me.fldRcpTkbTsh04_01.Name = "fldRcpTkbTsh04_01"
        Me.fldRcpTkbTsh04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTsh04_01.Text = Nothing
        Me.fldRcpTkbTsh04_01.Top = 6.052907!
        Me.fldRcpTkbTsh04_01.Width = 0.1874831!
        '
        'fldRcpTkbTsh04_02
        '
        Me.fldRcpTkbTsh04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh04_02.CanGrow = False
        Me.fldRcpTkbTsh04_02.Height = 0.1875!
        Me.fldRcpTkbTsh04_02.Left = 4.812041!
        Me.fldRcpTkbTsh04_02.MultiLine = False
        Me.fldRcpTkbTsh04_02.Name = "fldRcpTkbTsh04_02"
        Me.fldRcpTkbTsh04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTsh04_02.Text = Nothing
        Me.fldRcpTkbTsh04_02.Top = 6.052907!
        Me.fldRcpTkbTsh04_02.Width = 0.1770833!
        '
        'fldRcpTkbTsh04_03
        '
        Me.fldRcpTkbTsh04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh04_03.CanGrow = False
        Me.fldRcpTkbTsh04_03.Height = 0.1875!
        Me.fldRcpTkbTsh04_03.Left = 4.989124!
        Me.fldRcpTkbTsh04_03.MultiLine = False
        Me.fldRcpTkbTsh04_03.Name = "fldRcpTkbTsh04_03"
        Me.fldRcpTkbTsh04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTsh04_03.Text = Nothing
        Me.fldRcpTkbTsh04_03.Top = 6.052907!
        Me.fldRcpTkbTsh04_03.Width = 0.1770833!
        '
        'fldRcpTkbTsh04_04
        '
        Me.fldRcpTkbTsh04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh04_04.CanGrow = False
        Me.fldRcpTkbTsh04_04.Height = 0.1875!
        Me.fldRcpTkbTsh04_04.Left = 5.166208!
        Me.fldRcpTkbTsh04_04.MultiLine = False
        Me.fldRcpTkbTsh04_04.Name = "fldRcpTkbTsh04_04"
        Me.fldRcpTkbTsh04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTsh04_04.Text = Nothing
        Me.fldRcpTkbTsh04_04.Top = 6.052907!
        Me.fldRcpTkbTsh04_04.Width = 0.1770833!
        '
        'fldRcpTkbTsh04_05
        '
        Me.fldRcpTkbTsh04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh04_05.CanGrow = False
        Me.fldRcpTkbTsh04_05.Height = 0.1875!
        Me.fldRcpTkbTsh04_05.Left = 5.343291!
        Me.fldRcpTkbTsh04_05.MultiLine = False
        Me.fldRcpTkbTsh04_05.Name = "fldRcpTkbTsh04_05"
        Me.fldRcpTkbTsh04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTsh04_05.Text = Nothing
        Me.fldRcpTkbTsh04_05.Top = 6.052907!
        Me.fldRcpTkbTsh04_05.Width = 0.1770833!
        '
        'fldRcpTkbTsh04_06
        '
        Me.fldRcpTkbTsh04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh04_06.CanGrow = False
        Me.fldRcpTkbTsh04_06.Height = 0.1875!
        Me.fldRcpTkbTsh04_06.Left = 5.520374!
        Me.fldRcpTkbTsh04_06.MultiLine = False
        Me.fldRcpTkbTsh04_06.Name = "fldRcpTkbTsh04_06"
        Me.fldRcpTkbTsh04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTsh04_06.Text = Nothing
        Me.fldRcpTkbTsh04_06.Top = 6.052907!
        Me.fldRcpTkbTsh04_06.Width = 0.1770833!
        '
        'fldRcpTkbTshSum_01
        '
        Me.fldRcpTkbTshSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpTkbTshSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTshSum_01.CanGrow = False
        Me.fldRcpTkbTshSum_01.Height = 0.1875!
        Me.fldRcpTkbTshSum_01.Left = 5.697458!
        Me.fldRcpTkbTshSum_01.MultiLine = False
        Me.fldRcpTkbTshSum_01.Name = "fldRcpTkbTshSum_01"
        Me.fldRcpTkbTshSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTshSum_01.Text = Nothing
        Me.fldRcpTkbTshSum_01.Top = 6.052907!
        Me.fldRcpTkbTshSum_01.Width = 0.1875818!
        '
        'fldRcpTkbTshSum_02
        '
        Me.fldRcpTkbTshSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTshSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTshSum_02.CanGrow = False
        Me.fldRcpTkbTshSum_02.Height = 0.1875!
        Me.fldRcpTkbTshSum_02.Left = 5.874541!
        Me.fldRcpTkbTshSum_02.MultiLine = False
        Me.fldRcpTkbTshSum_02.Name = "fldRcpTkbTshSum_02"
        Me.fldRcpTkbTshSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTshSum_02.Text = Nothing
        Me.fldRcpTkbTshSum_02.Top = 6.052907!
        Me.fldRcpTkbTshSum_02.Width = 0.1770833!
        '
        'fldRcpTkbTshSum_03
        '
        Me.fldRcpTkbTshSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTshSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTshSum_03.CanGrow = False
        Me.fldRcpTkbTshSum_03.Height = 0.1875!
        Me.fldRcpTkbTshSum_03.Left = 6.051624!
        Me.fldRcpTkbTshSum_03.MultiLine = False
        Me.fldRcpTkbTshSum_03.Name = "fldRcpTkbTshSum_03"
        Me.fldRcpTkbTshSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTshSum_03.Text = Nothing
        Me.fldRcpTkbTshSum_03.Top = 6.052907!
        Me.fldRcpTkbTshSum_03.Width = 0.1770833!
        '
        'fldRcpTkbTshSum_04
        '
        Me.fldRcpTkbTshSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTshSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTshSum_04.CanGrow = False
        Me.fldRcpTkbTshSum_04.Height = 0.1875!
        Me.fldRcpTkbTshSum_04.Left = 6.228708!
        Me.fldRcpTkbTshSum_04.MultiLine = False
        Me.fldRcpTkbTshSum_04.Name = "fldRcpTkbTshSum_04"
        Me.fldRcpTkbTshSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTshSum_04.Text = Nothing
        Me.fldRcpTkbTshSum_04.Top = 6.052907!
        Me.fldRcpTkbTshSum_04.Width = 0.1770833!
        '
        'fldRcpTkbTshSum_05
        '
        Me.fldRcpTkbTshSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTshSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTshSum_05.CanGrow = False
        Me.fldRcpTkbTshSum_05.Height = 0.1875!
        Me.fldRcpTkbTshSum_05.Left = 6.405791!
        Me.fldRcpTkbTshSum_05.MultiLine = False
        Me.fldRcpTkbTshSum_05.Name = "fldRcpTkbTshSum_05"
        Me.fldRcpTkbTshSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTshSum_05.Text = Nothing
        Me.fldRcpTkbTshSum_05.Top = 6.052907!
        Me.fldRcpTkbTshSum_05.Width = 0.1770833!
        '
        'fldRcpTkbTshSum_06
        '
        Me.fldRcpTkbTshSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTshSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpTkbTshSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTshSum_06.CanGrow = False
        Me.fldRcpTkbTshSum_06.Height = 0.1875!
        Me.fldRcpTkbTshSum_06.Left = 6.582874!
        Me.fldRcpTkbTshSum_06.MultiLine = False
        Me.fldRcpTkbTshSum_06.Name = "fldRcpTkbTshSum_06"
        Me.fldRcpTkbTshSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldRcpTkbTshSum_06.Text = Nothing
        Me.fldRcpTkbTshSum_06.Top = 6.052907!
        Me.fldRcpTkbTshSum_06.Width = 0.1770833!
        '
        'fldJctJosRcp01_01
        '
        Me.fldJctJosRcp01_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp01_01.CanGrow = False
        Me.fldJctJosRcp01_01.Height = 0.1875!
        Me.fldJctJosRcp01_01.Left = 1.447458!
        Me.fldJctJosRcp01_01.MultiLine = False
        Me.fldJctJosRcp01_01.Name = "fldJctJosRcp01_01"
        Me.fldJctJosRcp01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldJctJosRcp01_01.Text = Nothing
        Me.fldJctJosRcp01_01.Top = 6.240407!
        Me.fldJctJosRcp01_01.Width = 0.1875815!
        '
        'fldJctJosRcp01_02
        '
        Me.fldJctJosRcp01_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp01_02.CanGrow = False
        Me.fldJctJosRcp01_02.Height = 0.1875!
        Me.fldJctJosRcp01_02.Left = 1.624541!
        Me.fldJctJosRcp01_02.MultiLine = False
        Me.fldJctJosRcp01_02.Name = "fldJctJosRcp01_02"
        Me.fldJctJosRcp01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldJctJosRcp01_02.Text = Nothing
        Me.fldJctJosRcp01_02.Top = 6.240407!
        Me.fldJctJosRcp01_02.Width = 0.1770833!
        '
        'fldJctJosRcp01_03
        '
        Me.fldJctJosRcp01_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp01_03.CanGrow = False
        Me.fldJctJosRcp01_03.Height = 0.1875!
        Me.fldJctJosRcp01_03.Left = 1.801624!
        Me.fldJctJosRcp01_03.MultiLine = False
        Me.fldJctJosRcp01_03.Name = "fldJctJosRcp01_03"
        Me.fldJctJosRcp01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldJctJosRcp01_03.Text = Nothing
        Me.fldJctJosRcp01_03.Top = 6.240407!
        Me.fldJctJosRcp01_03.Width = 0.1770833!
        '
        'fldJctJosRcp01_04
        '
        Me.fldJctJosRcp01_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp01_04.CanGrow = False
        Me.fldJctJosRcp01_04.Height = 0.1875!
        Me.fldJctJosRcp01_04.Left = 1.978708!
        Me.fldJctJosRcp01_04.MultiLine = False
        Me.fldJctJosRcp01_04.Name = "fldJctJosRcp01_04"
        Me.fldJctJosRcp01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldJctJosRcp01_04.Text = Nothing
        Me.fldJctJosRcp01_04.Top = 6.240407!
        Me.fldJctJosRcp01_04.Width = 0.1770833!
        '
        'fldJctJosRcp01_05
        '
        Me.fldJctJosRcp01_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp01_05.CanGrow = False
        Me.fldJctJosRcp01_05.Height = 0.1875!
        Me.fldJctJosRcp01_05.Left = 2.155791!
        Me.fldJctJosRcp01_05.MultiLine = False
        Me.fldJctJosRcp01_05.Name = "fldJctJosRcp01_05"
        Me.fldJctJosRcp01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldJctJosRcp01_05.Text = Nothing
        Me.fldJctJosRcp01_05.Top = 6.240407!
        Me.fldJctJosRcp01_05.Width = 0.1770833!
        '
        'fldJctJosRcp01_06
        '
        Me.fldJctJosRcp01_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp01_06.CanGrow = False
        Me.fldJctJosRcp01_06.Height = 0.1875!
        Me.fldJctJosRcp01_06.Left = 2.332874!
        Me.fldJctJosRcp01_06.MultiLine = False
        Me.fldJctJosRcp01_06.Name = "fldJctJosRcp01_06"
        Me.fldJctJosRcp01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldJctJosRcp01_06.Text = Nothing
        Me.fldJctJosRcp01_06.Top = 6.240407!
        Me.fldJctJosRcp01_06.Width = 0.1770833!
        '
        'fldJctJosRcp02_01
        '
        Me.fldJctJosRcp02_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp02_01.CanGrow = False
        Me.fldJctJosRcp02_01.Height = 0.1875!
        Me.fldJctJosRcp02_01.Left = 2.509958!
        Me.fldJctJosRcp02_01.MultiLine = False
        Me.fldJctJosRcp02_01.Name = "fldJctJosRcp02_01"
        Me.fldJctJosRcp02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldJctJosRcp02_01.Text = Nothing
        Me.fldJctJosRcp02_01.Top = 6.240407!
        Me.fldJctJosRcp02_01.Width = 0.1876801!
        '
        'fldJctJosRcp02_02
        '
        Me.fldJctJosRcp02_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp02_02.CanGrow = False
        Me.fldJctJosRcp02_02.Height = 0.1875!
        Me.fldJctJosRcp02_02.Left = 2.687041!
        Me.fldJctJosRcp02_02.MultiLine = False
        Me.fldJctJosRcp02_02.Name = "fldJctJosRcp02_02"
        Me.fldJctJosRcp02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldJctJosRcp02_02.Text = Nothing
        Me.fldJctJosRcp02_02.Top = 6.240407!
        Me.fldJctJosRcp02_02.Width = 0.1770833!
        '
        'fldJctJosRcp02_03
        '
        Me.fldJctJosRcp02_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp02_03.CanGrow = False
        Me.fldJctJosRcp02_03.Height = 0.1875!
        Me.fldJctJosRcp02_03.Left = 2.864124!
        Me.fldJctJosRcp02_03.MultiLine = False
        Me.fldJctJosRcp02_03.Name = "fldJctJosRcp02_03"
        Me.fldJctJosRcp02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldJctJosRcp02_03.Text = Nothing
        Me.fldJctJosRcp02_03.Top = 6.240407!
        Me.fldJctJosRcp02_03.Width = 0.1770833!
        '
        'fldJctJosRcp02_04
        '
        Me.fldJctJosRcp02_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp02_04.CanGrow = False
        Me.fldJctJosRcp02_04.Height = 0.1875!
        Me.fldJctJosRcp02_04.Left = 3.041208!
        Me.fldJctJosRcp02_04.MultiLine = False
        Me.fldJctJosRcp02_04.Name = "fldJctJosRcp02_04"
        Me.fldJctJosRcp02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldJctJosRcp02_04.Text = Nothing
        Me.fldJctJosRcp02_04.Top = 6.240407!
        Me.fldJctJosRcp02_04.Width = 0.1770833!
        '
        'fldJctJosRcp02_05
        '
        Me.fldJctJosRcp02_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp02_05.CanGrow = False
        Me.fldJctJosRcp02_05.Height = 0.1875!
        Me.fldJctJosRcp02_05.Left = 3.218291!
        Me.fldJctJosRcp02_05.MultiLine = False
        Me.fldJctJosRcp02_05.Name = "fldJctJosRcp02_05"
        Me.fldJctJosRcp02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
    ""
        Me.fldJctJosRcp02_05.Text = Nothing
        Me.fldJctJosRcp02_05.Top = 6.240407!
        Me.fldJctJosRcp02_05.Width = 0.1770833!
        '
        'fldJctJosRcp02_06
        '
        Me.fldJctJosRcp02_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid

    End Sub

End Class
