Partial Public Class AReportSJ121_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。 
    ' コード エディタを使用しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Me.fldAtpRyoFtn02_01.Name = "fldAtpRyoFtn02_01"
        Me.fldAtpRyoFtn02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtn02_01.Text = Nothing
        Me.fldAtpRyoFtn02_01.Top = 4.928051!
        Me.fldAtpRyoFtn02_01.Width = 0.1876801!
        '
        'fldAtpRyoFtn02_02
        '
        Me.fldAtpRyoFtn02_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn02_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn02_02.CanGrow = False
        Me.fldAtpRyoFtn02_02.Height = 0.1875!
        Me.fldAtpRyoFtn02_02.Left = 2.687172!
        Me.fldAtpRyoFtn02_02.MultiLine = False
        Me.fldAtpRyoFtn02_02.Name = "fldAtpRyoFtn02_02"
        Me.fldAtpRyoFtn02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtn02_02.Text = Nothing
        Me.fldAtpRyoFtn02_02.Top = 4.928051!
        Me.fldAtpRyoFtn02_02.Width = 0.1770833!
        '
        'fldAtpRyoFtn02_03
        '
        Me.fldAtpRyoFtn02_03.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn02_03.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn02_03.CanGrow = False
        Me.fldAtpRyoFtn02_03.Height = 0.1875!
        Me.fldAtpRyoFtn02_03.Left = 2.864255!
        Me.fldAtpRyoFtn02_03.MultiLine = False
        Me.fldAtpRyoFtn02_03.Name = "fldAtpRyoFtn02_03"
        Me.fldAtpRyoFtn02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtn02_03.Text = Nothing
        Me.fldAtpRyoFtn02_03.Top = 4.928051!
        Me.fldAtpRyoFtn02_03.Width = 0.1770833!
        '
        'fldAtpRyoFtn02_04
        '
        Me.fldAtpRyoFtn02_04.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn02_04.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn02_04.CanGrow = False
        Me.fldAtpRyoFtn02_04.Height = 0.1875!
        Me.fldAtpRyoFtn02_04.Left = 3.041339!
        Me.fldAtpRyoFtn02_04.MultiLine = False
        Me.fldAtpRyoFtn02_04.Name = "fldAtpRyoFtn02_04"
        Me.fldAtpRyoFtn02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtn02_04.Text = Nothing
        Me.fldAtpRyoFtn02_04.Top = 4.928051!
        Me.fldAtpRyoFtn02_04.Width = 0.1770833!
        '
        'fldAtpRyoFtn02_05
        '
        Me.fldAtpRyoFtn02_05.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn02_05.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn02_05.CanGrow = False
        Me.fldAtpRyoFtn02_05.Height = 0.1875!
        Me.fldAtpRyoFtn02_05.Left = 3.218422!
        Me.fldAtpRyoFtn02_05.MultiLine = False
        Me.fldAtpRyoFtn02_05.Name = "fldAtpRyoFtn02_05"
        Me.fldAtpRyoFtn02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtn02_05.Text = Nothing
        Me.fldAtpRyoFtn02_05.Top = 4.928051!
        Me.fldAtpRyoFtn02_05.Width = 0.1770833!
        '
        'fldAtpRyoFtn02_06
        '
        Me.fldAtpRyoFtn02_06.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn02_06.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn02_06.CanGrow = False
        Me.fldAtpRyoFtn02_06.Height = 0.1875!
        Me.fldAtpRyoFtn02_06.Left = 3.395505!
        Me.fldAtpRyoFtn02_06.MultiLine = False
        Me.fldAtpRyoFtn02_06.Name = "fldAtpRyoFtn02_06"
        Me.fldAtpRyoFtn02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtn02_06.Text = Nothing
        Me.fldAtpRyoFtn02_06.Top = 4.928051!
        Me.fldAtpRyoFtn02_06.Width = 0.1770833!
        '
        'fldAtpRyoFtn03_01
        '
        Me.fldAtpRyoFtn03_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAtpRyoFtn03_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn03_01.CanGrow = False
        Me.fldAtpRyoFtn03_01.Height = 0.1875!
        Me.fldAtpRyoFtn03_01.Left = 3.572589!
        Me.fldAtpRyoFtn03_01.MultiLine = False
        Me.fldAtpRyoFtn03_01.Name = "fldAtpRyoFtn03_01"
        Me.fldAtpRyoFtn03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtn03_01.Text = Nothing
        Me.fldAtpRyoFtn03_01.Top = 4.928051!
        Me.fldAtpRyoFtn03_01.Width = 0.1873849!
        '
        'fldAtpRyoFtn03_02
        '
        Me.fldAtpRyoFtn03_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn03_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn03_02.CanGrow = False
        Me.fldAtpRyoFtn03_02.Height = 0.1875!
        Me.fldAtpRyoFtn03_02.Left = 3.749672!
        Me.fldAtpRyoFtn03_02.MultiLine = False
        Me.fldAtpRyoFtn03_02.Name = "fldAtpRyoFtn03_02"
        Me.fldAtpRyoFtn03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtn03_02.Text = Nothing
        Me.fldAtpRyoFtn03_02.Top = 4.928051!
        Me.fldAtpRyoFtn03_02.Width = 0.1770833!
        '
        'fldAtpRyoFtn03_03
        '
        Me.fldAtpRyoFtn03_03.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn03_03.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn03_03.CanGrow = False
        Me.fldAtpRyoFtn03_03.Height = 0.1875!
        Me.fldAtpRyoFtn03_03.Left = 3.926755!
        Me.fldAtpRyoFtn03_03.MultiLine = False
        Me.fldAtpRyoFtn03_03.Name = "fldAtpRyoFtn03_03"
        Me.fldAtpRyoFtn03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtn03_03.Text = Nothing
        Me.fldAtpRyoFtn03_03.Top = 4.928051!
        Me.fldAtpRyoFtn03_03.Width = 0.1770833!
        '
        'fldAtpRyoFtn03_04
        '
        Me.fldAtpRyoFtn03_04.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn03_04.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn03_04.CanGrow = False
        Me.fldAtpRyoFtn03_04.Height = 0.1875!
        Me.fldAtpRyoFtn03_04.Left = 4.103839!
        Me.fldAtpRyoFtn03_04.MultiLine = False
        Me.fldAtpRyoFtn03_04.Name = "fldAtpRyoFtn03_04"
        Me.fldAtpRyoFtn03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtn03_04.Text = Nothing
        Me.fldAtpRyoFtn03_04.Top = 4.928051!
        Me.fldAtpRyoFtn03_04.Width = 0.1770833!
        '
        'fldAtpRyoFtn03_05
        '
        Me.fldAtpRyoFtn03_05.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn03_05.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn03_05.CanGrow = False
        Me.fldAtpRyoFtn03_05.Height = 0.1875!
        Me.fldAtpRyoFtn03_05.Left = 4.280922!
        Me.fldAtpRyoFtn03_05.MultiLine = False
        Me.fldAtpRyoFtn03_05.Name = "fldAtpRyoFtn03_05"
        Me.fldAtpRyoFtn03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtn03_05.Text = Nothing
        Me.fldAtpRyoFtn03_05.Top = 4.928051!
        Me.fldAtpRyoFtn03_05.Width = 0.1770833!
        '
        'fldAtpRyoFtn03_06
        '
        Me.fldAtpRyoFtn03_06.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn03_06.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn03_06.CanGrow = False
        Me.fldAtpRyoFtn03_06.Height = 0.1875!
        Me.fldAtpRyoFtn03_06.Left = 4.458005!
        Me.fldAtpRyoFtn03_06.MultiLine = False
        Me.fldAtpRyoFtn03_06.Name = "fldAtpRyoFtn03_06"
        Me.fldAtpRyoFtn03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtn03_06.Text = Nothing
        Me.fldAtpRyoFtn03_06.Top = 4.928051!
        Me.fldAtpRyoFtn03_06.Width = 0.1770833!
        '
        'fldAtpRyoFtn04_01
        '
        Me.fldAtpRyoFtn04_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAtpRyoFtn04_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn04_01.CanGrow = False
        Me.fldAtpRyoFtn04_01.Height = 0.1875!
        Me.fldAtpRyoFtn04_01.Left = 4.635089!
        Me.fldAtpRyoFtn04_01.MultiLine = False
        Me.fldAtpRyoFtn04_01.Name = "fldAtpRyoFtn04_01"
        Me.fldAtpRyoFtn04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtn04_01.Text = Nothing
        Me.fldAtpRyoFtn04_01.Top = 4.928051!
        Me.fldAtpRyoFtn04_01.Width = 0.1874831!
        '
        'fldAtpRyoFtn04_02
        '
        Me.fldAtpRyoFtn04_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn04_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn04_02.CanGrow = False
        Me.fldAtpRyoFtn04_02.Height = 0.1875!
        Me.fldAtpRyoFtn04_02.Left = 4.812172!
        Me.fldAtpRyoFtn04_02.MultiLine = False
        Me.fldAtpRyoFtn04_02.Name = "fldAtpRyoFtn04_02"
        Me.fldAtpRyoFtn04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtn04_02.Text = Nothing
        Me.fldAtpRyoFtn04_02.Top = 4.928051!
        Me.fldAtpRyoFtn04_02.Width = 0.1770833!
        '
        'fldAtpRyoFtn04_03
        '
        Me.fldAtpRyoFtn04_03.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn04_03.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn04_03.CanGrow = False
        Me.fldAtpRyoFtn04_03.Height = 0.1875!
        Me.fldAtpRyoFtn04_03.Left = 4.989255!
        Me.fldAtpRyoFtn04_03.MultiLine = False
        Me.fldAtpRyoFtn04_03.Name = "fldAtpRyoFtn04_03"
        Me.fldAtpRyoFtn04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtn04_03.Text = Nothing
        Me.fldAtpRyoFtn04_03.Top = 4.928051!
        Me.fldAtpRyoFtn04_03.Width = 0.1770833!
        '
        'fldAtpRyoFtn04_04
        '
        Me.fldAtpRyoFtn04_04.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn04_04.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn04_04.CanGrow = False
        Me.fldAtpRyoFtn04_04.Height = 0.1875!
        Me.fldAtpRyoFtn04_04.Left = 5.166339!
        Me.fldAtpRyoFtn04_04.MultiLine = False
        Me.fldAtpRyoFtn04_04.Name = "fldAtpRyoFtn04_04"
        Me.fldAtpRyoFtn04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtn04_04.Text = Nothing
        Me.fldAtpRyoFtn04_04.Top = 4.928051!
        Me.fldAtpRyoFtn04_04.Width = 0.1770833!
        '
        'fldAtpRyoFtn04_05
        '
        Me.fldAtpRyoFtn04_05.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn04_05.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn04_05.CanGrow = False
        Me.fldAtpRyoFtn04_05.Height = 0.1875!
        Me.fldAtpRyoFtn04_05.Left = 5.343422!
        Me.fldAtpRyoFtn04_05.MultiLine = False
        Me.fldAtpRyoFtn04_05.Name = "fldAtpRyoFtn04_05"
        Me.fldAtpRyoFtn04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtn04_05.Text = Nothing
        Me.fldAtpRyoFtn04_05.Top = 4.928051!
        Me.fldAtpRyoFtn04_05.Width = 0.1770833!
        '
        'fldAtpRyoFtn04_06
        '
        Me.fldAtpRyoFtn04_06.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn04_06.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtn04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn04_06.CanGrow = False
        Me.fldAtpRyoFtn04_06.Height = 0.1875!
        Me.fldAtpRyoFtn04_06.Left = 5.520505!
        Me.fldAtpRyoFtn04_06.MultiLine = False
        Me.fldAtpRyoFtn04_06.Name = "fldAtpRyoFtn04_06"
        Me.fldAtpRyoFtn04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtn04_06.Text = Nothing
        Me.fldAtpRyoFtn04_06.Top = 4.928051!
        Me.fldAtpRyoFtn04_06.Width = 0.1770833!
        '
        'fldAtpRyoFtnSum_01
        '
        Me.fldAtpRyoFtnSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtnSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAtpRyoFtnSum_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtnSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtnSum_01.CanGrow = False
        Me.fldAtpRyoFtnSum_01.Height = 0.1875!
        Me.fldAtpRyoFtnSum_01.Left = 5.697589!
        Me.fldAtpRyoFtnSum_01.MultiLine = False
        Me.fldAtpRyoFtnSum_01.Name = "fldAtpRyoFtnSum_01"
        Me.fldAtpRyoFtnSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtnSum_01.Text = Nothing
        Me.fldAtpRyoFtnSum_01.Top = 4.928051!
        Me.fldAtpRyoFtnSum_01.Width = 0.1875818!
        '
        'fldAtpRyoFtnSum_02
        '
        Me.fldAtpRyoFtnSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtnSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtnSum_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtnSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtnSum_02.CanGrow = False
        Me.fldAtpRyoFtnSum_02.Height = 0.1875!
        Me.fldAtpRyoFtnSum_02.Left = 5.874672!
        Me.fldAtpRyoFtnSum_02.MultiLine = False
        Me.fldAtpRyoFtnSum_02.Name = "fldAtpRyoFtnSum_02"
        Me.fldAtpRyoFtnSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtnSum_02.Text = Nothing
        Me.fldAtpRyoFtnSum_02.Top = 4.928051!
        Me.fldAtpRyoFtnSum_02.Width = 0.1770833!
        '
        'fldAtpRyoFtnSum_03
        '
        Me.fldAtpRyoFtnSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtnSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtnSum_03.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtnSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtnSum_03.CanGrow = False
        Me.fldAtpRyoFtnSum_03.Height = 0.1875!
        Me.fldAtpRyoFtnSum_03.Left = 6.051755!
        Me.fldAtpRyoFtnSum_03.MultiLine = False
        Me.fldAtpRyoFtnSum_03.Name = "fldAtpRyoFtnSum_03"
        Me.fldAtpRyoFtnSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtnSum_03.Text = Nothing
        Me.fldAtpRyoFtnSum_03.Top = 4.928051!
        Me.fldAtpRyoFtnSum_03.Width = 0.1770833!
        '
        'fldAtpRyoFtnSum_04
        '
        Me.fldAtpRyoFtnSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtnSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtnSum_04.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtnSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtnSum_04.CanGrow = False
        Me.fldAtpRyoFtnSum_04.Height = 0.1875!
        Me.fldAtpRyoFtnSum_04.Left = 6.228839!
        Me.fldAtpRyoFtnSum_04.MultiLine = False
        Me.fldAtpRyoFtnSum_04.Name = "fldAtpRyoFtnSum_04"
        Me.fldAtpRyoFtnSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtnSum_04.Text = Nothing
        Me.fldAtpRyoFtnSum_04.Top = 4.928051!
        Me.fldAtpRyoFtnSum_04.Width = 0.1770833!
        '
        'fldAtpRyoFtnSum_05
        '
        Me.fldAtpRyoFtnSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtnSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtnSum_05.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtnSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtnSum_05.CanGrow = False
        Me.fldAtpRyoFtnSum_05.Height = 0.1875!
        Me.fldAtpRyoFtnSum_05.Left = 6.405922!
        Me.fldAtpRyoFtnSum_05.MultiLine = False
        Me.fldAtpRyoFtnSum_05.Name = "fldAtpRyoFtnSum_05"
        Me.fldAtpRyoFtnSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtnSum_05.Text = Nothing
        Me.fldAtpRyoFtnSum_05.Top = 4.928051!
        Me.fldAtpRyoFtnSum_05.Width = 0.1770833!
        '
        'fldAtpRyoFtnSum_06
        '
        Me.fldAtpRyoFtnSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtnSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtnSum_06.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtnSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAtpRyoFtnSum_06.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldAtpRyoFtnSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtnSum_06.CanGrow = False
        Me.fldAtpRyoFtnSum_06.Height = 0.1875!
        Me.fldAtpRyoFtnSum_06.Left = 6.583005!
        Me.fldAtpRyoFtnSum_06.MultiLine = False
        Me.fldAtpRyoFtnSum_06.Name = "fldAtpRyoFtnSum_06"
        Me.fldAtpRyoFtnSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtnSum_06.Text = Nothing
        Me.fldAtpRyoFtnSum_06.Top = 4.928051!
        Me.fldAtpRyoFtnSum_06.Width = 0.1770833!
        '
        'fldCyoRyoFtn01_02
        '
        Me.fldCyoRyoFtn01_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn01_02.CanGrow = False
        Me.fldCyoRyoFtn01_02.Height = 0.1875!
        Me.fldCyoRyoFtn01_02.Left = 1.624443!
        Me.fldCyoRyoFtn01_02.MultiLine = False
        Me.fldCyoRyoFtn01_02.Name = "fldCyoRyoFtn01_02"
        Me.fldCyoRyoFtn01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn01_02.Text = Nothing
        Me.fldCyoRyoFtn01_02.Top = 5.115355!
        Me.fldCyoRyoFtn01_02.Width = 0.1770833!
        '
        'fldCyoRyoFtn01_03
        '
        Me.fldCyoRyoFtn01_03.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_03.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn01_03.CanGrow = False
        Me.fldCyoRyoFtn01_03.Height = 0.1875!
        Me.fldCyoRyoFtn01_03.Left = 1.801526!
        Me.fldCyoRyoFtn01_03.MultiLine = False
        Me.fldCyoRyoFtn01_03.Name = "fldCyoRyoFtn01_03"
        Me.fldCyoRyoFtn01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn01_03.Text = Nothing
        Me.fldCyoRyoFtn01_03.Top = 5.115355!
        Me.fldCyoRyoFtn01_03.Width = 0.1770833!
        '
        'fldCyoRyoFtn01_04
        '
        Me.fldCyoRyoFtn01_04.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_04.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn01_04.CanGrow = False
        Me.fldCyoRyoFtn01_04.Height = 0.1875!
        Me.fldCyoRyoFtn01_04.Left = 1.97861!
        Me.fldCyoRyoFtn01_04.MultiLine = False
        Me.fldCyoRyoFtn01_04.Name = "fldCyoRyoFtn01_04"
        Me.fldCyoRyoFtn01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn01_04.Text = Nothing
        Me.fldCyoRyoFtn01_04.Top = 5.115355!
        Me.fldCyoRyoFtn01_04.Width = 0.1770833!
        '
        'fldCyoRyoFtn01_05
        '
        Me.fldCyoRyoFtn01_05.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_05.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn01_05.CanGrow = False
        Me.fldCyoRyoFtn01_05.Height = 0.1875!
        Me.fldCyoRyoFtn01_05.Left = 2.155693!
        Me.fldCyoRyoFtn01_05.MultiLine = False
        Me.fldCyoRyoFtn01_05.Name = "fldCyoRyoFtn01_05"
        Me.fldCyoRyoFtn01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn01_05.Text = Nothing
        Me.fldCyoRyoFtn01_05.Top = 5.115355!
        Me.fldCyoRyoFtn01_05.Width = 0.1770833!
        '
        'fldCyoRyoFtn01_06
        '
        Me.fldCyoRyoFtn01_06.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_06.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn01_06.CanGrow = False
        Me.fldCyoRyoFtn01_06.Height = 0.1875!
        Me.fldCyoRyoFtn01_06.Left = 2.332776!
        Me.fldCyoRyoFtn01_06.MultiLine = False
        Me.fldCyoRyoFtn01_06.Name = "fldCyoRyoFtn01_06"
        Me.fldCyoRyoFtn01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn01_06.Text = Nothing
        Me.fldCyoRyoFtn01_06.Top = 5.115355!
        Me.fldCyoRyoFtn01_06.Width = 0.1770833!
        '
        'fldCyoRyoFtn02_01
        '
        Me.fldCyoRyoFtn02_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_01.CanGrow = False
        Me.fldCyoRyoFtn02_01.Height = 0.1875!
        Me.fldCyoRyoFtn02_01.Left = 2.50986!
        Me.fldCyoRyoFtn02_01.MultiLine = False
        Me.fldCyoRyoFtn02_01.Name = "fldCyoRyoFtn02_01"
        Me.fldCyoRyoFtn02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn02_01.Text = Nothing
        Me.fldCyoRyoFtn02_01.Top = 5.115355!
        Me.fldCyoRyoFtn02_01.Width = 0.1876801!
        '
        'fldCyoRyoFtn02_02
        '
        Me.fldCyoRyoFtn02_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_02.CanGrow = False
        Me.fldCyoRyoFtn02_02.Height = 0.1875!
        Me.fldCyoRyoFtn02_02.Left = 2.686943!
        Me.fldCyoRyoFtn02_02.MultiLine = False
        Me.fldCyoRyoFtn02_02.Name = "fldCyoRyoFtn02_02"
        Me.fldCyoRyoFtn02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn02_02.Text = Nothing
        Me.fldCyoRyoFtn02_02.Top = 5.115355!
        Me.fldCyoRyoFtn02_02.Width = 0.1770833!
        '
        'fldCyoRyoFtn02_03
        '
        Me.fldCyoRyoFtn02_03.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_03.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_03.CanGrow = False
        Me.fldCyoRyoFtn02_03.Height = 0.1875!
        Me.fldCyoRyoFtn02_03.Left = 2.864026!
        Me.fldCyoRyoFtn02_03.MultiLine = False
        Me.fldCyoRyoFtn02_03.Name = "fldCyoRyoFtn02_03"
        Me.fldCyoRyoFtn02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn02_03.Text = Nothing
        Me.fldCyoRyoFtn02_03.Top = 5.115355!
        Me.fldCyoRyoFtn02_03.Width = 0.1770833!
        '
        'fldCyoRyoFtn02_04
        '
        Me.fldCyoRyoFtn02_04.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_04.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_04.CanGrow = False
        Me.fldCyoRyoFtn02_04.Height = 0.1875!
        Me.fldCyoRyoFtn02_04.Left = 3.04111!
        Me.fldCyoRyoFtn02_04.MultiLine = False
        Me.fldCyoRyoFtn02_04.Name = "fldCyoRyoFtn02_04"
        Me.fldCyoRyoFtn02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn02_04.Text = Nothing
        Me.fldCyoRyoFtn02_04.Top = 5.115355!
        Me.fldCyoRyoFtn02_04.Width = 0.1770833!
        '
        'fldCyoRyoFtn02_05
        '
        Me.fldCyoRyoFtn02_05.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_05.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_05.CanGrow = False
        Me.fldCyoRyoFtn02_05.Height = 0.1875!
        Me.fldCyoRyoFtn02_05.Left = 3.218193!
        Me.fldCyoRyoFtn02_05.MultiLine = False
        Me.fldCyoRyoFtn02_05.Name = "fldCyoRyoFtn02_05"
        Me.fldCyoRyoFtn02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn02_05.Text = Nothing
        Me.fldCyoRyoFtn02_05.Top = 5.115355!
        Me.fldCyoRyoFtn02_05.Width = 0.1770833!
        '
        'fldCyoRyoFtn02_06
        '
        Me.fldCyoRyoFtn02_06.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_06.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_06.CanGrow = False
        Me.fldCyoRyoFtn02_06.Height = 0.1875!
        Me.fldCyoRyoFtn02_06.Left = 3.395276!
        Me.fldCyoRyoFtn02_06.MultiLine = False
        Me.fldCyoRyoFtn02_06.Name = "fldCyoRyoFtn02_06"
        Me.fldCyoRyoFtn02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn02_06.Text = Nothing
        Me.fldCyoRyoFtn02_06.Top = 5.115355!
        Me.fldCyoRyoFtn02_06.Width = 0.1770833!
        '
        'fldCyoRyoFtn03_01
        '
        Me.fldCyoRyoFtn03_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn03_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn03_01.CanGrow = False
        Me.fldCyoRyoFtn03_01.Height = 0.1875!
        Me.fldCyoRyoFtn03_01.Left = 3.57236!
        Me.fldCyoRyoFtn03_01.MultiLine = False
        Me.fldCyoRyoFtn03_01.Name = "fldCyoRyoFtn03_01"
        Me.fldCyoRyoFtn03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn03_01.Text = Nothing
        Me.fldCyoRyoFtn03_01.Top = 5.115355!
        Me.fldCyoRyoFtn03_01.Width = 0.1873849!
        '
        'fldCyoRyoFtn03_02
        '
        Me.fldCyoRyoFtn03_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn03_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn03_02.CanGrow = False
        Me.fldCyoRyoFtn03_02.Height = 0.1875!
        Me.fldCyoRyoFtn03_02.Left = 3.749443!
        Me.fldCyoRyoFtn03_02.MultiLine = False
        Me.fldCyoRyoFtn03_02.Name = "fldCyoRyoFtn03_02"
        Me.fldCyoRyoFtn03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn03_02.Text = Nothing
        Me.fldCyoRyoFtn03_02.Top = 5.115355!
        Me.fldCyoRyoFtn03_02.Width = 0.1770833!
        '
        'fldCyoRyoFtn03_03
        '
        Me.fldCyoRyoFtn03_03.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn03_03.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn03_03.CanGrow = False
        Me.fldCyoRyoFtn03_03.Height = 0.1875!
        Me.fldCyoRyoFtn03_03.Left = 3.926526!
        Me.fldCyoRyoFtn03_03.MultiLine = False
        Me.fldCyoRyoFtn03_03.Name = "fldCyoRyoFtn03_03"
        Me.fldCyoRyoFtn03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn03_03.Text = Nothing
        Me.fldCyoRyoFtn03_03.Top = 5.115355!
        Me.fldCyoRyoFtn03_03.Width = 0.1770833!
        '
        'fldCyoRyoFtn03_04
        '
        Me.fldCyoRyoFtn03_04.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn03_04.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn03_04.CanGrow = False
        Me.fldCyoRyoFtn03_04.Height = 0.1875!
        Me.fldCyoRyoFtn03_04.Left = 4.10361!
        Me.fldCyoRyoFtn03_04.MultiLine = False
        Me.fldCyoRyoFtn03_04.Name = "fldCyoRyoFtn03_04"
        Me.fldCyoRyoFtn03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn03_04.Text = Nothing
        Me.fldCyoRyoFtn03_04.Top = 5.115355!
        Me.fldCyoRyoFtn03_04.Width = 0.1770833!
        '
        'fldCyoRyoFtn03_05
        '
        Me.fldCyoRyoFtn03_05.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn03_05.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn03_05.CanGrow = False
        Me.fldCyoRyoFtn03_05.Height = 0.1875!
        Me.fldCyoRyoFtn03_05.Left = 4.280693!
        Me.fldCyoRyoFtn03_05.MultiLine = False
        Me.fldCyoRyoFtn03_05.Name = "fldCyoRyoFtn03_05"
        Me.fldCyoRyoFtn03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn03_05.Text = Nothing
        Me.fldCyoRyoFtn03_05.Top = 5.115355!
        Me.fldCyoRyoFtn03_05.Width = 0.1770833!
        '
        'fldCyoRyoFtn03_06
        '
        Me.fldCyoRyoFtn03_06.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn03_06.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn03_06.CanGrow = False
        Me.fldCyoRyoFtn03_06.Height = 0.1875!
        Me.fldCyoRyoFtn03_06.Left = 4.457776!
        Me.fldCyoRyoFtn03_06.MultiLine = False
        Me.fldCyoRyoFtn03_06.Name = "fldCyoRyoFtn03_06"
        Me.fldCyoRyoFtn03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn03_06.Text = Nothing
        Me.fldCyoRyoFtn03_06.Top = 5.115355!
        Me.fldCyoRyoFtn03_06.Width = 0.1770833!
        '
        'fldCyoRyoFtn04_01
        '
        Me.fldCyoRyoFtn04_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn04_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn04_01.CanGrow = False
        Me.fldCyoRyoFtn04_01.Height = 0.1875!
        Me.fldCyoRyoFtn04_01.Left = 4.63486!
        Me.fldCyoRyoFtn04_01.MultiLine = False
        Me.fldCyoRyoFtn04_01.Name = "fldCyoRyoFtn04_01"
        Me.fldCyoRyoFtn04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn04_01.Text = Nothing
        Me.fldCyoRyoFtn04_01.Top = 5.115355!
        Me.fldCyoRyoFtn04_01.Width = 0.1874831!
        '
        'fldCyoRyoFtn04_02
        '
        Me.fldCyoRyoFtn04_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn04_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn04_02.CanGrow = False
        Me.fldCyoRyoFtn04_02.Height = 0.1875!
        Me.fldCyoRyoFtn04_02.Left = 4.811943!
        Me.fldCyoRyoFtn04_02.MultiLine = False
        Me.fldCyoRyoFtn04_02.Name = "fldCyoRyoFtn04_02"
        Me.fldCyoRyoFtn04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn04_02.Text = Nothing
        Me.fldCyoRyoFtn04_02.Top = 5.115355!
        Me.fldCyoRyoFtn04_02.Width = 0.1770833!
        '
        'fldCyoRyoFtn04_03
        '
        Me.fldCyoRyoFtn04_03.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn04_03.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn04_03.CanGrow = False
        Me.fldCyoRyoFtn04_03.Height = 0.1875!
        Me.fldCyoRyoFtn04_03.Left = 4.989026!
        Me.fldCyoRyoFtn04_03.MultiLine = False
        Me.fldCyoRyoFtn04_03.Name = "fldCyoRyoFtn04_03"
        Me.fldCyoRyoFtn04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn04_03.Text = Nothing
        Me.fldCyoRyoFtn04_03.Top = 5.115355!
        Me.fldCyoRyoFtn04_03.Width = 0.1770833!
        '
        'fldCyoRyoFtn04_04
        '
        Me.fldCyoRyoFtn04_04.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldCyoRyoFtn04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    End Sub
End Class
