Partial Public Class AReportChiikiMeisai
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.Label148.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label148.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label148.Height = 0.1875!
        Me.Label148.HyperLink = Nothing
        Me.Label148.Left = 6.406971!
        Me.Label148.Name = "Label148"
        Me.Label148.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label148.Text = Nothing
        Me.Label148.Top = 4.092126!
        Me.Label148.Width = 0.1770833!
        '
        'Label149
        '
        Me.Label149.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label149.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label149.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label149.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label149.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label149.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label149.Height = 0.1875!
        Me.Label149.HyperLink = Nothing
        Me.Label149.Left = 6.584054!
        Me.Label149.Name = "Label149"
        Me.Label149.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label149.Text = Nothing
        Me.Label149.Top = 4.092126!
        Me.Label149.Width = 0.1770833!
        '
        'Label154
        '
        Me.Label154.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label154.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label154.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label154.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label154.Height = 0.1875!
        Me.Label154.HyperLink = Nothing
        Me.Label154.Left = 0.3965552!
        Me.Label154.Name = "Label154"
        Me.Label154.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middl" & _
            "e"
        Me.Label154.Text = "総費用額"
        Me.Label154.Top = 4.279626!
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
        Me.fldHyoTtl01_01.Left = 1.448639!
        Me.fldHyoTtl01_01.MultiLine = False
        Me.fldHyoTtl01_01.Name = "fldHyoTtl01_01"
        Me.fldHyoTtl01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtl01_01.Text = "99"
        Me.fldHyoTtl01_01.Top = 4.279626!
        Me.fldHyoTtl01_01.Width = 0.1875816!
        '
        'fldHyoTtl01_02
        '
        Me.fldHyoTtl01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl01_02.CanGrow = False
        Me.fldHyoTtl01_02.Height = 0.1875!
        Me.fldHyoTtl01_02.Left = 1.625722!
        Me.fldHyoTtl01_02.MultiLine = False
        Me.fldHyoTtl01_02.Name = "fldHyoTtl01_02"
        Me.fldHyoTtl01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtl01_02.Text = Nothing
        Me.fldHyoTtl01_02.Top = 4.279626!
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
        Me.fldHyoTtl01_03.Left = 1.802805!
        Me.fldHyoTtl01_03.MultiLine = False
        Me.fldHyoTtl01_03.Name = "fldHyoTtl01_03"
        Me.fldHyoTtl01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtl01_03.Text = Nothing
        Me.fldHyoTtl01_03.Top = 4.279626!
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
        Me.fldHyoTtl01_04.Left = 1.979889!
        Me.fldHyoTtl01_04.MultiLine = False
        Me.fldHyoTtl01_04.Name = "fldHyoTtl01_04"
        Me.fldHyoTtl01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtl01_04.Text = Nothing
        Me.fldHyoTtl01_04.Top = 4.279626!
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
        Me.fldHyoTtl01_05.Left = 2.156972!
        Me.fldHyoTtl01_05.MultiLine = False
        Me.fldHyoTtl01_05.Name = "fldHyoTtl01_05"
        Me.fldHyoTtl01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtl01_05.Text = Nothing
        Me.fldHyoTtl01_05.Top = 4.279626!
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
        Me.fldHyoTtl01_06.Left = 2.334055!
        Me.fldHyoTtl01_06.MultiLine = False
        Me.fldHyoTtl01_06.Name = "fldHyoTtl01_06"
        Me.fldHyoTtl01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtl01_06.Text = Nothing
        Me.fldHyoTtl01_06.Top = 4.279626!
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
        Me.fldHyoTtl02_01.Left = 2.511139!
        Me.fldHyoTtl02_01.MultiLine = False
        Me.fldHyoTtl02_01.Name = "fldHyoTtl02_01"
        Me.fldHyoTtl02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtl02_01.Text = "99"
        Me.fldHyoTtl02_01.Top = 4.279626!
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
        Me.fldHyoTtl02_02.Left = 2.688222!
        Me.fldHyoTtl02_02.MultiLine = False
        Me.fldHyoTtl02_02.Name = "fldHyoTtl02_02"
        Me.fldHyoTtl02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtl02_02.Text = Nothing
        Me.fldHyoTtl02_02.Top = 4.279626!
        Me.fldHyoTtl02_02.Width = 0.1770833!
        '
        'fldHyoTtl02_03
        '
        Me.fldHyoTtl02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl02_03.CanGrow = False
        Me.fldHyoTtl02_03.Height = 0.1875!
        Me.fldHyoTtl02_03.Left = 2.865305!
        Me.fldHyoTtl02_03.MultiLine = False
        Me.fldHyoTtl02_03.Name = "fldHyoTtl02_03"
        Me.fldHyoTtl02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtl02_03.Text = Nothing
        Me.fldHyoTtl02_03.Top = 4.279626!
        Me.fldHyoTtl02_03.Width = 0.1770833!
        '
        'fldHyoTtl02_04
        '
        Me.fldHyoTtl02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl02_04.CanGrow = False
        Me.fldHyoTtl02_04.Height = 0.1875!
        Me.fldHyoTtl02_04.Left = 3.042389!
        Me.fldHyoTtl02_04.MultiLine = False
        Me.fldHyoTtl02_04.Name = "fldHyoTtl02_04"
        Me.fldHyoTtl02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtl02_04.Text = Nothing
        Me.fldHyoTtl02_04.Top = 4.279626!
        Me.fldHyoTtl02_04.Width = 0.1770833!
        '
        'fldHyoTtl02_05
        '
        Me.fldHyoTtl02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl02_05.CanGrow = False
        Me.fldHyoTtl02_05.Height = 0.1875!
        Me.fldHyoTtl02_05.Left = 3.219472!
        Me.fldHyoTtl02_05.MultiLine = False
        Me.fldHyoTtl02_05.Name = "fldHyoTtl02_05"
        Me.fldHyoTtl02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtl02_05.Text = Nothing
        Me.fldHyoTtl02_05.Top = 4.279626!
        Me.fldHyoTtl02_05.Width = 0.1770833!
        '
        'fldHyoTtl02_06
        '
        Me.fldHyoTtl02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl02_06.CanGrow = False
        Me.fldHyoTtl02_06.Height = 0.1875!
        Me.fldHyoTtl02_06.Left = 3.396555!
        Me.fldHyoTtl02_06.MultiLine = False
        Me.fldHyoTtl02_06.Name = "fldHyoTtl02_06"
        Me.fldHyoTtl02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtl02_06.Text = Nothing
        Me.fldHyoTtl02_06.Top = 4.279626!
        Me.fldHyoTtl02_06.Width = 0.1770833!
        '
        'fldHyoTtl03_01
        '
        Me.fldHyoTtl03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHyoTtl03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl03_01.CanGrow = False
        Me.fldHyoTtl03_01.Height = 0.1875!
        Me.fldHyoTtl03_01.Left = 3.573639!
        Me.fldHyoTtl03_01.MultiLine = False
        Me.fldHyoTtl03_01.Name = "fldHyoTtl03_01"
        Me.fldHyoTtl03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtl03_01.Text = "99"
        Me.fldHyoTtl03_01.Top = 4.279626!
        Me.fldHyoTtl03_01.Width = 0.1873851!
        '
        'fldHyoTtl03_02
        '
        Me.fldHyoTtl03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl03_02.CanGrow = False
        Me.fldHyoTtl03_02.Height = 0.1875!
        Me.fldHyoTtl03_02.Left = 3.750722!
        Me.fldHyoTtl03_02.MultiLine = False
        Me.fldHyoTtl03_02.Name = "fldHyoTtl03_02"
        Me.fldHyoTtl03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtl03_02.Text = Nothing
        Me.fldHyoTtl03_02.Top = 4.279626!
        Me.fldHyoTtl03_02.Width = 0.1770833!
        '
        'fldHyoTtl03_03
        '
        Me.fldHyoTtl03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl03_03.CanGrow = False
        Me.fldHyoTtl03_03.Height = 0.1875!
        Me.fldHyoTtl03_03.Left = 3.927805!
        Me.fldHyoTtl03_03.MultiLine = False
        Me.fldHyoTtl03_03.Name = "fldHyoTtl03_03"
        Me.fldHyoTtl03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtl03_03.Text = Nothing
        Me.fldHyoTtl03_03.Top = 4.279626!
        Me.fldHyoTtl03_03.Width = 0.1770833!
        '
        'fldHyoTtl03_04
        '
        Me.fldHyoTtl03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl03_04.CanGrow = False
        Me.fldHyoTtl03_04.Height = 0.1875!
        Me.fldHyoTtl03_04.Left = 4.104888!
        Me.fldHyoTtl03_04.MultiLine = False
        Me.fldHyoTtl03_04.Name = "fldHyoTtl03_04"
        Me.fldHyoTtl03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtl03_04.Text = Nothing
        Me.fldHyoTtl03_04.Top = 4.279626!
        Me.fldHyoTtl03_04.Width = 0.1770833!
        '
        'fldHyoTtl03_05
        '
        Me.fldHyoTtl03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl03_05.CanGrow = False
        Me.fldHyoTtl03_05.Height = 0.1875!
        Me.fldHyoTtl03_05.Left = 4.281971!
        Me.fldHyoTtl03_05.MultiLine = False
        Me.fldHyoTtl03_05.Name = "fldHyoTtl03_05"
        Me.fldHyoTtl03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtl03_05.Text = Nothing
        Me.fldHyoTtl03_05.Top = 4.279626!
        Me.fldHyoTtl03_05.Width = 0.1770833!
        '
        'fldHyoTtl03_06
        '
        Me.fldHyoTtl03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl03_06.CanGrow = False
        Me.fldHyoTtl03_06.Height = 0.1875!
        Me.fldHyoTtl03_06.Left = 4.459054!
        Me.fldHyoTtl03_06.MultiLine = False
        Me.fldHyoTtl03_06.Name = "fldHyoTtl03_06"
        Me.fldHyoTtl03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtl03_06.Text = Nothing
        Me.fldHyoTtl03_06.Top = 4.279626!
        Me.fldHyoTtl03_06.Width = 0.1770833!
        '
        'fldHyoTtl04_01
        '
        Me.fldHyoTtl04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHyoTtl04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl04_01.CanGrow = False
        Me.fldHyoTtl04_01.Height = 0.1875!
        Me.fldHyoTtl04_01.Left = 4.636138!
        Me.fldHyoTtl04_01.MultiLine = False
        Me.fldHyoTtl04_01.Name = "fldHyoTtl04_01"
        Me.fldHyoTtl04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtl04_01.Text = "99"
        Me.fldHyoTtl04_01.Top = 4.279626!
        Me.fldHyoTtl04_01.Width = 0.1874841!
        '
        'fldHyoTtl04_02
        '
        Me.fldHyoTtl04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl04_02.CanGrow = False
        Me.fldHyoTtl04_02.Height = 0.1875!
        Me.fldHyoTtl04_02.Left = 4.813221!
        Me.fldHyoTtl04_02.MultiLine = False
        Me.fldHyoTtl04_02.Name = "fldHyoTtl04_02"
        Me.fldHyoTtl04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtl04_02.Text = Nothing
        Me.fldHyoTtl04_02.Top = 4.279626!
        Me.fldHyoTtl04_02.Width = 0.1770833!
        '
        'fldHyoTtl04_03
        '
        Me.fldHyoTtl04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl04_03.CanGrow = False
        Me.fldHyoTtl04_03.Height = 0.1875!
        Me.fldHyoTtl04_03.Left = 4.990304!
        Me.fldHyoTtl04_03.MultiLine = False
        Me.fldHyoTtl04_03.Name = "fldHyoTtl04_03"
        Me.fldHyoTtl04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtl04_03.Text = Nothing
        Me.fldHyoTtl04_03.Top = 4.279626!
        Me.fldHyoTtl04_03.Width = 0.1770833!
        '
        'fldHyoTtl04_04
        '
        Me.fldHyoTtl04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl04_04.CanGrow = False
        Me.fldHyoTtl04_04.Height = 0.1875!
        Me.fldHyoTtl04_04.Left = 5.167388!
        Me.fldHyoTtl04_04.MultiLine = False
        Me.fldHyoTtl04_04.Name = "fldHyoTtl04_04"
        Me.fldHyoTtl04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtl04_04.Text = Nothing
        Me.fldHyoTtl04_04.Top = 4.279626!
        Me.fldHyoTtl04_04.Width = 0.1770833!
        '
        'fldHyoTtl04_05
        '
        Me.fldHyoTtl04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl04_05.CanGrow = False
        Me.fldHyoTtl04_05.Height = 0.1875!
        Me.fldHyoTtl04_05.Left = 5.344471!
        Me.fldHyoTtl04_05.MultiLine = False
        Me.fldHyoTtl04_05.Name = "fldHyoTtl04_05"
        Me.fldHyoTtl04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtl04_05.Text = Nothing
        Me.fldHyoTtl04_05.Top = 4.279626!
        Me.fldHyoTtl04_05.Width = 0.1770833!
        '
        'fldHyoTtl04_06
        '
        Me.fldHyoTtl04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl04_06.CanGrow = False
        Me.fldHyoTtl04_06.Height = 0.1875!
        Me.fldHyoTtl04_06.Left = 5.521554!
        Me.fldHyoTtl04_06.MultiLine = False
        Me.fldHyoTtl04_06.Name = "fldHyoTtl04_06"
        Me.fldHyoTtl04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtl04_06.Text = Nothing
        Me.fldHyoTtl04_06.Top = 4.279626!
        Me.fldHyoTtl04_06.Width = 0.1770833!
        '
        'fldHyoTtlSum_01
        '
        Me.fldHyoTtlSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHyoTtlSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_01.CanGrow = False
        Me.fldHyoTtlSum_01.Height = 0.1875!
        Me.fldHyoTtlSum_01.Left = 5.698638!
        Me.fldHyoTtlSum_01.MultiLine = False
        Me.fldHyoTtlSum_01.Name = "fldHyoTtlSum_01"
        Me.fldHyoTtlSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldHyoTtlSum_01.Text = "99"
        Me.fldHyoTtlSum_01.Top = 4.279626!
        Me.fldHyoTtlSum_01.Width = 0.1875828!
        '
        'fldHyoTtlSum_02
        '
        Me.fldHyoTtlSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_02.CanGrow = False
        Me.fldHyoTtlSum_02.Height = 0.1875!
        Me.fldHyoTtlSum_02.Left = 5.875721!
        Me.fldHyoTtlSum_02.MultiLine = False
        Me.fldHyoTtlSum_02.Name = "fldHyoTtlSum_02"
        Me.fldHyoTtlSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldHyoTtlSum_02.Text = Nothing
        Me.fldHyoTtlSum_02.Top = 4.279626!
        Me.fldHyoTtlSum_02.Width = 0.1770833!
        '
        'fldHyoTtlSum_03
        '
        Me.fldHyoTtlSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_03.CanGrow = False
        Me.fldHyoTtlSum_03.Height = 0.1875!
        Me.fldHyoTtlSum_03.Left = 6.052804!
        Me.fldHyoTtlSum_03.MultiLine = False
        Me.fldHyoTtlSum_03.Name = "fldHyoTtlSum_03"
        Me.fldHyoTtlSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldHyoTtlSum_03.Text = Nothing
        Me.fldHyoTtlSum_03.Top = 4.279626!
        Me.fldHyoTtlSum_03.Width = 0.1770833!
        '
        'fldHyoTtlSum_04
        '
        Me.fldHyoTtlSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_04.CanGrow = False
        Me.fldHyoTtlSum_04.Height = 0.1875!
        Me.fldHyoTtlSum_04.Left = 6.229888!
        Me.fldHyoTtlSum_04.MultiLine = False
        Me.fldHyoTtlSum_04.Name = "fldHyoTtlSum_04"
        Me.fldHyoTtlSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldHyoTtlSum_04.Text = Nothing
        Me.fldHyoTtlSum_04.Top = 4.279626!
        Me.fldHyoTtlSum_04.Width = 0.1770833!
        '
        'fldHyoTtlSum_05
        '
        Me.fldHyoTtlSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_05.CanGrow = False
        Me.fldHyoTtlSum_05.Height = 0.1875!
        Me.fldHyoTtlSum_05.Left = 6.406971!
        Me.fldHyoTtlSum_05.MultiLine = False
        Me.fldHyoTtlSum_05.Name = "fldHyoTtlSum_05"
        Me.fldHyoTtlSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldHyoTtlSum_05.Text = Nothing
        Me.fldHyoTtlSum_05.Top = 4.279626!
        Me.fldHyoTtlSum_05.Width = 0.1770833!
        '
        'fldHyoTtlSum_06
        '
        Me.fldHyoTtlSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHyoTtlSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_06.CanGrow = False
        Me.fldHyoTtlSum_06.Height = 0.1875!
        Me.fldHyoTtlSum_06.Left = 6.584054!
        Me.fldHyoTtlSum_06.MultiLine = False
        Me.fldHyoTtlSum_06.Name = "fldHyoTtlSum_06"
        Me.fldHyoTtlSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldHyoTtlSum_06.Text = Nothing
        Me.fldHyoTtlSum_06.Top = 4.279626!
        Me.fldHyoTtlSum_06.Width = 0.1770833!
        '
        'Label155
        '
        Me.Label155.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label155.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label155.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label155.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label155.Height = 0.375!
        Me.Label155.HyperLink = Nothing
        Me.Label155.Left = 0.3965552!
        Me.Label155.Name = "Label155"
        Me.Label155.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 6.5pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.Label155.Text = "給付率に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "基づく"
        Me.Label155.Top = 4.467126!
        Me.Label155.Width = 0.4062008!
        '
        'Label156
        '
        Me.Label156.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label156.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label156.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label156.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label156.Height = 0.1875!
        Me.Label156.HyperLink = Nothing
        Me.Label156.Left = 0.7923886!
        Me.Label156.Name = "Label156"
        Me.Label156.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middl" & _
            "e"
        Me.Label156.Text = "請求額"
        Me.Label156.Top = 4.467126!
        Me.Label156.Width = 0.65625!
        '
        'fldKyfSky01_01
        '
        Me.fldKyfSky01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky01_01.CanGrow = False
        Me.fldKyfSky01_01.Height = 0.1875!
        Me.fldKyfSky01_01.Left = 1.448639!
        Me.fldKyfSky01_01.MultiLine = False
        Me.fldKyfSky01_01.Name = "fldKyfSky01_01"
        Me.fldKyfSky01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldKyfSky01_01.Text = Nothing
        Me.fldKyfSky01_01.Top = 4.467126!
        Me.fldKyfSky01_01.Width = 0.1875816!
        '
        'fldKyfSky01_02
        '
        Me.fldKyfSky01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky01_02.CanGrow = False
        Me.fldKyfSky01_02.Height = 0.1875!
        Me.fldKyfSky01_02.Left = 1.625722!
        Me.fldKyfSky01_02.MultiLine = False
        Me.fldKyfSky01_02.Name = "fldKyfSky01_02"
        Me.fldKyfSky01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldKyfSky01_02.Text = Nothing
        Me.fldKyfSky01_02.Top = 4.467126!
        Me.fldKyfSky01_02.Width = 0.1770833!
        '
        'fldKyfSky01_03
        '
        Me.fldKyfSky01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky01_03.CanGrow = False
        Me.fldKyfSky01_03.Height = 0.1875!
        Me.fldKyfSky01_03.Left = 1.802805!
        Me.fldKyfSky01_03.MultiLine = False
        Me.fldKyfSky01_03.Name = "fldKyfSky01_03"
        Me.fldKyfSky01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldKyfSky01_03.Text = Nothing
        Me.fldKyfSky01_03.Top = 4.467126!
        Me.fldKyfSky01_03.Width = 0.1770833!
        '
        'fldKyfSky01_04
        '
        Me.fldKyfSky01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky01_04.CanGrow = False
        Me.fldKyfSky01_04.Height = 0.1875!
        Me.fldKyfSky01_04.Left = 1.979889!
        Me.fldKyfSky01_04.MultiLine = False
        Me.fldKyfSky01_04.Name = "fldKyfSky01_04"
        Me.fldKyfSky01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldKyfSky01_04.Text = Nothing
        Me.fldKyfSky01_04.Top = 4.467126!
        Me.fldKyfSky01_04.Width = 0.1770833!
        '
        'fldKyfSky01_05
        '
        Me.fldKyfSky01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky01_05.CanGrow = False
        Me.fldKyfSky01_05.Height = 0.1875!
        Me.fldKyfSky01_05.Left = 2.156972!
        Me.fldKyfSky01_05.MultiLine = False
        Me.fldKyfSky01_05.Name = "fldKyfSky01_05"
        Me.fldKyfSky01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldKyfSky01_05.Text = Nothing
        Me.fldKyfSky01_05.Top = 4.467126!
        Me.fldKyfSky01_05.Width = 0.1770833!
        '
        'fldKyfSky01_06
        '
        Me.fldKyfSky01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky01_06.CanGrow = False
        Me.fldKyfSky01_06.Height = 0.1875!
        Me.fldKyfSky01_06.Left = 2.334055!
        Me.fldKyfSky01_06.MultiLine = False
        Me.fldKyfSky01_06.Name = "fldKyfSky01_06"
        Me.fldKyfSky01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldKyfSky01_06.Text = Nothing
        Me.fldKyfSky01_06.Top = 4.467126!
        Me.fldKyfSky01_06.Width = 0.1770833!
        '
        'fldKyfSky02_01
        '
        Me.fldKyfSky02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky02_01.CanGrow = False
        Me.fldKyfSky02_01.Height = 0.1875!
        Me.fldKyfSky02_01.Left = 2.511139!
        Me.fldKyfSky02_01.MultiLine = False
        Me.fldKyfSky02_01.Name = "fldKyfSky02_01"
        Me.fldKyfSky02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldKyfSky02_01.Text = Nothing
        Me.fldKyfSky02_01.Top = 4.467126!
        Me.fldKyfSky02_01.Width = 0.1876803!
        '
        'fldKyfSky02_02
        '
        Me.fldKyfSky02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky02_02.CanGrow = False
        Me.fldKyfSky02_02.Height = 0.1875!
        Me.fldKyfSky02_02.Left = 2.688222!
        Me.fldKyfSky02_02.MultiLine = False
        Me.fldKyfSky02_02.Name = "fldKyfSky02_02"
        Me.fldKyfSky02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldKyfSky02_02.Text = Nothing
        Me.fldKyfSky02_02.Top = 4.467126!
        Me.fldKyfSky02_02.Width = 0.1770833!
        '
        'fldKyfSky02_03
        '
        Me.fldKyfSky02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky02_03.CanGrow = False
        Me.fldKyfSky02_03.Height = 0.1875!
        Me.fldKyfSky02_03.Left = 2.865305!
        Me.fldKyfSky02_03.MultiLine = False
        Me.fldKyfSky02_03.Name = "fldKyfSky02_03"
        Me.fldKyfSky02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldKyfSky02_03.Text = Nothing
        Me.fldKyfSky02_03.Top = 4.467126!
        Me.fldKyfSky02_03.Width = 0.1770833!
        '
        'fldKyfSky02_04
        '
        Me.fldKyfSky02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky02_04.CanGrow = False
        Me.fldKyfSky02_04.Height = 0.1875!
        Me.fldKyfSky02_04.Left = 3.042389!
        Me.fldKyfSky02_04.MultiLine = False
        Me.fldKyfSky02_04.Name = "fldKyfSky02_04"
        Me.fldKyfSky02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldKyfSky02_04.Text = Nothing
        Me.fldKyfSky02_04.Top = 4.467126!
        Me.fldKyfSky02_04.Width = 0.1770833!
        '
        'fldKyfSky02_05
        '
        Me.fldKyfSky02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky02_05.CanGrow = False
        Me.fldKyfSky02_05.Height = 0.1875!
        Me.fldKyfSky02_05.Left = 3.219472!
        Me.fldKyfSky02_05.MultiLine = False
        Me.fldKyfSky02_05.Name = "fldKyfSky02_05"
        Me.fldKyfSky02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldKyfSky02_05.Text = Nothing
        Me.fldKyfSky02_05.Top = 4.467126!
    End Sub

End Class
