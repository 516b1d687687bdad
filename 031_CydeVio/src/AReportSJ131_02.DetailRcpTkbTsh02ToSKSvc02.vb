Partial Public Class AReportSJ131_02
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "ActiveReports デザイナで生成されたコード"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.fldRcpTkbTsh02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_06.CanGrow = false
        Me.fldRcpTkbTsh02_06.Height = 0.1875!
        Me.fldRcpTkbTsh02_06.Left = 3.395374!
        Me.fldRcpTkbTsh02_06.MultiLine = false
        Me.fldRcpTkbTsh02_06.Name = "fldRcpTkbTsh02_06"
        Me.fldRcpTkbTsh02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldRcpTkbTsh02_06.Text = Nothing
        Me.fldRcpTkbTsh02_06.Top = 6.041044!
        Me.fldRcpTkbTsh02_06.Width = 0.1770833!
        '
        'fldRcpTkbTshSum_01
        '
        Me.fldRcpTkbTshSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpTkbTshSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTshSum_01.CanGrow = false
        Me.fldRcpTkbTshSum_01.Height = 0.1875!
        Me.fldRcpTkbTshSum_01.Left = 3.572458!
        Me.fldRcpTkbTshSum_01.MultiLine = false
        Me.fldRcpTkbTshSum_01.Name = "fldRcpTkbTshSum_01"
        Me.fldRcpTkbTshSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldRcpTkbTshSum_01.Text = Nothing
        Me.fldRcpTkbTshSum_01.Top = 6.041044!
        Me.fldRcpTkbTshSum_01.Width = 0.1873851!
        '
        'fldRcpTkbTshSum_02
        '
        Me.fldRcpTkbTshSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTshSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTshSum_02.CanGrow = false
        Me.fldRcpTkbTshSum_02.Height = 0.1875!
        Me.fldRcpTkbTshSum_02.Left = 3.749541!
        Me.fldRcpTkbTshSum_02.MultiLine = false
        Me.fldRcpTkbTshSum_02.Name = "fldRcpTkbTshSum_02"
        Me.fldRcpTkbTshSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldRcpTkbTshSum_02.Text = Nothing
        Me.fldRcpTkbTshSum_02.Top = 6.041044!
        Me.fldRcpTkbTshSum_02.Width = 0.1770833!
        '
        'fldRcpTkbTshSum_03
        '
        Me.fldRcpTkbTshSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTshSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTshSum_03.CanGrow = false
        Me.fldRcpTkbTshSum_03.Height = 0.1875!
        Me.fldRcpTkbTshSum_03.Left = 3.926624!
        Me.fldRcpTkbTshSum_03.MultiLine = false
        Me.fldRcpTkbTshSum_03.Name = "fldRcpTkbTshSum_03"
        Me.fldRcpTkbTshSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpTkbTshSum_03.Text = Nothing
        Me.fldRcpTkbTshSum_03.Top = 6.041044!
        Me.fldRcpTkbTshSum_03.Width = 0.1770833!
        '
        'fldRcpTkbTshSum_04
        '
        Me.fldRcpTkbTshSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTshSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTshSum_04.CanGrow = false
        Me.fldRcpTkbTshSum_04.Height = 0.1875!
        Me.fldRcpTkbTshSum_04.Left = 4.103708!
        Me.fldRcpTkbTshSum_04.MultiLine = false
        Me.fldRcpTkbTshSum_04.Name = "fldRcpTkbTshSum_04"
        Me.fldRcpTkbTshSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpTkbTshSum_04.Text = Nothing
        Me.fldRcpTkbTshSum_04.Top = 6.041044!
        Me.fldRcpTkbTshSum_04.Width = 0.1770833!
        '
        'fldRcpTkbTshSum_05
        '
        Me.fldRcpTkbTshSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTshSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTshSum_05.CanGrow = false
        Me.fldRcpTkbTshSum_05.Height = 0.1875!
        Me.fldRcpTkbTshSum_05.Left = 4.280791!
        Me.fldRcpTkbTshSum_05.MultiLine = false
        Me.fldRcpTkbTshSum_05.Name = "fldRcpTkbTshSum_05"
        Me.fldRcpTkbTshSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpTkbTshSum_05.Text = Nothing
        Me.fldRcpTkbTshSum_05.Top = 6.041044!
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
        Me.fldRcpTkbTshSum_06.CanGrow = false
        Me.fldRcpTkbTshSum_06.Height = 0.1875!
        Me.fldRcpTkbTshSum_06.Left = 4.457874!
        Me.fldRcpTkbTshSum_06.MultiLine = false
        Me.fldRcpTkbTshSum_06.Name = "fldRcpTkbTshSum_06"
        Me.fldRcpTkbTshSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRcpTkbTshSum_06.Text = Nothing
        Me.fldRcpTkbTshSum_06.Top = 6.041044!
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
        Me.Label177.Left = 0.395374!
        Me.Label177.Name = "Label177"
        Me.Label177.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label177.Text = "自治体助成分請求額"
        Me.Label177.Top = 6.228544!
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
        Me.fldJctJosRcp01_01.CanGrow = false
        Me.fldJctJosRcp01_01.Height = 0.1875!
        Me.fldJctJosRcp01_01.Left = 1.447458!
        Me.fldJctJosRcp01_01.MultiLine = false
        Me.fldJctJosRcp01_01.Name = "fldJctJosRcp01_01"
        Me.fldJctJosRcp01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJctJosRcp01_01.Text = Nothing
        Me.fldJctJosRcp01_01.Top = 6.228544!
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
        Me.fldJctJosRcp01_02.CanGrow = false
        Me.fldJctJosRcp01_02.Height = 0.1875!
        Me.fldJctJosRcp01_02.Left = 1.624541!
        Me.fldJctJosRcp01_02.MultiLine = false
        Me.fldJctJosRcp01_02.Name = "fldJctJosRcp01_02"
        Me.fldJctJosRcp01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJctJosRcp01_02.Text = Nothing
        Me.fldJctJosRcp01_02.Top = 6.228544!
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
        Me.fldJctJosRcp01_03.CanGrow = false
        Me.fldJctJosRcp01_03.Height = 0.1875!
        Me.fldJctJosRcp01_03.Left = 1.80151!
        Me.fldJctJosRcp01_03.MultiLine = false
        Me.fldJctJosRcp01_03.Name = "fldJctJosRcp01_03"
        Me.fldJctJosRcp01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJctJosRcp01_03.Text = Nothing
        Me.fldJctJosRcp01_03.Top = 6.228494!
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
        Me.fldJctJosRcp01_04.CanGrow = false
        Me.fldJctJosRcp01_04.Height = 0.1875!
        Me.fldJctJosRcp01_04.Left = 1.978708!
        Me.fldJctJosRcp01_04.MultiLine = false
        Me.fldJctJosRcp01_04.Name = "fldJctJosRcp01_04"
        Me.fldJctJosRcp01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJctJosRcp01_04.Text = Nothing
        Me.fldJctJosRcp01_04.Top = 6.228544!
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
        Me.fldJctJosRcp01_05.CanGrow = false
        Me.fldJctJosRcp01_05.Height = 0.1875!
        Me.fldJctJosRcp01_05.Left = 2.155791!
        Me.fldJctJosRcp01_05.MultiLine = false
        Me.fldJctJosRcp01_05.Name = "fldJctJosRcp01_05"
        Me.fldJctJosRcp01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJctJosRcp01_05.Text = Nothing
        Me.fldJctJosRcp01_05.Top = 6.228544!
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
        Me.fldJctJosRcp01_06.CanGrow = false
        Me.fldJctJosRcp01_06.Height = 0.1875!
        Me.fldJctJosRcp01_06.Left = 2.332874!
        Me.fldJctJosRcp01_06.MultiLine = false
        Me.fldJctJosRcp01_06.Name = "fldJctJosRcp01_06"
        Me.fldJctJosRcp01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJctJosRcp01_06.Text = Nothing
        Me.fldJctJosRcp01_06.Top = 6.228544!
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
        Me.fldJctJosRcp02_01.CanGrow = false
        Me.fldJctJosRcp02_01.Height = 0.1875!
        Me.fldJctJosRcp02_01.Left = 2.509958!
        Me.fldJctJosRcp02_01.MultiLine = false
        Me.fldJctJosRcp02_01.Name = "fldJctJosRcp02_01"
        Me.fldJctJosRcp02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJctJosRcp02_01.Text = Nothing
        Me.fldJctJosRcp02_01.Top = 6.228544!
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
        Me.fldJctJosRcp02_02.CanGrow = false
        Me.fldJctJosRcp02_02.Height = 0.1875!
        Me.fldJctJosRcp02_02.Left = 2.687041!
        Me.fldJctJosRcp02_02.MultiLine = false
        Me.fldJctJosRcp02_02.Name = "fldJctJosRcp02_02"
        Me.fldJctJosRcp02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJctJosRcp02_02.Text = Nothing
        Me.fldJctJosRcp02_02.Top = 6.228544!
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
        Me.fldJctJosRcp02_03.CanGrow = false
        Me.fldJctJosRcp02_03.Height = 0.1875!
        Me.fldJctJosRcp02_03.Left = 2.864124!
        Me.fldJctJosRcp02_03.MultiLine = false
        Me.fldJctJosRcp02_03.Name = "fldJctJosRcp02_03"
        Me.fldJctJosRcp02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJctJosRcp02_03.Text = Nothing
        Me.fldJctJosRcp02_03.Top = 6.228544!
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
        Me.fldJctJosRcp02_04.CanGrow = false
        Me.fldJctJosRcp02_04.Height = 0.1875!
        Me.fldJctJosRcp02_04.Left = 3.041208!
        Me.fldJctJosRcp02_04.MultiLine = false
        Me.fldJctJosRcp02_04.Name = "fldJctJosRcp02_04"
        Me.fldJctJosRcp02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJctJosRcp02_04.Text = Nothing
        Me.fldJctJosRcp02_04.Top = 6.228544!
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
        Me.fldJctJosRcp02_05.CanGrow = false
        Me.fldJctJosRcp02_05.Height = 0.1875!
        Me.fldJctJosRcp02_05.Left = 3.218291!
        Me.fldJctJosRcp02_05.MultiLine = false
        Me.fldJctJosRcp02_05.Name = "fldJctJosRcp02_05"
        Me.fldJctJosRcp02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJctJosRcp02_05.Text = Nothing
        Me.fldJctJosRcp02_05.Top = 6.228544!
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
        Me.fldJctJosRcp02_06.CanGrow = false
        Me.fldJctJosRcp02_06.Height = 0.1875!
        Me.fldJctJosRcp02_06.Left = 3.395374!
        Me.fldJctJosRcp02_06.MultiLine = false
        Me.fldJctJosRcp02_06.Name = "fldJctJosRcp02_06"
        Me.fldJctJosRcp02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJctJosRcp02_06.Text = Nothing
        Me.fldJctJosRcp02_06.Top = 6.228544!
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
        Me.fldJctJosRcpSum_01.CanGrow = false
        Me.fldJctJosRcpSum_01.Height = 0.1875!
        Me.fldJctJosRcpSum_01.Left = 3.572458!
        Me.fldJctJosRcpSum_01.MultiLine = false
        Me.fldJctJosRcpSum_01.Name = "fldJctJosRcpSum_01"
        Me.fldJctJosRcpSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJctJosRcpSum_01.Text = Nothing
        Me.fldJctJosRcpSum_01.Top = 6.228544!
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
        Me.fldJctJosRcpSum_02.CanGrow = false
        Me.fldJctJosRcpSum_02.Height = 0.1875!
        Me.fldJctJosRcpSum_02.Left = 3.749541!
        Me.fldJctJosRcpSum_02.MultiLine = false
        Me.fldJctJosRcpSum_02.Name = "fldJctJosRcpSum_02"
        Me.fldJctJosRcpSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJctJosRcpSum_02.Text = Nothing
        Me.fldJctJosRcpSum_02.Top = 6.228544!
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
        Me.fldJctJosRcpSum_03.CanGrow = false
        Me.fldJctJosRcpSum_03.Height = 0.1875!
        Me.fldJctJosRcpSum_03.Left = 3.926624!
        Me.fldJctJosRcpSum_03.MultiLine = false
        Me.fldJctJosRcpSum_03.Name = "fldJctJosRcpSum_03"
        Me.fldJctJosRcpSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJctJosRcpSum_03.Text = Nothing
        Me.fldJctJosRcpSum_03.Top = 6.228544!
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
        Me.fldJctJosRcpSum_04.CanGrow = false
        Me.fldJctJosRcpSum_04.Height = 0.1875!
        Me.fldJctJosRcpSum_04.Left = 4.103708!
        Me.fldJctJosRcpSum_04.MultiLine = false
        Me.fldJctJosRcpSum_04.Name = "fldJctJosRcpSum_04"
        Me.fldJctJosRcpSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJctJosRcpSum_04.Text = Nothing
        Me.fldJctJosRcpSum_04.Top = 6.228544!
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
        Me.fldJctJosRcpSum_05.CanGrow = false
        Me.fldJctJosRcpSum_05.Height = 0.1875!
        Me.fldJctJosRcpSum_05.Left = 4.280791!
        Me.fldJctJosRcpSum_05.MultiLine = false
        Me.fldJctJosRcpSum_05.Name = "fldJctJosRcpSum_05"
        Me.fldJctJosRcpSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJctJosRcpSum_05.Text = Nothing
        Me.fldJctJosRcpSum_05.Top = 6.228544!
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
        Me.fldJctJosRcpSum_06.CanGrow = false
        Me.fldJctJosRcpSum_06.Height = 0.1875!
        Me.fldJctJosRcpSum_06.Left = 4.457874!
        Me.fldJctJosRcpSum_06.MultiLine = false
        Me.fldJctJosRcpSum_06.Name = "fldJctJosRcpSum_06"
        Me.fldJctJosRcpSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJctJosRcpSum_06.Text = Nothing
        Me.fldJctJosRcpSum_06.Top = 6.228544!
        Me.fldJctJosRcpSum_06.Width = 0.1770833!
        '
        'Label196
        '
        Me.Label196.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label196.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label196.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label196.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label196.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label196.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label196.Height = 0.5625!
        Me.Label196.HyperLink = Nothing
        Me.Label196.Left = 0.207874!
        Me.Label196.Name = "Label196"
        Me.Label196.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label196.Text = "助成金"
        Me.Label196.Top = 6.5!
        Me.Label196.Width = 1.239583!
        '
        'Label197
        '
        Me.Label197.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label197.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label197.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label197.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label197.Height = 0.375!
        Me.Label197.HyperLink = Nothing
        Me.Label197.Left = 1.447458!
        Me.Label197.Name = "Label197"
        Me.Label197.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label197.Text = "請求先都道府県番号"
        Me.Label197.Top = 6.5!
        Me.Label197.Width = 1.0625!
        '
        'fldSKKenCD_01
        '
        Me.fldSKKenCD_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_01.CanGrow = false
        Me.fldSKKenCD_01.Height = 0.1875!
        Me.fldSKKenCD_01.Left = 1.447458!
        Me.fldSKKenCD_01.MultiLine = false
        Me.fldSKKenCD_01.Name = "fldSKKenCD_01"
        Me.fldSKKenCD_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSKKenCD_01.Text = Nothing
        Me.fldSKKenCD_01.Top = 6.875!
        Me.fldSKKenCD_01.Width = 0.1770833!
        '
        'fldSKKenCD_02
        '
        Me.fldSKKenCD_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKKenCD_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_02.CanGrow = false
        Me.fldSKKenCD_02.Height = 0.1875!
        Me.fldSKKenCD_02.Left = 1.62454!
        Me.fldSKKenCD_02.MultiLine = false
        Me.fldSKKenCD_02.Name = "fldSKKenCD_02"
        Me.fldSKKenCD_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSKKenCD_02.Text = Nothing
        Me.fldSKKenCD_02.Top = 6.875!
        Me.fldSKKenCD_02.Width = 0.1770833!
        '
        'fldSKKenCD_03
        '
        Me.fldSKKenCD_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKKenCD_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_03.CanGrow = false
        Me.fldSKKenCD_03.Height = 0.1875!
        Me.fldSKKenCD_03.Left = 1.801623!
        Me.fldSKKenCD_03.MultiLine = false
        Me.fldSKKenCD_03.Name = "fldSKKenCD_03"
        Me.fldSKKenCD_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSKKenCD_03.Text = Nothing
        Me.fldSKKenCD_03.Top = 6.875!
        Me.fldSKKenCD_03.Width = 0.1770833!
        '
        'fldSKKenCD_04
        '
        Me.fldSKKenCD_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKKenCD_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_04.CanGrow = false
        Me.fldSKKenCD_04.Height = 0.1875!
        Me.fldSKKenCD_04.Left = 1.978708!
        Me.fldSKKenCD_04.MultiLine = false
        Me.fldSKKenCD_04.Name = "fldSKKenCD_04"
        Me.fldSKKenCD_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSKKenCD_04.Text = Nothing
        Me.fldSKKenCD_04.Top = 6.875!
        Me.fldSKKenCD_04.Width = 0.1770833!
        '
        'fldSKKenCD_05
        '
        Me.fldSKKenCD_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKKenCD_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_05.CanGrow = false
        Me.fldSKKenCD_05.Height = 0.1875!
        Me.fldSKKenCD_05.Left = 2.15579!
        Me.fldSKKenCD_05.MultiLine = false
        Me.fldSKKenCD_05.Name = "fldSKKenCD_05"
        Me.fldSKKenCD_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSKKenCD_05.Text = Nothing
        Me.fldSKKenCD_05.Top = 6.875!
        Me.fldSKKenCD_05.Width = 0.1770833!
        '
        'fldSKKenCD_06
        '
        Me.fldSKKenCD_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKKenCD_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_06.CanGrow = false
        Me.fldSKKenCD_06.Height = 0.1875!
        Me.fldSKKenCD_06.Left = 2.332874!
        Me.fldSKKenCD_06.MultiLine = false
        Me.fldSKKenCD_06.Name = "fldSKKenCD_06"
        Me.fldSKKenCD_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSKKenCD_06.Text = Nothing
        Me.fldSKKenCD_06.Top = 6.875!
        Me.fldSKKenCD_06.Width = 0.1770833!
        '
        'Label198
        '
        Me.Label198.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label198.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label198.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label198.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label198.Height = 0.1875!
        Me.Label198.HyperLink = Nothing
        Me.Label198.Left = 2.509958!
        Me.Label198.Name = "Label198"
        Me.Label198.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 4pt; text-align: center; vertical-align: middle"
        Me.Label198.Text = "サービス種類"
        Me.Label198.Top = 6.5!
        Me.Label198.Width = 0.3541667!
        '
        'fldSKSvc01_01
        '
        Me.fldSKSvc01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc01_01.CanGrow = false
        Me.fldSKSvc01_01.Height = 0.1875!
        Me.fldSKSvc01_01.Left = 2.509958!
        Me.fldSKSvc01_01.MultiLine = false
        Me.fldSKSvc01_01.Name = "fldSKSvc01_01"
        Me.fldSKSvc01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSKSvc01_01.Text = Nothing
        Me.fldSKSvc01_01.Top = 6.6875!
        Me.fldSKSvc01_01.Width = 0.1770833!
        '
        'fldSKSvc01_02
        '
        Me.fldSKSvc01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKSvc01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc01_02.CanGrow = false
        Me.fldSKSvc01_02.Height = 0.1875!
        Me.fldSKSvc01_02.Left = 2.68704!
        Me.fldSKSvc01_02.MultiLine = false
        Me.fldSKSvc01_02.Name = "fldSKSvc01_02"
        Me.fldSKSvc01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSKSvc01_02.Text = Nothing
        Me.fldSKSvc01_02.Top = 6.6875!
        Me.fldSKSvc01_02.Width = 0.1770833!
        '
        'fldSKSvc02_01
        '
        Me.fldSKSvc02_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc02_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc02_01.CanGrow = false
        Me.fldSKSvc02_01.Height = 0.1875!
        Me.fldSKSvc02_01.Left = 2.509958!
        Me.fldSKSvc02_01.MultiLine = false
        Me.fldSKSvc02_01.Name = "fldSKSvc02_01"
        Me.fldSKSvc02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSKSvc02_01.Text = Nothing
        Me.fldSKSvc02_01.Top = 6.875!
        Me.fldSKSvc02_01.Width = 0.1770833!
        '
        'fldSKSvc02_02
        '
        Me.fldSKSvc02_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc02_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKSvc02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc02_02.CanGrow = false
        Me.fldSKSvc02_02.Height = 0.1875!
        Me.fldSKSvc02_02.Left = 2.68704!
        Me.fldSKSvc02_02.MultiLine = false
        Me.fldSKSvc02_02.Name = "fldSKSvc02_02"
        Me.fldSKSvc02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSKSvc02_02.Text = Nothing
        Me.fldSKSvc02_02.Top = 6.875!
    End Sub
#End Region
End Class
