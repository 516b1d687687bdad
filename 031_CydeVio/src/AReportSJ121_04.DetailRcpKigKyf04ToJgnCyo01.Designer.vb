Partial Public Class AReportSJ121_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        Me.fldRcpKigKyf04_06.Width = 0.1770833!
        'fldRcpKigKyfSum_01
        Me.fldRcpKigKyfSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyfSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyfSum_01.CanGrow = False
        Me.fldRcpKigKyfSum_01.Height = 0.1875!
        Me.fldRcpKigKyfSum_01.Left = 5.69736!
        Me.fldRcpKigKyfSum_01.MultiLine = False
        Me.fldRcpKigKyfSum_01.Name = "fldRcpKigKyfSum_01"
        Me.fldRcpKigKyfSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyfSum_01.Text = Nothing
        Me.fldRcpKigKyfSum_01.Top = 5.677658!
        Me.fldRcpKigKyfSum_01.Width = 0.1875818!
        'fldRcpKigKyfSum_02
        Me.fldRcpKigKyfSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyfSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyfSum_02.CanGrow = False
        Me.fldRcpKigKyfSum_02.Height = 0.1875!
        Me.fldRcpKigKyfSum_02.Left = 5.874443!
        Me.fldRcpKigKyfSum_02.MultiLine = False
        Me.fldRcpKigKyfSum_02.Name = "fldRcpKigKyfSum_02"
        Me.fldRcpKigKyfSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyfSum_02.Text = Nothing
        Me.fldRcpKigKyfSum_02.Top = 5.677658!
        Me.fldRcpKigKyfSum_02.Width = 0.1770833!
        'fldRcpKigKyfSum_03
        Me.fldRcpKigKyfSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyfSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyfSum_03.CanGrow = False
        Me.fldRcpKigKyfSum_03.Height = 0.1875!
        Me.fldRcpKigKyfSum_03.Left = 6.051526!
        Me.fldRcpKigKyfSum_03.MultiLine = False
        Me.fldRcpKigKyfSum_03.Name = "fldRcpKigKyfSum_03"
        Me.fldRcpKigKyfSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyfSum_03.Text = Nothing
        Me.fldRcpKigKyfSum_03.Top = 5.677658!
        Me.fldRcpKigKyfSum_03.Width = 0.1770833!
        'fldRcpKigKyfSum_04
        Me.fldRcpKigKyfSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyfSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyfSum_04.CanGrow = False
        Me.fldRcpKigKyfSum_04.Height = 0.1875!
        Me.fldRcpKigKyfSum_04.Left = 6.22861!
        Me.fldRcpKigKyfSum_04.MultiLine = False
        Me.fldRcpKigKyfSum_04.Name = "fldRcpKigKyfSum_04"
        Me.fldRcpKigKyfSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyfSum_04.Text = Nothing
        Me.fldRcpKigKyfSum_04.Top = 5.677658!
        Me.fldRcpKigKyfSum_04.Width = 0.1770833!
        'fldRcpKigKyfSum_05
        Me.fldRcpKigKyfSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyfSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyfSum_05.CanGrow = False
        Me.fldRcpKigKyfSum_05.Height = 0.1875!
        Me.fldRcpKigKyfSum_05.Left = 6.405693!
        Me.fldRcpKigKyfSum_05.MultiLine = False
        Me.fldRcpKigKyfSum_05.Name = "fldRcpKigKyfSum_05"
        Me.fldRcpKigKyfSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyfSum_05.Text = Nothing
        Me.fldRcpKigKyfSum_05.Top = 5.677658!
        Me.fldRcpKigKyfSum_05.Width = 0.1770833!
        'fldRcpKigKyfSum_06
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
        Me.fldRcpKigKyfSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyfSum_06.Text = Nothing
        Me.fldRcpKigKyfSum_06.Top = 5.677658!
        Me.fldRcpKigKyfSum_06.Width = 0.1770833!
        'fldJctJosRcp01_02
        Me.fldJctJosRcp01_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp01_02.CanGrow = False
        Me.fldJctJosRcp01_02.Height = 0.1875!
        Me.fldJctJosRcp01_02.Left = 1.624!
        Me.fldJctJosRcp01_02.MultiLine = False
        Me.fldJctJosRcp01_02.Name = "fldJctJosRcp01_02"
        Me.fldJctJosRcp01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcp01_02.Text = Nothing
        Me.fldJctJosRcp01_02.Top = 5.865!
        Me.fldJctJosRcp01_02.Width = 0.1770833!
        'fldJctJosRcp01_03
        Me.fldJctJosRcp01_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp01_03.CanGrow = False
        Me.fldJctJosRcp01_03.Height = 0.1875!
        Me.fldJctJosRcp01_03.Left = 1.802!
        Me.fldJctJosRcp01_03.MultiLine = False
        Me.fldJctJosRcp01_03.Name = "fldJctJosRcp01_03"
        Me.fldJctJosRcp01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcp01_03.Text = Nothing
        Me.fldJctJosRcp01_03.Top = 5.865!
        Me.fldJctJosRcp01_03.Width = 0.1770833!
        'fldJctJosRcp01_04
        Me.fldJctJosRcp01_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp01_04.CanGrow = False
        Me.fldJctJosRcp01_04.Height = 0.1875!
        Me.fldJctJosRcp01_04.Left = 1.979!
        Me.fldJctJosRcp01_04.MultiLine = False
        Me.fldJctJosRcp01_04.Name = "fldJctJosRcp01_04"
        Me.fldJctJosRcp01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcp01_04.Text = Nothing
        Me.fldJctJosRcp01_04.Top = 5.865!
        Me.fldJctJosRcp01_04.Width = 0.1770833!
        'fldJctJosRcp01_05
        Me.fldJctJosRcp01_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp01_05.CanGrow = False
        Me.fldJctJosRcp01_05.Height = 0.1875!
        Me.fldJctJosRcp01_05.Left = 2.156!
        Me.fldJctJosRcp01_05.MultiLine = False
        Me.fldJctJosRcp01_05.Name = "fldJctJosRcp01_05"
        Me.fldJctJosRcp01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcp01_05.Text = Nothing
        Me.fldJctJosRcp01_05.Top = 5.865!
        Me.fldJctJosRcp01_05.Width = 0.1770833!
        'fldJctJosRcp01_06
        Me.fldJctJosRcp01_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp01_06.CanGrow = False
        Me.fldJctJosRcp01_06.Height = 0.1875!
        Me.fldJctJosRcp01_06.Left = 2.333!
        Me.fldJctJosRcp01_06.MultiLine = False
        Me.fldJctJosRcp01_06.Name = "fldJctJosRcp01_06"
        Me.fldJctJosRcp01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcp01_06.Text = Nothing
        Me.fldJctJosRcp01_06.Top = 5.865!
        Me.fldJctJosRcp01_06.Width = 0.1770833!
        'fldJctJosRcp02_01
        Me.fldJctJosRcp02_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp02_01.CanGrow = False
        Me.fldJctJosRcp02_01.Height = 0.1875!
        Me.fldJctJosRcp02_01.Left = 2.51!
        Me.fldJctJosRcp02_01.MultiLine = False
        Me.fldJctJosRcp02_01.Name = "fldJctJosRcp02_01"
        Me.fldJctJosRcp02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcp02_01.Text = Nothing
        Me.fldJctJosRcp02_01.Top = 5.865!
        Me.fldJctJosRcp02_01.Width = 0.1876801!
        'fldJctJosRcp02_02
        Me.fldJctJosRcp02_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp02_02.CanGrow = False
        Me.fldJctJosRcp02_02.Height = 0.1875!
        Me.fldJctJosRcp02_02.Left = 2.687!
        Me.fldJctJosRcp02_02.MultiLine = False
        Me.fldJctJosRcp02_02.Name = "fldJctJosRcp02_02"
        Me.fldJctJosRcp02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcp02_02.Text = Nothing
        Me.fldJctJosRcp02_02.Top = 5.865!
        Me.fldJctJosRcp02_02.Width = 0.1770833!
        'fldJctJosRcp02_03
        Me.fldJctJosRcp02_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp02_03.CanGrow = False
        Me.fldJctJosRcp02_03.Height = 0.1875!
        Me.fldJctJosRcp02_03.Left = 2.864!
        Me.fldJctJosRcp02_03.MultiLine = False
        Me.fldJctJosRcp02_03.Name = "fldJctJosRcp02_03"
        Me.fldJctJosRcp02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcp02_03.Text = Nothing
        Me.fldJctJosRcp02_03.Top = 5.865!
        Me.fldJctJosRcp02_03.Width = 0.1770833!
        'fldJctJosRcp02_04
        Me.fldJctJosRcp02_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp02_04.CanGrow = False
        Me.fldJctJosRcp02_04.Height = 0.1875!
        Me.fldJctJosRcp02_04.Left = 3.041!
        Me.fldJctJosRcp02_04.MultiLine = False
        Me.fldJctJosRcp02_04.Name = "fldJctJosRcp02_04"
        Me.fldJctJosRcp02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcp02_04.Text = Nothing
        Me.fldJctJosRcp02_04.Top = 5.865!
        Me.fldJctJosRcp02_04.Width = 0.1770833!
        'fldJctJosRcp02_05
        Me.fldJctJosRcp02_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp02_05.CanGrow = False
        Me.fldJctJosRcp02_05.Height = 0.1875!
        Me.fldJctJosRcp02_05.Left = 3.218!
        Me.fldJctJosRcp02_05.MultiLine = False
        Me.fldJctJosRcp02_05.Name = "fldJctJosRcp02_05"
        Me.fldJctJosRcp02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcp02_05.Text = Nothing
        Me.fldJctJosRcp02_05.Top = 5.865!
        Me.fldJctJosRcp02_05.Width = 0.1770833!
        'fldJctJosRcp02_06
        Me.fldJctJosRcp02_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp02_06.CanGrow = False
        Me.fldJctJosRcp02_06.Height = 0.1875!
        Me.fldJctJosRcp02_06.Left = 3.395!
        Me.fldJctJosRcp02_06.MultiLine = False
        Me.fldJctJosRcp02_06.Name = "fldJctJosRcp02_06"
        Me.fldJctJosRcp02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcp02_06.Text = Nothing
        Me.fldJctJosRcp02_06.Top = 5.865!
        Me.fldJctJosRcp02_06.Width = 0.1770833!
        'fldJctJosRcp03_01
        Me.fldJctJosRcp03_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp03_01.CanGrow = False
        Me.fldJctJosRcp03_01.Height = 0.1875!
        Me.fldJctJosRcp03_01.Left = 3.572!
        Me.fldJctJosRcp03_01.MultiLine = False
        Me.fldJctJosRcp03_01.Name = "fldJctJosRcp03_01"
        Me.fldJctJosRcp03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcp03_01.Text = Nothing
        Me.fldJctJosRcp03_01.Top = 5.865!
        Me.fldJctJosRcp03_01.Width = 0.1873849!
        'fldJctJosRcp03_02
        Me.fldJctJosRcp03_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp03_02.CanGrow = False
        Me.fldJctJosRcp03_02.Height = 0.1875!
        Me.fldJctJosRcp03_02.Left = 3.749!
        Me.fldJctJosRcp03_02.MultiLine = False
        Me.fldJctJosRcp03_02.Name = "fldJctJosRcp03_02"
        Me.fldJctJosRcp03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcp03_02.Text = Nothing
        Me.fldJctJosRcp03_02.Top = 5.865!
        Me.fldJctJosRcp03_02.Width = 0.1770833!
        'fldJctJosRcp03_03
        Me.fldJctJosRcp03_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp03_03.CanGrow = False
        Me.fldJctJosRcp03_03.Height = 0.1875!
        Me.fldJctJosRcp03_03.Left = 3.927!
        Me.fldJctJosRcp03_03.MultiLine = False
        Me.fldJctJosRcp03_03.Name = "fldJctJosRcp03_03"
        Me.fldJctJosRcp03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcp03_03.Text = Nothing
        Me.fldJctJosRcp03_03.Top = 5.865!
        Me.fldJctJosRcp03_03.Width = 0.1770833!
        'fldJctJosRcp03_04
        Me.fldJctJosRcp03_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp03_04.CanGrow = False
        Me.fldJctJosRcp03_04.Height = 0.1875!
        Me.fldJctJosRcp03_04.Left = 4.104!
        Me.fldJctJosRcp03_04.MultiLine = False
        Me.fldJctJosRcp03_04.Name = "fldJctJosRcp03_04"
        Me.fldJctJosRcp03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcp03_04.Text = Nothing
        Me.fldJctJosRcp03_04.Top = 5.865!
        Me.fldJctJosRcp03_04.Width = 0.1770833!
        'fldJctJosRcp03_05
        Me.fldJctJosRcp03_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp03_05.CanGrow = False
        Me.fldJctJosRcp03_05.Height = 0.1875!
        Me.fldJctJosRcp03_05.Left = 4.281!
        Me.fldJctJosRcp03_05.MultiLine = False
        Me.fldJctJosRcp03_05.Name = "fldJctJosRcp03_05"
        Me.fldJctJosRcp03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcp03_05.Text = Nothing
        Me.fldJctJosRcp03_05.Top = 5.865!
        Me.fldJctJosRcp03_05.Width = 0.1770833!
        'fldJctJosRcp03_06
        Me.fldJctJosRcp03_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp03_06.CanGrow = False
        Me.fldJctJosRcp03_06.Height = 0.1875!
        Me.fldJctJosRcp03_06.Left = 4.458!
        Me.fldJctJosRcp03_06.MultiLine = False
        Me.fldJctJosRcp03_06.Name = "fldJctJosRcp03_06"
        Me.fldJctJosRcp03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcp03_06.Text = Nothing
        Me.fldJctJosRcp03_06.Top = 5.865!
        Me.fldJctJosRcp03_06.Width = 0.1770833!
        'fldJctJosRcp04_01
        Me.fldJctJosRcp04_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp04_01.CanGrow = False
        Me.fldJctJosRcp04_01.Height = 0.1875!
        Me.fldJctJosRcp04_01.Left = 4.635!
        Me.fldJctJosRcp04_01.MultiLine = False
        Me.fldJctJosRcp04_01.Name = "fldJctJosRcp04_01"
        Me.fldJctJosRcp04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcp04_01.Text = Nothing
        Me.fldJctJosRcp04_01.Top = 5.865!
        Me.fldJctJosRcp04_01.Width = 0.1874831!
        'fldJctJosRcp04_02
        Me.fldJctJosRcp04_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp04_02.CanGrow = False
        Me.fldJctJosRcp04_02.Height = 0.1875!
        Me.fldJctJosRcp04_02.Left = 4.812!
        Me.fldJctJosRcp04_02.MultiLine = False
        Me.fldJctJosRcp04_02.Name = "fldJctJosRcp04_02"
        Me.fldJctJosRcp04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcp04_02.Text = Nothing
        Me.fldJctJosRcp04_02.Top = 5.865!
        Me.fldJctJosRcp04_02.Width = 0.1770833!
        'fldJctJosRcp04_03
        Me.fldJctJosRcp04_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp04_03.CanGrow = False
        Me.fldJctJosRcp04_03.Height = 0.1875!
        Me.fldJctJosRcp04_03.Left = 4.989!
        Me.fldJctJosRcp04_03.MultiLine = False
        Me.fldJctJosRcp04_03.Name = "fldJctJosRcp04_03"
        Me.fldJctJosRcp04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcp04_03.Text = Nothing
        Me.fldJctJosRcp04_03.Top = 5.865!
        Me.fldJctJosRcp04_03.Width = 0.1770833!
        'fldJctJosRcp04_04
        Me.fldJctJosRcp04_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp04_04.CanGrow = False
        Me.fldJctJosRcp04_04.Height = 0.1875!
        Me.fldJctJosRcp04_04.Left = 5.166!
        Me.fldJctJosRcp04_04.MultiLine = False
        Me.fldJctJosRcp04_04.Name = "fldJctJosRcp04_04"
        Me.fldJctJosRcp04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcp04_04.Text = Nothing
        Me.fldJctJosRcp04_04.Top = 5.865!
        Me.fldJctJosRcp04_04.Width = 0.1770833!
        'fldJctJosRcp04_05
        Me.fldJctJosRcp04_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp04_05.CanGrow = False
        Me.fldJctJosRcp04_05.Height = 0.1875!
        Me.fldJctJosRcp04_05.Left = 5.343!
        Me.fldJctJosRcp04_05.MultiLine = False
        Me.fldJctJosRcp04_05.Name = "fldJctJosRcp04_05"
        Me.fldJctJosRcp04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcp04_05.Text = Nothing
        Me.fldJctJosRcp04_05.Top = 5.865!
        Me.fldJctJosRcp04_05.Width = 0.1770833!
        'fldJctJosRcp04_06
        Me.fldJctJosRcp04_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp04_06.CanGrow = False
        Me.fldJctJosRcp04_06.Height = 0.1875!
        Me.fldJctJosRcp04_06.Left = 5.52!
        Me.fldJctJosRcp04_06.MultiLine = False
        Me.fldJctJosRcp04_06.Name = "fldJctJosRcp04_06"
        Me.fldJctJosRcp04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcp04_06.Text = Nothing
        Me.fldJctJosRcp04_06.Top = 5.865!
        Me.fldJctJosRcp04_06.Width = 0.1770833!
        'fldJctJosRcpSum_01
        Me.fldJctJosRcpSum_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcpSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcpSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcpSum_01.CanGrow = False
        Me.fldJctJosRcpSum_01.Height = 0.1875!
        Me.fldJctJosRcpSum_01.Left = 5.697001!
        Me.fldJctJosRcpSum_01.MultiLine = False
        Me.fldJctJosRcpSum_01.Name = "fldJctJosRcpSum_01"
        Me.fldJctJosRcpSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcpSum_01.Text = Nothing
        Me.fldJctJosRcpSum_01.Top = 5.865!
        Me.fldJctJosRcpSum_01.Width = 0.1875818!
        'fldJctJosRcpSum_02
        Me.fldJctJosRcpSum_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcpSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcpSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcpSum_02.CanGrow = False
        Me.fldJctJosRcpSum_02.Height = 0.1875!
        Me.fldJctJosRcpSum_02.Left = 5.874!
        Me.fldJctJosRcpSum_02.MultiLine = False
        Me.fldJctJosRcpSum_02.Name = "fldJctJosRcpSum_02"
        Me.fldJctJosRcpSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcpSum_02.Text = Nothing
        Me.fldJctJosRcpSum_02.Top = 5.865!
        Me.fldJctJosRcpSum_02.Width = 0.1770833!
        'fldJctJosRcpSum_03
        Me.fldJctJosRcpSum_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcpSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcpSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcpSum_03.CanGrow = False
        Me.fldJctJosRcpSum_03.Height = 0.1875!
        Me.fldJctJosRcpSum_03.Left = 6.052001!
        Me.fldJctJosRcpSum_03.MultiLine = False
        Me.fldJctJosRcpSum_03.Name = "fldJctJosRcpSum_03"
        Me.fldJctJosRcpSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcpSum_03.Text = Nothing
        Me.fldJctJosRcpSum_03.Top = 5.865!
        Me.fldJctJosRcpSum_03.Width = 0.1770833!
        'fldJctJosRcpSum_04
        Me.fldJctJosRcpSum_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcpSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcpSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcpSum_04.CanGrow = False
        Me.fldJctJosRcpSum_04.Height = 0.1875!
        Me.fldJctJosRcpSum_04.Left = 6.229!
        Me.fldJctJosRcpSum_04.MultiLine = False
        Me.fldJctJosRcpSum_04.Name = "fldJctJosRcpSum_04"
        Me.fldJctJosRcpSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcpSum_04.Text = Nothing
        Me.fldJctJosRcpSum_04.Top = 5.865!
        Me.fldJctJosRcpSum_04.Width = 0.1770833!
        'fldJctJosRcpSum_05
        Me.fldJctJosRcpSum_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcpSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcpSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcpSum_05.CanGrow = False
        Me.fldJctJosRcpSum_05.Height = 0.1875!
        Me.fldJctJosRcpSum_05.Left = 6.406!
        Me.fldJctJosRcpSum_05.MultiLine = False
        Me.fldJctJosRcpSum_05.Name = "fldJctJosRcpSum_05"
        Me.fldJctJosRcpSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcpSum_05.Text = Nothing
        Me.fldJctJosRcpSum_05.Top = 5.865!
        Me.fldJctJosRcpSum_05.Width = 0.1770833!
        'fldJctJosRcpSum_06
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
        Me.fldJctJosRcpSum_06.Left = 6.583!
        Me.fldJctJosRcpSum_06.MultiLine = False
        Me.fldJctJosRcpSum_06.Name = "fldJctJosRcpSum_06"
        Me.fldJctJosRcpSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldJctJosRcpSum_06.Text = Nothing
        Me.fldJctJosRcpSum_06.Top = 5.865!
        Me.fldJctJosRcpSum_06.Width = 0.1770833!
        'Label1
        Me.Label1.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.2001505!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.3952756!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label1.Text = "利用者負担額②"
        Me.Label1.Top = 4.3654!
        Me.Label1.Width = 1.052083!
        'fldKyfRyoFtn01_01
        Me.fldKyfRyoFtn01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfRyoFtn01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_01.CanGrow = False
        Me.fldKyfRyoFtn01_01.Height = 0.1875!
        Me.fldKyfRyoFtn01_01.Left = 1.44736!
        Me.fldKyfRyoFtn01_01.MultiLine = False
        Me.fldKyfRyoFtn01_01.Name = "fldKyfRyoFtn01_01"
        Me.fldKyfRyoFtn01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfRyoFtn01_01.Text = Nothing
        Me.fldKyfRyoFtn01_01.Top = 4.365551!
        Me.fldKyfRyoFtn01_01.Width = 0.1875815!
        'fldJgnCyo01_01
        Me.fldJgnCyo01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgnCyo01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    End Sub

End Class
