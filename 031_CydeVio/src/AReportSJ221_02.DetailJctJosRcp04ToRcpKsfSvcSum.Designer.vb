Partial Public Class AReportSJ221_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは Active Reports デザイナで必要です。
    'Active Reports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        Me.fldJctJosRcp04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp04_02.CanGrow = False
        Me.fldJctJosRcp04_02.Height = 0.1875!
        Me.fldJctJosRcp04_02.Left = 4.812828!
        Me.fldJctJosRcp04_02.MultiLine = False
        Me.fldJctJosRcp04_02.Name = "fldJctJosRcp04_02"
        Me.fldJctJosRcp04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldJctJosRcp04_02.Text = Nothing
        Me.fldJctJosRcp04_02.Top = 6.063288!
        Me.fldJctJosRcp04_02.Width = 0.1770833!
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
        Me.fldJctJosRcp04_03.Height = 0.1875!
        Me.fldJctJosRcp04_03.Left = 4.989911!
        Me.fldJctJosRcp04_03.MultiLine = False
        Me.fldJctJosRcp04_03.Name = "fldJctJosRcp04_03"
        Me.fldJctJosRcp04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldJctJosRcp04_03.Text = Nothing
        Me.fldJctJosRcp04_03.Top = 6.063288!
        Me.fldJctJosRcp04_03.Width = 0.1770833!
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
        Me.fldJctJosRcp04_04.Height = 0.1875!
        Me.fldJctJosRcp04_04.Left = 5.166995!
        Me.fldJctJosRcp04_04.MultiLine = False
        Me.fldJctJosRcp04_04.Name = "fldJctJosRcp04_04"
        Me.fldJctJosRcp04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldJctJosRcp04_04.Text = Nothing
        Me.fldJctJosRcp04_04.Top = 6.063288!
        Me.fldJctJosRcp04_04.Width = 0.1770833!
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
        Me.fldJctJosRcp04_05.Height = 0.1875!
        Me.fldJctJosRcp04_05.Left = 5.344078!
        Me.fldJctJosRcp04_05.MultiLine = False
        Me.fldJctJosRcp04_05.Name = "fldJctJosRcp04_05"
        Me.fldJctJosRcp04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldJctJosRcp04_05.Text = Nothing
        Me.fldJctJosRcp04_05.Top = 6.063288!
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
        Me.fldJctJosRcp04_06.Left = 5.521161!
        Me.fldJctJosRcp04_06.MultiLine = False
        Me.fldJctJosRcp04_06.Name = "fldJctJosRcp04_06"
        Me.fldJctJosRcp04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldJctJosRcp04_06.Text = Nothing
        Me.fldJctJosRcp04_06.Top = 6.063288!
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
        Me.fldJctJosRcpSum_01.Left = 5.698245!
        Me.fldJctJosRcpSum_01.MultiLine = False
        Me.fldJctJosRcpSum_01.Name = "fldJctJosRcpSum_01"
        Me.fldJctJosRcpSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldJctJosRcpSum_01.Text = Nothing
        Me.fldJctJosRcpSum_01.Top = 6.063288!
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
        Me.fldJctJosRcpSum_02.Left = 5.875328!
        Me.fldJctJosRcpSum_02.MultiLine = False
        Me.fldJctJosRcpSum_02.Name = "fldJctJosRcpSum_02"
        Me.fldJctJosRcpSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldJctJosRcpSum_02.Text = Nothing
        Me.fldJctJosRcpSum_02.Top = 6.063288!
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
        Me.fldJctJosRcpSum_03.Left = 6.052411!
        Me.fldJctJosRcpSum_03.MultiLine = False
        Me.fldJctJosRcpSum_03.Name = "fldJctJosRcpSum_03"
        Me.fldJctJosRcpSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldJctJosRcpSum_03.Text = Nothing
        Me.fldJctJosRcpSum_03.Top = 6.063288!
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
        Me.fldJctJosRcpSum_04.Left = 6.229495!
        Me.fldJctJosRcpSum_04.MultiLine = False
        Me.fldJctJosRcpSum_04.Name = "fldJctJosRcpSum_04"
        Me.fldJctJosRcpSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldJctJosRcpSum_04.Text = Nothing
        Me.fldJctJosRcpSum_04.Top = 6.063288!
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
        Me.fldJctJosRcpSum_05.Left = 6.406578!
        Me.fldJctJosRcpSum_05.MultiLine = False
        Me.fldJctJosRcpSum_05.Name = "fldJctJosRcpSum_05"
        Me.fldJctJosRcpSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldJctJosRcpSum_05.Text = Nothing
        Me.fldJctJosRcpSum_05.Top = 6.063288!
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
        Me.fldJctJosRcpSum_06.Left = 6.583661!
        Me.fldJctJosRcpSum_06.MultiLine = False
        Me.fldJctJosRcpSum_06.Name = "fldJctJosRcpSum_06"
        Me.fldJctJosRcpSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldJctJosRcpSum_06.Text = Nothing
        Me.fldJctJosRcpSum_06.Top = 6.063288!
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
        Me.Label190.Left = 0.5836614!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5.5pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.Label190.Text = "高額障害福祉サービス費"
        Me.Label190.Top = 5.688288!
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
        Me.fldRcpKsfSvc01_01.Left = 1.448245!
        Me.fldRcpKsfSvc01_01.MultiLine = False
        Me.fldRcpKsfSvc01_01.Name = "fldRcpKsfSvc01_01"
        Me.fldRcpKsfSvc01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvc01_01.Text = Nothing
        Me.fldRcpKsfSvc01_01.Top = 5.688288!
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
        Me.fldRcpKsfSvc01_02.Left = 1.625328!
        Me.fldRcpKsfSvc01_02.MultiLine = False
        Me.fldRcpKsfSvc01_02.Name = "fldRcpKsfSvc01_02"
        Me.fldRcpKsfSvc01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvc01_02.Text = Nothing
        Me.fldRcpKsfSvc01_02.Top = 5.688288!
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
        Me.fldRcpKsfSvc01_03.Left = 1.802411!
        Me.fldRcpKsfSvc01_03.MultiLine = False
        Me.fldRcpKsfSvc01_03.Name = "fldRcpKsfSvc01_03"
        Me.fldRcpKsfSvc01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvc01_03.Text = Nothing
        Me.fldRcpKsfSvc01_03.Top = 5.688288!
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
        Me.fldRcpKsfSvc01_04.Left = 1.979495!
        Me.fldRcpKsfSvc01_04.MultiLine = False
        Me.fldRcpKsfSvc01_04.Name = "fldRcpKsfSvc01_04"
        Me.fldRcpKsfSvc01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvc01_04.Text = Nothing
        Me.fldRcpKsfSvc01_04.Top = 5.688288!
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
        Me.fldRcpKsfSvc01_05.Left = 2.156578!
        Me.fldRcpKsfSvc01_05.MultiLine = False
        Me.fldRcpKsfSvc01_05.Name = "fldRcpKsfSvc01_05"
        Me.fldRcpKsfSvc01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvc01_05.Text = Nothing
        Me.fldRcpKsfSvc01_05.Top = 5.688288!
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
        Me.fldRcpKsfSvc01_06.Left = 2.333661!
        Me.fldRcpKsfSvc01_06.MultiLine = False
        Me.fldRcpKsfSvc01_06.Name = "fldRcpKsfSvc01_06"
        Me.fldRcpKsfSvc01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvc01_06.Text = Nothing
        Me.fldRcpKsfSvc01_06.Top = 5.688288!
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
        Me.fldRcpKsfSvc02_01.Left = 2.510745!
        Me.fldRcpKsfSvc02_01.MultiLine = False
        Me.fldRcpKsfSvc02_01.Name = "fldRcpKsfSvc02_01"
        Me.fldRcpKsfSvc02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvc02_01.Text = Nothing
        Me.fldRcpKsfSvc02_01.Top = 5.688288!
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
        Me.fldRcpKsfSvc02_02.Left = 2.687828!
        Me.fldRcpKsfSvc02_02.MultiLine = False
        Me.fldRcpKsfSvc02_02.Name = "fldRcpKsfSvc02_02"
        Me.fldRcpKsfSvc02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvc02_02.Text = Nothing
        Me.fldRcpKsfSvc02_02.Top = 5.688288!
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
        Me.fldRcpKsfSvc02_03.Left = 2.864911!
        Me.fldRcpKsfSvc02_03.MultiLine = False
        Me.fldRcpKsfSvc02_03.Name = "fldRcpKsfSvc02_03"
        Me.fldRcpKsfSvc02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvc02_03.Text = Nothing
        Me.fldRcpKsfSvc02_03.Top = 5.688288!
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
        Me.fldRcpKsfSvc02_04.Left = 3.041995!
        Me.fldRcpKsfSvc02_04.MultiLine = False
        Me.fldRcpKsfSvc02_04.Name = "fldRcpKsfSvc02_04"
        Me.fldRcpKsfSvc02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvc02_04.Text = Nothing
        Me.fldRcpKsfSvc02_04.Top = 5.688288!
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
        Me.fldRcpKsfSvc02_05.Left = 3.219078!
        Me.fldRcpKsfSvc02_05.MultiLine = False
        Me.fldRcpKsfSvc02_05.Name = "fldRcpKsfSvc02_05"
        Me.fldRcpKsfSvc02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvc02_05.Text = Nothing
        Me.fldRcpKsfSvc02_05.Top = 5.688288!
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
        Me.fldRcpKsfSvc02_06.Left = 3.396161!
        Me.fldRcpKsfSvc02_06.MultiLine = False
        Me.fldRcpKsfSvc02_06.Name = "fldRcpKsfSvc02_06"
        Me.fldRcpKsfSvc02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvc02_06.Text = Nothing
        Me.fldRcpKsfSvc02_06.Top = 5.688288!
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
        Me.fldRcpKsfSvc03_01.Left = 3.573245!
        Me.fldRcpKsfSvc03_01.MultiLine = False
        Me.fldRcpKsfSvc03_01.Name = "fldRcpKsfSvc03_01"
        Me.fldRcpKsfSvc03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvc03_01.Text = Nothing
        Me.fldRcpKsfSvc03_01.Top = 5.688288!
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
        Me.fldRcpKsfSvc03_02.Left = 3.750328!
        Me.fldRcpKsfSvc03_02.MultiLine = False
        Me.fldRcpKsfSvc03_02.Name = "fldRcpKsfSvc03_02"
        Me.fldRcpKsfSvc03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvc03_02.Text = Nothing
        Me.fldRcpKsfSvc03_02.Top = 5.688288!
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
        Me.fldRcpKsfSvc03_03.Left = 3.927411!
        Me.fldRcpKsfSvc03_03.MultiLine = False
        Me.fldRcpKsfSvc03_03.Name = "fldRcpKsfSvc03_03"
        Me.fldRcpKsfSvc03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvc03_03.Text = Nothing
        Me.fldRcpKsfSvc03_03.Top = 5.688288!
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
        Me.fldRcpKsfSvc03_04.Left = 4.104495!
        Me.fldRcpKsfSvc03_04.MultiLine = False
        Me.fldRcpKsfSvc03_04.Name = "fldRcpKsfSvc03_04"
        Me.fldRcpKsfSvc03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvc03_04.Text = Nothing
        Me.fldRcpKsfSvc03_04.Top = 5.688288!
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
        Me.fldRcpKsfSvc03_05.Left = 4.281578!
        Me.fldRcpKsfSvc03_05.MultiLine = False
        Me.fldRcpKsfSvc03_05.Name = "fldRcpKsfSvc03_05"
        Me.fldRcpKsfSvc03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvc03_05.Text = Nothing
        Me.fldRcpKsfSvc03_05.Top = 5.688288!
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
        Me.fldRcpKsfSvc03_06.Left = 4.458661!
        Me.fldRcpKsfSvc03_06.MultiLine = False
        Me.fldRcpKsfSvc03_06.Name = "fldRcpKsfSvc03_06"
        Me.fldRcpKsfSvc03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvc03_06.Text = Nothing
        Me.fldRcpKsfSvc03_06.Top = 5.688288!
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
        Me.fldRcpKsfSvc04_01.Left = 4.635745!
        Me.fldRcpKsfSvc04_01.MultiLine = False
        Me.fldRcpKsfSvc04_01.Name = "fldRcpKsfSvc04_01"
        Me.fldRcpKsfSvc04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvc04_01.Text = Nothing
        Me.fldRcpKsfSvc04_01.Top = 5.688288!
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
        Me.fldRcpKsfSvc04_02.Left = 4.812828!
        Me.fldRcpKsfSvc04_02.MultiLine = False
        Me.fldRcpKsfSvc04_02.Name = "fldRcpKsfSvc04_02"
        Me.fldRcpKsfSvc04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvc04_02.Text = Nothing
        Me.fldRcpKsfSvc04_02.Top = 5.688288!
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
        Me.fldRcpKsfSvc04_03.Left = 4.989911!
        Me.fldRcpKsfSvc04_03.MultiLine = False
        Me.fldRcpKsfSvc04_03.Name = "fldRcpKsfSvc04_03"
        Me.fldRcpKsfSvc04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvc04_03.Text = Nothing
        Me.fldRcpKsfSvc04_03.Top = 5.688288!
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
        Me.fldRcpKsfSvc04_04.Left = 5.166995!
        Me.fldRcpKsfSvc04_04.MultiLine = False
        Me.fldRcpKsfSvc04_04.Name = "fldRcpKsfSvc04_04"
        Me.fldRcpKsfSvc04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvc04_04.Text = Nothing
        Me.fldRcpKsfSvc04_04.Top = 5.688288!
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
        Me.fldRcpKsfSvc04_05.Left = 5.344078!
        Me.fldRcpKsfSvc04_05.MultiLine = False
        Me.fldRcpKsfSvc04_05.Name = "fldRcpKsfSvc04_05"
        Me.fldRcpKsfSvc04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvc04_05.Text = Nothing
        Me.fldRcpKsfSvc04_05.Top = 5.688288!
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
        Me.fldRcpKsfSvc04_06.Left = 5.521161!
        Me.fldRcpKsfSvc04_06.MultiLine = False
        Me.fldRcpKsfSvc04_06.Name = "fldRcpKsfSvc04_06"
        Me.fldRcpKsfSvc04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvc04_06.Text = Nothing
        Me.fldRcpKsfSvc04_06.Top = 5.688288!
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
        Me.fldRcpKsfSvcSum_01.Left = 5.698245!
        Me.fldRcpKsfSvcSum_01.MultiLine = False
        Me.fldRcpKsfSvcSum_01.Name = "fldRcpKsfSvcSum_01"
        Me.fldRcpKsfSvcSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvcSum_01.Text = Nothing
        Me.fldRcpKsfSvcSum_01.Top = 5.688288!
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
        Me.fldRcpKsfSvcSum_02.Left = 5.875328!
        Me.fldRcpKsfSvcSum_02.MultiLine = False
        Me.fldRcpKsfSvcSum_02.Name = "fldRcpKsfSvcSum_02"
        Me.fldRcpKsfSvcSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvcSum_02.Text = Nothing
        Me.fldRcpKsfSvcSum_02.Top = 5.688288!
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
        Me.fldRcpKsfSvcSum_03.Left = 6.052411!
        Me.fldRcpKsfSvcSum_03.MultiLine = False
        Me.fldRcpKsfSvcSum_03.Name = "fldRcpKsfSvcSum_03"
        Me.fldRcpKsfSvcSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvcSum_03.Text = Nothing
        Me.fldRcpKsfSvcSum_03.Top = 5.688288!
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
        Me.fldRcpKsfSvcSum_04.Left = 6.229495!
        Me.fldRcpKsfSvcSum_04.MultiLine = False
        Me.fldRcpKsfSvcSum_04.Name = "fldRcpKsfSvcSum_04"
        Me.fldRcpKsfSvcSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvcSum_04.Text = Nothing
        Me.fldRcpKsfSvcSum_04.Top = 5.688288!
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
        Me.fldRcpKsfSvcSum_05.Left = 6.406578!
        Me.fldRcpKsfSvcSum_05.MultiLine = False
        Me.fldRcpKsfSvcSum_05.Name = "fldRcpKsfSvcSum_05"
        Me.fldRcpKsfSvcSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & _
            "et: 1"
        Me.fldRcpKsfSvcSum_05.Text = Nothing
        Me.fldRcpKsfSvcSum_05.Top = 5.688288!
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
    End Sub

End Class
