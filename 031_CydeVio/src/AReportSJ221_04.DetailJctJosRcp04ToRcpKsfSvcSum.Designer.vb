Partial Public Class AReportSJ221_04
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "ActiveReports Designer で生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Me.fldJctJosRcp04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp04_05.CanGrow = False
        Me.fldJctJosRcp04_05.Height = 0.1875!
        Me.fldJctJosRcp04_05.Left = 5.343!
        Me.fldJctJosRcp04_05.MultiLine = False
        Me.fldJctJosRcp04_05.Name = "fldJctJosRcp04_05"
        Me.fldJctJosRcp04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJctJosRcp04_05.Text = Nothing
        Me.fldJctJosRcp04_05.Top = 5.688!
        Me.fldJctJosRcp04_05.Width = 0.1770833!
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
        Me.fldJctJosRcp04_06.Height = 0.1875!
        Me.fldJctJosRcp04_06.Left = 5.52!
        Me.fldJctJosRcp04_06.MultiLine = False
        Me.fldJctJosRcp04_06.Name = "fldJctJosRcp04_06"
        Me.fldJctJosRcp04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJctJosRcp04_06.Text = Nothing
        Me.fldJctJosRcp04_06.Top = 5.688!
        Me.fldJctJosRcp04_06.Width = 0.1770833!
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
        Me.fldJctJosRcpSum_01.Left = 5.698!
        Me.fldJctJosRcpSum_01.MultiLine = False
        Me.fldJctJosRcpSum_01.Name = "fldJctJosRcpSum_01"
        Me.fldJctJosRcpSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJctJosRcpSum_01.Text = Nothing
        Me.fldJctJosRcpSum_01.Top = 5.688!
        Me.fldJctJosRcpSum_01.Width = 0.1875823!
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
        Me.fldJctJosRcpSum_02.Left = 5.875!
        Me.fldJctJosRcpSum_02.MultiLine = False
        Me.fldJctJosRcpSum_02.Name = "fldJctJosRcpSum_02"
        Me.fldJctJosRcpSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJctJosRcpSum_02.Text = Nothing
        Me.fldJctJosRcpSum_02.Top = 5.688!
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
        Me.fldJctJosRcpSum_03.Left = 6.052!
        Me.fldJctJosRcpSum_03.MultiLine = False
        Me.fldJctJosRcpSum_03.Name = "fldJctJosRcpSum_03"
        Me.fldJctJosRcpSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJctJosRcpSum_03.Text = Nothing
        Me.fldJctJosRcpSum_03.Top = 5.688!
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
        Me.fldJctJosRcpSum_04.Left = 6.229!
        Me.fldJctJosRcpSum_04.MultiLine = False
        Me.fldJctJosRcpSum_04.Name = "fldJctJosRcpSum_04"
        Me.fldJctJosRcpSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJctJosRcpSum_04.Text = Nothing
        Me.fldJctJosRcpSum_04.Top = 5.688!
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
        Me.fldJctJosRcpSum_05.Left = 6.406!
        Me.fldJctJosRcpSum_05.MultiLine = False
        Me.fldJctJosRcpSum_05.Name = "fldJctJosRcpSum_05"
        Me.fldJctJosRcpSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJctJosRcpSum_05.Text = Nothing
        Me.fldJctJosRcpSum_05.Top = 5.688!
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
        Me.fldJctJosRcpSum_06.Left = 6.584!
        Me.fldJctJosRcpSum_06.MultiLine = False
        Me.fldJctJosRcpSum_06.Name = "fldJctJosRcpSum_06"
        Me.fldJctJosRcpSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJctJosRcpSum_06.Text = Nothing
        Me.fldJctJosRcpSum_06.Top = 5.688!
        Me.fldJctJosRcpSum_06.Width = 0.1770833!
        '
        'Label190
        '
        Me.Label190.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label190.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label190.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label190.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label190.Height = 0.1875!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 0.5835629!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5.5pt; text-align: center; vertical-align: middle"
        Me.Label190.Text = "高額障害福祉サービス費"
        Me.Label190.Top = 5.500788!
        Me.Label190.Width = 0.8645833!
        '
        'fldRcpKsfSvc01_01
        '
        Me.fldRcpKsfSvc01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKsfSvc01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc01_01.CanGrow = False
        Me.fldRcpKsfSvc01_01.Height = 0.1875!
        Me.fldRcpKsfSvc01_01.Left = 1.448147!
        Me.fldRcpKsfSvc01_01.MultiLine = False
        Me.fldRcpKsfSvc01_01.Name = "fldRcpKsfSvc01_01"
        Me.fldRcpKsfSvc01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc01_01.Text = Nothing
        Me.fldRcpKsfSvc01_01.Top = 5.500788!
        Me.fldRcpKsfSvc01_01.Width = 0.1875818!
        '
        'fldRcpKsfSvc01_02
        '
        Me.fldRcpKsfSvc01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc01_02.CanGrow = False
        Me.fldRcpKsfSvc01_02.Height = 0.1875!
        Me.fldRcpKsfSvc01_02.Left = 1.625229!
        Me.fldRcpKsfSvc01_02.MultiLine = False
        Me.fldRcpKsfSvc01_02.Name = "fldRcpKsfSvc01_02"
        Me.fldRcpKsfSvc01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc01_02.Text = Nothing
        Me.fldRcpKsfSvc01_02.Top = 5.500788!
        Me.fldRcpKsfSvc01_02.Width = 0.1770833!
        '
        'fldRcpKsfSvc01_03
        '
        Me.fldRcpKsfSvc01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc01_03.CanGrow = False
        Me.fldRcpKsfSvc01_03.Height = 0.1875!
        Me.fldRcpKsfSvc01_03.Left = 1.802312!
        Me.fldRcpKsfSvc01_03.MultiLine = False
        Me.fldRcpKsfSvc01_03.Name = "fldRcpKsfSvc01_03"
        Me.fldRcpKsfSvc01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc01_03.Text = Nothing
        Me.fldRcpKsfSvc01_03.Top = 5.500788!
        Me.fldRcpKsfSvc01_03.Width = 0.1770833!
        '
        'fldRcpKsfSvc01_04
        '
        Me.fldRcpKsfSvc01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc01_04.CanGrow = False
        Me.fldRcpKsfSvc01_04.Height = 0.1875!
        Me.fldRcpKsfSvc01_04.Left = 1.979397!
        Me.fldRcpKsfSvc01_04.MultiLine = False
        Me.fldRcpKsfSvc01_04.Name = "fldRcpKsfSvc01_04"
        Me.fldRcpKsfSvc01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc01_04.Text = Nothing
        Me.fldRcpKsfSvc01_04.Top = 5.500788!
        Me.fldRcpKsfSvc01_04.Width = 0.1770833!
        '
        'fldRcpKsfSvc01_05
        '
        Me.fldRcpKsfSvc01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc01_05.CanGrow = False
        Me.fldRcpKsfSvc01_05.Height = 0.1875!
        Me.fldRcpKsfSvc01_05.Left = 2.15648!
        Me.fldRcpKsfSvc01_05.MultiLine = False
        Me.fldRcpKsfSvc01_05.Name = "fldRcpKsfSvc01_05"
        Me.fldRcpKsfSvc01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc01_05.Text = Nothing
        Me.fldRcpKsfSvc01_05.Top = 5.500788!
        Me.fldRcpKsfSvc01_05.Width = 0.1770833!
        '
        'fldRcpKsfSvc01_06
        '
        Me.fldRcpKsfSvc01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc01_06.CanGrow = False
        Me.fldRcpKsfSvc01_06.Height = 0.1875!
        Me.fldRcpKsfSvc01_06.Left = 2.333563!
        Me.fldRcpKsfSvc01_06.MultiLine = False
        Me.fldRcpKsfSvc01_06.Name = "fldRcpKsfSvc01_06"
        Me.fldRcpKsfSvc01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc01_06.Text = Nothing
        Me.fldRcpKsfSvc01_06.Top = 5.500788!
        Me.fldRcpKsfSvc01_06.Width = 0.1770833!
        '
        'fldRcpKsfSvc02_01
        '
        Me.fldRcpKsfSvc02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKsfSvc02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc02_01.CanGrow = False
        Me.fldRcpKsfSvc02_01.Height = 0.1875!
        Me.fldRcpKsfSvc02_01.Left = 2.510647!
        Me.fldRcpKsfSvc02_01.MultiLine = False
        Me.fldRcpKsfSvc02_01.Name = "fldRcpKsfSvc02_01"
        Me.fldRcpKsfSvc02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc02_01.Text = Nothing
        Me.fldRcpKsfSvc02_01.Top = 5.500788!
        Me.fldRcpKsfSvc02_01.Width = 0.1876803!
        '
        'fldRcpKsfSvc02_02
        '
        Me.fldRcpKsfSvc02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc02_02.CanGrow = False
        Me.fldRcpKsfSvc02_02.Height = 0.1875!
        Me.fldRcpKsfSvc02_02.Left = 2.68773!
        Me.fldRcpKsfSvc02_02.MultiLine = False
        Me.fldRcpKsfSvc02_02.Name = "fldRcpKsfSvc02_02"
        Me.fldRcpKsfSvc02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc02_02.Text = Nothing
        Me.fldRcpKsfSvc02_02.Top = 5.500788!
        Me.fldRcpKsfSvc02_02.Width = 0.1770833!
        '
        'fldRcpKsfSvc02_03
        '
        Me.fldRcpKsfSvc02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc02_03.CanGrow = False
        Me.fldRcpKsfSvc02_03.Height = 0.1875!
        Me.fldRcpKsfSvc02_03.Left = 2.864813!
        Me.fldRcpKsfSvc02_03.MultiLine = False
        Me.fldRcpKsfSvc02_03.Name = "fldRcpKsfSvc02_03"
        Me.fldRcpKsfSvc02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc02_03.Text = Nothing
        Me.fldRcpKsfSvc02_03.Top = 5.500788!
        Me.fldRcpKsfSvc02_03.Width = 0.1770833!
        '
        'fldRcpKsfSvc02_04
        '
        Me.fldRcpKsfSvc02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc02_04.CanGrow = False
        Me.fldRcpKsfSvc02_04.Height = 0.1875!
        Me.fldRcpKsfSvc02_04.Left = 3.041897!
        Me.fldRcpKsfSvc02_04.MultiLine = False
        Me.fldRcpKsfSvc02_04.Name = "fldRcpKsfSvc02_04"
        Me.fldRcpKsfSvc02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc02_04.Text = Nothing
        Me.fldRcpKsfSvc02_04.Top = 5.500788!
        Me.fldRcpKsfSvc02_04.Width = 0.1770833!
        '
        'fldRcpKsfSvc02_05
        '
        Me.fldRcpKsfSvc02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc02_05.CanGrow = False
        Me.fldRcpKsfSvc02_05.Height = 0.1875!
        Me.fldRcpKsfSvc02_05.Left = 3.21898!
        Me.fldRcpKsfSvc02_05.MultiLine = False
        Me.fldRcpKsfSvc02_05.Name = "fldRcpKsfSvc02_05"
        Me.fldRcpKsfSvc02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc02_05.Text = Nothing
        Me.fldRcpKsfSvc02_05.Top = 5.500788!
        Me.fldRcpKsfSvc02_05.Width = 0.1770833!
        '
        'fldRcpKsfSvc02_06
        '
        Me.fldRcpKsfSvc02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc02_06.CanGrow = False
        Me.fldRcpKsfSvc02_06.Height = 0.1875!
        Me.fldRcpKsfSvc02_06.Left = 3.396063!
        Me.fldRcpKsfSvc02_06.MultiLine = False
        Me.fldRcpKsfSvc02_06.Name = "fldRcpKsfSvc02_06"
        Me.fldRcpKsfSvc02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc02_06.Text = Nothing
        Me.fldRcpKsfSvc02_06.Top = 5.500788!
        Me.fldRcpKsfSvc02_06.Width = 0.1770833!
        '
        'fldRcpKsfSvc03_01
        '
        Me.fldRcpKsfSvc03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKsfSvc03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc03_01.CanGrow = False
        Me.fldRcpKsfSvc03_01.Height = 0.1875!
        Me.fldRcpKsfSvc03_01.Left = 3.573147!
        Me.fldRcpKsfSvc03_01.MultiLine = False
        Me.fldRcpKsfSvc03_01.Name = "fldRcpKsfSvc03_01"
        Me.fldRcpKsfSvc03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc03_01.Text = Nothing
        Me.fldRcpKsfSvc03_01.Top = 5.500788!
        Me.fldRcpKsfSvc03_01.Width = 0.1873851!
        '
        'fldRcpKsfSvc03_02
        '
        Me.fldRcpKsfSvc03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc03_02.CanGrow = False
        Me.fldRcpKsfSvc03_02.Height = 0.1875!
        Me.fldRcpKsfSvc03_02.Left = 3.75023!
        Me.fldRcpKsfSvc03_02.MultiLine = False
        Me.fldRcpKsfSvc03_02.Name = "fldRcpKsfSvc03_02"
        Me.fldRcpKsfSvc03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc03_02.Text = Nothing
        Me.fldRcpKsfSvc03_02.Top = 5.500788!
        Me.fldRcpKsfSvc03_02.Width = 0.1770833!
        '
        'fldRcpKsfSvc03_03
        '
        Me.fldRcpKsfSvc03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc03_03.CanGrow = False
        Me.fldRcpKsfSvc03_03.Height = 0.1875!
        Me.fldRcpKsfSvc03_03.Left = 3.927313!
        Me.fldRcpKsfSvc03_03.MultiLine = False
        Me.fldRcpKsfSvc03_03.Name = "fldRcpKsfSvc03_03"
        Me.fldRcpKsfSvc03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc03_03.Text = Nothing
        Me.fldRcpKsfSvc03_03.Top = 5.500788!
        Me.fldRcpKsfSvc03_03.Width = 0.1770833!
        '
        'fldRcpKsfSvc03_04
        '
        Me.fldRcpKsfSvc03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc03_04.CanGrow = False
        Me.fldRcpKsfSvc03_04.Height = 0.1875!
        Me.fldRcpKsfSvc03_04.Left = 4.104397!
        Me.fldRcpKsfSvc03_04.MultiLine = False
        Me.fldRcpKsfSvc03_04.Name = "fldRcpKsfSvc03_04"
        Me.fldRcpKsfSvc03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc03_04.Text = Nothing
        Me.fldRcpKsfSvc03_04.Top = 5.500788!
        Me.fldRcpKsfSvc03_04.Width = 0.1770833!
        '
        'fldRcpKsfSvc03_05
        '
        Me.fldRcpKsfSvc03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc03_05.CanGrow = False
        Me.fldRcpKsfSvc03_05.Height = 0.1875!
        Me.fldRcpKsfSvc03_05.Left = 4.28148!
        Me.fldRcpKsfSvc03_05.MultiLine = False
        Me.fldRcpKsfSvc03_05.Name = "fldRcpKsfSvc03_05"
        Me.fldRcpKsfSvc03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc03_05.Text = Nothing
        Me.fldRcpKsfSvc03_05.Top = 5.500788!
        Me.fldRcpKsfSvc03_05.Width = 0.1770833!
        '
        'fldRcpKsfSvc03_06
        '
        Me.fldRcpKsfSvc03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc03_06.CanGrow = False
        Me.fldRcpKsfSvc03_06.Height = 0.1875!
        Me.fldRcpKsfSvc03_06.Left = 4.458563!
        Me.fldRcpKsfSvc03_06.MultiLine = False
        Me.fldRcpKsfSvc03_06.Name = "fldRcpKsfSvc03_06"
        Me.fldRcpKsfSvc03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc03_06.Text = Nothing
        Me.fldRcpKsfSvc03_06.Top = 5.500788!
        Me.fldRcpKsfSvc03_06.Width = 0.1770833!
        '
        'fldRcpKsfSvc04_01
        '
        Me.fldRcpKsfSvc04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKsfSvc04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc04_01.CanGrow = False
        Me.fldRcpKsfSvc04_01.Height = 0.1875!
        Me.fldRcpKsfSvc04_01.Left = 4.635647!
        Me.fldRcpKsfSvc04_01.MultiLine = False
        Me.fldRcpKsfSvc04_01.Name = "fldRcpKsfSvc04_01"
        Me.fldRcpKsfSvc04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc04_01.Text = Nothing
        Me.fldRcpKsfSvc04_01.Top = 5.500788!
        Me.fldRcpKsfSvc04_01.Width = 0.1874836!
        '
        'fldRcpKsfSvc04_02
        '
        Me.fldRcpKsfSvc04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc04_02.CanGrow = False
        Me.fldRcpKsfSvc04_02.Height = 0.1875!
        Me.fldRcpKsfSvc04_02.Left = 4.81273!
        Me.fldRcpKsfSvc04_02.MultiLine = False
        Me.fldRcpKsfSvc04_02.Name = "fldRcpKsfSvc04_02"
        Me.fldRcpKsfSvc04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc04_02.Text = Nothing
        Me.fldRcpKsfSvc04_02.Top = 5.500788!
        Me.fldRcpKsfSvc04_02.Width = 0.1770833!
        '
        'fldRcpKsfSvc04_03
        '
        Me.fldRcpKsfSvc04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc04_03.CanGrow = False
        Me.fldRcpKsfSvc04_03.Height = 0.1875!
        Me.fldRcpKsfSvc04_03.Left = 4.989813!
        Me.fldRcpKsfSvc04_03.MultiLine = False
        Me.fldRcpKsfSvc04_03.Name = "fldRcpKsfSvc04_03"
        Me.fldRcpKsfSvc04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc04_03.Text = Nothing
        Me.fldRcpKsfSvc04_03.Top = 5.500788!
        Me.fldRcpKsfSvc04_03.Width = 0.1770833!
        '
        'fldRcpKsfSvc04_04
        '
        Me.fldRcpKsfSvc04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc04_04.CanGrow = False
        Me.fldRcpKsfSvc04_04.Height = 0.1875!
        Me.fldRcpKsfSvc04_04.Left = 5.166897!
        Me.fldRcpKsfSvc04_04.MultiLine = False
        Me.fldRcpKsfSvc04_04.Name = "fldRcpKsfSvc04_04"
        Me.fldRcpKsfSvc04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc04_04.Text = Nothing
        Me.fldRcpKsfSvc04_04.Top = 5.500788!
        Me.fldRcpKsfSvc04_04.Width = 0.1770833!
        '
        'fldRcpKsfSvc04_05
        '
        Me.fldRcpKsfSvc04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc04_05.CanGrow = False
        Me.fldRcpKsfSvc04_05.Height = 0.1875!
        Me.fldRcpKsfSvc04_05.Left = 5.34398!
        Me.fldRcpKsfSvc04_05.MultiLine = False
        Me.fldRcpKsfSvc04_05.Name = "fldRcpKsfSvc04_05"
        Me.fldRcpKsfSvc04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc04_05.Text = Nothing
        Me.fldRcpKsfSvc04_05.Top = 5.500788!
        Me.fldRcpKsfSvc04_05.Width = 0.1770833!
        '
        'fldRcpKsfSvc04_06
        '
        Me.fldRcpKsfSvc04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvc04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc04_06.CanGrow = False
        Me.fldRcpKsfSvc04_06.Height = 0.1875!
        Me.fldRcpKsfSvc04_06.Left = 5.521063!
        Me.fldRcpKsfSvc04_06.MultiLine = False
        Me.fldRcpKsfSvc04_06.Name = "fldRcpKsfSvc04_06"
        Me.fldRcpKsfSvc04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc04_06.Text = Nothing
        Me.fldRcpKsfSvc04_06.Top = 5.500788!
        Me.fldRcpKsfSvc04_06.Width = 0.1770833!
        '
        'fldRcpKsfSvcSum_01
        '
        Me.fldRcpKsfSvcSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvcSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKsfSvcSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvcSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvcSum_01.CanGrow = False
        Me.fldRcpKsfSvcSum_01.Height = 0.1875!
        Me.fldRcpKsfSvcSum_01.Left = 5.698147!
        Me.fldRcpKsfSvcSum_01.MultiLine = False
        Me.fldRcpKsfSvcSum_01.Name = "fldRcpKsfSvcSum_01"
        Me.fldRcpKsfSvcSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvcSum_01.Text = Nothing
        Me.fldRcpKsfSvcSum_01.Top = 5.500788!
        Me.fldRcpKsfSvcSum_01.Width = 0.1875823!
        '
        'fldRcpKsfSvcSum_02
        '
        Me.fldRcpKsfSvcSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvcSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvcSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvcSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvcSum_02.CanGrow = False
        Me.fldRcpKsfSvcSum_02.Height = 0.1875!
        Me.fldRcpKsfSvcSum_02.Left = 5.87523!
        Me.fldRcpKsfSvcSum_02.MultiLine = False
        Me.fldRcpKsfSvcSum_02.Name = "fldRcpKsfSvcSum_02"
        Me.fldRcpKsfSvcSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvcSum_02.Text = Nothing
        Me.fldRcpKsfSvcSum_02.Top = 5.500788!
        Me.fldRcpKsfSvcSum_02.Width = 0.1770833!
        '
        'fldRcpKsfSvcSum_03
        '
        Me.fldRcpKsfSvcSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvcSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvcSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvcSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvcSum_03.CanGrow = False
        Me.fldRcpKsfSvcSum_03.Height = 0.1875!
        Me.fldRcpKsfSvcSum_03.Left = 6.052313!
        Me.fldRcpKsfSvcSum_03.MultiLine = False
        Me.fldRcpKsfSvcSum_03.Name = "fldRcpKsfSvcSum_03"
        Me.fldRcpKsfSvcSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvcSum_03.Text = Nothing
        Me.fldRcpKsfSvcSum_03.Top = 5.500788!
        Me.fldRcpKsfSvcSum_03.Width = 0.1770833!
        '
        'fldRcpKsfSvcSum_04
        '
        Me.fldRcpKsfSvcSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvcSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvcSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvcSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvcSum_04.CanGrow = False
        Me.fldRcpKsfSvcSum_04.Height = 0.1875!
        Me.fldRcpKsfSvcSum_04.Left = 6.229397!
        Me.fldRcpKsfSvcSum_04.MultiLine = False
        Me.fldRcpKsfSvcSum_04.Name = "fldRcpKsfSvcSum_04"
        Me.fldRcpKsfSvcSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvcSum_04.Text = Nothing
        Me.fldRcpKsfSvcSum_04.Top = 5.500788!
        Me.fldRcpKsfSvcSum_04.Width = 0.1770833!
        '
        'fldRcpKsfSvcSum_05
        '
        Me.fldRcpKsfSvcSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvcSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvcSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvcSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvcSum_05.CanGrow = False
        Me.fldRcpKsfSvcSum_05.Height = 0.1875!
        Me.fldRcpKsfSvcSum_05.Left = 6.40648!
        Me.fldRcpKsfSvcSum_05.MultiLine = False
        Me.fldRcpKsfSvcSum_05.Name = "fldRcpKsfSvcSum_05"
        Me.fldRcpKsfSvcSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvcSum_05.Text = Nothing
        Me.fldRcpKsfSvcSum_05.Top = 5.500788!
        Me.fldRcpKsfSvcSum_05.Width = 0.1770833!
        '
        'fldRcpKsfSvcSum_06
        '
        Me.fldRcpKsfSvcSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvcSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvcSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvcSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKsfSvcSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKsfSvcSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvcSum_06.CanGrow = False
        Me.fldRcpKsfSvcSum_06.Height = 0.1875!
        Me.fldRcpKsfSvcSum_06.Left = 6.583563!
        Me.fldRcpKsfSvcSum_06.MultiLine = False
        Me.fldRcpKsfSvcSum_06.Name = "fldRcpKsfSvcSum_06"
        Me.fldRcpKsfSvcSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvcSum_06.Text = Nothing
        Me.fldRcpKsfSvcSum_06.Top = 5.500788!
        Me.fldRcpKsfSvcSum_06.Width = 0.1770833!
        '
        'Label191
        '
        Me.Label191.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label191.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label191.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label191.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label191.Height = 0.1875!
        Me.Label191.HyperLink = Nothing
        Me.Label191.Left = 6.406578!
        Me.Label191.Name = "Label191"
        Me.Label191.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label191.Text = Nothing
        Me.Label191.Top = 0.06299213!
        Me.Label191.Width = 0.1770833!
        '
        'Label192
        '
        Me.Label192.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label192.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label192.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label192.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label192.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label192.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label192.Height = 0.1875!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 6.406578!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label192.Text = Nothing
        Me.Label192.Top = 0.2504922!
        Me.Label192.Width = 0.1770833!
        '
        'Label194
        '
        Me.Label194.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label194.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label194.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label194.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label194.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label194.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label194.Height = 0.1875!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 6.583661!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label194.Text = Nothing
        Me.Label194.Top = 0.06299213!
        Me.Label194.Width = 0.1770833!
        '
        'Label193
        '
        Me.Label193.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    End Sub

#End Region

End Class
