Partial Public Class AReportSJ121
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        Me.fldJctJosRcp03_01.Height = CType(0.1875!, Single)
        Me.fldJctJosRcp03_01.Left = CType(3.572458!, Single)
        Me.fldJctJosRcp03_01.MultiLine = False
        Me.fldJctJosRcp03_01.Name = "fldJctJosRcp03_01"
        Me.fldJctJosRcp03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJctJosRcp03_01.Text = Nothing
        Me.fldJctJosRcp03_01.Top = CType(6.416536!, Single)
        Me.fldJctJosRcp03_01.Width = CType(0.1873851!, Single)
        '
        'fldJctJosRcp03_02
        '
        Me.fldJctJosRcp03_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp03_02.CanGrow = False
        Me.fldJctJosRcp03_02.Height = CType(0.1875!, Single)
        Me.fldJctJosRcp03_02.Left = CType(3.749541!, Single)
        Me.fldJctJosRcp03_02.MultiLine = False
        Me.fldJctJosRcp03_02.Name = "fldJctJosRcp03_02"
        Me.fldJctJosRcp03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJctJosRcp03_02.Text = Nothing
        Me.fldJctJosRcp03_02.Top = CType(6.416536!, Single)
        Me.fldJctJosRcp03_02.Width = CType(0.1770833!, Single)
        '
        'fldJctJosRcp03_03
        '
        Me.fldJctJosRcp03_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp03_03.CanGrow = False
        Me.fldJctJosRcp03_03.Height = CType(0.1875!, Single)
        Me.fldJctJosRcp03_03.Left = CType(3.926624!, Single)
        Me.fldJctJosRcp03_03.MultiLine = False
        Me.fldJctJosRcp03_03.Name = "fldJctJosRcp03_03"
        Me.fldJctJosRcp03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJctJosRcp03_03.Text = Nothing
        Me.fldJctJosRcp03_03.Top = CType(6.416536!, Single)
        Me.fldJctJosRcp03_03.Width = CType(0.1770833!, Single)
        '
        'fldJctJosRcp03_04
        '
        Me.fldJctJosRcp03_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp03_04.CanGrow = False
        Me.fldJctJosRcp03_04.Height = CType(0.1875!, Single)
        Me.fldJctJosRcp03_04.Left = CType(4.103708!, Single)
        Me.fldJctJosRcp03_04.MultiLine = False
        Me.fldJctJosRcp03_04.Name = "fldJctJosRcp03_04"
        Me.fldJctJosRcp03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJctJosRcp03_04.Text = Nothing
        Me.fldJctJosRcp03_04.Top = CType(6.416536!, Single)
        Me.fldJctJosRcp03_04.Width = CType(0.1770833!, Single)
        '
        'fldJctJosRcp03_05
        '
        Me.fldJctJosRcp03_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp03_05.CanGrow = False
        Me.fldJctJosRcp03_05.Height = CType(0.1875!, Single)
        Me.fldJctJosRcp03_05.Left = CType(4.280791!, Single)
        Me.fldJctJosRcp03_05.MultiLine = False
        Me.fldJctJosRcp03_05.Name = "fldJctJosRcp03_05"
        Me.fldJctJosRcp03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJctJosRcp03_05.Text = Nothing
        Me.fldJctJosRcp03_05.Top = CType(6.416536!, Single)
        Me.fldJctJosRcp03_05.Width = CType(0.1770833!, Single)
        '
        'fldJctJosRcp03_06
        '
        Me.fldJctJosRcp03_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp03_06.CanGrow = False
        Me.fldJctJosRcp03_06.Height = CType(0.1875!, Single)
        Me.fldJctJosRcp03_06.Left = CType(4.457874!, Single)
        Me.fldJctJosRcp03_06.MultiLine = False
        Me.fldJctJosRcp03_06.Name = "fldJctJosRcp03_06"
        Me.fldJctJosRcp03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJctJosRcp03_06.Text = Nothing
        Me.fldJctJosRcp03_06.Top = CType(6.416536!, Single)
        Me.fldJctJosRcp03_06.Width = CType(0.1770833!, Single)
        '
        'fldJctJosRcp04_01
        '
        Me.fldJctJosRcp04_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp04_01.CanGrow = False
        Me.fldJctJosRcp04_01.Height = CType(0.1875!, Single)
        Me.fldJctJosRcp04_01.Left = CType(4.634958!, Single)
        Me.fldJctJosRcp04_01.MultiLine = False
        Me.fldJctJosRcp04_01.Name = "fldJctJosRcp04_01"
        Me.fldJctJosRcp04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJctJosRcp04_01.Text = Nothing
        Me.fldJctJosRcp04_01.Top = CType(6.416536!, Single)
        Me.fldJctJosRcp04_01.Width = CType(0.1874831!, Single)
        '
        'fldJctJosRcp04_02
        '
        Me.fldJctJosRcp04_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp04_02.CanGrow = False
        Me.fldJctJosRcp04_02.Height = CType(0.1875!, Single)
        Me.fldJctJosRcp04_02.Left = CType(4.812041!, Single)
        Me.fldJctJosRcp04_02.MultiLine = False
        Me.fldJctJosRcp04_02.Name = "fldJctJosRcp04_02"
        Me.fldJctJosRcp04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJctJosRcp04_02.Text = Nothing
        Me.fldJctJosRcp04_02.Top = CType(6.416536!, Single)
        Me.fldJctJosRcp04_02.Width = CType(0.1770833!, Single)
        '
        'fldJctJosRcp04_03
        '
        Me.fldJctJosRcp04_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp04_03.CanGrow = False
        Me.fldJctJosRcp04_03.Height = CType(0.1875!, Single)
        Me.fldJctJosRcp04_03.Left = CType(4.989124!, Single)
        Me.fldJctJosRcp04_03.MultiLine = False
        Me.fldJctJosRcp04_03.Name = "fldJctJosRcp04_03"
        Me.fldJctJosRcp04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldJctJosRcp04_03.Text = Nothing
        Me.fldJctJosRcp04_03.Top = CType(6.416536!, Single)
        Me.fldJctJosRcp04_03.Width = CType(0.1770833!, Single)
        '
        'fldJctJosRcp04_04
        '
        Me.fldJctJosRcp04_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp04_04.CanGrow = False
        Me.fldJctJosRcp04_04.Height = CType(0.1875!, Single)
        Me.fldJctJosRcp04_04.Left = CType(5.166208!, Single)
        Me.fldJctJosRcp04_04.MultiLine = False
        Me.fldJctJosRcp04_04.Name = "fldJctJosRcp04_04"
        Me.fldJctJosRcp04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldJctJosRcp04_04.Text = Nothing
        Me.fldJctJosRcp04_04.Top = CType(6.416536!, Single)
        Me.fldJctJosRcp04_04.Width = CType(0.1770833!, Single)
        '
        'fldJctJosRcp04_05
        '
        Me.fldJctJosRcp04_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp04_05.CanGrow = False
        Me.fldJctJosRcp04_05.Height = CType(0.1875!, Single)
        Me.fldJctJosRcp04_05.Left = CType(5.343291!, Single)
        Me.fldJctJosRcp04_05.MultiLine = False
        Me.fldJctJosRcp04_05.Name = "fldJctJosRcp04_05"
        Me.fldJctJosRcp04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldJctJosRcp04_05.Text = Nothing
        Me.fldJctJosRcp04_05.Top = CType(6.416536!, Single)
        Me.fldJctJosRcp04_05.Width = CType(0.1770833!, Single)
        '
        'fldJctJosRcp04_06
        '
        Me.fldJctJosRcp04_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp04_06.CanGrow = False
        Me.fldJctJosRcp04_06.Height = CType(0.1875!, Single)
        Me.fldJctJosRcp04_06.Left = CType(5.520374!, Single)
        Me.fldJctJosRcp04_06.MultiLine = False
        Me.fldJctJosRcp04_06.Name = "fldJctJosRcp04_06"
        Me.fldJctJosRcp04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldJctJosRcp04_06.Text = Nothing
        Me.fldJctJosRcp04_06.Top = CType(6.416536!, Single)
        Me.fldJctJosRcp04_06.Width = CType(0.1770833!, Single)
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
        Me.fldJctJosRcpSum_01.Height = CType(0.1875!, Single)
        Me.fldJctJosRcpSum_01.Left = CType(5.697458!, Single)
        Me.fldJctJosRcpSum_01.MultiLine = False
        Me.fldJctJosRcpSum_01.Name = "fldJctJosRcpSum_01"
        Me.fldJctJosRcpSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldJctJosRcpSum_01.Text = Nothing
        Me.fldJctJosRcpSum_01.Top = CType(6.416536!, Single)
        Me.fldJctJosRcpSum_01.Width = CType(0.1875818!, Single)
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
        Me.fldJctJosRcpSum_02.Height = CType(0.1875!, Single)
        Me.fldJctJosRcpSum_02.Left = CType(5.874541!, Single)
        Me.fldJctJosRcpSum_02.MultiLine = False
        Me.fldJctJosRcpSum_02.Name = "fldJctJosRcpSum_02"
        Me.fldJctJosRcpSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldJctJosRcpSum_02.Text = Nothing
        Me.fldJctJosRcpSum_02.Top = CType(6.416536!, Single)
        Me.fldJctJosRcpSum_02.Width = CType(0.1770833!, Single)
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
        Me.fldJctJosRcpSum_03.Height = CType(0.1875!, Single)
        Me.fldJctJosRcpSum_03.Left = CType(6.051624!, Single)
        Me.fldJctJosRcpSum_03.MultiLine = False
        Me.fldJctJosRcpSum_03.Name = "fldJctJosRcpSum_03"
        Me.fldJctJosRcpSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldJctJosRcpSum_03.Text = Nothing
        Me.fldJctJosRcpSum_03.Top = CType(6.416536!, Single)
        Me.fldJctJosRcpSum_03.Width = CType(0.1770833!, Single)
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
        Me.fldJctJosRcpSum_04.Height = CType(0.1875!, Single)
        Me.fldJctJosRcpSum_04.Left = CType(6.228708!, Single)
        Me.fldJctJosRcpSum_04.MultiLine = False
        Me.fldJctJosRcpSum_04.Name = "fldJctJosRcpSum_04"
        Me.fldJctJosRcpSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldJctJosRcpSum_04.Text = Nothing
        Me.fldJctJosRcpSum_04.Top = CType(6.416536!, Single)
        Me.fldJctJosRcpSum_04.Width = CType(0.1770833!, Single)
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
        Me.fldJctJosRcpSum_05.Height = CType(0.1875!, Single)
        Me.fldJctJosRcpSum_05.Left = CType(6.405791!, Single)
        Me.fldJctJosRcpSum_05.MultiLine = False
        Me.fldJctJosRcpSum_05.Name = "fldJctJosRcpSum_05"
        Me.fldJctJosRcpSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldJctJosRcpSum_05.Text = Nothing
        Me.fldJctJosRcpSum_05.Top = CType(6.416536!, Single)
        Me.fldJctJosRcpSum_05.Width = CType(0.1770833!, Single)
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
        Me.fldJctJosRcpSum_06.Height = CType(0.1875!, Single)
        Me.fldJctJosRcpSum_06.Left = CType(6.582874!, Single)
        Me.fldJctJosRcpSum_06.MultiLine = False
        Me.fldJctJosRcpSum_06.Name = "fldJctJosRcpSum_06"
        Me.fldJctJosRcpSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldJctJosRcpSum_06.Text = Nothing
        Me.fldJctJosRcpSum_06.Top = CType(6.416536!, Single)
        Me.fldJctJosRcpSum_06.Width = CType(0.1770833!, Single)
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label20, Me.Label21, Me.Label24, Me.Label26, Me.Label60, Me.Label61, Me.fldScyCD_01, Me.fldScyCD_02, Me.fldScyCD_03, Me.fldScyCD_04, Me.fldScyCD_05, Me.fldScyCD_06, Me.fldJctNo_01, Me.fldJctNo_02, Me.fldJctNo_03, Me.fldJctNo_04, Me.fldJctNo_05, Me.fldJctNo_06, Me.Label63, Me.fldYear_01, Me.fldYear_02, Me.Label64, Me.fldMonth_01, Me.fldMonth_02, Me.Label65, Me.Label66, Me.Label67, Me.fldJkyNo_01, Me.fldJkyNo_02, Me.fldJkyNo_03, Me.fldJkyNo_04, Me.fldJkyNo_05, Me.fldJkyNo_06, Me.fldJkyNo_07, Me.fldJkyNo_08, Me.fldJkyNo_09, Me.fldJkyNo_10, Me.Label68, Me.fldJkyMei, Me.Label69, Me.fldJidouMei, Me.fldJgyNoS_01, Me.fldJgyNoS_02, Me.fldJgyNoS_03, Me.fldJgyNoS_04, Me.fldJgyNoS_05, Me.fldJgyNoS_06, Me.fldJgyNoS_07, Me.fldJgyNoS_08, Me.fldJgyNoS_09, Me.fldJgyNoS_10, Me.fldJgyMeiS, Me.Label70, Me.fldChiikiKbn, Me.Label71, Me.fldATypGenJ, Me.Label72, Me.fldRyoFtnJgn_01, Me.fldRyoFtnJgn_02, Me.fldRyoFtnJgn_03, Me.fldRyoFtnJgn_04, Me.fldRyoFtnJgn_05, Me.Label73, Me.fldATypGenR, Me.Label74, Me.Label75, Me.fldJgyNoK_01, Me.fldJgyNoK_02, Me.fldJgyNoK_03, Me.fldJgyNoK_04, Me.fldJgyNoK_05, Me.fldJgyNoK_06, Me.fldJgyNoK_07, Me.fldJgyNoK_08, Me.fldJgyNoK_09, Me.fldJgyNoK_10, Me.Label76, Me.fldKekka, Me.Label77, Me.fldKekkaGaku_01, Me.fldKekkaGaku_02, Me.fldKekkaGaku_03, Me.fldKekkaGaku_04, Me.fldKekkaGaku_05, Me.Label78, Me.fldJgyMeiK, Me.LabelYoshiki, Me.CrossSectionBox1})
        Me.PageHeader.Height = CType(3.552083!, Single)
        Me.PageHeader.Name = "PageHeader"
        '
        'Label20
        '
        Me.Label20.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label20.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label20.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label20.Height = CType(1.416667!, Single)
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = CType(3.176832!, Single)
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label20.Text = "請" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "求" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "業" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "者"
        Me.Label20.Top = CType(1.281102!, Single)
        Me.Label20.Width = CType(0.1666667!, Single)
        '
        'Label21
        '
        Me.Label21.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label21.Height = CType(0.2916667!, Single)
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = CType(3.343498!, Single)
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label21.Text = "指定事業所番号"
        Me.Label21.Top = CType(1.281102!, Single)
        Me.Label21.Width = CType(0.8125!, Single)
        '
        'Label24
        '
        Me.Label24.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Height = CType(0.9375!, Single)
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = CType(3.343498!, Single)
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label24.Text = "事業者及び" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その事業所" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の名称"
        Me.Label24.Top = CType(1.572769!, Single)
        Me.Label24.Width = CType(0.8125!, Single)
        '
        'Label26
        '
        Me.Label26.Height = CType(0.2291667!, Single)
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = CType(2.166398!, Single)
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.Label26.Text = "介護給付費・訓練等給付費等明細書"
        Me.Label26.Top = CType(0.2499997!, Single)
        Me.Label26.Width = CType(2.416667!, Single)
        '
        'Label60
        '
        Me.Label60.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label60.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label60.Height = CType(0.2083333!, Single)
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = CType(0.2080816!, Single)
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label60.Text = "市町村番号"
        Me.Label60.Top = CType(0.8644352!, Single)
        Me.Label60.Width = CType(0.9583333!, Single)
        '
        'Label61
        '
        Me.Label61.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label61.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label61.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label61.Height = CType(0.2083333!, Single)
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = CType(0.2080816!, Single)
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label61.Text = "助成自治体番号"
        Me.Label61.Top = CType(1.072768!, Single)
        Me.Label61.Width = CType(0.9583333!, Single)
        '
        'fldScyCD_01
        '
        Me.fldScyCD_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldScyCD_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldScyCD_01.CanGrow = False
        Me.fldScyCD_01.Height = CType(0.2083333!, Single)
        Me.fldScyCD_01.Left = CType(1.166415!, Single)
        Me.fldScyCD_01.MultiLine = False
        Me.fldScyCD_01.Name = "fldScyCD_01"
        Me.fldScyCD_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldScyCD_01.Text = Nothing
        Me.fldScyCD_01.Top = CType(0.8644352!, Single)
        Me.fldScyCD_01.Width = CType(0.2604167!, Single)
        '
        'fldScyCD_02
        '
        Me.fldScyCD_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldScyCD_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldScyCD_02.CanGrow = False
        Me.fldScyCD_02.Height = CType(0.2083333!, Single)
        Me.fldScyCD_02.Left = CType(1.426832!, Single)
        Me.fldScyCD_02.MultiLine = False
        Me.fldScyCD_02.Name = "fldScyCD_02"
        Me.fldScyCD_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldScyCD_02.Text = Nothing
        Me.fldScyCD_02.Top = CType(0.8644352!, Single)
        Me.fldScyCD_02.Width = CType(0.2604167!, Single)
        '
        'fldScyCD_03
        '
        Me.fldScyCD_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldScyCD_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldScyCD_03.CanGrow = False
        Me.fldScyCD_03.Height = CType(0.2083333!, Single)
        Me.fldScyCD_03.Left = CType(1.687248!, Single)
        Me.fldScyCD_03.MultiLine = False
        Me.fldScyCD_03.Name = "fldScyCD_03"
        Me.fldScyCD_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldScyCD_03.Text = Nothing
        Me.fldScyCD_03.Top = CType(0.8644352!, Single)
        Me.fldScyCD_03.Width = CType(0.2604167!, Single)
        '
        'fldScyCD_04
        '
        Me.fldScyCD_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldScyCD_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldScyCD_04.CanGrow = False
        Me.fldScyCD_04.Height = CType(0.2083333!, Single)
        Me.fldScyCD_04.Left = CType(1.947665!, Single)
        Me.fldScyCD_04.MultiLine = False
        Me.fldScyCD_04.Name = "fldScyCD_04"
        Me.fldScyCD_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldScyCD_04.Text = Nothing
        Me.fldScyCD_04.Top = CType(0.8644352!, Single)
        Me.fldScyCD_04.Width = CType(0.2604167!, Single)
        '
        'fldScyCD_05
        '
        Me.fldScyCD_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldScyCD_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldScyCD_05.CanGrow = False
        Me.fldScyCD_05.Height = CType(0.2083333!, Single)
        Me.fldScyCD_05.Left = CType(2.208082!, Single)
        Me.fldScyCD_05.MultiLine = False
        Me.fldScyCD_05.Name = "fldScyCD_05"
        Me.fldScyCD_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldScyCD_05.Text = Nothing
        Me.fldScyCD_05.Top = CType(0.8644352!, Single)
        Me.fldScyCD_05.Width = CType(0.2604167!, Single)
        '
        'fldScyCD_06
        '
        Me.fldScyCD_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldScyCD_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldScyCD_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldScyCD_06.CanGrow = False
        Me.fldScyCD_06.Height = CType(0.2083333!, Single)
        Me.fldScyCD_06.Left = CType(2.468498!, Single)
        Me.fldScyCD_06.MultiLine = False
        Me.fldScyCD_06.Name = "fldScyCD_06"
        Me.fldScyCD_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldScyCD_06.Text = Nothing
        Me.fldScyCD_06.Top = CType(0.8644352!, Single)
        Me.fldScyCD_06.Width = CType(0.2604167!, Single)
        '
        'fldJctNo_01
        '
        Me.fldJctNo_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctNo_01.CanGrow = False
        Me.fldJctNo_01.Height = CType(0.2083333!, Single)
        Me.fldJctNo_01.Left = CType(1.166415!, Single)
        Me.fldJctNo_01.MultiLine = False
        Me.fldJctNo_01.Name = "fldJctNo_01"
        Me.fldJctNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldJctNo_01.Text = Nothing
        Me.fldJctNo_01.Top = CType(1.072768!, Single)
        Me.fldJctNo_01.Width = CType(0.2604167!, Single)
        '
        'fldJctNo_02
        '
        Me.fldJctNo_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctNo_02.CanGrow = False
        Me.fldJctNo_02.Height = CType(0.2083333!, Single)
        Me.fldJctNo_02.Left = CType(1.426832!, Single)
        Me.fldJctNo_02.MultiLine = False
        Me.fldJctNo_02.Name = "fldJctNo_02"
        Me.fldJctNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldJctNo_02.Text = Nothing
        Me.fldJctNo_02.Top = CType(1.072768!, Single)
        Me.fldJctNo_02.Width = CType(0.2604167!, Single)
        '
        'fldJctNo_03
        '
        Me.fldJctNo_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctNo_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctNo_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctNo_03.CanGrow = False
        Me.fldJctNo_03.Height = CType(0.2083333!, Single)
        Me.fldJctNo_03.Left = CType(1.687248!, Single)
        Me.fldJctNo_03.MultiLine = False
        Me.fldJctNo_03.Name = "fldJctNo_03"
        Me.fldJctNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldJctNo_03.Text = Nothing
        Me.fldJctNo_03.Top = CType(1.072768!, Single)
        Me.fldJctNo_03.Width = CType(0.2604167!, Single)
        '
        'fldJctNo_04
        '
        Me.fldJctNo_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctNo_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctNo_04.CanGrow = False
        Me.fldJctNo_04.Height = CType(0.2083333!, Single)
        Me.fldJctNo_04.Left = CType(1.947665!, Single)
        Me.fldJctNo_04.MultiLine = False
        Me.fldJctNo_04.Name = "fldJctNo_04"
        Me.fldJctNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldJctNo_04.Text = Nothing
        Me.fldJctNo_04.Top = CType(1.072768!, Single)
        Me.fldJctNo_04.Width = CType(0.2604167!, Single)
        '
        'fldJctNo_05
        '
        Me.fldJctNo_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctNo_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctNo_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctNo_05.CanGrow = False
        Me.fldJctNo_05.Height = CType(0.2083333!, Single)
        Me.fldJctNo_05.Left = CType(2.208082!, Single)
        Me.fldJctNo_05.MultiLine = False
        Me.fldJctNo_05.Name = "fldJctNo_05"
        Me.fldJctNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldJctNo_05.Text = Nothing
        Me.fldJctNo_05.Top = CType(1.072768!, Single)
        Me.fldJctNo_05.Width = CType(0.2604167!, Single)
        '
        'fldJctNo_06
        '
        Me.fldJctNo_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctNo_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctNo_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctNo_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctNo_06.CanGrow = False
        Me.fldJctNo_06.Height = CType(0.2083333!, Single)
        Me.fldJctNo_06.Left = CType(2.468498!, Single)
        Me.fldJctNo_06.MultiLine = False
        Me.fldJctNo_06.Name = "fldJctNo_06"
        Me.fldJctNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldJctNo_06.Text = Nothing
        Me.fldJctNo_06.Top = CType(1.072768!, Single)
        Me.fldJctNo_06.Width = CType(0.2604167!, Single)
        '
        'Label63
        '
        Me.Label63.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label63.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label63.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label63.Height = CType(0.2083333!, Single)
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = CType(4.666415!, Single)
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label63.Text = "平成"
        Me.Label63.Top = CType(0.8644352!, Single)
        Me.Label63.Width = CType(0.4479167!, Single)
        '
        'fldYear_01
        '
        Me.fldYear_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYear_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYear_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    End Sub

End Class
