Partial Public Class AReportSJ121_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        Me.fldRcpKigKyf04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf04_04.CanGrow = False
        Me.fldRcpKigKyf04_04.Height = 0.1875!
        Me.fldRcpKigKyf04_04.Left = 5.16611!
        Me.fldRcpKigKyf04_04.MultiLine = False
        Me.fldRcpKigKyf04_04.Name = "fldRcpKigKyf04_04"
        Me.fldRcpKigKyf04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldRcpKigKyf04_04.Text = Nothing
        Me.fldRcpKigKyf04_04.Top = 5.677658!
        Me.fldRcpKigKyf04_04.Width = 0.1770833!
        '
        'fldRcpKigKyf04_05
        '
        Me.fldRcpKigKyf04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf04_05.CanGrow = False
        Me.fldRcpKigKyf04_05.Height = 0.1875!
        Me.fldRcpKigKyf04_05.Left = 5.343193!
        Me.fldRcpKigKyf04_05.MultiLine = False
        Me.fldRcpKigKyf04_05.Name = "fldRcpKigKyf04_05"
        Me.fldRcpKigKyf04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldRcpKigKyf04_05.Text = Nothing
        Me.fldRcpKigKyf04_05.Top = 5.677658!
        Me.fldRcpKigKyf04_05.Width = 0.1770833!
        '
        'fldRcpKigKyf04_06
        '
        Me.fldRcpKigKyf04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf04_06.CanGrow = False
        Me.fldRcpKigKyf04_06.Height = 0.1875!
        Me.fldRcpKigKyf04_06.Left = 5.520276!
        Me.fldRcpKigKyf04_06.MultiLine = False
        Me.fldRcpKigKyf04_06.Name = "fldRcpKigKyf04_06"
        Me.fldRcpKigKyf04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldRcpKigKyf04_06.Text = Nothing
        Me.fldRcpKigKyf04_06.Top = 5.677658!
        Me.fldRcpKigKyf04_06.Width = 0.1770833!
        '
        'fldRcpKigKyfSum_01
        '
        Me.fldRcpKigKyfSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyfSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyfSum_01.CanGrow = False
        Me.fldRcpKigKyfSum_01.Height = 0.1875!
        Me.fldRcpKigKyfSum_01.Left = 5.69736!
        Me.fldRcpKigKyfSum_01.MultiLine = False
        Me.fldRcpKigKyfSum_01.Name = "fldRcpKigKyfSum_01"
        Me.fldRcpKigKyfSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldRcpKigKyfSum_01.Text = Nothing
        Me.fldRcpKigKyfSum_01.Top = 5.677658!
        Me.fldRcpKigKyfSum_01.Width = 0.1875818!
        '
        'fldRcpKigKyfSum_02
        '
        Me.fldRcpKigKyfSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyfSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyfSum_02.CanGrow = False
        Me.fldRcpKigKyfSum_02.Height = 0.1875!
        Me.fldRcpKigKyfSum_02.Left = 5.874443!
        Me.fldRcpKigKyfSum_02.MultiLine = False
        Me.fldRcpKigKyfSum_02.Name = "fldRcpKigKyfSum_02"
        Me.fldRcpKigKyfSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpKigKyfSum_02.Text = Nothing
        Me.fldRcpKigKyfSum_02.Top = 5.677658!
        Me.fldRcpKigKyfSum_02.Width = 0.1770833!
        '
        'fldRcpKigKyfSum_03
        '
        Me.fldRcpKigKyfSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyfSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyfSum_03.CanGrow = False
        Me.fldRcpKigKyfSum_03.Height = 0.1875!
        Me.fldRcpKigKyfSum_03.Left = 6.051526!
        Me.fldRcpKigKyfSum_03.MultiLine = False
        Me.fldRcpKigKyfSum_03.Name = "fldRcpKigKyfSum_03"
        Me.fldRcpKigKyfSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpKigKyfSum_03.Text = Nothing
        Me.fldRcpKigKyfSum_03.Top = 5.677658!
        Me.fldRcpKigKyfSum_03.Width = 0.1770833!
        '
        'fldRcpKigKyfSum_04
        '
        Me.fldRcpKigKyfSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyfSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyfSum_04.CanGrow = False
        Me.fldRcpKigKyfSum_04.Height = 0.1875!
        Me.fldRcpKigKyfSum_04.Left = 6.22861!
        Me.fldRcpKigKyfSum_04.MultiLine = False
        Me.fldRcpKigKyfSum_04.Name = "fldRcpKigKyfSum_04"
        Me.fldRcpKigKyfSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpKigKyfSum_04.Text = Nothing
        Me.fldRcpKigKyfSum_04.Top = 5.677658!
        Me.fldRcpKigKyfSum_04.Width = 0.1770833!
        '
        'fldRcpKigKyfSum_05
        '
        Me.fldRcpKigKyfSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyfSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyfSum_05.CanGrow = False
        Me.fldRcpKigKyfSum_05.Height = 0.1875!
        Me.fldRcpKigKyfSum_05.Left = 6.405693!
        Me.fldRcpKigKyfSum_05.MultiLine = False
        Me.fldRcpKigKyfSum_05.Name = "fldRcpKigKyfSum_05"
        Me.fldRcpKigKyfSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpKigKyfSum_05.Text = Nothing
        Me.fldRcpKigKyfSum_05.Top = 5.677658!
        Me.fldRcpKigKyfSum_05.Width = 0.1770833!
        '
        'fldRcpKigKyfSum_06
        '
        Me.fldRcpKigKyfSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyfSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyfSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyfSum_06.CanGrow = False
        Me.fldRcpKigKyfSum_06.Height = 0.1875!
        Me.fldRcpKigKyfSum_06.Left = 6.582776!
        Me.fldRcpKigKyfSum_06.MultiLine = False
        Me.fldRcpKigKyfSum_06.Name = "fldRcpKigKyfSum_06"
        Me.fldRcpKigKyfSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpKigKyfSum_06.Text = Nothing
        Me.fldRcpKigKyfSum_06.Top = 5.677658!
        Me.fldRcpKigKyfSum_06.Width = 0.1770833!
        '
        'fldRcpTkbTsh01_02
        '
        Me.fldRcpTkbTsh01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_02.CanGrow = False
        Me.fldRcpTkbTsh01_02.Height = 0.1875!
        Me.fldRcpTkbTsh01_02.Left = 1.624443!
        Me.fldRcpTkbTsh01_02.MultiLine = False
        Me.fldRcpTkbTsh01_02.Name = "fldRcpTkbTsh01_02"
        Me.fldRcpTkbTsh01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTsh01_02.Text = Nothing
        Me.fldRcpTkbTsh01_02.Top = 5.865158!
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
        Me.fldRcpTkbTsh01_03.Left = 1.801526!
        Me.fldRcpTkbTsh01_03.MultiLine = False
        Me.fldRcpTkbTsh01_03.Name = "fldRcpTkbTsh01_03"
        Me.fldRcpTkbTsh01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTsh01_03.Text = Nothing
        Me.fldRcpTkbTsh01_03.Top = 5.865158!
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
        Me.fldRcpTkbTsh01_04.Left = 1.97861!
        Me.fldRcpTkbTsh01_04.MultiLine = False
        Me.fldRcpTkbTsh01_04.Name = "fldRcpTkbTsh01_04"
        Me.fldRcpTkbTsh01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTsh01_04.Text = Nothing
        Me.fldRcpTkbTsh01_04.Top = 5.865158!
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
        Me.fldRcpTkbTsh01_05.Left = 2.155693!
        Me.fldRcpTkbTsh01_05.MultiLine = False
        Me.fldRcpTkbTsh01_05.Name = "fldRcpTkbTsh01_05"
        Me.fldRcpTkbTsh01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTsh01_05.Text = Nothing
        Me.fldRcpTkbTsh01_05.Top = 5.865158!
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
        Me.fldRcpTkbTsh01_06.Left = 2.332776!
        Me.fldRcpTkbTsh01_06.MultiLine = False
        Me.fldRcpTkbTsh01_06.Name = "fldRcpTkbTsh01_06"
        Me.fldRcpTkbTsh01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTsh01_06.Text = Nothing
        Me.fldRcpTkbTsh01_06.Top = 5.865158!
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
        Me.fldRcpTkbTsh02_01.Left = 2.50986!
        Me.fldRcpTkbTsh02_01.MultiLine = False
        Me.fldRcpTkbTsh02_01.Name = "fldRcpTkbTsh02_01"
        Me.fldRcpTkbTsh02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTsh02_01.Text = Nothing
        Me.fldRcpTkbTsh02_01.Top = 5.865158!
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
        Me.fldRcpTkbTsh02_02.Left = 2.686943!
        Me.fldRcpTkbTsh02_02.MultiLine = False
        Me.fldRcpTkbTsh02_02.Name = "fldRcpTkbTsh02_02"
        Me.fldRcpTkbTsh02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTsh02_02.Text = Nothing
        Me.fldRcpTkbTsh02_02.Top = 5.865158!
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
        Me.fldRcpTkbTsh02_03.Left = 2.864026!
        Me.fldRcpTkbTsh02_03.MultiLine = False
        Me.fldRcpTkbTsh02_03.Name = "fldRcpTkbTsh02_03"
        Me.fldRcpTkbTsh02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTsh02_03.Text = Nothing
        Me.fldRcpTkbTsh02_03.Top = 5.865158!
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
        Me.fldRcpTkbTsh02_04.Left = 3.04111!
        Me.fldRcpTkbTsh02_04.MultiLine = False
        Me.fldRcpTkbTsh02_04.Name = "fldRcpTkbTsh02_04"
        Me.fldRcpTkbTsh02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTsh02_04.Text = Nothing
        Me.fldRcpTkbTsh02_04.Top = 5.865158!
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
        Me.fldRcpTkbTsh02_05.Left = 3.218193!
        Me.fldRcpTkbTsh02_05.MultiLine = False
        Me.fldRcpTkbTsh02_05.Name = "fldRcpTkbTsh02_05"
        Me.fldRcpTkbTsh02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTsh02_05.Text = Nothing
        Me.fldRcpTkbTsh02_05.Top = 5.865158!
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
        Me.fldRcpTkbTsh02_06.Left = 3.395276!
        Me.fldRcpTkbTsh02_06.MultiLine = False
        Me.fldRcpTkbTsh02_06.Name = "fldRcpTkbTsh02_06"
        Me.fldRcpTkbTsh02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTsh02_06.Text = Nothing
        Me.fldRcpTkbTsh02_06.Top = 5.865158!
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
        Me.fldRcpTkbTsh03_01.Left = 3.57236!
        Me.fldRcpTkbTsh03_01.MultiLine = False
        Me.fldRcpTkbTsh03_01.Name = "fldRcpTkbTsh03_01"
        Me.fldRcpTkbTsh03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTsh03_01.Text = Nothing
        Me.fldRcpTkbTsh03_01.Top = 5.865158!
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
        Me.fldRcpTkbTsh03_02.Left = 3.749443!
        Me.fldRcpTkbTsh03_02.MultiLine = False
        Me.fldRcpTkbTsh03_02.Name = "fldRcpTkbTsh03_02"
        Me.fldRcpTkbTsh03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTsh03_02.Text = Nothing
        Me.fldRcpTkbTsh03_02.Top = 5.865158!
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
        Me.fldRcpTkbTsh03_03.Left = 3.926526!
        Me.fldRcpTkbTsh03_03.MultiLine = False
        Me.fldRcpTkbTsh03_03.Name = "fldRcpTkbTsh03_03"
        Me.fldRcpTkbTsh03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTsh03_03.Text = Nothing
        Me.fldRcpTkbTsh03_03.Top = 5.865158!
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
        Me.fldRcpTkbTsh03_04.Left = 4.10361!
        Me.fldRcpTkbTsh03_04.MultiLine = False
        Me.fldRcpTkbTsh03_04.Name = "fldRcpTkbTsh03_04"
        Me.fldRcpTkbTsh03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTsh03_04.Text = Nothing
        Me.fldRcpTkbTsh03_04.Top = 5.865158!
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
        Me.fldRcpTkbTsh03_05.Left = 4.280693!
        Me.fldRcpTkbTsh03_05.MultiLine = False
        Me.fldRcpTkbTsh03_05.Name = "fldRcpTkbTsh03_05"
        Me.fldRcpTkbTsh03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTsh03_05.Text = Nothing
        Me.fldRcpTkbTsh03_05.Top = 5.865158!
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
        Me.fldRcpTkbTsh03_06.Left = 4.457776!
        Me.fldRcpTkbTsh03_06.MultiLine = False
        Me.fldRcpTkbTsh03_06.Name = "fldRcpTkbTsh03_06"
        Me.fldRcpTkbTsh03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTsh03_06.Text = Nothing
        Me.fldRcpTkbTsh03_06.Top = 5.865158!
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
        Me.fldRcpTkbTsh04_01.Left = 4.63486!
        Me.fldRcpTkbTsh04_01.MultiLine = False
        Me.fldRcpTkbTsh04_01.Name = "fldRcpTkbTsh04_01"
        Me.fldRcpTkbTsh04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTsh04_01.Text = Nothing
        Me.fldRcpTkbTsh04_01.Top = 5.865158!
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
        Me.fldRcpTkbTsh04_02.Left = 4.811943!
        Me.fldRcpTkbTsh04_02.MultiLine = False
        Me.fldRcpTkbTsh04_02.Name = "fldRcpTkbTsh04_02"
        Me.fldRcpTkbTsh04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTsh04_02.Text = Nothing
        Me.fldRcpTkbTsh04_02.Top = 5.865158!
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
        Me.fldRcpTkbTsh04_03.Left = 4.989026!
        Me.fldRcpTkbTsh04_03.MultiLine = False
        Me.fldRcpTkbTsh04_03.Name = "fldRcpTkbTsh04_03"
        Me.fldRcpTkbTsh04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTsh04_03.Text = Nothing
        Me.fldRcpTkbTsh04_03.Top = 5.865158!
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
        Me.fldRcpTkbTsh04_04.Left = 5.16611!
        Me.fldRcpTkbTsh04_04.MultiLine = False
        Me.fldRcpTkbTsh04_04.Name = "fldRcpTkbTsh04_04"
        Me.fldRcpTkbTsh04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTsh04_04.Text = Nothing
        Me.fldRcpTkbTsh04_04.Top = 5.865158!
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
        Me.fldRcpTkbTsh04_05.Left = 5.343193!
        Me.fldRcpTkbTsh04_05.MultiLine = False
        Me.fldRcpTkbTsh04_05.Name = "fldRcpTkbTsh04_05"
        Me.fldRcpTkbTsh04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTsh04_05.Text = Nothing
        Me.fldRcpTkbTsh04_05.Top = 5.865158!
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
        Me.fldRcpTkbTsh04_06.Left = 5.520276!
        Me.fldRcpTkbTsh04_06.MultiLine = False
        Me.fldRcpTkbTsh04_06.Name = "fldRcpTkbTsh04_06"
        Me.fldRcpTkbTsh04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTsh04_06.Text = Nothing
        Me.fldRcpTkbTsh04_06.Top = 5.865158!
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
        Me.fldRcpTkbTshSum_01.Left = 5.69736!
        Me.fldRcpTkbTshSum_01.MultiLine = False
        Me.fldRcpTkbTshSum_01.Name = "fldRcpTkbTshSum_01"
        Me.fldRcpTkbTshSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTshSum_01.Text = Nothing
        Me.fldRcpTkbTshSum_01.Top = 5.865158!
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
        Me.fldRcpTkbTshSum_02.Left = 5.874443!
        Me.fldRcpTkbTshSum_02.MultiLine = False
        Me.fldRcpTkbTshSum_02.Name = "fldRcpTkbTshSum_02"
        Me.fldRcpTkbTshSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTshSum_02.Text = Nothing
        Me.fldRcpTkbTshSum_02.Top = 5.865158!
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
        Me.fldRcpTkbTshSum_03.Left = 6.051526!
        Me.fldRcpTkbTshSum_03.MultiLine = False
        Me.fldRcpTkbTshSum_03.Name = "fldRcpTkbTshSum_03"
        Me.fldRcpTkbTshSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTshSum_03.Text = Nothing
        Me.fldRcpTkbTshSum_03.Top = 5.865158!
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
        Me.fldRcpTkbTshSum_04.Left = 6.22861!
        Me.fldRcpTkbTshSum_04.MultiLine = False
        Me.fldRcpTkbTshSum_04.Name = "fldRcpTkbTshSum_04"
        Me.fldRcpTkbTshSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTshSum_04.Text = Nothing
        Me.fldRcpTkbTshSum_04.Top = 5.865158!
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
        Me.fldRcpTkbTshSum_05.Left = 6.405693!
        Me.fldRcpTkbTshSum_05.MultiLine = False
        Me.fldRcpTkbTshSum_05.Name = "fldRcpTkbTshSum_05"
        Me.fldRcpTkbTshSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTshSum_05.Text = Nothing
        Me.fldRcpTkbTshSum_05.Top = 5.865158!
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
        Me.fldRcpTkbTshSum_06.Left = 6.582776!
        Me.fldRcpTkbTshSum_06.MultiLine = False
        Me.fldRcpTkbTshSum_06.Name = "fldRcpTkbTshSum_06"
        Me.fldRcpTkbTshSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldRcpTkbTshSum_06.Text = Nothing
        Me.fldRcpTkbTshSum_06.Top = 5.865158!
        Me.fldRcpTkbTshSum_06.Width = 0.1770833!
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
        Me.fldJctJosRcp01_02.Left = 1.624443!
        Me.fldJctJosRcp01_02.MultiLine = False
        Me.fldJctJosRcp01_02.Name = "fldJctJosRcp01_02"
        Me.fldJctJosRcp01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldJctJosRcp01_02.Text = Nothing
        Me.fldJctJosRcp01_02.Top = 6.052756!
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
        Me.fldJctJosRcp01_03.Left = 1.801526!
        Me.fldJctJosRcp01_03.MultiLine = False
        Me.fldJctJosRcp01_03.Name = "fldJctJosRcp01_03"
        Me.fldJctJosRcp01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldJctJosRcp01_03.Text = Nothing
        Me.fldJctJosRcp01_03.Top = 6.052756!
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
        Me.fldJctJosRcp01_04.Left = 1.97861!
        Me.fldJctJosRcp01_04.MultiLine = False
        Me.fldJctJosRcp01_04.Name = "fldJctJosRcp01_04"
        Me.fldJctJosRcp01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldJctJosRcp01_04.Text = Nothing
        Me.fldJctJosRcp01_04.Top = 6.052756!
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
        Me.fldJctJosRcp01_05.Left = 2.155693!
        Me.fldJctJosRcp01_05.MultiLine = False
        Me.fldJctJosRcp01_05.Name = "fldJctJosRcp01_05"
        Me.fldJctJosRcp01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.fldJctJosRcp01_05.Text = Nothing
        Me.fldJctJosRcp01_05.Top = 6.052756!
        Me.fldJctJosRcp01_05.Width = 0.1770833!
        '
        'fldJctJosRcp01_06
        '
        Me.fldJctJosRcp01_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    End Sub
End Class
