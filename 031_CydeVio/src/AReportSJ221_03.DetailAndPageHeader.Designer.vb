Partial Public Class AReportSJ221_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Me.fldJctJosRcpSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcpSum_04.CanGrow = False
        Me.fldJctJosRcpSum_04.Height = 0.1875!
        Me.fldJctJosRcpSum_04.Left = 6.229397!
        Me.fldJctJosRcpSum_04.MultiLine = False
        Me.fldJctJosRcpSum_04.Name = "fldJctJosRcpSum_04"
        Me.fldJctJosRcpSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJctJosRcpSum_04.Text = Nothing
        Me.fldJctJosRcpSum_04.Top = 5.875788!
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
        Me.fldJctJosRcpSum_05.Left = 6.40648!
        Me.fldJctJosRcpSum_05.MultiLine = False
        Me.fldJctJosRcpSum_05.Name = "fldJctJosRcpSum_05"
        Me.fldJctJosRcpSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJctJosRcpSum_05.Text = Nothing
        Me.fldJctJosRcpSum_05.Top = 5.875788!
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
        Me.fldJctJosRcpSum_06.Left = 6.583563!
        Me.fldJctJosRcpSum_06.MultiLine = False
        Me.fldJctJosRcpSum_06.Name = "fldJctJosRcpSum_06"
        Me.fldJctJosRcpSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJctJosRcpSum_06.Text = Nothing
        Me.fldJctJosRcpSum_06.Top = 5.875788!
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
        Me.Label190.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5.5pt; text-align: center; vertical-align: middle"& _
            ""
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
        Me.Label191.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"& _
            ""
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
        Me.Label192.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"& _
            ""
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
        Me.Label194.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"& _
            ""
        Me.Label194.Text = Nothing
        Me.Label194.Top = 0.06299213!
        Me.Label194.Width = 0.1770833!
        '
        'Label193
        '
        Me.Label193.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label193.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label193.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label193.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label193.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label193.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label193.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label193.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label193.Height = 0.1875!
        Me.Label193.HyperLink = Nothing
        Me.Label193.Left = 6.583661!
        Me.Label193.Name = "Label193"
        Me.Label193.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"& _
            ""
        Me.Label193.Text = Nothing
        Me.Label193.Top = 0.2504922!
        Me.Label193.Width = 0.1770833!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label67, Me.Label20, Me.Label21, Me.Label24, Me.Label26, Me.Label60, Me.Label61, Me.fldScyCD_01, Me.fldScyCD_02, Me.fldScyCD_03, Me.fldScyCD_04, Me.fldScyCD_05, Me.fldScyCD_06, Me.fldJctNo_01, Me.fldJctNo_02, Me.fldJctNo_03, Me.fldJctNo_04, Me.fldJctNo_05, Me.fldJctNo_06, Me.Label63, Me.fldYear_01, Me.fldYear_02, Me.Label64, Me.fldMonth_01, Me.fldMonth_02, Me.Label65, Me.Label66, Me.fldJkyNo_01, Me.fldJkyNo_02, Me.fldJkyNo_03, Me.fldJkyNo_04, Me.fldJkyNo_05, Me.fldJkyNo_06, Me.fldJkyNo_07, Me.fldJkyNo_08, Me.fldJkyNo_09, Me.fldJkyNo_10, Me.Label68, Me.fldJkyMei, Me.Label69, Me.fldJidouMei, Me.fldJgyNoS_01, Me.fldJgyNoS_02, Me.fldJgyNoS_03, Me.fldJgyNoS_04, Me.fldJgyNoS_05, Me.fldJgyNoS_06, Me.fldJgyNoS_07, Me.fldJgyNoS_08, Me.fldJgyNoS_09, Me.fldJgyNoS_10, Me.fldJgyMeiS, Me.Label70, Me.fldChiikiKbn, Me.Label72, Me.fldRyoFtnJgn_01, Me.fldRyoFtnJgn_02, Me.fldRyoFtnJgn_03, Me.fldRyoFtnJgn_04, Me.fldRyoFtnJgn_05, Me.Label74, Me.Label75, Me.fldJgyNoK_01, Me.fldJgyNoK_02, Me.fldJgyNoK_03, Me.fldJgyNoK_04, Me.fldJgyNoK_05, Me.fldJgyNoK_06, Me.fldJgyNoK_07, Me.fldJgyNoK_08, Me.fldJgyNoK_09, Me.fldJgyNoK_10, Me.Label76, Me.fldKekka, Me.Label77, Me.fldKekkaGaku_01, Me.fldKekkaGaku_02, Me.fldKekkaGaku_03, Me.fldKekkaGaku_04, Me.fldKekkaGaku_05, Me.Label78, Me.fldJgyMeiK, Me.LabelYoshiki, Me.CrossSectionBox1})
        Me.PageHeader.Height = 3.559028!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label67
        '
        Me.Label67.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label67.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label67.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label67.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label67.Height = 0.375!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 0.207874!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label67.Text = "受 給 者 証 番 号"
        Me.Label67.Top = 1.572917!
        Me.Label67.Width = 1.104167!
        '
        'Label20
        '
        Me.Label20.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label20.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label20.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label20.Height = 1.416667!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 3.176624!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label20.Text = "請" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "求" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "業" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "者"
        Me.Label20.Top = 1.28125!
        Me.Label20.Width = 0.1666667!
        '
        'Label21
        '
        Me.Label21.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label21.Height = 0.2916667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 3.343291!
        Me.Label21.Name = "Label21"
    End Sub
End Class
