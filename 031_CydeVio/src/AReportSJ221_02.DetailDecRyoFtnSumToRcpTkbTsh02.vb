Partial Public Class AReportSJ221_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart19()
        Me.fldDecRyoFtnSum_03.Left = 6.052411!
        Me.fldDecRyoFtnSum_03.MultiLine = False
        Me.fldDecRyoFtnSum_03.Name = "fldDecRyoFtnSum_03"
        Me.fldDecRyoFtnSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldDecRyoFtnSum_03.Text = Nothing
        Me.fldDecRyoFtnSum_03.Top = 5.313288!
        Me.fldDecRyoFtnSum_03.Width = 0.1770833!
        'fldDecRyoFtnSum_04
        Me.fldDecRyoFtnSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtnSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldDecRyoFtnSum_04.CanGrow = False
        Me.fldDecRyoFtnSum_04.Height = 0.1875!
        Me.fldDecRyoFtnSum_04.Left = 6.229495!
        Me.fldDecRyoFtnSum_04.MultiLine = False
        Me.fldDecRyoFtnSum_04.Name = "fldDecRyoFtnSum_04"
        Me.fldDecRyoFtnSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldDecRyoFtnSum_04.Text = Nothing
        Me.fldDecRyoFtnSum_04.Top = 5.313288!
        Me.fldDecRyoFtnSum_04.Width = 0.1770833!
        'fldDecRyoFtnSum_05
        Me.fldDecRyoFtnSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtnSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldDecRyoFtnSum_05.CanGrow = False
        Me.fldDecRyoFtnSum_05.Height = 0.1875!
        Me.fldDecRyoFtnSum_05.Left = 6.406578!
        Me.fldDecRyoFtnSum_05.MultiLine = False
        Me.fldDecRyoFtnSum_05.Name = "fldDecRyoFtnSum_05"
        Me.fldDecRyoFtnSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldDecRyoFtnSum_05.Text = Nothing
        Me.fldDecRyoFtnSum_05.Top = 5.313288!
        Me.fldDecRyoFtnSum_05.Width = 0.1770833!
        'fldDecRyoFtnSum_06
        Me.fldDecRyoFtnSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtnSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldDecRyoFtnSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldDecRyoFtnSum_06.CanGrow = False
        Me.fldDecRyoFtnSum_06.Height = 0.1875!
        Me.fldDecRyoFtnSum_06.Left = 6.583661!
        Me.fldDecRyoFtnSum_06.MultiLine = False
        Me.fldDecRyoFtnSum_06.Name = "fldDecRyoFtnSum_06"
        Me.fldDecRyoFtnSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldDecRyoFtnSum_06.Text = Nothing
        Me.fldDecRyoFtnSum_06.Top = 5.313288!
        Me.fldDecRyoFtnSum_06.Width = 0.1770833!
        'fldRcpKigKyf01_01
        Me.fldRcpKigKyf01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf01_01.CanGrow = False
        Me.fldRcpKigKyf01_01.Height = 0.1875!
        Me.fldRcpKigKyf01_01.Left = 1.448245!
        Me.fldRcpKigKyf01_01.MultiLine = False
        Me.fldRcpKigKyf01_01.Name = "fldRcpKigKyf01_01"
        Me.fldRcpKigKyf01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyf01_01.Text = Nothing
        Me.fldRcpKigKyf01_01.Top = 5.500788!
        Me.fldRcpKigKyf01_01.Width = 0.1875818!
        'fldRcpKigKyf01_02
        Me.fldRcpKigKyf01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf01_02.CanGrow = False
        Me.fldRcpKigKyf01_02.Height = 0.1875!
        Me.fldRcpKigKyf01_02.Left = 1.625328!
        Me.fldRcpKigKyf01_02.MultiLine = False
        Me.fldRcpKigKyf01_02.Name = "fldRcpKigKyf01_02"
        Me.fldRcpKigKyf01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyf01_02.Text = Nothing
        Me.fldRcpKigKyf01_02.Top = 5.500788!
        Me.fldRcpKigKyf01_02.Width = 0.1770833!
        'fldRcpKigKyf01_03
        Me.fldRcpKigKyf01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf01_03.CanGrow = False
        Me.fldRcpKigKyf01_03.Height = 0.1875!
        Me.fldRcpKigKyf01_03.Left = 1.802411!
        Me.fldRcpKigKyf01_03.MultiLine = False
        Me.fldRcpKigKyf01_03.Name = "fldRcpKigKyf01_03"
        Me.fldRcpKigKyf01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyf01_03.Text = Nothing
        Me.fldRcpKigKyf01_03.Top = 5.500788!
        Me.fldRcpKigKyf01_03.Width = 0.1770833!
        'fldRcpKigKyf01_04
        Me.fldRcpKigKyf01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf01_04.CanGrow = False
        Me.fldRcpKigKyf01_04.Height = 0.1875!
        Me.fldRcpKigKyf01_04.Left = 1.979495!
        Me.fldRcpKigKyf01_04.MultiLine = False
        Me.fldRcpKigKyf01_04.Name = "fldRcpKigKyf01_04"
        Me.fldRcpKigKyf01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyf01_04.Text = Nothing
        Me.fldRcpKigKyf01_04.Top = 5.500788!
        Me.fldRcpKigKyf01_04.Width = 0.1770833!
        'fldRcpKigKyf01_05
        Me.fldRcpKigKyf01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf01_05.CanGrow = False
        Me.fldRcpKigKyf01_05.Height = 0.1875!
        Me.fldRcpKigKyf01_05.Left = 2.156578!
        Me.fldRcpKigKyf01_05.MultiLine = False
        Me.fldRcpKigKyf01_05.Name = "fldRcpKigKyf01_05"
        Me.fldRcpKigKyf01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyf01_05.Text = Nothing
        Me.fldRcpKigKyf01_05.Top = 5.500788!
        Me.fldRcpKigKyf01_05.Width = 0.1770833!
        'fldRcpKigKyf01_06
        Me.fldRcpKigKyf01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf01_06.CanGrow = False
        Me.fldRcpKigKyf01_06.Height = 0.1875!
        Me.fldRcpKigKyf01_06.Left = 2.333661!
        Me.fldRcpKigKyf01_06.MultiLine = False
        Me.fldRcpKigKyf01_06.Name = "fldRcpKigKyf01_06"
        Me.fldRcpKigKyf01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyf01_06.Text = Nothing
        Me.fldRcpKigKyf01_06.Top = 5.500788!
        Me.fldRcpKigKyf01_06.Width = 0.1770833!
        'fldRcpKigKyf02_01
        Me.fldRcpKigKyf02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf02_01.CanGrow = False
        Me.fldRcpKigKyf02_01.Height = 0.1875!
        Me.fldRcpKigKyf02_01.Left = 2.510745!
        Me.fldRcpKigKyf02_01.MultiLine = False
        Me.fldRcpKigKyf02_01.Name = "fldRcpKigKyf02_01"
        Me.fldRcpKigKyf02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyf02_01.Text = Nothing
        Me.fldRcpKigKyf02_01.Top = 5.500788!
        Me.fldRcpKigKyf02_01.Width = 0.1876803!
        'fldRcpKigKyf02_02
        Me.fldRcpKigKyf02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf02_02.CanGrow = False
        Me.fldRcpKigKyf02_02.Height = 0.1875!
        Me.fldRcpKigKyf02_02.Left = 2.687828!
        Me.fldRcpKigKyf02_02.MultiLine = False
        Me.fldRcpKigKyf02_02.Name = "fldRcpKigKyf02_02"
        Me.fldRcpKigKyf02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyf02_02.Text = Nothing
        Me.fldRcpKigKyf02_02.Top = 5.500788!
        Me.fldRcpKigKyf02_02.Width = 0.1770833!
        'fldRcpKigKyf02_03
        Me.fldRcpKigKyf02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf02_03.CanGrow = False
        Me.fldRcpKigKyf02_03.Height = 0.1875!
        Me.fldRcpKigKyf02_03.Left = 2.864911!
        Me.fldRcpKigKyf02_03.MultiLine = False
        Me.fldRcpKigKyf02_03.Name = "fldRcpKigKyf02_03"
        Me.fldRcpKigKyf02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyf02_03.Text = Nothing
        Me.fldRcpKigKyf02_03.Top = 5.500788!
        Me.fldRcpKigKyf02_03.Width = 0.1770833!
        'fldRcpKigKyf02_04
        Me.fldRcpKigKyf02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf02_04.CanGrow = False
        Me.fldRcpKigKyf02_04.Height = 0.1875!
        Me.fldRcpKigKyf02_04.Left = 3.041995!
        Me.fldRcpKigKyf02_04.MultiLine = False
        Me.fldRcpKigKyf02_04.Name = "fldRcpKigKyf02_04"
        Me.fldRcpKigKyf02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyf02_04.Text = Nothing
        Me.fldRcpKigKyf02_04.Top = 5.500788!
        Me.fldRcpKigKyf02_04.Width = 0.1770833!
        'fldRcpKigKyf02_05
        Me.fldRcpKigKyf02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf02_05.CanGrow = False
        Me.fldRcpKigKyf02_05.Height = 0.1875!
        Me.fldRcpKigKyf02_05.Left = 3.219078!
        Me.fldRcpKigKyf02_05.MultiLine = False
        Me.fldRcpKigKyf02_05.Name = "fldRcpKigKyf02_05"
        Me.fldRcpKigKyf02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyf02_05.Text = Nothing
        Me.fldRcpKigKyf02_05.Top = 5.500788!
        Me.fldRcpKigKyf02_05.Width = 0.1770833!
        'fldRcpKigKyf02_06
        Me.fldRcpKigKyf02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf02_06.CanGrow = False
        Me.fldRcpKigKyf02_06.Height = 0.1875!
        Me.fldRcpKigKyf02_06.Left = 3.396161!
        Me.fldRcpKigKyf02_06.MultiLine = False
        Me.fldRcpKigKyf02_06.Name = "fldRcpKigKyf02_06"
        Me.fldRcpKigKyf02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyf02_06.Text = Nothing
        Me.fldRcpKigKyf02_06.Top = 5.500788!
        Me.fldRcpKigKyf02_06.Width = 0.1770833!
        'fldRcpKigKyf03_01
        Me.fldRcpKigKyf03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf03_01.CanGrow = False
        Me.fldRcpKigKyf03_01.Height = 0.1875!
        Me.fldRcpKigKyf03_01.Left = 3.573245!
        Me.fldRcpKigKyf03_01.MultiLine = False
        Me.fldRcpKigKyf03_01.Name = "fldRcpKigKyf03_01"
        Me.fldRcpKigKyf03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyf03_01.Text = Nothing
        Me.fldRcpKigKyf03_01.Top = 5.500788!
        Me.fldRcpKigKyf03_01.Width = 0.1873851!
        'fldRcpKigKyf03_02
        Me.fldRcpKigKyf03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf03_02.CanGrow = False
        Me.fldRcpKigKyf03_02.Height = 0.1875!
        Me.fldRcpKigKyf03_02.Left = 3.750328!
        Me.fldRcpKigKyf03_02.MultiLine = False
        Me.fldRcpKigKyf03_02.Name = "fldRcpKigKyf03_02"
        Me.fldRcpKigKyf03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyf03_02.Text = Nothing
        Me.fldRcpKigKyf03_02.Top = 5.500788!
        Me.fldRcpKigKyf03_02.Width = 0.1770833!
        'fldRcpKigKyf03_03
        Me.fldRcpKigKyf03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf03_03.CanGrow = False
        Me.fldRcpKigKyf03_03.Height = 0.1875!
        Me.fldRcpKigKyf03_03.Left = 3.927411!
        Me.fldRcpKigKyf03_03.MultiLine = False
        Me.fldRcpKigKyf03_03.Name = "fldRcpKigKyf03_03"
        Me.fldRcpKigKyf03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyf03_03.Text = Nothing
        Me.fldRcpKigKyf03_03.Top = 5.500788!
        Me.fldRcpKigKyf03_03.Width = 0.1770833!
        'fldRcpKigKyf03_04
        Me.fldRcpKigKyf03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf03_04.CanGrow = False
        Me.fldRcpKigKyf03_04.Height = 0.1875!
        Me.fldRcpKigKyf03_04.Left = 4.104495!
        Me.fldRcpKigKyf03_04.MultiLine = False
        Me.fldRcpKigKyf03_04.Name = "fldRcpKigKyf03_04"
        Me.fldRcpKigKyf03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyf03_04.Text = Nothing
        Me.fldRcpKigKyf03_04.Top = 5.500788!
        Me.fldRcpKigKyf03_04.Width = 0.1770833!
        'fldRcpKigKyf03_05
        Me.fldRcpKigKyf03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf03_05.CanGrow = False
        Me.fldRcpKigKyf03_05.Height = 0.1875!
        Me.fldRcpKigKyf03_05.Left = 4.281578!
        Me.fldRcpKigKyf03_05.MultiLine = False
        Me.fldRcpKigKyf03_05.Name = "fldRcpKigKyf03_05"
        Me.fldRcpKigKyf03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyf03_05.Text = Nothing
        Me.fldRcpKigKyf03_05.Top = 5.500788!
        Me.fldRcpKigKyf03_05.Width = 0.1770833!
        'fldRcpKigKyf03_06
        Me.fldRcpKigKyf03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf03_06.CanGrow = False
        Me.fldRcpKigKyf03_06.Height = 0.1875!
        Me.fldRcpKigKyf03_06.Left = 4.458661!
        Me.fldRcpKigKyf03_06.MultiLine = False
        Me.fldRcpKigKyf03_06.Name = "fldRcpKigKyf03_06"
        Me.fldRcpKigKyf03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyf03_06.Text = Nothing
        Me.fldRcpKigKyf03_06.Top = 5.500788!
        Me.fldRcpKigKyf03_06.Width = 0.1770833!
        'fldRcpKigKyf04_01
        Me.fldRcpKigKyf04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf04_01.CanGrow = False
        Me.fldRcpKigKyf04_01.Height = 0.1875!
        Me.fldRcpKigKyf04_01.Left = 4.635745!
        Me.fldRcpKigKyf04_01.MultiLine = False
        Me.fldRcpKigKyf04_01.Name = "fldRcpKigKyf04_01"
        Me.fldRcpKigKyf04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyf04_01.Text = Nothing
        Me.fldRcpKigKyf04_01.Top = 5.500788!
        Me.fldRcpKigKyf04_01.Width = 0.1874836!
        'fldRcpKigKyf04_02
        Me.fldRcpKigKyf04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf04_02.CanGrow = False
        Me.fldRcpKigKyf04_02.Height = 0.1875!
        Me.fldRcpKigKyf04_02.Left = 4.812828!
        Me.fldRcpKigKyf04_02.MultiLine = False
        Me.fldRcpKigKyf04_02.Name = "fldRcpKigKyf04_02"
        Me.fldRcpKigKyf04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyf04_02.Text = Nothing
        Me.fldRcpKigKyf04_02.Top = 5.500788!
        Me.fldRcpKigKyf04_02.Width = 0.1770833!
        'fldRcpKigKyf04_03
        Me.fldRcpKigKyf04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf04_03.CanGrow = False
        Me.fldRcpKigKyf04_03.Height = 0.1875!
        Me.fldRcpKigKyf04_03.Left = 4.989911!
        Me.fldRcpKigKyf04_03.MultiLine = False
        Me.fldRcpKigKyf04_03.Name = "fldRcpKigKyf04_03"
        Me.fldRcpKigKyf04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyf04_03.Text = Nothing
        Me.fldRcpKigKyf04_03.Top = 5.500788!
        Me.fldRcpKigKyf04_03.Width = 0.1770833!
        'fldRcpKigKyf04_04
        Me.fldRcpKigKyf04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf04_04.CanGrow = False
        Me.fldRcpKigKyf04_04.Height = 0.1875!
        Me.fldRcpKigKyf04_04.Left = 5.166995!
        Me.fldRcpKigKyf04_04.MultiLine = False
        Me.fldRcpKigKyf04_04.Name = "fldRcpKigKyf04_04"
        Me.fldRcpKigKyf04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyf04_04.Text = Nothing
        Me.fldRcpKigKyf04_04.Top = 5.500788!
        Me.fldRcpKigKyf04_04.Width = 0.1770833!
        'fldRcpKigKyf04_05
        Me.fldRcpKigKyf04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf04_05.CanGrow = False
        Me.fldRcpKigKyf04_05.Height = 0.1875!
        Me.fldRcpKigKyf04_05.Left = 5.344078!
        Me.fldRcpKigKyf04_05.MultiLine = False
        Me.fldRcpKigKyf04_05.Name = "fldRcpKigKyf04_05"
        Me.fldRcpKigKyf04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyf04_05.Text = Nothing
        Me.fldRcpKigKyf04_05.Top = 5.500788!
        Me.fldRcpKigKyf04_05.Width = 0.1770833!
        'fldRcpKigKyf04_06
        Me.fldRcpKigKyf04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyf04_06.CanGrow = False
        Me.fldRcpKigKyf04_06.Height = 0.1875!
        Me.fldRcpKigKyf04_06.Left = 5.521161!
        Me.fldRcpKigKyf04_06.MultiLine = False
        Me.fldRcpKigKyf04_06.Name = "fldRcpKigKyf04_06"
        Me.fldRcpKigKyf04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyf04_06.Text = Nothing
        Me.fldRcpKigKyf04_06.Top = 5.500788!
        Me.fldRcpKigKyf04_06.Width = 0.1770833!
        'fldRcpKigKyfSum_01
        Me.fldRcpKigKyfSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyfSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyfSum_01.CanGrow = False
        Me.fldRcpKigKyfSum_01.Height = 0.1875!
        Me.fldRcpKigKyfSum_01.Left = 5.698245!
        Me.fldRcpKigKyfSum_01.MultiLine = False
        Me.fldRcpKigKyfSum_01.Name = "fldRcpKigKyfSum_01"
        Me.fldRcpKigKyfSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyfSum_01.Text = Nothing
        Me.fldRcpKigKyfSum_01.Top = 5.500788!
        Me.fldRcpKigKyfSum_01.Width = 0.1875823!
        'fldRcpKigKyfSum_02
        Me.fldRcpKigKyfSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyfSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyfSum_02.CanGrow = False
        Me.fldRcpKigKyfSum_02.Height = 0.1875!
        Me.fldRcpKigKyfSum_02.Left = 5.875328!
        Me.fldRcpKigKyfSum_02.MultiLine = False
        Me.fldRcpKigKyfSum_02.Name = "fldRcpKigKyfSum_02"
        Me.fldRcpKigKyfSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyfSum_02.Text = Nothing
        Me.fldRcpKigKyfSum_02.Top = 5.500788!
        Me.fldRcpKigKyfSum_02.Width = 0.1770833!
        'fldRcpKigKyfSum_03
        Me.fldRcpKigKyfSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyfSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyfSum_03.CanGrow = False
        Me.fldRcpKigKyfSum_03.Height = 0.1875!
        Me.fldRcpKigKyfSum_03.Left = 6.052411!
        Me.fldRcpKigKyfSum_03.MultiLine = False
        Me.fldRcpKigKyfSum_03.Name = "fldRcpKigKyfSum_03"
        Me.fldRcpKigKyfSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyfSum_03.Text = Nothing
        Me.fldRcpKigKyfSum_03.Top = 5.500788!
        Me.fldRcpKigKyfSum_03.Width = 0.1770833!
        'fldRcpKigKyfSum_04
        Me.fldRcpKigKyfSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyfSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyfSum_04.CanGrow = False
        Me.fldRcpKigKyfSum_04.Height = 0.1875!
        Me.fldRcpKigKyfSum_04.Left = 6.229495!
        Me.fldRcpKigKyfSum_04.MultiLine = False
        Me.fldRcpKigKyfSum_04.Name = "fldRcpKigKyfSum_04"
        Me.fldRcpKigKyfSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyfSum_04.Text = Nothing
        Me.fldRcpKigKyfSum_04.Top = 5.500788!
        Me.fldRcpKigKyfSum_04.Width = 0.1770833!
        'fldRcpKigKyfSum_05
        Me.fldRcpKigKyfSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyfSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyfSum_05.CanGrow = False
        Me.fldRcpKigKyfSum_05.Height = 0.1875!
        Me.fldRcpKigKyfSum_05.Left = 6.406578!
        Me.fldRcpKigKyfSum_05.MultiLine = False
        Me.fldRcpKigKyfSum_05.Name = "fldRcpKigKyfSum_05"
        Me.fldRcpKigKyfSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyfSum_05.Text = Nothing
        Me.fldRcpKigKyfSum_05.Top = 5.500788!
        Me.fldRcpKigKyfSum_05.Width = 0.1770833!
        'fldRcpKigKyfSum_06
        Me.fldRcpKigKyfSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyfSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyfSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpKigKyfSum_06.CanGrow = False
        Me.fldRcpKigKyfSum_06.Height = 0.1875!
        Me.fldRcpKigKyfSum_06.Left = 6.583661!
        Me.fldRcpKigKyfSum_06.MultiLine = False
        Me.fldRcpKigKyfSum_06.Name = "fldRcpKigKyfSum_06"
        Me.fldRcpKigKyfSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpKigKyfSum_06.Text = Nothing
        Me.fldRcpKigKyfSum_06.Top = 5.500788!
        Me.fldRcpKigKyfSum_06.Width = 0.1770833!
        'fldRcpTkbTsh01_01
        Me.fldRcpTkbTsh01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpTkbTsh01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_01.CanGrow = False
        Me.fldRcpTkbTsh01_01.Height = 0.1875!
        Me.fldRcpTkbTsh01_01.Left = 1.448245!
        Me.fldRcpTkbTsh01_01.MultiLine = False
        Me.fldRcpTkbTsh01_01.Name = "fldRcpTkbTsh01_01"
        Me.fldRcpTkbTsh01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpTkbTsh01_01.Text = Nothing
        Me.fldRcpTkbTsh01_01.Top = 5.875788!
        Me.fldRcpTkbTsh01_01.Width = 0.1875818!
        'fldRcpTkbTsh01_02
        Me.fldRcpTkbTsh01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_02.CanGrow = False
        Me.fldRcpTkbTsh01_02.Height = 0.1875!
        Me.fldRcpTkbTsh01_02.Left = 1.625328!
        Me.fldRcpTkbTsh01_02.MultiLine = False
        Me.fldRcpTkbTsh01_02.Name = "fldRcpTkbTsh01_02"
        Me.fldRcpTkbTsh01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpTkbTsh01_02.Text = Nothing
        Me.fldRcpTkbTsh01_02.Top = 5.875788!
        Me.fldRcpTkbTsh01_02.Width = 0.1770833!
        'fldRcpTkbTsh01_03
        Me.fldRcpTkbTsh01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_03.CanGrow = False
        Me.fldRcpTkbTsh01_03.Height = 0.1875!
        Me.fldRcpTkbTsh01_03.Left = 1.802411!
        Me.fldRcpTkbTsh01_03.MultiLine = False
        Me.fldRcpTkbTsh01_03.Name = "fldRcpTkbTsh01_03"
        Me.fldRcpTkbTsh01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpTkbTsh01_03.Text = Nothing
        Me.fldRcpTkbTsh01_03.Top = 5.875788!
        Me.fldRcpTkbTsh01_03.Width = 0.1770833!
        'fldRcpTkbTsh01_04
        Me.fldRcpTkbTsh01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_04.CanGrow = False
        Me.fldRcpTkbTsh01_04.Height = 0.1875!
        Me.fldRcpTkbTsh01_04.Left = 1.979495!
        Me.fldRcpTkbTsh01_04.MultiLine = False
        Me.fldRcpTkbTsh01_04.Name = "fldRcpTkbTsh01_04"
        Me.fldRcpTkbTsh01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpTkbTsh01_04.Text = Nothing
        Me.fldRcpTkbTsh01_04.Top = 5.875788!
        Me.fldRcpTkbTsh01_04.Width = 0.1770833!
        'fldRcpTkbTsh01_05
        Me.fldRcpTkbTsh01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_05.CanGrow = False
        Me.fldRcpTkbTsh01_05.Height = 0.1875!
        Me.fldRcpTkbTsh01_05.Left = 2.156578!
        Me.fldRcpTkbTsh01_05.MultiLine = False
        Me.fldRcpTkbTsh01_05.Name = "fldRcpTkbTsh01_05"
        Me.fldRcpTkbTsh01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpTkbTsh01_05.Text = Nothing
        Me.fldRcpTkbTsh01_05.Top = 5.875788!
        Me.fldRcpTkbTsh01_05.Width = 0.1770833!
        'fldRcpTkbTsh01_06
        Me.fldRcpTkbTsh01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_06.CanGrow = False
        Me.fldRcpTkbTsh01_06.Height = 0.1875!
        Me.fldRcpTkbTsh01_06.Left = 2.333661!
        Me.fldRcpTkbTsh01_06.MultiLine = False
        Me.fldRcpTkbTsh01_06.Name = "fldRcpTkbTsh01_06"
        Me.fldRcpTkbTsh01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpTkbTsh01_06.Text = Nothing
        Me.fldRcpTkbTsh01_06.Top = 5.875788!
        Me.fldRcpTkbTsh01_06.Width = 0.1770833!
        'fldRcpTkbTsh02_01
        Me.fldRcpTkbTsh02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.fldRcpTkbTsh02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_01.CanGrow = False
        Me.fldRcpTkbTsh02_01.Height = 0.1875!
        Me.fldRcpTkbTsh02_01.Left = 2.510745!
        Me.fldRcpTkbTsh02_01.MultiLine = False
        Me.fldRcpTkbTsh02_01.Name = "fldRcpTkbTsh02_01"
        Me.fldRcpTkbTsh02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpTkbTsh02_01.Text = Nothing
        Me.fldRcpTkbTsh02_01.Top = 5.875788!
        Me.fldRcpTkbTsh02_01.Width = 0.1876803!
        'fldRcpTkbTsh02_02
        Me.fldRcpTkbTsh02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_02.CanGrow = False
        Me.fldRcpTkbTsh02_02.Height = 0.1875!
        Me.fldRcpTkbTsh02_02.Left = 2.687828!
        Me.fldRcpTkbTsh02_02.MultiLine = False
        Me.fldRcpTkbTsh02_02.Name = "fldRcpTkbTsh02_02"
        Me.fldRcpTkbTsh02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpTkbTsh02_02.Text = Nothing
        Me.fldRcpTkbTsh02_02.Top = 5.875788!
        Me.fldRcpTkbTsh02_02.Width = 0.1770833!
        'fldRcpTkbTsh02_03
        Me.fldRcpTkbTsh02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_03.CanGrow = False
        Me.fldRcpTkbTsh02_03.Height = 0.1875!
        Me.fldRcpTkbTsh02_03.Left = 2.864911!
        Me.fldRcpTkbTsh02_03.MultiLine = False
        Me.fldRcpTkbTsh02_03.Name = "fldRcpTkbTsh02_03"
        Me.fldRcpTkbTsh02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpTkbTsh02_03.Text = Nothing
        Me.fldRcpTkbTsh02_03.Top = 5.875788!
        Me.fldRcpTkbTsh02_03.Width = 0.1770833!
        'fldRcpTkbTsh02_04
        Me.fldRcpTkbTsh02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_04.CanGrow = False
        Me.fldRcpTkbTsh02_04.Height = 0.1875!
        Me.fldRcpTkbTsh02_04.Left = 3.041995!
        Me.fldRcpTkbTsh02_04.MultiLine = False
        Me.fldRcpTkbTsh02_04.Name = "fldRcpTkbTsh02_04"
        Me.fldRcpTkbTsh02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldRcpTkbTsh02_04.Text = Nothing
    End Sub

End Class
