Partial Public Class AReportSJ221_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Me.fldJgkRyoFtn04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn04_06.CanGrow = False
        Me.fldJgkRyoFtn04_06.Height = 0.1875!
        Me.fldJgkRyoFtn04_06.Left = 5.521063!
        Me.fldJgkRyoFtn04_06.MultiLine = False
        Me.fldJgkRyoFtn04_06.Name = "fldJgkRyoFtn04_06"
        Me.fldJgkRyoFtn04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldJgkRyoFtn04_06.Text = Nothing
        Me.fldJgkRyoFtn04_06.Top = 4.938288!
        Me.fldJgkRyoFtn04_06.Width = 0.1770833!
        '
        'fldJgkRyoFtnSum_01
        '
        Me.fldJgkRyoFtnSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtnSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtnSum_01.CanGrow = False
        Me.fldJgkRyoFtnSum_01.Height = 0.1875!
        Me.fldJgkRyoFtnSum_01.Left = 5.698147!
        Me.fldJgkRyoFtnSum_01.MultiLine = False
        Me.fldJgkRyoFtnSum_01.Name = "fldJgkRyoFtnSum_01"
        Me.fldJgkRyoFtnSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldJgkRyoFtnSum_01.Text = Nothing
        Me.fldJgkRyoFtnSum_01.Top = 4.938288!
        Me.fldJgkRyoFtnSum_01.Width = 0.1875823!
        '
        'fldJgkRyoFtnSum_02
        '
        Me.fldJgkRyoFtnSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtnSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtnSum_02.CanGrow = False
        Me.fldJgkRyoFtnSum_02.Height = 0.1875!
        Me.fldJgkRyoFtnSum_02.Left = 5.87523!
        Me.fldJgkRyoFtnSum_02.MultiLine = False
        Me.fldJgkRyoFtnSum_02.Name = "fldJgkRyoFtnSum_02"
        Me.fldJgkRyoFtnSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldJgkRyoFtnSum_02.Text = Nothing
        Me.fldJgkRyoFtnSum_02.Top = 4.938288!
        Me.fldJgkRyoFtnSum_02.Width = 0.1770833!
        '
        'fldJgkRyoFtnSum_03
        '
        Me.fldJgkRyoFtnSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtnSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtnSum_03.CanGrow = False
        Me.fldJgkRyoFtnSum_03.Height = 0.1875!
        Me.fldJgkRyoFtnSum_03.Left = 6.052313!
        Me.fldJgkRyoFtnSum_03.MultiLine = False
        Me.fldJgkRyoFtnSum_03.Name = "fldJgkRyoFtnSum_03"
        Me.fldJgkRyoFtnSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldJgkRyoFtnSum_03.Text = Nothing
        Me.fldJgkRyoFtnSum_03.Top = 4.938288!
        Me.fldJgkRyoFtnSum_03.Width = 0.1770833!
        '
        'fldJgkRyoFtnSum_04
        '
        Me.fldJgkRyoFtnSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtnSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtnSum_04.CanGrow = False
        Me.fldJgkRyoFtnSum_04.Height = 0.1875!
        Me.fldJgkRyoFtnSum_04.Left = 6.229397!
        Me.fldJgkRyoFtnSum_04.MultiLine = False
        Me.fldJgkRyoFtnSum_04.Name = "fldJgkRyoFtnSum_04"
        Me.fldJgkRyoFtnSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldJgkRyoFtnSum_04.Text = Nothing
        Me.fldJgkRyoFtnSum_04.Top = 4.938288!
        Me.fldJgkRyoFtnSum_04.Width = 0.1770833!
        '
        'fldJgkRyoFtnSum_05
        '
        Me.fldJgkRyoFtnSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtnSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtnSum_05.CanGrow = False
        Me.fldJgkRyoFtnSum_05.Height = 0.1875!
        Me.fldJgkRyoFtnSum_05.Left = 6.40648!
        Me.fldJgkRyoFtnSum_05.MultiLine = False
        Me.fldJgkRyoFtnSum_05.Name = "fldJgkRyoFtnSum_05"
        Me.fldJgkRyoFtnSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldJgkRyoFtnSum_05.Text = Nothing
        Me.fldJgkRyoFtnSum_05.Top = 4.938288!
        Me.fldJgkRyoFtnSum_05.Width = 0.1770833!
        '
        'fldJgkRyoFtnSum_06
        '
        Me.fldJgkRyoFtnSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtnSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtnSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtnSum_06.CanGrow = False
        Me.fldJgkRyoFtnSum_06.Height = 0.1875!
        Me.fldJgkRyoFtnSum_06.Left = 6.583563!
        Me.fldJgkRyoFtnSum_06.MultiLine = False
        Me.fldJgkRyoFtnSum_06.Name = "fldJgkRyoFtnSum_06"
        Me.fldJgkRyoFtnSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldJgkRyoFtnSum_06.Text = Nothing
        Me.fldJgkRyoFtnSum_06.Top = 4.938288!
        Me.fldJgkRyoFtnSum_06.Width = 0.1770833!
        '
        'fldDecRyoFtn01_01
        '
        Me.fldDecRyoFtn01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn01_01.CanGrow = False
        Me.fldDecRyoFtn01_01.Height = 0.1875!
        Me.fldDecRyoFtn01_01.Left = 1.448147!
        Me.fldDecRyoFtn01_01.MultiLine = False
        Me.fldDecRyoFtn01_01.Name = "fldDecRyoFtn01_01"
        Me.fldDecRyoFtn01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtn01_01.Text = Nothing
        Me.fldDecRyoFtn01_01.Top = 5.125788!
        Me.fldDecRyoFtn01_01.Width = 0.1875818!
        '
        'fldDecRyoFtn01_02
        '
        Me.fldDecRyoFtn01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn01_02.CanGrow = False
        Me.fldDecRyoFtn01_02.Height = 0.1875!
        Me.fldDecRyoFtn01_02.Left = 1.625229!
        Me.fldDecRyoFtn01_02.MultiLine = False
        Me.fldDecRyoFtn01_02.Name = "fldDecRyoFtn01_02"
        Me.fldDecRyoFtn01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtn01_02.Text = Nothing
        Me.fldDecRyoFtn01_02.Top = 5.125788!
        Me.fldDecRyoFtn01_02.Width = 0.1770833!
        '
        'fldDecRyoFtn01_03
        '
        Me.fldDecRyoFtn01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn01_03.CanGrow = False
        Me.fldDecRyoFtn01_03.Height = 0.1875!
        Me.fldDecRyoFtn01_03.Left = 1.802312!
        Me.fldDecRyoFtn01_03.MultiLine = False
        Me.fldDecRyoFtn01_03.Name = "fldDecRyoFtn01_03"
        Me.fldDecRyoFtn01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtn01_03.Text = Nothing
        Me.fldDecRyoFtn01_03.Top = 5.125788!
        Me.fldDecRyoFtn01_03.Width = 0.1770833!
        '
        'fldDecRyoFtn01_04
        '
        Me.fldDecRyoFtn01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn01_04.CanGrow = False
        Me.fldDecRyoFtn01_04.Height = 0.1875!
        Me.fldDecRyoFtn01_04.Left = 1.979397!
        Me.fldDecRyoFtn01_04.MultiLine = False
        Me.fldDecRyoFtn01_04.Name = "fldDecRyoFtn01_04"
        Me.fldDecRyoFtn01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtn01_04.Text = Nothing
        Me.fldDecRyoFtn01_04.Top = 5.125788!
        Me.fldDecRyoFtn01_04.Width = 0.1770833!
        '
        'fldDecRyoFtn01_05
        '
        Me.fldDecRyoFtn01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn01_05.CanGrow = False
        Me.fldDecRyoFtn01_05.Height = 0.1875!
        Me.fldDecRyoFtn01_05.Left = 2.15648!
        Me.fldDecRyoFtn01_05.MultiLine = False
        Me.fldDecRyoFtn01_05.Name = "fldDecRyoFtn01_05"
        Me.fldDecRyoFtn01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtn01_05.Text = Nothing
        Me.fldDecRyoFtn01_05.Top = 5.125788!
        Me.fldDecRyoFtn01_05.Width = 0.1770833!
        '
        'fldDecRyoFtn01_06
        '
        Me.fldDecRyoFtn01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn01_06.CanGrow = False
        Me.fldDecRyoFtn01_06.Height = 0.1875!
        Me.fldDecRyoFtn01_06.Left = 2.333563!
        Me.fldDecRyoFtn01_06.MultiLine = False
        Me.fldDecRyoFtn01_06.Name = "fldDecRyoFtn01_06"
        Me.fldDecRyoFtn01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtn01_06.Text = Nothing
        Me.fldDecRyoFtn01_06.Top = 5.125788!
        Me.fldDecRyoFtn01_06.Width = 0.1770833!
        '
        'fldDecRyoFtn02_01
        '
        Me.fldDecRyoFtn02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn02_01.CanGrow = False
        Me.fldDecRyoFtn02_01.Height = 0.1875!
        Me.fldDecRyoFtn02_01.Left = 2.510647!
        Me.fldDecRyoFtn02_01.MultiLine = False
        Me.fldDecRyoFtn02_01.Name = "fldDecRyoFtn02_01"
        Me.fldDecRyoFtn02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtn02_01.Text = Nothing
        Me.fldDecRyoFtn02_01.Top = 5.125788!
        Me.fldDecRyoFtn02_01.Width = 0.1876803!
        '
        'fldDecRyoFtn02_02
        '
        Me.fldDecRyoFtn02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn02_02.CanGrow = False
        Me.fldDecRyoFtn02_02.Height = 0.1875!
        Me.fldDecRyoFtn02_02.Left = 2.68773!
        Me.fldDecRyoFtn02_02.MultiLine = False
        Me.fldDecRyoFtn02_02.Name = "fldDecRyoFtn02_02"
        Me.fldDecRyoFtn02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtn02_02.Text = Nothing
        Me.fldDecRyoFtn02_02.Top = 5.125788!
        Me.fldDecRyoFtn02_02.Width = 0.1770833!
        '
        'fldDecRyoFtn02_03
        '
        Me.fldDecRyoFtn02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn02_03.CanGrow = False
        Me.fldDecRyoFtn02_03.Height = 0.1875!
        Me.fldDecRyoFtn02_03.Left = 2.864813!
        Me.fldDecRyoFtn02_03.MultiLine = False
        Me.fldDecRyoFtn02_03.Name = "fldDecRyoFtn02_03"
        Me.fldDecRyoFtn02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtn02_03.Text = Nothing
        Me.fldDecRyoFtn02_03.Top = 5.125788!
        Me.fldDecRyoFtn02_03.Width = 0.1770833!
        '
        'fldDecRyoFtn02_04
        '
        Me.fldDecRyoFtn02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn02_04.CanGrow = False
        Me.fldDecRyoFtn02_04.Height = 0.1875!
        Me.fldDecRyoFtn02_04.Left = 3.041897!
        Me.fldDecRyoFtn02_04.MultiLine = False
        Me.fldDecRyoFtn02_04.Name = "fldDecRyoFtn02_04"
        Me.fldDecRyoFtn02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtn02_04.Text = Nothing
        Me.fldDecRyoFtn02_04.Top = 5.125788!
        Me.fldDecRyoFtn02_04.Width = 0.1770833!
        '
        'fldDecRyoFtn02_05
        '
        Me.fldDecRyoFtn02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn02_05.CanGrow = False
        Me.fldDecRyoFtn02_05.Height = 0.1875!
        Me.fldDecRyoFtn02_05.Left = 3.21898!
        Me.fldDecRyoFtn02_05.MultiLine = False
        Me.fldDecRyoFtn02_05.Name = "fldDecRyoFtn02_05"
        Me.fldDecRyoFtn02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtn02_05.Text = Nothing
        Me.fldDecRyoFtn02_05.Top = 5.125788!
        Me.fldDecRyoFtn02_05.Width = 0.1770833!
        '
        'fldDecRyoFtn02_06
        '
        Me.fldDecRyoFtn02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn02_06.CanGrow = False
        Me.fldDecRyoFtn02_06.Height = 0.1875!
        Me.fldDecRyoFtn02_06.Left = 3.396063!
        Me.fldDecRyoFtn02_06.MultiLine = False
        Me.fldDecRyoFtn02_06.Name = "fldDecRyoFtn02_06"
        Me.fldDecRyoFtn02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtn02_06.Text = Nothing
        Me.fldDecRyoFtn02_06.Top = 5.125788!
        Me.fldDecRyoFtn02_06.Width = 0.1770833!
        '
        'fldDecRyoFtn03_01
        '
        Me.fldDecRyoFtn03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn03_01.CanGrow = False
        Me.fldDecRyoFtn03_01.Height = 0.1875!
        Me.fldDecRyoFtn03_01.Left = 3.573147!
        Me.fldDecRyoFtn03_01.MultiLine = False
        Me.fldDecRyoFtn03_01.Name = "fldDecRyoFtn03_01"
        Me.fldDecRyoFtn03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtn03_01.Text = Nothing
        Me.fldDecRyoFtn03_01.Top = 5.125788!
        Me.fldDecRyoFtn03_01.Width = 0.1873851!
        '
        'fldDecRyoFtn03_02
        '
        Me.fldDecRyoFtn03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn03_02.CanGrow = False
        Me.fldDecRyoFtn03_02.Height = 0.1875!
        Me.fldDecRyoFtn03_02.Left = 3.75023!
        Me.fldDecRyoFtn03_02.MultiLine = False
        Me.fldDecRyoFtn03_02.Name = "fldDecRyoFtn03_02"
        Me.fldDecRyoFtn03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtn03_02.Text = Nothing
        Me.fldDecRyoFtn03_02.Top = 5.125788!
        Me.fldDecRyoFtn03_02.Width = 0.1770833!
        '
        'fldDecRyoFtn03_03
        '
        Me.fldDecRyoFtn03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn03_03.CanGrow = False
        Me.fldDecRyoFtn03_03.Height = 0.1875!
        Me.fldDecRyoFtn03_03.Left = 3.927313!
        Me.fldDecRyoFtn03_03.MultiLine = False
        Me.fldDecRyoFtn03_03.Name = "fldDecRyoFtn03_03"
        Me.fldDecRyoFtn03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtn03_03.Text = Nothing
        Me.fldDecRyoFtn03_03.Top = 5.125788!
        Me.fldDecRyoFtn03_03.Width = 0.1770833!
        '
        'fldDecRyoFtn03_04
        '
        Me.fldDecRyoFtn03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn03_04.CanGrow = False
        Me.fldDecRyoFtn03_04.Height = 0.1875!
        Me.fldDecRyoFtn03_04.Left = 4.104397!
        Me.fldDecRyoFtn03_04.MultiLine = False
        Me.fldDecRyoFtn03_04.Name = "fldDecRyoFtn03_04"
        Me.fldDecRyoFtn03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtn03_04.Text = Nothing
        Me.fldDecRyoFtn03_04.Top = 5.125788!
        Me.fldDecRyoFtn03_04.Width = 0.1770833!
        '
        'fldDecRyoFtn03_05
        '
        Me.fldDecRyoFtn03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn03_05.CanGrow = False
        Me.fldDecRyoFtn03_05.Height = 0.1875!
        Me.fldDecRyoFtn03_05.Left = 4.28148!
        Me.fldDecRyoFtn03_05.MultiLine = False
        Me.fldDecRyoFtn03_05.Name = "fldDecRyoFtn03_05"
        Me.fldDecRyoFtn03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtn03_05.Text = Nothing
        Me.fldDecRyoFtn03_05.Top = 5.125788!
        Me.fldDecRyoFtn03_05.Width = 0.1770833!
        '
        'fldDecRyoFtn03_06
        '
        Me.fldDecRyoFtn03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn03_06.CanGrow = False
        Me.fldDecRyoFtn03_06.Height = 0.1875!
        Me.fldDecRyoFtn03_06.Left = 4.458563!
        Me.fldDecRyoFtn03_06.MultiLine = False
        Me.fldDecRyoFtn03_06.Name = "fldDecRyoFtn03_06"
        Me.fldDecRyoFtn03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtn03_06.Text = Nothing
        Me.fldDecRyoFtn03_06.Top = 5.125788!
        Me.fldDecRyoFtn03_06.Width = 0.1770833!
        '
        'fldDecRyoFtn04_01
        '
        Me.fldDecRyoFtn04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn04_01.CanGrow = False
        Me.fldDecRyoFtn04_01.Height = 0.1875!
        Me.fldDecRyoFtn04_01.Left = 4.635647!
        Me.fldDecRyoFtn04_01.MultiLine = False
        Me.fldDecRyoFtn04_01.Name = "fldDecRyoFtn04_01"
        Me.fldDecRyoFtn04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtn04_01.Text = Nothing
        Me.fldDecRyoFtn04_01.Top = 5.125788!
        Me.fldDecRyoFtn04_01.Width = 0.1874836!
        '
        'fldDecRyoFtn04_02
        '
        Me.fldDecRyoFtn04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn04_02.CanGrow = False
        Me.fldDecRyoFtn04_02.Height = 0.1875!
        Me.fldDecRyoFtn04_02.Left = 4.81273!
        Me.fldDecRyoFtn04_02.MultiLine = False
        Me.fldDecRyoFtn04_02.Name = "fldDecRyoFtn04_02"
        Me.fldDecRyoFtn04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtn04_02.Text = Nothing
        Me.fldDecRyoFtn04_02.Top = 5.125788!
        Me.fldDecRyoFtn04_02.Width = 0.1770833!
        '
        'fldDecRyoFtn04_03
        '
        Me.fldDecRyoFtn04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn04_03.CanGrow = False
        Me.fldDecRyoFtn04_03.Height = 0.1875!
        Me.fldDecRyoFtn04_03.Left = 4.989813!
        Me.fldDecRyoFtn04_03.MultiLine = False
        Me.fldDecRyoFtn04_03.Name = "fldDecRyoFtn04_03"
        Me.fldDecRyoFtn04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtn04_03.Text = Nothing
        Me.fldDecRyoFtn04_03.Top = 5.125788!
        Me.fldDecRyoFtn04_03.Width = 0.1770833!
        '
        'fldDecRyoFtn04_04
        '
        Me.fldDecRyoFtn04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn04_04.CanGrow = False
        Me.fldDecRyoFtn04_04.Height = 0.1875!
        Me.fldDecRyoFtn04_04.Left = 5.166897!
        Me.fldDecRyoFtn04_04.MultiLine = False
        Me.fldDecRyoFtn04_04.Name = "fldDecRyoFtn04_04"
        Me.fldDecRyoFtn04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtn04_04.Text = Nothing
        Me.fldDecRyoFtn04_04.Top = 5.125788!
        Me.fldDecRyoFtn04_04.Width = 0.1770833!
        '
        'fldDecRyoFtn04_05
        '
        Me.fldDecRyoFtn04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn04_05.CanGrow = False
        Me.fldDecRyoFtn04_05.Height = 0.1875!
        Me.fldDecRyoFtn04_05.Left = 5.34398!
        Me.fldDecRyoFtn04_05.MultiLine = False
        Me.fldDecRyoFtn04_05.Name = "fldDecRyoFtn04_05"
        Me.fldDecRyoFtn04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtn04_05.Text = Nothing
        Me.fldDecRyoFtn04_05.Top = 5.125788!
        Me.fldDecRyoFtn04_05.Width = 0.1770833!
        '
        'fldDecRyoFtn04_06
        '
        Me.fldDecRyoFtn04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn04_06.CanGrow = False
        Me.fldDecRyoFtn04_06.Height = 0.1875!
        Me.fldDecRyoFtn04_06.Left = 5.521063!
        Me.fldDecRyoFtn04_06.MultiLine = False
        Me.fldDecRyoFtn04_06.Name = "fldDecRyoFtn04_06"
        Me.fldDecRyoFtn04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtn04_06.Text = Nothing
        Me.fldDecRyoFtn04_06.Top = 5.125788!
        Me.fldDecRyoFtn04_06.Width = 0.1770833!
        '
        'fldDecRyoFtnSum_01
        '
        Me.fldDecRyoFtnSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtnSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtnSum_01.CanGrow = False
        Me.fldDecRyoFtnSum_01.Height = 0.1875!
        Me.fldDecRyoFtnSum_01.Left = 5.698147!
        Me.fldDecRyoFtnSum_01.MultiLine = False
        Me.fldDecRyoFtnSum_01.Name = "fldDecRyoFtnSum_01"
        Me.fldDecRyoFtnSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtnSum_01.Text = Nothing
        Me.fldDecRyoFtnSum_01.Top = 5.125788!
        Me.fldDecRyoFtnSum_01.Width = 0.1875823!
        '
        'fldDecRyoFtnSum_02
        '
        Me.fldDecRyoFtnSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtnSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtnSum_02.CanGrow = False
        Me.fldDecRyoFtnSum_02.Height = 0.1875!
        Me.fldDecRyoFtnSum_02.Left = 5.87523!
        Me.fldDecRyoFtnSum_02.MultiLine = False
        Me.fldDecRyoFtnSum_02.Name = "fldDecRyoFtnSum_02"
        Me.fldDecRyoFtnSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtnSum_02.Text = Nothing
        Me.fldDecRyoFtnSum_02.Top = 5.125788!
        Me.fldDecRyoFtnSum_02.Width = 0.1770833!
        '
        'fldDecRyoFtnSum_03
        '
        Me.fldDecRyoFtnSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtnSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtnSum_03.CanGrow = False
        Me.fldDecRyoFtnSum_03.Height = 0.1875!
        Me.fldDecRyoFtnSum_03.Left = 6.052313!
        Me.fldDecRyoFtnSum_03.MultiLine = False
        Me.fldDecRyoFtnSum_03.Name = "fldDecRyoFtnSum_03"
        Me.fldDecRyoFtnSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtnSum_03.Text = Nothing
        Me.fldDecRyoFtnSum_03.Top = 5.125788!
        Me.fldDecRyoFtnSum_03.Width = 0.1770833!
        '
        'fldDecRyoFtnSum_04
        '
        Me.fldDecRyoFtnSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtnSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtnSum_04.CanGrow = False
        Me.fldDecRyoFtnSum_04.Height = 0.1875!
        Me.fldDecRyoFtnSum_04.Left = 6.229397!
        Me.fldDecRyoFtnSum_04.MultiLine = False
        Me.fldDecRyoFtnSum_04.Name = "fldDecRyoFtnSum_04"
        Me.fldDecRyoFtnSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtnSum_04.Text = Nothing
        Me.fldDecRyoFtnSum_04.Top = 5.125788!
        Me.fldDecRyoFtnSum_04.Width = 0.1770833!
        '
        'fldDecRyoFtnSum_05
        '
        Me.fldDecRyoFtnSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtnSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtnSum_05.CanGrow = False
        Me.fldDecRyoFtnSum_05.Height = 0.1875!
        Me.fldDecRyoFtnSum_05.Left = 6.40648!
        Me.fldDecRyoFtnSum_05.MultiLine = False
        Me.fldDecRyoFtnSum_05.Name = "fldDecRyoFtnSum_05"
        Me.fldDecRyoFtnSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtnSum_05.Text = Nothing
        Me.fldDecRyoFtnSum_05.Top = 5.125788!
        Me.fldDecRyoFtnSum_05.Width = 0.1770833!
        '
        'fldDecRyoFtnSum_06
        '
        Me.fldDecRyoFtnSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtnSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtnSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtnSum_06.CanGrow = False
        Me.fldDecRyoFtnSum_06.Height = 0.1875!
        Me.fldDecRyoFtnSum_06.Left = 6.583563!
        Me.fldDecRyoFtnSum_06.MultiLine = False
        Me.fldDecRyoFtnSum_06.Name = "fldDecRyoFtnSum_06"
        Me.fldDecRyoFtnSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldDecRyoFtnSum_06.Text = Nothing
        Me.fldDecRyoFtnSum_06.Top = 5.125788!
        Me.fldDecRyoFtnSum_06.Width = 0.1770833!
        '
        'fldRcpKigKyf01_01
        '
        Me.fldRcpKigKyf01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf01_01.CanGrow = False
        Me.fldRcpKigKyf01_01.Height = 0.1875!
        Me.fldRcpKigKyf01_01.Left = 1.448147!
        Me.fldRcpKigKyf01_01.MultiLine = False
        Me.fldRcpKigKyf01_01.Name = "fldRcpKigKyf01_01"
        Me.fldRcpKigKyf01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldRcpKigKyf01_01.Text = Nothing
        Me.fldRcpKigKyf01_01.Top = 5.313288!
        Me.fldRcpKigKyf01_01.Width = 0.1875818!
        '
        'fldRcpKigKyf01_02
        '
        Me.fldRcpKigKyf01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf01_02.CanGrow = False
        Me.fldRcpKigKyf01_02.Height = 0.1875!
        Me.fldRcpKigKyf01_02.Left = 1.625229!
        Me.fldRcpKigKyf01_02.MultiLine = False
        Me.fldRcpKigKyf01_02.Name = "fldRcpKigKyf01_02"
        Me.fldRcpKigKyf01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldRcpKigKyf01_02.Text = Nothing
        Me.fldRcpKigKyf01_02.Top = 5.313288!
        Me.fldRcpKigKyf01_02.Width = 0.1770833!
        '
        'fldRcpKigKyf01_03
        '
        Me.fldRcpKigKyf01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf01_03.CanGrow = False
        Me.fldRcpKigKyf01_03.Height = 0.1875!
        Me.fldRcpKigKyf01_03.Left = 1.802312!
        Me.fldRcpKigKyf01_03.MultiLine = False
        Me.fldRcpKigKyf01_03.Name = "fldRcpKigKyf01_03"
        Me.fldRcpKigKyf01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldRcpKigKyf01_03.Text = Nothing
        Me.fldRcpKigKyf01_03.Top = 5.313288!
        Me.fldRcpKigKyf01_03.Width = 0.1770833!
        '
        'fldRcpKigKyf01_04
        '
        Me.fldRcpKigKyf01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf01_04.CanGrow = False
        Me.fldRcpKigKyf01_04.Height = 0.1875!
        Me.fldRcpKigKyf01_04.Left = 1.979397!
        Me.fldRcpKigKyf01_04.MultiLine = False
        Me.fldRcpKigKyf01_04.Name = "fldRcpKigKyf01_04"
        Me.fldRcpKigKyf01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldRcpKigKyf01_04.Text = Nothing
        Me.fldRcpKigKyf01_04.Top = 5.313288!
        Me.fldRcpKigKyf01_04.Width = 0.1770833!
        '
        'fldRcpKigKyf01_05
        '
        Me.fldRcpKigKyf01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf01_05.CanGrow = False
        Me.fldRcpKigKyf01_05.Height = 0.1875!
        Me.fldRcpKigKyf01_05.Left = 2.15648!
        Me.fldRcpKigKyf01_05.MultiLine = False
        Me.fldRcpKigKyf01_05.Name = "fldRcpKigKyf01_05"
        Me.fldRcpKigKyf01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldRcpKigKyf01_05.Text = Nothing
        Me.fldRcpKigKyf01_05.Top = 5.313288!
        Me.fldRcpKigKyf01_05.Width = 0.1770833!
        '
        'fldRcpKigKyf01_06
        '
        Me.fldRcpKigKyf01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf01_06.CanGrow = False
        Me.fldRcpKigKyf01_06.Height = 0.1875!
        Me.fldRcpKigKyf01_06.Left = 2.333563!
        Me.fldRcpKigKyf01_06.MultiLine = False
        Me.fldRcpKigKyf01_06.Name = "fldRcpKigKyf01_06"
        Me.fldRcpKigKyf01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldRcpKigKyf01_06.Text = Nothing
        Me.fldRcpKigKyf01_06.Top = 5.313288!
        Me.fldRcpKigKyf01_06.Width = 0.1770833!
        '
        'fldRcpKigKyf02_01
        '
        Me.fldRcpKigKyf02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    End Sub

End Class
