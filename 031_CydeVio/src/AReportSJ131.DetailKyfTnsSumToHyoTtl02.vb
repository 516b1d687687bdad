Partial Public Class AReportSJ131
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "ActiveReport デザイナで生成されたコード"

    'メモ: 以下のプロシージャは ActiveReport デザイナで必要です。
    'ActiveReport デザイナを使用して変更できます。	
    'コード エディタを使用しないでください。

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Me.fldKyfTnsSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_01.CanGrow = False
        Me.fldKyfTnsSum_01.Height = 0.1875!
        Me.fldKyfTnsSum_01.Left = 3.573245!
        Me.fldKyfTnsSum_01.MultiLine = False
        Me.fldKyfTnsSum_01.Name = "fldKyfTnsSum_01"
        Me.fldKyfTnsSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTnsSum_01.Text = Nothing
        Me.fldKyfTnsSum_01.Top = 3.979134!
        Me.fldKyfTnsSum_01.Width = 0.1873851!
        '
        'fldKyfTnsSum_02
        '
        Me.fldKyfTnsSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_02.CanGrow = False
        Me.fldKyfTnsSum_02.Height = 0.1875!
        Me.fldKyfTnsSum_02.Left = 3.750328!
        Me.fldKyfTnsSum_02.MultiLine = False
        Me.fldKyfTnsSum_02.Name = "fldKyfTnsSum_02"
        Me.fldKyfTnsSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTnsSum_02.Text = Nothing
        Me.fldKyfTnsSum_02.Top = 3.979134!
        Me.fldKyfTnsSum_02.Width = 0.1770833!
        '
        'fldKyfTnsSum_03
        '
        Me.fldKyfTnsSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_03.CanGrow = False
        Me.fldKyfTnsSum_03.Height = 0.1875!
        Me.fldKyfTnsSum_03.Left = 3.927412!
        Me.fldKyfTnsSum_03.MultiLine = False
        Me.fldKyfTnsSum_03.Name = "fldKyfTnsSum_03"
        Me.fldKyfTnsSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfTnsSum_03.Text = Nothing
        Me.fldKyfTnsSum_03.Top = 3.979134!
        Me.fldKyfTnsSum_03.Width = 0.1770833!
        '
        'fldKyfTnsSum_04
        '
        Me.fldKyfTnsSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_04.CanGrow = False
        Me.fldKyfTnsSum_04.Height = 0.1875!
        Me.fldKyfTnsSum_04.Left = 4.104495!
        Me.fldKyfTnsSum_04.MultiLine = False
        Me.fldKyfTnsSum_04.Name = "fldKyfTnsSum_04"
        Me.fldKyfTnsSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfTnsSum_04.Text = Nothing
        Me.fldKyfTnsSum_04.Top = 3.979134!
        Me.fldKyfTnsSum_04.Width = 0.1770833!
        '
        'fldKyfTnsSum_05
        '
        Me.fldKyfTnsSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_05.CanGrow = False
        Me.fldKyfTnsSum_05.Height = 0.1875!
        Me.fldKyfTnsSum_05.Left = 4.281579!
        Me.fldKyfTnsSum_05.MultiLine = False
        Me.fldKyfTnsSum_05.Name = "fldKyfTnsSum_05"
        Me.fldKyfTnsSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfTnsSum_05.Text = Nothing
        Me.fldKyfTnsSum_05.Top = 3.979134!
        Me.fldKyfTnsSum_05.Width = 0.1770833!
        '
        'fldKyfTnsSum_06
        '
        Me.fldKyfTnsSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfTnsSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_06.CanGrow = False
        Me.fldKyfTnsSum_06.Height = 0.1875!
        Me.fldKyfTnsSum_06.Left = 4.458661!
        Me.fldKyfTnsSum_06.MultiLine = False
        Me.fldKyfTnsSum_06.Name = "fldKyfTnsSum_06"
        Me.fldKyfTnsSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfTnsSum_06.Text = Nothing
        Me.fldKyfTnsSum_06.Top = 3.979134!
        Me.fldKyfTnsSum_06.Width = 0.1770833!
        '
        'Label132
        '
        Me.Label132.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label132.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label132.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label132.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label132.Height = 0.1875!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 0.3961614!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label132.Text = "単位数単価"
        Me.Label132.Top = 4.166634!
        Me.Label132.Width = 1.052083!
        '
        'fldTanTnk01_01
        '
        Me.fldTanTnk01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTanTnk01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk01_01.CanGrow = False
        Me.fldTanTnk01_01.Height = 0.1875!
        Me.fldTanTnk01_01.Left = 1.448246!
        Me.fldTanTnk01_01.MultiLine = False
        Me.fldTanTnk01_01.Name = "fldTanTnk01_01"
        Me.fldTanTnk01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldTanTnk01_01.Text = Nothing
        Me.fldTanTnk01_01.Top = 4.166634!
        Me.fldTanTnk01_01.Width = 0.1875817!
        '
        'fldTanTnk01_02
        '
        Me.fldTanTnk01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk01_02.CanGrow = False
        Me.fldTanTnk01_02.Height = 0.1875!
        Me.fldTanTnk01_02.Left = 1.625328!
        Me.fldTanTnk01_02.MultiLine = False
        Me.fldTanTnk01_02.Name = "fldTanTnk01_02"
        Me.fldTanTnk01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldTanTnk01_02.Text = Nothing
        Me.fldTanTnk01_02.Top = 4.166634!
        Me.fldTanTnk01_02.Width = 0.1770833!
        '
        'fldTanTnk01_03
        '
        Me.fldTanTnk01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk01_03.CanGrow = False
        Me.fldTanTnk01_03.Height = 0.1875!
        Me.fldTanTnk01_03.Left = 1.802411!
        Me.fldTanTnk01_03.MultiLine = False
        Me.fldTanTnk01_03.Name = "fldTanTnk01_03"
        Me.fldTanTnk01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldTanTnk01_03.Text = Nothing
        Me.fldTanTnk01_03.Top = 4.166634!
        Me.fldTanTnk01_03.Width = 0.1770833!
        '
        'fldTanTnk01_04
        '
        Me.fldTanTnk01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk01_04.CanGrow = False
        Me.fldTanTnk01_04.Height = 0.1875!
        Me.fldTanTnk01_04.Left = 1.979496!
        Me.fldTanTnk01_04.MultiLine = False
        Me.fldTanTnk01_04.Name = "fldTanTnk01_04"
        Me.fldTanTnk01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldTanTnk01_04.Text = Nothing
        Me.fldTanTnk01_04.Top = 4.166634!
        Me.fldTanTnk01_04.Width = 0.1770833!
        '
        'Label133
        '
        Me.Label133.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label133.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label133.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label133.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label133.Height = 0.1875!
        Me.Label133.HyperLink = Nothing
        Me.Label133.Left = 2.156578!
        Me.Label133.Name = "Label133"
        Me.Label133.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label133.Text = "円/単位"
        Me.Label133.Top = 4.166634!
        Me.Label133.Width = 0.3541667!
        '
        'fldTanTnk02_01
        '
        Me.fldTanTnk02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTanTnk02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk02_01.CanGrow = False
        Me.fldTanTnk02_01.Height = 0.1875!
        Me.fldTanTnk02_01.Left = 2.510746!
        Me.fldTanTnk02_01.MultiLine = False
        Me.fldTanTnk02_01.Name = "fldTanTnk02_01"
        Me.fldTanTnk02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldTanTnk02_01.Text = Nothing
        Me.fldTanTnk02_01.Top = 4.166634!
        Me.fldTanTnk02_01.Width = 0.1876803!
        '
        'fldTanTnk02_02
        '
        Me.fldTanTnk02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk02_02.CanGrow = False
        Me.fldTanTnk02_02.Height = 0.1875!
        Me.fldTanTnk02_02.Left = 2.687828!
        Me.fldTanTnk02_02.MultiLine = False
        Me.fldTanTnk02_02.Name = "fldTanTnk02_02"
        Me.fldTanTnk02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldTanTnk02_02.Text = Nothing
        Me.fldTanTnk02_02.Top = 4.166634!
        Me.fldTanTnk02_02.Width = 0.1770833!
        '
        'fldTanTnk02_03
        '
        Me.fldTanTnk02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk02_03.CanGrow = False
        Me.fldTanTnk02_03.Height = 0.1875!
        Me.fldTanTnk02_03.Left = 2.864912!
        Me.fldTanTnk02_03.MultiLine = False
        Me.fldTanTnk02_03.Name = "fldTanTnk02_03"
        Me.fldTanTnk02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldTanTnk02_03.Text = Nothing
        Me.fldTanTnk02_03.Top = 4.166634!
        Me.fldTanTnk02_03.Width = 0.1770833!
        '
        'fldTanTnk02_04
        '
        Me.fldTanTnk02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk02_04.CanGrow = False
        Me.fldTanTnk02_04.Height = 0.1875!
        Me.fldTanTnk02_04.Left = 3.041995!
        Me.fldTanTnk02_04.MultiLine = False
        Me.fldTanTnk02_04.Name = "fldTanTnk02_04"
        Me.fldTanTnk02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldTanTnk02_04.Text = Nothing
        Me.fldTanTnk02_04.Top = 4.166634!
        Me.fldTanTnk02_04.Width = 0.1770833!
        '
        'Label134
        '
        Me.Label134.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label134.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label134.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label134.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label134.Height = 0.1875!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 3.219078!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label134.Text = "円/単位"
        Me.Label134.Top = 4.166634!
        Me.Label134.Width = 0.3541667!
        '
        'Label137
        '
        Me.Label137.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label137.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label137.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label137.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label137.Height = 0.1875!
        Me.Label137.HyperLink = Nothing
        Me.Label137.Left = 3.573245!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label137.Text = Nothing
        Me.Label137.Top = 4.166634!
        Me.Label137.Width = 0.1770833!
        '
        'Line6
        '
        Me.Line6.Height = 0.1875!
        Me.Line6.Left = 3.573245!
        Me.Line6.LineWeight = 2.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 4.166634!
        Me.Line6.Width = 0.177083!
        Me.Line6.X1 = 3.750328!
        Me.Line6.X2 = 3.573245!
        Me.Line6.Y1 = 4.166634!
        Me.Line6.Y2 = 4.354134!
        '
        'Label138
        '
        Me.Label138.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label138.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label138.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label138.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label138.Height = 0.1875!
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = 3.750328!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label138.Text = Nothing
        Me.Label138.Top = 4.166634!
        Me.Label138.Width = 0.1770833!
        '
        'Line7
        '
        Me.Line7.Height = 0.1875!
        Me.Line7.Left = 3.750328!
        Me.Line7.LineWeight = 2.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 4.166634!
        Me.Line7.Width = 0.177084!
        Me.Line7.X1 = 3.927412!
        Me.Line7.X2 = 3.750328!
        Me.Line7.Y1 = 4.166634!
        Me.Line7.Y2 = 4.354134!
        '
        'Label139
        '
        Me.Label139.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label139.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label139.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label139.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label139.Height = 0.1875!
        Me.Label139.HyperLink = Nothing
        Me.Label139.Left = 3.927412!
        Me.Label139.Name = "Label139"
        Me.Label139.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label139.Text = Nothing
        Me.Label139.Top = 4.166634!
        Me.Label139.Width = 0.1770833!
        '
        'Line8
        '
        Me.Line8.Height = 0.1875!
        Me.Line8.Left = 3.927412!
        Me.Line8.LineWeight = 2.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 4.166634!
        Me.Line8.Width = 0.177083!
        Me.Line8.X1 = 4.104495!
        Me.Line8.X2 = 3.927412!
        Me.Line8.Y1 = 4.166634!
        Me.Line8.Y2 = 4.354134!
        '
        'Label140
        '
        Me.Label140.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label140.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label140.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label140.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label140.Height = 0.1875!
        Me.Label140.HyperLink = Nothing
        Me.Label140.Left = 4.104495!
        Me.Label140.Name = "Label140"
        Me.Label140.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label140.Text = Nothing
        Me.Label140.Top = 4.166634!
        Me.Label140.Width = 0.1770833!
        '
        'Line9
        '
        Me.Line9.Height = 0.1875!
        Me.Line9.Left = 4.104495!
        Me.Line9.LineWeight = 2.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 4.166634!
        Me.Line9.Width = 0.177084!
        Me.Line9.X1 = 4.281579!
        Me.Line9.X2 = 4.104495!
        Me.Line9.Y1 = 4.166634!
        Me.Line9.Y2 = 4.354134!
        '
        'Label141
        '
        Me.Label141.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label141.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label141.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label141.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label141.Height = 0.1875!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 4.281579!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label141.Text = Nothing
        Me.Label141.Top = 4.166634!
        Me.Label141.Width = 0.1770833!
        '
        'Line10
        '
        Me.Line10.Height = 0.1875!
        Me.Line10.Left = 4.281579!
        Me.Line10.LineWeight = 2.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 4.166634!
        Me.Line10.Width = 0.1770821!
        Me.Line10.X1 = 4.458661!
        Me.Line10.X2 = 4.281579!
        Me.Line10.Y1 = 4.166634!
        Me.Line10.Y2 = 4.354134!
        '
        'Label142
        '
        Me.Label142.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label142.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label142.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label142.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label142.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label142.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label142.Height = 0.1875!
        Me.Label142.HyperLink = Nothing
        Me.Label142.Left = 4.458661!
        Me.Label142.Name = "Label142"
        Me.Label142.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label142.Text = Nothing
        Me.Label142.Top = 4.166634!
        Me.Label142.Width = 0.1770833!
        '
        'Line11
        '
        Me.Line11.Height = 0.1875!
        Me.Line11.Left = 4.458661!
        Me.Line11.LineWeight = 2.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 4.166634!
        Me.Line11.Width = 0.177084!
        Me.Line11.X1 = 4.635745!
        Me.Line11.X2 = 4.458661!
        Me.Line11.Y1 = 4.166634!
        Me.Line11.Y2 = 4.354134!
        '
        'Label143
        '
        Me.Label143.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label143.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label143.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label143.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Height = 0.1875!
        Me.Label143.HyperLink = Nothing
        Me.Label143.Left = 0.3961614!
        Me.Label143.Name = "Label143"
        Me.Label143.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label143.Text = "給付率"
        Me.Label143.Top = 4.354134!
        Me.Label143.Width = 1.052083!
        '
        'fldKyfRtu01_01
        '
        Me.fldKyfRtu01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRtu01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfRtu01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRtu01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRtu01_01.CanGrow = False
        Me.fldKyfRtu01_01.Height = 0.1875!
        Me.fldKyfRtu01_01.Left = 1.448246!
        Me.fldKyfRtu01_01.MultiLine = False
        Me.fldKyfRtu01_01.Name = "fldKyfRtu01_01"
        Me.fldKyfRtu01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfRtu01_01.Text = Nothing
        Me.fldKyfRtu01_01.Top = 4.354134!
        Me.fldKyfRtu01_01.Width = 0.1875817!
        '
        'fldKyfRtu01_02
        '
        Me.fldKyfRtu01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRtu01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRtu01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRtu01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRtu01_02.CanGrow = False
        Me.fldKyfRtu01_02.Height = 0.1875!
        Me.fldKyfRtu01_02.Left = 1.625328!
        Me.fldKyfRtu01_02.MultiLine = False
        Me.fldKyfRtu01_02.Name = "fldKyfRtu01_02"
        Me.fldKyfRtu01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfRtu01_02.Text = Nothing
        Me.fldKyfRtu01_02.Top = 4.354134!
        Me.fldKyfRtu01_02.Width = 0.1770833!
        '
        'fldKyfRtu01_03
        '
        Me.fldKyfRtu01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRtu01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRtu01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRtu01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRtu01_03.CanGrow = False
        Me.fldKyfRtu01_03.Height = 0.1875!
        Me.fldKyfRtu01_03.Left = 1.802411!
        Me.fldKyfRtu01_03.MultiLine = False
        Me.fldKyfRtu01_03.Name = "fldKyfRtu01_03"
        Me.fldKyfRtu01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfRtu01_03.Text = Nothing
        Me.fldKyfRtu01_03.Top = 4.354134!
        Me.fldKyfRtu01_03.Width = 0.1770833!
        '
        'Line12
        '
        Me.Line12.Height = 0.1875!
        Me.Line12.Left = 3.573245!
        Me.Line12.LineWeight = 2.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 4.354134!
        Me.Line12.Width = 0.177083!
        Me.Line12.X1 = 3.750328!
        Me.Line12.X2 = 3.573245!
        Me.Line12.Y1 = 4.354134!
        Me.Line12.Y2 = 4.541634!
        '
        'Line13
        '
        Me.Line13.Height = 0.1875!
        Me.Line13.Left = 3.750328!
        Me.Line13.LineWeight = 2.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 4.354134!
        Me.Line13.Width = 0.177084!
        Me.Line13.X1 = 3.927412!
        Me.Line13.X2 = 3.750328!
        Me.Line13.Y1 = 4.354134!
        Me.Line13.Y2 = 4.541634!
        '
        'Line14
        '
        Me.Line14.Height = 0.1875!
        Me.Line14.Left = 3.927412!
        Me.Line14.LineWeight = 2.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 4.354134!
        Me.Line14.Width = 0.177083!
        Me.Line14.X1 = 4.104495!
        Me.Line14.X2 = 3.927412!
        Me.Line14.Y1 = 4.354134!
        Me.Line14.Y2 = 4.541634!
        '
        'Line15
        '
        Me.Line15.Height = 0.1875!
        Me.Line15.Left = 4.104495!
        Me.Line15.LineWeight = 2.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 4.354134!
        Me.Line15.Width = 0.177084!
        Me.Line15.X1 = 4.281579!
        Me.Line15.X2 = 4.104495!
        Me.Line15.Y1 = 4.354134!
        Me.Line15.Y2 = 4.541634!
        '
        'Line16
        '
        Me.Line16.Height = 0.1875!
        Me.Line16.Left = 4.281579!
        Me.Line16.LineWeight = 2.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 4.354134!
        Me.Line16.Width = 0.1770821!
        Me.Line16.X1 = 4.458661!
        Me.Line16.X2 = 4.281579!
        Me.Line16.Y1 = 4.354134!
        Me.Line16.Y2 = 4.541634!
        '
        'Line17
        '
        Me.Line17.Height = 0.1875!
        Me.Line17.Left = 4.458661!
        Me.Line17.LineWeight = 2.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 4.354134!
        Me.Line17.Width = 0.177084!
        Me.Line17.X1 = 4.635745!
        Me.Line17.X2 = 4.458661!
        Me.Line17.Y1 = 4.354134!
        Me.Line17.Y2 = 4.541634!
        '
        'Label150
        '
        Me.Label150.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label150.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label150.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Height = 0.1875!
        Me.Label150.HyperLink = Nothing
        Me.Label150.Left = 1.979496!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label150.Text = "／１００"
        Me.Label150.Top = 4.354134!
        Me.Label150.Width = 0.53125!
        '
        'fldKyfRtu02_01
        '
        Me.fldKyfRtu02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRtu02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfRtu02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRtu02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRtu02_01.CanGrow = False
        Me.fldKyfRtu02_01.Height = 0.1875!
        Me.fldKyfRtu02_01.Left = 2.510746!
        Me.fldKyfRtu02_01.MultiLine = False
        Me.fldKyfRtu02_01.Name = "fldKyfRtu02_01"
        Me.fldKyfRtu02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfRtu02_01.Text = Nothing
        Me.fldKyfRtu02_01.Top = 4.354134!
        Me.fldKyfRtu02_01.Width = 0.1876803!
        '
        'fldKyfRtu02_02
        '
        Me.fldKyfRtu02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRtu02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRtu02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRtu02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRtu02_02.CanGrow = False
        Me.fldKyfRtu02_02.Height = 0.1875!
        Me.fldKyfRtu02_02.Left = 2.687828!
        Me.fldKyfRtu02_02.MultiLine = False
        Me.fldKyfRtu02_02.Name = "fldKyfRtu02_02"
        Me.fldKyfRtu02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfRtu02_02.Text = Nothing
        Me.fldKyfRtu02_02.Top = 4.354134!
        Me.fldKyfRtu02_02.Width = 0.1770833!
        '
        'fldKyfRtu02_03
        '
        Me.fldKyfRtu02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRtu02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRtu02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRtu02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRtu02_03.CanGrow = False
        Me.fldKyfRtu02_03.Height = 0.1875!
        Me.fldKyfRtu02_03.Left = 2.864912!
        Me.fldKyfRtu02_03.MultiLine = False
        Me.fldKyfRtu02_03.Name = "fldKyfRtu02_03"
        Me.fldKyfRtu02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldKyfRtu02_03.Text = Nothing
        Me.fldKyfRtu02_03.Top = 4.354134!
        Me.fldKyfRtu02_03.Width = 0.1770833!
        '
        'Label151
        '
        Me.Label151.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label151.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label151.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label151.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label151.Height = 0.1875!
        Me.Label151.HyperLink = Nothing
        Me.Label151.Left = 3.041995!
        Me.Label151.Name = "Label151"
        Me.Label151.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label151.Text = "／１００"
        Me.Label151.Top = 4.354134!
        Me.Label151.Width = 0.53125!
        '
        'Label154
        '
        Me.Label154.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label154.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label154.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label154.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label154.Height = 0.1875!
        Me.Label154.HyperLink = Nothing
        Me.Label154.Left = 0.3961614!
        Me.Label154.Name = "Label154"
        Me.Label154.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label154.Text = "総費用額"
        Me.Label154.Top = 4.541634!
        Me.Label154.Width = 1.052083!
        '
        'fldHyoTtl01_01
        '
        Me.fldHyoTtl01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHyoTtl01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl01_01.CanGrow = False
        Me.fldHyoTtl01_01.Height = 0.1875!
        Me.fldHyoTtl01_01.Left = 1.448246!
        Me.fldHyoTtl01_01.MultiLine = False
        Me.fldHyoTtl01_01.Name = "fldHyoTtl01_01"
        Me.fldHyoTtl01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldHyoTtl01_01.Text = "99"
        Me.fldHyoTtl01_01.Top = 4.541634!
        Me.fldHyoTtl01_01.Width = 0.1875817!
        '
        'fldHyoTtl01_02
        '
        Me.fldHyoTtl01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl01_02.CanGrow = False
        Me.fldHyoTtl01_02.Height = 0.1875!
        Me.fldHyoTtl01_02.Left = 1.625328!
        Me.fldHyoTtl01_02.MultiLine = False
        Me.fldHyoTtl01_02.Name = "fldHyoTtl01_02"
        Me.fldHyoTtl01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldHyoTtl01_02.Text = Nothing
        Me.fldHyoTtl01_02.Top = 4.541634!
        Me.fldHyoTtl01_02.Width = 0.1770833!
        '
        'fldHyoTtl01_03
        '
        Me.fldHyoTtl01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl01_03.CanGrow = False
        Me.fldHyoTtl01_03.Height = 0.1875!
        Me.fldHyoTtl01_03.Left = 1.802411!
        Me.fldHyoTtl01_03.MultiLine = False
        Me.fldHyoTtl01_03.Name = "fldHyoTtl01_03"
        Me.fldHyoTtl01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldHyoTtl01_03.Text = Nothing
        Me.fldHyoTtl01_03.Top = 4.541634!
        Me.fldHyoTtl01_03.Width = 0.1770833!
        '
        'fldHyoTtl01_04
        '
        Me.fldHyoTtl01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl01_04.CanGrow = False
        Me.fldHyoTtl01_04.Height = 0.1875!
        Me.fldHyoTtl01_04.Left = 1.979496!
        Me.fldHyoTtl01_04.MultiLine = False
        Me.fldHyoTtl01_04.Name = "fldHyoTtl01_04"
        Me.fldHyoTtl01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldHyoTtl01_04.Text = Nothing
        Me.fldHyoTtl01_04.Top = 4.541634!
        Me.fldHyoTtl01_04.Width = 0.1770833!
        '
        'fldHyoTtl01_05
        '
        Me.fldHyoTtl01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl01_05.CanGrow = False
        Me.fldHyoTtl01_05.Height = 0.1875!
        Me.fldHyoTtl01_05.Left = 2.156578!
        Me.fldHyoTtl01_05.MultiLine = False
        Me.fldHyoTtl01_05.Name = "fldHyoTtl01_05"
        Me.fldHyoTtl01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldHyoTtl01_05.Text = Nothing
        Me.fldHyoTtl01_05.Top = 4.541634!
        Me.fldHyoTtl01_05.Width = 0.1770833!
        '
        'fldHyoTtl01_06
        '
        Me.fldHyoTtl01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl01_06.CanGrow = False
        Me.fldHyoTtl01_06.Height = 0.1875!
        Me.fldHyoTtl01_06.Left = 2.333662!
        Me.fldHyoTtl01_06.MultiLine = False
        Me.fldHyoTtl01_06.Name = "fldHyoTtl01_06"
        Me.fldHyoTtl01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldHyoTtl01_06.Text = Nothing
        Me.fldHyoTtl01_06.Top = 4.541634!
        Me.fldHyoTtl01_06.Width = 0.1770833!
        '
        'fldHyoTtl02_01
        '
        Me.fldHyoTtl02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHyoTtl02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl02_01.CanGrow = False
        Me.fldHyoTtl02_01.Height = 0.1875!
        Me.fldHyoTtl02_01.Left = 2.510746!
        Me.fldHyoTtl02_01.MultiLine = False
        Me.fldHyoTtl02_01.Name = "fldHyoTtl02_01"
        Me.fldHyoTtl02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldHyoTtl02_01.Text = "99"
        Me.fldHyoTtl02_01.Top = 4.541634!
        Me.fldHyoTtl02_01.Width = 0.1876803!
        '
        'fldHyoTtl02_02
        '
        Me.fldHyoTtl02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl02_02.CanGrow = False
        Me.fldHyoTtl02_02.Height = 0.1875!
        Me.fldHyoTtl02_02.Left = 2.687828!
        Me.fldHyoTtl02_02.MultiLine = False
        Me.fldHyoTtl02_02.Name = "fldHyoTtl02_02"
        Me.fldHyoTtl02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
            "t: 1"
        Me.fldHyoTtl02_02.Text = Nothing
        Me.fldHyoTtl02_02.Top = 4.541634!
        Me.fldHyoTtl02_02.Width = 0.1770833!
        '
        'fldHyoTtl02_03
        '
        Me.fldHyoTtl02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid

    End Sub

#End Region

End Class
