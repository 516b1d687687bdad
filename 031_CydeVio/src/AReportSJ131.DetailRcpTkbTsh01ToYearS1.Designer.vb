Partial Public Class AReportSJ131
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.fldRcpTkbTsh01_03.Left = 1.802411!
        Me.fldRcpTkbTsh01_03.MultiLine = False
        Me.fldRcpTkbTsh01_03.Name = "fldRcpTkbTsh01_03"
        Me.fldRcpTkbTsh01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldRcpTkbTsh01_03.Text = Nothing
        Me.fldRcpTkbTsh01_03.Top = 6.041634!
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
        Me.fldRcpTkbTsh01_04.Left = 1.979496!
        Me.fldRcpTkbTsh01_04.MultiLine = False
        Me.fldRcpTkbTsh01_04.Name = "fldRcpTkbTsh01_04"
        Me.fldRcpTkbTsh01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldRcpTkbTsh01_04.Text = Nothing
        Me.fldRcpTkbTsh01_04.Top = 6.041634!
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
        Me.fldRcpTkbTsh01_05.Left = 2.156578!
        Me.fldRcpTkbTsh01_05.MultiLine = False
        Me.fldRcpTkbTsh01_05.Name = "fldRcpTkbTsh01_05"
        Me.fldRcpTkbTsh01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldRcpTkbTsh01_05.Text = Nothing
        Me.fldRcpTkbTsh01_05.Top = 6.041634!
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
        Me.fldRcpTkbTsh01_06.Left = 2.333662!
        Me.fldRcpTkbTsh01_06.MultiLine = False
        Me.fldRcpTkbTsh01_06.Name = "fldRcpTkbTsh01_06"
        Me.fldRcpTkbTsh01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldRcpTkbTsh01_06.Text = Nothing
        Me.fldRcpTkbTsh01_06.Top = 6.041634!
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
        Me.fldRcpTkbTsh02_01.Left = 2.510746!
        Me.fldRcpTkbTsh02_01.MultiLine = False
        Me.fldRcpTkbTsh02_01.Name = "fldRcpTkbTsh02_01"
        Me.fldRcpTkbTsh02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldRcpTkbTsh02_01.Text = Nothing
        Me.fldRcpTkbTsh02_01.Top = 6.041634!
        Me.fldRcpTkbTsh02_01.Width = 0.1876803!
        '
        'fldRcpTkbTsh02_02
        '
        Me.fldRcpTkbTsh02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_02.CanGrow = False
        Me.fldRcpTkbTsh02_02.Height = 0.1875!
        Me.fldRcpTkbTsh02_02.Left = 2.687828!
        Me.fldRcpTkbTsh02_02.MultiLine = False
        Me.fldRcpTkbTsh02_02.Name = "fldRcpTkbTsh02_02"
        Me.fldRcpTkbTsh02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldRcpTkbTsh02_02.Text = Nothing
        Me.fldRcpTkbTsh02_02.Top = 6.041634!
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
        Me.fldRcpTkbTsh02_03.Left = 2.864912!
        Me.fldRcpTkbTsh02_03.MultiLine = False
        Me.fldRcpTkbTsh02_03.Name = "fldRcpTkbTsh02_03"
        Me.fldRcpTkbTsh02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldRcpTkbTsh02_03.Text = Nothing
        Me.fldRcpTkbTsh02_03.Top = 6.041634!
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
        Me.fldRcpTkbTsh02_04.Left = 3.041995!
        Me.fldRcpTkbTsh02_04.MultiLine = False
        Me.fldRcpTkbTsh02_04.Name = "fldRcpTkbTsh02_04"
        Me.fldRcpTkbTsh02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldRcpTkbTsh02_04.Text = Nothing
        Me.fldRcpTkbTsh02_04.Top = 6.041634!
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
        Me.fldRcpTkbTsh02_05.Left = 3.219078!
        Me.fldRcpTkbTsh02_05.MultiLine = False
        Me.fldRcpTkbTsh02_05.Name = "fldRcpTkbTsh02_05"
        Me.fldRcpTkbTsh02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldRcpTkbTsh02_05.Text = Nothing
        Me.fldRcpTkbTsh02_05.Top = 6.041634!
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
        Me.fldRcpTkbTsh02_06.Left = 3.396162!
        Me.fldRcpTkbTsh02_06.MultiLine = False
        Me.fldRcpTkbTsh02_06.Name = "fldRcpTkbTsh02_06"
        Me.fldRcpTkbTsh02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldRcpTkbTsh02_06.Text = Nothing
        Me.fldRcpTkbTsh02_06.Top = 6.041634!
        Me.fldRcpTkbTsh02_06.Width = 0.1770833!
        '
        'fldRcpTkbTshSum_01
        '
        Me.fldRcpTkbTshSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpTkbTshSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTshSum_01.CanGrow = False
        Me.fldRcpTkbTshSum_01.Height = 0.1875!
        Me.fldRcpTkbTshSum_01.Left = 3.573245!
        Me.fldRcpTkbTshSum_01.MultiLine = False
        Me.fldRcpTkbTshSum_01.Name = "fldRcpTkbTshSum_01"
        Me.fldRcpTkbTshSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldRcpTkbTshSum_01.Text = Nothing
        Me.fldRcpTkbTshSum_01.Top = 6.041634!
        Me.fldRcpTkbTshSum_01.Width = 0.1873851!
        '
        'fldRcpTkbTshSum_02
        '
        Me.fldRcpTkbTshSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTshSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTshSum_02.CanGrow = False
        Me.fldRcpTkbTshSum_02.Height = 0.1875!
        Me.fldRcpTkbTshSum_02.Left = 3.750328!
        Me.fldRcpTkbTshSum_02.MultiLine = False
        Me.fldRcpTkbTshSum_02.Name = "fldRcpTkbTshSum_02"
        Me.fldRcpTkbTshSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldRcpTkbTshSum_02.Text = Nothing
        Me.fldRcpTkbTshSum_02.Top = 6.041634!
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
        Me.fldRcpTkbTshSum_03.Left = 3.927412!
        Me.fldRcpTkbTshSum_03.MultiLine = False
        Me.fldRcpTkbTshSum_03.Name = "fldRcpTkbTshSum_03"
        Me.fldRcpTkbTshSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldRcpTkbTshSum_03.Text = Nothing
        Me.fldRcpTkbTshSum_03.Top = 6.041634!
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
        Me.fldRcpTkbTshSum_04.Left = 4.104495!
        Me.fldRcpTkbTshSum_04.MultiLine = False
        Me.fldRcpTkbTshSum_04.Name = "fldRcpTkbTshSum_04"
        Me.fldRcpTkbTshSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldRcpTkbTshSum_04.Text = Nothing
        Me.fldRcpTkbTshSum_04.Top = 6.041634!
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
        Me.fldRcpTkbTshSum_05.Left = 4.281579!
        Me.fldRcpTkbTshSum_05.MultiLine = False
        Me.fldRcpTkbTshSum_05.Name = "fldRcpTkbTshSum_05"
        Me.fldRcpTkbTshSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldRcpTkbTshSum_05.Text = Nothing
        Me.fldRcpTkbTshSum_05.Top = 6.041634!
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
        Me.fldRcpTkbTshSum_06.Left = 4.458661!
        Me.fldRcpTkbTshSum_06.MultiLine = False
        Me.fldRcpTkbTshSum_06.Name = "fldRcpTkbTshSum_06"
        Me.fldRcpTkbTshSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldRcpTkbTshSum_06.Text = Nothing
        Me.fldRcpTkbTshSum_06.Top = 6.041634!
        Me.fldRcpTkbTshSum_06.Width = 0.1770833!
        '
        'Label177
        '
        Me.Label177.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label177.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label177.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label177.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label177.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label177.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label177.Height = 0.1875!
        Me.Label177.HyperLink = Nothing
        Me.Label177.Left = 0.3961614!
        Me.Label177.Name = "Label177"
        Me.Label177.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label177.Text = "自治体助成分請求額"
        Me.Label177.Top = 6.229134!
        Me.Label177.Width = 1.052083!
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
        Me.fldJctJosRcp01_01.Left = 1.448246!
        Me.fldJctJosRcp01_01.MultiLine = False
        Me.fldJctJosRcp01_01.Name = "fldJctJosRcp01_01"
        Me.fldJctJosRcp01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldJctJosRcp01_01.Text = Nothing
        Me.fldJctJosRcp01_01.Top = 6.229134!
        Me.fldJctJosRcp01_01.Width = 0.1875817!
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
        Me.fldJctJosRcp01_02.Left = 1.625328!
        Me.fldJctJosRcp01_02.MultiLine = False
        Me.fldJctJosRcp01_02.Name = "fldJctJosRcp01_02"
        Me.fldJctJosRcp01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldJctJosRcp01_02.Text = Nothing
        Me.fldJctJosRcp01_02.Top = 6.229134!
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
        Me.fldJctJosRcp01_03.Left = 1.802297!
        Me.fldJctJosRcp01_03.MultiLine = False
        Me.fldJctJosRcp01_03.Name = "fldJctJosRcp01_03"
        Me.fldJctJosRcp01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldJctJosRcp01_03.Text = Nothing
        Me.fldJctJosRcp01_03.Top = 6.229084!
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
        Me.fldJctJosRcp01_04.Left = 1.979496!
        Me.fldJctJosRcp01_04.MultiLine = False
        Me.fldJctJosRcp01_04.Name = "fldJctJosRcp01_04"
        Me.fldJctJosRcp01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldJctJosRcp01_04.Text = Nothing
        Me.fldJctJosRcp01_04.Top = 6.229134!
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
        Me.fldJctJosRcp01_05.Left = 2.156578!
        Me.fldJctJosRcp01_05.MultiLine = False
        Me.fldJctJosRcp01_05.Name = "fldJctJosRcp01_05"
        Me.fldJctJosRcp01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldJctJosRcp01_05.Text = Nothing
        Me.fldJctJosRcp01_05.Top = 6.229134!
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
        Me.fldJctJosRcp01_06.Left = 2.333662!
        Me.fldJctJosRcp01_06.MultiLine = False
        Me.fldJctJosRcp01_06.Name = "fldJctJosRcp01_06"
        Me.fldJctJosRcp01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldJctJosRcp01_06.Text = Nothing
        Me.fldJctJosRcp01_06.Top = 6.229134!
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
        Me.fldJctJosRcp02_01.Left = 2.510746!
        Me.fldJctJosRcp02_01.MultiLine = False
        Me.fldJctJosRcp02_01.Name = "fldJctJosRcp02_01"
        Me.fldJctJosRcp02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldJctJosRcp02_01.Text = Nothing
        Me.fldJctJosRcp02_01.Top = 6.229134!
        Me.fldJctJosRcp02_01.Width = 0.1876803!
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
        Me.fldJctJosRcp02_02.Left = 2.687828!
        Me.fldJctJosRcp02_02.MultiLine = False
        Me.fldJctJosRcp02_02.Name = "fldJctJosRcp02_02"
        Me.fldJctJosRcp02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldJctJosRcp02_02.Text = Nothing
        Me.fldJctJosRcp02_02.Top = 6.229134!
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
        Me.fldJctJosRcp02_03.Left = 2.864912!
        Me.fldJctJosRcp02_03.MultiLine = False
        Me.fldJctJosRcp02_03.Name = "fldJctJosRcp02_03"
        Me.fldJctJosRcp02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldJctJosRcp02_03.Text = Nothing
        Me.fldJctJosRcp02_03.Top = 6.229134!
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
        Me.fldJctJosRcp02_04.Left = 3.041995!
        Me.fldJctJosRcp02_04.MultiLine = False
        Me.fldJctJosRcp02_04.Name = "fldJctJosRcp02_04"
        Me.fldJctJosRcp02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldJctJosRcp02_04.Text = Nothing
        Me.fldJctJosRcp02_04.Top = 6.229134!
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
        Me.fldJctJosRcp02_05.Left = 3.219078!
        Me.fldJctJosRcp02_05.MultiLine = False
        Me.fldJctJosRcp02_05.Name = "fldJctJosRcp02_05"
        Me.fldJctJosRcp02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldJctJosRcp02_05.Text = Nothing
        Me.fldJctJosRcp02_05.Top = 6.229134!
        Me.fldJctJosRcp02_05.Width = 0.1770833!
        '
        'fldJctJosRcp02_06
        '
        Me.fldJctJosRcp02_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp02_06.CanGrow = False
        Me.fldJctJosRcp02_06.Height = 0.1875!
        Me.fldJctJosRcp02_06.Left = 3.396162!
        Me.fldJctJosRcp02_06.MultiLine = False
        Me.fldJctJosRcp02_06.Name = "fldJctJosRcp02_06"
        Me.fldJctJosRcp02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldJctJosRcp02_06.Text = Nothing
        Me.fldJctJosRcp02_06.Top = 6.229134!
        Me.fldJctJosRcp02_06.Width = 0.1770833!
        '
        'fldJctJosRcpSum_01
        '
        Me.fldJctJosRcpSum_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcpSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcpSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcpSum_01.CanGrow = False
        Me.fldJctJosRcpSum_01.Height = 0.1875!
        Me.fldJctJosRcpSum_01.Left = 3.573245!
        Me.fldJctJosRcpSum_01.MultiLine = False
        Me.fldJctJosRcpSum_01.Name = "fldJctJosRcpSum_01"
        Me.fldJctJosRcpSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldJctJosRcpSum_01.Text = Nothing
        Me.fldJctJosRcpSum_01.Top = 6.229134!
        Me.fldJctJosRcpSum_01.Width = 0.1873851!
        '
        'fldJctJosRcpSum_02
        '
        Me.fldJctJosRcpSum_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcpSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcpSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcpSum_02.CanGrow = False
        Me.fldJctJosRcpSum_02.Height = 0.1875!
        Me.fldJctJosRcpSum_02.Left = 3.750328!
        Me.fldJctJosRcpSum_02.MultiLine = False
        Me.fldJctJosRcpSum_02.Name = "fldJctJosRcpSum_02"
        Me.fldJctJosRcpSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldJctJosRcpSum_02.Text = Nothing
        Me.fldJctJosRcpSum_02.Top = 6.229134!
        Me.fldJctJosRcpSum_02.Width = 0.1770833!
        '
        'fldJctJosRcpSum_03
        '
        Me.fldJctJosRcpSum_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcpSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcpSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcpSum_03.CanGrow = False
        Me.fldJctJosRcpSum_03.Height = 0.1875!
        Me.fldJctJosRcpSum_03.Left = 3.927412!
        Me.fldJctJosRcpSum_03.MultiLine = False
        Me.fldJctJosRcpSum_03.Name = "fldJctJosRcpSum_03"
        Me.fldJctJosRcpSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldJctJosRcpSum_03.Text = Nothing
        Me.fldJctJosRcpSum_03.Top = 6.229134!
        Me.fldJctJosRcpSum_03.Width = 0.1770833!
        '
        'fldJctJosRcpSum_04
        '
        Me.fldJctJosRcpSum_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcpSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcpSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcpSum_04.CanGrow = False
        Me.fldJctJosRcpSum_04.Height = 0.1875!
        Me.fldJctJosRcpSum_04.Left = 4.104495!
        Me.fldJctJosRcpSum_04.MultiLine = False
        Me.fldJctJosRcpSum_04.Name = "fldJctJosRcpSum_04"
        Me.fldJctJosRcpSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldJctJosRcpSum_04.Text = Nothing
        Me.fldJctJosRcpSum_04.Top = 6.229134!
        Me.fldJctJosRcpSum_04.Width = 0.1770833!
        '
        'fldJctJosRcpSum_05
        '
        Me.fldJctJosRcpSum_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcpSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcpSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcpSum_05.CanGrow = False
        Me.fldJctJosRcpSum_05.Height = 0.1875!
        Me.fldJctJosRcpSum_05.Left = 4.281579!
        Me.fldJctJosRcpSum_05.MultiLine = False
        Me.fldJctJosRcpSum_05.Name = "fldJctJosRcpSum_05"
        Me.fldJctJosRcpSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldJctJosRcpSum_05.Text = Nothing
        Me.fldJctJosRcpSum_05.Top = 6.229134!
        Me.fldJctJosRcpSum_05.Width = 0.1770833!
        '
        'fldJctJosRcpSum_06
        '
        Me.fldJctJosRcpSum_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcpSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcpSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcpSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcpSum_06.CanGrow = False
        Me.fldJctJosRcpSum_06.Height = 0.1875!
        Me.fldJctJosRcpSum_06.Left = 4.458661!
        Me.fldJctJosRcpSum_06.MultiLine = False
        Me.fldJctJosRcpSum_06.Name = "fldJctJosRcpSum_06"
        Me.fldJctJosRcpSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldJctJosRcpSum_06.Text = Nothing
        Me.fldJctJosRcpSum_06.Top = 6.229134!
        Me.fldJctJosRcpSum_06.Width = 0.1770833!
        '
        'Label79
        '
        Me.Label79.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label79.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label79.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label79.Height = 0.4166667!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 0.2070866!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label79.Text = "サービス 種別"
        Me.Label79.Top = 0.08228347!
        Me.Label79.Width = 0.4479167!
        '
        'fldSvcSybCD1_01
        '
        Me.fldSvcSybCD1_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSybCD1_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSybCD1_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSybCD1_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSybCD1_01.CanGrow = False
        Me.fldSvcSybCD1_01.Height = 0.2083333!
        Me.fldSvcSybCD1_01.Left = 0.6550032!
        Me.fldSvcSybCD1_01.MultiLine = False
        Me.fldSvcSybCD1_01.Name = "fldSvcSybCD1_01"
        Me.fldSvcSybCD1_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldSvcSybCD1_01.Text = Nothing
        Me.fldSvcSybCD1_01.Top = 0.08228347!
        Me.fldSvcSybCD1_01.Width = 0.1770833!
        '
        'fldSvcSybCD1_02
        '
        Me.fldSvcSybCD1_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSybCD1_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSybCD1_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSybCD1_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSybCD1_02.CanGrow = False
        Me.fldSvcSybCD1_02.Height = 0.2083333!
        Me.fldSvcSybCD1_02.Left = 0.8320863!
        Me.fldSvcSybCD1_02.MultiLine = False
        Me.fldSvcSybCD1_02.Name = "fldSvcSybCD1_02"
        Me.fldSvcSybCD1_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldSvcSybCD1_02.Text = Nothing
        Me.fldSvcSybCD1_02.Top = 0.08228347!
        Me.fldSvcSybCD1_02.Width = 0.1770833!
        '
        'Label80
        '
        Me.Label80.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label80.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label80.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label80.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label80.Height = 0.2083333!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 1.00917!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 4pt; text-align: center; vertical-align: middle"
        Me.Label80.Text = "開始年月日"
        Me.Label80.Top = 0.08228347!
        Me.Label80.Width = 0.3333333!
        '
        'Label81
        '
        Me.Label81.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label81.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label81.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label81.Height = 0.2083333!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 1.342503!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label81.Text = "平成"
        Me.Label81.Top = 0.08228347!
        Me.Label81.Width = 0.2604167!
        '
        'fldYearS1_01
        '
        Me.fldYearS1_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearS1_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYearS1_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearS1_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearS1_01.CanGrow = False
    End Sub

End Class
