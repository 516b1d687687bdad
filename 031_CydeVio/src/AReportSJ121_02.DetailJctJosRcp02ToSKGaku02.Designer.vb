Partial Public Class AReportSJ121_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは Active Report デザイナで必要です。
    'Active Report デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        Me.fldJctJosRcp02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.fldJctJosRcp02_06.CanGrow = False
        Me.fldJctJosRcp02_06.Height = 0.1875!
        Me.fldJctJosRcp02_06.Left = 3.395374!
        Me.fldJctJosRcp02_06.MultiLine = False
        Me.fldJctJosRcp02_06.Name = "fldJctJosRcp02_06"
        Me.fldJctJosRcp02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldJctJosRcp02_06.Text = Nothing
        Me.fldJctJosRcp02_06.Top = 6.240407!
        Me.fldJctJosRcp02_06.Width = 0.1770833!
        '
        'fldJctJosRcp03_01
        '
        Me.fldJctJosRcp03_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.fldJctJosRcp03_01.CanGrow = False
        Me.fldJctJosRcp03_01.Height = 0.1875!
        Me.fldJctJosRcp03_01.Left = 3.572458!
        Me.fldJctJosRcp03_01.MultiLine = False
        Me.fldJctJosRcp03_01.Name = "fldJctJosRcp03_01"
        Me.fldJctJosRcp03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldJctJosRcp03_01.Text = Nothing
        Me.fldJctJosRcp03_01.Top = 6.240407!
        Me.fldJctJosRcp03_01.Width = 0.1873849!
        '
        'fldJctJosRcp03_02
        '
        Me.fldJctJosRcp03_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.fldJctJosRcp03_02.CanGrow = False
        Me.fldJctJosRcp03_02.Height = 0.1875!
        Me.fldJctJosRcp03_02.Left = 3.749541!
        Me.fldJctJosRcp03_02.MultiLine = False
        Me.fldJctJosRcp03_02.Name = "fldJctJosRcp03_02"
        Me.fldJctJosRcp03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldJctJosRcp03_02.Text = Nothing
        Me.fldJctJosRcp03_02.Top = 6.240407!
        Me.fldJctJosRcp03_02.Width = 0.1770833!
        '
        'fldJctJosRcp03_03
        '
        Me.fldJctJosRcp03_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.fldJctJosRcp03_03.CanGrow = False
        Me.fldJctJosRcp03_03.Height = 0.1875!
        Me.fldJctJosRcp03_03.Left = 3.926624!
        Me.fldJctJosRcp03_03.MultiLine = False
        Me.fldJctJosRcp03_03.Name = "fldJctJosRcp03_03"
        Me.fldJctJosRcp03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldJctJosRcp03_03.Text = Nothing
        Me.fldJctJosRcp03_03.Top = 6.240407!
        Me.fldJctJosRcp03_03.Width = 0.1770833!
        '
        'fldJctJosRcp03_04
        '
        Me.fldJctJosRcp03_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.fldJctJosRcp03_04.CanGrow = False
        Me.fldJctJosRcp03_04.Height = 0.1875!
        Me.fldJctJosRcp03_04.Left = 4.103708!
        Me.fldJctJosRcp03_04.MultiLine = False
        Me.fldJctJosRcp03_04.Name = "fldJctJosRcp03_04"
        Me.fldJctJosRcp03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldJctJosRcp03_04.Text = Nothing
        Me.fldJctJosRcp03_04.Top = 6.240407!
        Me.fldJctJosRcp03_04.Width = 0.1770833!
        '
        'fldJctJosRcp03_05
        '
        Me.fldJctJosRcp03_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.fldJctJosRcp03_05.CanGrow = False
        Me.fldJctJosRcp03_05.Height = 0.1875!
        Me.fldJctJosRcp03_05.Left = 4.280791!
        Me.fldJctJosRcp03_05.MultiLine = False
        Me.fldJctJosRcp03_05.Name = "fldJctJosRcp03_05"
        Me.fldJctJosRcp03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldJctJosRcp03_05.Text = Nothing
        Me.fldJctJosRcp03_05.Top = 6.240407!
        Me.fldJctJosRcp03_05.Width = 0.1770833!
        '
        'fldJctJosRcp03_06
        '
        Me.fldJctJosRcp03_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.fldJctJosRcp03_06.CanGrow = False
        Me.fldJctJosRcp03_06.Height = 0.1875!
        Me.fldJctJosRcp03_06.Left = 4.457874!
        Me.fldJctJosRcp03_06.MultiLine = False
        Me.fldJctJosRcp03_06.Name = "fldJctJosRcp03_06"
        Me.fldJctJosRcp03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldJctJosRcp03_06.Text = Nothing
        Me.fldJctJosRcp03_06.Top = 6.240407!
        Me.fldJctJosRcp03_06.Width = 0.1770833!
        '
        'fldJctJosRcp04_01
        '
        Me.fldJctJosRcp04_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.fldJctJosRcp04_01.CanGrow = False
        Me.fldJctJosRcp04_01.Height = 0.1875!
        Me.fldJctJosRcp04_01.Left = 4.634958!
        Me.fldJctJosRcp04_01.MultiLine = False
        Me.fldJctJosRcp04_01.Name = "fldJctJosRcp04_01"
        Me.fldJctJosRcp04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldJctJosRcp04_01.Text = Nothing
        Me.fldJctJosRcp04_01.Top = 6.240407!
        Me.fldJctJosRcp04_01.Width = 0.1874831!
        '
        'fldJctJosRcp04_02
        '
        Me.fldJctJosRcp04_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.fldJctJosRcp04_02.CanGrow = False
        Me.fldJctJosRcp04_02.Height = 0.1875!
        Me.fldJctJosRcp04_02.Left = 4.812041!
        Me.fldJctJosRcp04_02.MultiLine = False
        Me.fldJctJosRcp04_02.Name = "fldJctJosRcp04_02"
        Me.fldJctJosRcp04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldJctJosRcp04_02.Text = Nothing
        Me.fldJctJosRcp04_02.Top = 6.240407!
        Me.fldJctJosRcp04_02.Width = 0.1770833!
        '
        'fldJctJosRcp04_03
        '
        Me.fldJctJosRcp04_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.fldJctJosRcp04_03.CanGrow = False
        Me.fldJctJosRcp04_03.Height = 0.1875!
        Me.fldJctJosRcp04_03.Left = 4.989124!
        Me.fldJctJosRcp04_03.MultiLine = False
        Me.fldJctJosRcp04_03.Name = "fldJctJosRcp04_03"
        Me.fldJctJosRcp04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldJctJosRcp04_03.Text = Nothing
        Me.fldJctJosRcp04_03.Top = 6.240407!
        Me.fldJctJosRcp04_03.Width = 0.1770833!
        '
        'fldJctJosRcp04_04
        '
        Me.fldJctJosRcp04_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.fldJctJosRcp04_04.CanGrow = False
        Me.fldJctJosRcp04_04.Height = 0.1875!
        Me.fldJctJosRcp04_04.Left = 5.166208!
        Me.fldJctJosRcp04_04.MultiLine = False
        Me.fldJctJosRcp04_04.Name = "fldJctJosRcp04_04"
        Me.fldJctJosRcp04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldJctJosRcp04_04.Text = Nothing
        Me.fldJctJosRcp04_04.Top = 6.240407!
        Me.fldJctJosRcp04_04.Width = 0.1770833!
        '
        'fldJctJosRcp04_05
        '
        Me.fldJctJosRcp04_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.fldJctJosRcp04_05.CanGrow = False
        Me.fldJctJosRcp04_05.Height = 0.1875!
        Me.fldJctJosRcp04_05.Left = 5.343291!
        Me.fldJctJosRcp04_05.MultiLine = False
        Me.fldJctJosRcp04_05.Name = "fldJctJosRcp04_05"
        Me.fldJctJosRcp04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldJctJosRcp04_05.Text = Nothing
        Me.fldJctJosRcp04_05.Top = 6.240407!
        Me.fldJctJosRcp04_05.Width = 0.1770833!
        '
        'fldJctJosRcp04_06
        '
        Me.fldJctJosRcp04_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.fldJctJosRcp04_06.CanGrow = False
        Me.fldJctJosRcp04_06.Height = 0.1875!
        Me.fldJctJosRcp04_06.Left = 5.520374!
        Me.fldJctJosRcp04_06.MultiLine = False
        Me.fldJctJosRcp04_06.Name = "fldJctJosRcp04_06"
        Me.fldJctJosRcp04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldJctJosRcp04_06.Text = Nothing
        Me.fldJctJosRcp04_06.Top = 6.240407!
        Me.fldJctJosRcp04_06.Width = 0.1770833!
        '
        'fldJctJosRcpSum_01
        '
        Me.fldJctJosRcpSum_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcpSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcpSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.fldJctJosRcpSum_01.CanGrow = False
        Me.fldJctJosRcpSum_01.Height = 0.1875!
        Me.fldJctJosRcpSum_01.Left = 5.697458!
        Me.fldJctJosRcpSum_01.MultiLine = False
        Me.fldJctJosRcpSum_01.Name = "fldJctJosRcpSum_01"
        Me.fldJctJosRcpSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldJctJosRcpSum_01.Text = Nothing
        Me.fldJctJosRcpSum_01.Top = 6.240407!
        Me.fldJctJosRcpSum_01.Width = 0.1875818!
        '
        'fldJctJosRcpSum_02
        '
        Me.fldJctJosRcpSum_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcpSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcpSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.fldJctJosRcpSum_02.CanGrow = False
        Me.fldJctJosRcpSum_02.Height = 0.1875!
        Me.fldJctJosRcpSum_02.Left = 5.874541!
        Me.fldJctJosRcpSum_02.MultiLine = False
        Me.fldJctJosRcpSum_02.Name = "fldJctJosRcpSum_02"
        Me.fldJctJosRcpSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldJctJosRcpSum_02.Text = Nothing
        Me.fldJctJosRcpSum_02.Top = 6.240407!
        Me.fldJctJosRcpSum_02.Width = 0.1770833!
        '
        'fldJctJosRcpSum_03
        '
        Me.fldJctJosRcpSum_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcpSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcpSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.fldJctJosRcpSum_03.CanGrow = False
        Me.fldJctJosRcpSum_03.Height = 0.1875!
        Me.fldJctJosRcpSum_03.Left = 6.051624!
        Me.fldJctJosRcpSum_03.MultiLine = False
        Me.fldJctJosRcpSum_03.Name = "fldJctJosRcpSum_03"
        Me.fldJctJosRcpSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldJctJosRcpSum_03.Text = Nothing
        Me.fldJctJosRcpSum_03.Top = 6.240407!
        Me.fldJctJosRcpSum_03.Width = 0.1770833!
        '
        'fldJctJosRcpSum_04
        '
        Me.fldJctJosRcpSum_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcpSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcpSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.fldJctJosRcpSum_04.CanGrow = False
        Me.fldJctJosRcpSum_04.Height = 0.1875!
        Me.fldJctJosRcpSum_04.Left = 6.228708!
        Me.fldJctJosRcpSum_04.MultiLine = False
        Me.fldJctJosRcpSum_04.Name = "fldJctJosRcpSum_04"
        Me.fldJctJosRcpSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldJctJosRcpSum_04.Text = Nothing
        Me.fldJctJosRcpSum_04.Top = 6.240407!
        Me.fldJctJosRcpSum_04.Width = 0.1770833!
        '
        'fldJctJosRcpSum_05
        '
        Me.fldJctJosRcpSum_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcpSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcpSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.fldJctJosRcpSum_05.CanGrow = False
        Me.fldJctJosRcpSum_05.Height = 0.1875!
        Me.fldJctJosRcpSum_05.Left = 6.405791!
        Me.fldJctJosRcpSum_05.MultiLine = False
        Me.fldJctJosRcpSum_05.Name = "fldJctJosRcpSum_05"
        Me.fldJctJosRcpSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldJctJosRcpSum_05.Text = Nothing
        Me.fldJctJosRcpSum_05.Top = 6.240407!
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
        Me.fldJctJosRcpSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[Double]
        Me.fldJctJosRcpSum_06.CanGrow = False
        Me.fldJctJosRcpSum_06.Height = 0.1875!
        Me.fldJctJosRcpSum_06.Left = 6.582874!
        Me.fldJctJosRcpSum_06.MultiLine = False
        Me.fldJctJosRcpSum_06.Name = "fldJctJosRcpSum_06"
        Me.fldJctJosRcpSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldJctJosRcpSum_06.Text = Nothing
        Me.fldJctJosRcpSum_06.Top = 6.240407!
        Me.fldJctJosRcpSum_06.Width = 0.1770833!
        '
        'Label191
        '
        Me.Label191.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label191.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label191.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label191.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label191.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label191.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label191.Height = 0.5625!
        Me.Label191.HyperLink = Nothing
        Me.Label191.Left = 0.207874!
        Me.Label191.Name = "Label191"
        Me.Label191.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label191.Text = "助成金"
        Me.Label191.Top = 6.501182!
        Me.Label191.Width = 1.239583!
        '
        'Label192
        '
        Me.Label192.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label192.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label192.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label192.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label192.Height = 0.375!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 1.447458!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label192.Text = "請求先都道府県番号"
        Me.Label192.Top = 6.501182!
        Me.Label192.Width = 1.0625!
        '
        'fldSKKenCD_01
        '
        Me.fldSKKenCD_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_01.CanGrow = False
        Me.fldSKKenCD_01.Height = 0.1875!
        Me.fldSKKenCD_01.Left = 1.447244!
        Me.fldSKKenCD_01.MultiLine = False
        Me.fldSKKenCD_01.Name = "fldSKKenCD_01"
        Me.fldSKKenCD_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSKKenCD_01.Text = Nothing
        Me.fldSKKenCD_01.Top = 6.876379!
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
        Me.fldSKKenCD_02.CanGrow = False
        Me.fldSKKenCD_02.Height = 0.1875!
        Me.fldSKKenCD_02.Left = 1.624327!
        Me.fldSKKenCD_02.MultiLine = False
        Me.fldSKKenCD_02.Name = "fldSKKenCD_02"
        Me.fldSKKenCD_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSKKenCD_02.Text = Nothing
        Me.fldSKKenCD_02.Top = 6.876379!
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
        Me.fldSKKenCD_03.CanGrow = False
        Me.fldSKKenCD_03.Height = 0.1875!
        Me.fldSKKenCD_03.Left = 1.80141!
        Me.fldSKKenCD_03.MultiLine = False
        Me.fldSKKenCD_03.Name = "fldSKKenCD_03"
        Me.fldSKKenCD_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSKKenCD_03.Text = Nothing
        Me.fldSKKenCD_03.Top = 6.876379!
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
        Me.fldSKKenCD_04.CanGrow = False
        Me.fldSKKenCD_04.Height = 0.1875!
        Me.fldSKKenCD_04.Left = 1.978494!
        Me.fldSKKenCD_04.MultiLine = False
        Me.fldSKKenCD_04.Name = "fldSKKenCD_04"
        Me.fldSKKenCD_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSKKenCD_04.Text = Nothing
        Me.fldSKKenCD_04.Top = 6.876379!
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
        Me.fldSKKenCD_05.CanGrow = False
        Me.fldSKKenCD_05.Height = 0.1875!
        Me.fldSKKenCD_05.Left = 2.155577!
        Me.fldSKKenCD_05.MultiLine = False
        Me.fldSKKenCD_05.Name = "fldSKKenCD_05"
        Me.fldSKKenCD_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSKKenCD_05.Text = Nothing
        Me.fldSKKenCD_05.Top = 6.876379!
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
        Me.fldSKKenCD_06.CanGrow = False
        Me.fldSKKenCD_06.Height = 0.1875!
        Me.fldSKKenCD_06.Left = 2.33266!
        Me.fldSKKenCD_06.MultiLine = False
        Me.fldSKKenCD_06.Name = "fldSKKenCD_06"
        Me.fldSKKenCD_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSKKenCD_06.Text = Nothing
        Me.fldSKKenCD_06.Top = 6.876379!
        Me.fldSKKenCD_06.Width = 0.1770833!
        '
        'Label193
        '
        Me.Label193.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label193.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label193.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label193.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label193.Height = 0.1875!
        Me.Label193.HyperLink = Nothing
        Me.Label193.Left = 2.509958!
        Me.Label193.Name = "Label193"
        Me.Label193.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 4pt; text-align: center; vertical-align: middle"
        Me.Label193.Text = "サービス種類"
        Me.Label193.Top = 6.501182!
        Me.Label193.Width = 0.3541667!
        '
        'fldSKSvc01_01
        '
        Me.fldSKSvc01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc01_01.CanGrow = False
        Me.fldSKSvc01_01.Height = 0.1875!
        Me.fldSKSvc01_01.Left = 2.509958!
        Me.fldSKSvc01_01.MultiLine = False
        Me.fldSKSvc01_01.Name = "fldSKSvc01_01"
        Me.fldSKSvc01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSKSvc01_01.Text = Nothing
        Me.fldSKSvc01_01.Top = 6.688682!
        Me.fldSKSvc01_01.Width = 0.1770833!
        '
        'fldSKSvc01_02
        '
        Me.fldSKSvc01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKSvc01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc01_02.CanGrow = False
        Me.fldSKSvc01_02.Height = 0.1875!
        Me.fldSKSvc01_02.Left = 2.687041!
        Me.fldSKSvc01_02.MultiLine = False
        Me.fldSKSvc01_02.Name = "fldSKSvc01_02"
        Me.fldSKSvc01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSKSvc01_02.Text = Nothing
        Me.fldSKSvc01_02.Top = 6.688682!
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
        Me.fldSKSvc02_01.CanGrow = False
        Me.fldSKSvc02_01.Height = 0.1875!
        Me.fldSKSvc02_01.Left = 2.509744!
        Me.fldSKSvc02_01.MultiLine = False
        Me.fldSKSvc02_01.Name = "fldSKSvc02_01"
        Me.fldSKSvc02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSKSvc02_01.Text = Nothing
        Me.fldSKSvc02_01.Top = 6.876379!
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
        Me.fldSKSvc02_02.CanGrow = False
        Me.fldSKSvc02_02.Height = 0.1875!
        Me.fldSKSvc02_02.Left = 2.686827!
        Me.fldSKSvc02_02.MultiLine = False
        Me.fldSKSvc02_02.Name = "fldSKSvc02_02"
        Me.fldSKSvc02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSKSvc02_02.Text = Nothing
        Me.fldSKSvc02_02.Top = 6.876379!
        Me.fldSKSvc02_02.Width = 0.1770833!
        '
        'Label194
        '
        Me.Label194.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label194.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label194.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label194.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label194.Height = 0.1875!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 2.864124!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label194.Text = "請求額"
        Me.Label194.Top = 6.501182!
        Me.Label194.Width = 1.0625!
        '
        'fldSKGaku01_01
        '
        Me.fldSKGaku01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku01_01.CanGrow = False
        Me.fldSKGaku01_01.Height = 0.1875!
        Me.fldSKGaku01_01.Left = 2.864124!
        Me.fldSKGaku01_01.MultiLine = False
        Me.fldSKGaku01_01.Name = "fldSKGaku01_01"
        Me.fldSKGaku01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSKGaku01_01.Text = "99"
        Me.fldSKGaku01_01.Top = 6.688682!
        Me.fldSKGaku01_01.Width = 0.1874509!
        '
        'fldSKGaku01_02
        '
        Me.fldSKGaku01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKGaku01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku01_02.CanGrow = False
        Me.fldSKGaku01_02.Height = 0.1875!
        Me.fldSKGaku01_02.Left = 3.041208!
        Me.fldSKGaku01_02.MultiLine = False
        Me.fldSKGaku01_02.Name = "fldSKGaku01_02"
        Me.fldSKGaku01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSKGaku01_02.Text = Nothing
        Me.fldSKGaku01_02.Top = 6.688682!
        Me.fldSKGaku01_02.Width = 0.1770833!
        '
        'fldSKGaku01_03
        '
        Me.fldSKGaku01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKGaku01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku01_03.CanGrow = False
        Me.fldSKGaku01_03.Height = 0.1875!
        Me.fldSKGaku01_03.Left = 3.218291!
        Me.fldSKGaku01_03.MultiLine = False
        Me.fldSKGaku01_03.Name = "fldSKGaku01_03"
        Me.fldSKGaku01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSKGaku01_03.Text = Nothing
        Me.fldSKGaku01_03.Top = 6.688682!
        Me.fldSKGaku01_03.Width = 0.1770833!
        '
        'fldSKGaku01_04
        '
        Me.fldSKGaku01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKGaku01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku01_04.CanGrow = False
        Me.fldSKGaku01_04.Height = 0.1875!
        Me.fldSKGaku01_04.Left = 3.395374!
        Me.fldSKGaku01_04.MultiLine = False
        Me.fldSKGaku01_04.Name = "fldSKGaku01_04"
        Me.fldSKGaku01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSKGaku01_04.Text = Nothing
        Me.fldSKGaku01_04.Top = 6.688682!
        Me.fldSKGaku01_04.Width = 0.1770833!
        '
        'fldSKGaku01_05
        '
        Me.fldSKGaku01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKGaku01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku01_05.CanGrow = False
        Me.fldSKGaku01_05.Height = 0.1875!
        Me.fldSKGaku01_05.Left = 3.572458!
        Me.fldSKGaku01_05.MultiLine = False
        Me.fldSKGaku01_05.Name = "fldSKGaku01_05"
        Me.fldSKGaku01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSKGaku01_05.Text = Nothing
        Me.fldSKGaku01_05.Top = 6.688682!
        Me.fldSKGaku01_05.Width = 0.1770833!
        '
        'fldSKGaku01_06
        '
        Me.fldSKGaku01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKGaku01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku01_06.CanGrow = False
        Me.fldSKGaku01_06.Height = 0.1875!
        Me.fldSKGaku01_06.Left = 3.749541!
        Me.fldSKGaku01_06.MultiLine = False
        Me.fldSKGaku01_06.Name = "fldSKGaku01_06"
        Me.fldSKGaku01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSKGaku01_06.Text = Nothing
        Me.fldSKGaku01_06.Top = 6.688682!
        Me.fldSKGaku01_06.Width = 0.1770833!
        '
        'fldSKGaku02_01
        '
        Me.fldSKGaku02_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    End Sub

End Class
