Partial Public Class AReportSJ121_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        '
        'fldKyfTns02_01
        '
        Me.fldKyfTns02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns02_01.CanGrow = False
        Me.fldKyfTns02_01.Height = 0.1875!
        Me.fldKyfTns02_01.Left = 2.509958!
        Me.fldKyfTns02_01.MultiLine = False
        Me.fldKyfTns02_01.Name = "fldKyfTns02_01"
        Me.fldKyfTns02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns02_01.Text = Nothing
        Me.fldKyfTns02_01.Top = 3.615407!
        Me.fldKyfTns02_01.Width = 0.1876801!
        '
        'fldKyfTns02_02
        '
        Me.fldKyfTns02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns02_02.CanGrow = False
        Me.fldKyfTns02_02.Height = 0.1875!
        Me.fldKyfTns02_02.Left = 2.687041!
        Me.fldKyfTns02_02.MultiLine = False
        Me.fldKyfTns02_02.Name = "fldKyfTns02_02"
        Me.fldKyfTns02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns02_02.Text = Nothing
        Me.fldKyfTns02_02.Top = 3.615407!
        Me.fldKyfTns02_02.Width = 0.1770833!
        '
        'fldKyfTns02_03
        '
        Me.fldKyfTns02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns02_03.CanGrow = False
        Me.fldKyfTns02_03.Height = 0.1875!
        Me.fldKyfTns02_03.Left = 2.864124!
        Me.fldKyfTns02_03.MultiLine = False
        Me.fldKyfTns02_03.Name = "fldKyfTns02_03"
        Me.fldKyfTns02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns02_03.Text = Nothing
        Me.fldKyfTns02_03.Top = 3.615407!
        Me.fldKyfTns02_03.Width = 0.1770833!
        '
        'fldKyfTns02_04
        '
        Me.fldKyfTns02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns02_04.CanGrow = False
        Me.fldKyfTns02_04.Height = 0.1875!
        Me.fldKyfTns02_04.Left = 3.041208!
        Me.fldKyfTns02_04.MultiLine = False
        Me.fldKyfTns02_04.Name = "fldKyfTns02_04"
        Me.fldKyfTns02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldKyfTns02_04.Text = Nothing
        Me.fldKyfTns02_04.Top = 3.615407!
        Me.fldKyfTns02_04.Width = 0.1770833!
        '
        'fldKyfTns02_05
        '
        Me.fldKyfTns02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns02_05.CanGrow = False
        Me.fldKyfTns02_05.Height = 0.1875!
        Me.fldKyfTns02_05.Left = 3.218291!
        Me.fldKyfTns02_05.MultiLine = False
        Me.fldKyfTns02_05.Name = "fldKyfTns02_05"
        Me.fldKyfTns02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldKyfTns02_05.Text = Nothing
        Me.fldKyfTns02_05.Top = 3.615407!
        Me.fldKyfTns02_05.Width = 0.1770833!
        '
        'fldKyfTns02_06
        '
        Me.fldKyfTns02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns02_06.CanGrow = False
        Me.fldKyfTns02_06.Height = 0.1875!
        Me.fldKyfTns02_06.Left = 3.395374!
        Me.fldKyfTns02_06.MultiLine = False
        Me.fldKyfTns02_06.Name = "fldKyfTns02_06"
        Me.fldKyfTns02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldKyfTns02_06.Text = Nothing
        Me.fldKyfTns02_06.Top = 3.615407!
        Me.fldKyfTns02_06.Width = 0.1770833!
        '
        'fldKyfTns03_01
        '
        Me.fldKyfTns03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns03_01.CanGrow = False
        Me.fldKyfTns03_01.Height = 0.1875!
        Me.fldKyfTns03_01.Left = 3.572458!
        Me.fldKyfTns03_01.MultiLine = False
        Me.fldKyfTns03_01.Name = "fldKyfTns03_01"
        Me.fldKyfTns03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldKyfTns03_01.Text = Nothing
        Me.fldKyfTns03_01.Top = 3.615407!
        Me.fldKyfTns03_01.Width = 0.1873849!
        '
        'fldKyfTns03_02
        '
        Me.fldKyfTns03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns03_02.CanGrow = False
        Me.fldKyfTns03_02.Height = 0.1875!
        Me.fldKyfTns03_02.Left = 3.749541!
        Me.fldKyfTns03_02.MultiLine = False
        Me.fldKyfTns03_02.Name = "fldKyfTns03_02"
        Me.fldKyfTns03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldKyfTns03_02.Text = Nothing
        Me.fldKyfTns03_02.Top = 3.615407!
        Me.fldKyfTns03_02.Width = 0.1770833!
        '
        'fldKyfTns03_03
        '
        Me.fldKyfTns03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns03_03.CanGrow = False
        Me.fldKyfTns03_03.Height = 0.1875!
        Me.fldKyfTns03_03.Left = 3.926624!
        Me.fldKyfTns03_03.MultiLine = False
        Me.fldKyfTns03_03.Name = "fldKyfTns03_03"
        Me.fldKyfTns03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldKyfTns03_03.Text = Nothing
        Me.fldKyfTns03_03.Top = 3.615407!
        Me.fldKyfTns03_03.Width = 0.1770833!
        '
        'fldKyfTns03_04
        '
        Me.fldKyfTns03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns03_04.CanGrow = False
        Me.fldKyfTns03_04.Height = 0.1875!
        Me.fldKyfTns03_04.Left = 4.103708!
        Me.fldKyfTns03_04.MultiLine = False
        Me.fldKyfTns03_04.Name = "fldKyfTns03_04"
        Me.fldKyfTns03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldKyfTns03_04.Text = Nothing
        Me.fldKyfTns03_04.Top = 3.615407!
        Me.fldKyfTns03_04.Width = 0.1770833!
        '
        'fldKyfTns03_05
        '
        Me.fldKyfTns03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns03_05.CanGrow = False
        Me.fldKyfTns03_05.Height = 0.1875!
        Me.fldKyfTns03_05.Left = 4.280791!
        Me.fldKyfTns03_05.MultiLine = False
        Me.fldKyfTns03_05.Name = "fldKyfTns03_05"
        Me.fldKyfTns03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldKyfTns03_05.Text = Nothing
        Me.fldKyfTns03_05.Top = 3.615407!
        Me.fldKyfTns03_05.Width = 0.1770833!
        '
        'fldKyfTns03_06
        '
        Me.fldKyfTns03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns03_06.CanGrow = False
        Me.fldKyfTns03_06.Height = 0.1875!
        Me.fldKyfTns03_06.Left = 4.457874!
        Me.fldKyfTns03_06.MultiLine = False
        Me.fldKyfTns03_06.Name = "fldKyfTns03_06"
        Me.fldKyfTns03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldKyfTns03_06.Text = Nothing
        Me.fldKyfTns03_06.Top = 3.615407!
        Me.fldKyfTns03_06.Width = 0.1770833!
        '
        'fldKyfTns04_01
        '
        Me.fldKyfTns04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns04_01.CanGrow = False
        Me.fldKyfTns04_01.Height = 0.1875!
        Me.fldKyfTns04_01.Left = 4.634958!
        Me.fldKyfTns04_01.MultiLine = False
        Me.fldKyfTns04_01.Name = "fldKyfTns04_01"
        Me.fldKyfTns04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldKyfTns04_01.Text = Nothing
        Me.fldKyfTns04_01.Top = 3.615407!
        Me.fldKyfTns04_01.Width = 0.1874831!
        '
        'fldKyfTns04_02
        '
        Me.fldKyfTns04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns04_02.CanGrow = False
        Me.fldKyfTns04_02.Height = 0.1875!
        Me.fldKyfTns04_02.Left = 4.812041!
        Me.fldKyfTns04_02.MultiLine = False
        Me.fldKyfTns04_02.Name = "fldKyfTns04_02"
        Me.fldKyfTns04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldKyfTns04_02.Text = Nothing
        Me.fldKyfTns04_02.Top = 3.615407!
        Me.fldKyfTns04_02.Width = 0.1770833!
        '
        'fldKyfTns04_03
        '
        Me.fldKyfTns04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns04_03.CanGrow = False
        Me.fldKyfTns04_03.Height = 0.1875!
        Me.fldKyfTns04_03.Left = 4.989124!
        Me.fldKyfTns04_03.MultiLine = False
        Me.fldKyfTns04_03.Name = "fldKyfTns04_03"
        Me.fldKyfTns04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldKyfTns04_03.Text = Nothing
        Me.fldKyfTns04_03.Top = 3.615407!
        Me.fldKyfTns04_03.Width = 0.1770833!
        '
        'fldKyfTns04_04
        '
        Me.fldKyfTns04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns04_04.CanGrow = False
        Me.fldKyfTns04_04.Height = 0.1875!
        Me.fldKyfTns04_04.Left = 5.166208!
        Me.fldKyfTns04_04.MultiLine = False
        Me.fldKyfTns04_04.Name = "fldKyfTns04_04"
        Me.fldKyfTns04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldKyfTns04_04.Text = Nothing
        Me.fldKyfTns04_04.Top = 3.615407!
        Me.fldKyfTns04_04.Width = 0.1770833!
        '
        'fldKyfTns04_05
        '
        Me.fldKyfTns04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns04_05.CanGrow = False
        Me.fldKyfTns04_05.Height = 0.1875!
        Me.fldKyfTns04_05.Left = 5.343291!
        Me.fldKyfTns04_05.MultiLine = False
        Me.fldKyfTns04_05.Name = "fldKyfTns04_05"
        Me.fldKyfTns04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldKyfTns04_05.Text = Nothing
        Me.fldKyfTns04_05.Top = 3.615407!
        Me.fldKyfTns04_05.Width = 0.1770833!
        '
        'fldKyfTns04_06
        '
        Me.fldKyfTns04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTns04_06.CanGrow = False
        Me.fldKyfTns04_06.Height = 0.1875!
        Me.fldKyfTns04_06.Left = 5.520374!
        Me.fldKyfTns04_06.MultiLine = False
        Me.fldKyfTns04_06.Name = "fldKyfTns04_06"
        Me.fldKyfTns04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldKyfTns04_06.Text = Nothing
        Me.fldKyfTns04_06.Top = 3.615407!
        Me.fldKyfTns04_06.Width = 0.1770833!
        '
        'fldKyfTnsSum_01
        '
        Me.fldKyfTnsSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTnsSum_01.CanGrow = False
        Me.fldKyfTnsSum_01.Height = 0.1875!
        Me.fldKyfTnsSum_01.Left = 5.697458!
        Me.fldKyfTnsSum_01.MultiLine = False
        Me.fldKyfTnsSum_01.Name = "fldKyfTnsSum_01"
        Me.fldKyfTnsSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldKyfTnsSum_01.Text = Nothing
        Me.fldKyfTnsSum_01.Top = 3.615407!
        Me.fldKyfTnsSum_01.Width = 0.1875818!
        '
        'fldKyfTnsSum_02
        '
        Me.fldKyfTnsSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTnsSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTnsSum_02.CanGrow = False
        Me.fldKyfTnsSum_02.Height = 0.1875!
        Me.fldKyfTnsSum_02.Left = 5.874541!
        Me.fldKyfTnsSum_02.MultiLine = False
        Me.fldKyfTnsSum_02.Name = "fldKyfTnsSum_02"
        Me.fldKyfTnsSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldKyfTnsSum_02.Text = Nothing
        Me.fldKyfTnsSum_02.Top = 3.615407!
        Me.fldKyfTnsSum_02.Width = 0.1770833!
        '
        'fldKyfTnsSum_03
        '
        Me.fldKyfTnsSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTnsSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTnsSum_03.CanGrow = False
        Me.fldKyfTnsSum_03.Height = 0.1875!
        Me.fldKyfTnsSum_03.Left = 6.051624!
        Me.fldKyfTnsSum_03.MultiLine = False
        Me.fldKyfTnsSum_03.Name = "fldKyfTnsSum_03"
        Me.fldKyfTnsSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldKyfTnsSum_03.Text = Nothing
        Me.fldKyfTnsSum_03.Top = 3.615407!
        Me.fldKyfTnsSum_03.Width = 0.1770833!
        '
        'fldKyfTnsSum_04
        '
        Me.fldKyfTnsSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTnsSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTnsSum_04.CanGrow = False
        Me.fldKyfTnsSum_04.Height = 0.1875!
        Me.fldKyfTnsSum_04.Left = 6.228708!
        Me.fldKyfTnsSum_04.MultiLine = False
        Me.fldKyfTnsSum_04.Name = "fldKyfTnsSum_04"
        Me.fldKyfTnsSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldKyfTnsSum_04.Text = Nothing
        Me.fldKyfTnsSum_04.Top = 3.615407!
        Me.fldKyfTnsSum_04.Width = 0.1770833!
        '
        'fldKyfTnsSum_05
        '
        Me.fldKyfTnsSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTnsSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTnsSum_05.CanGrow = False
        Me.fldKyfTnsSum_05.Height = 0.1875!
        Me.fldKyfTnsSum_05.Left = 6.405791!
        Me.fldKyfTnsSum_05.MultiLine = False
        Me.fldKyfTnsSum_05.Name = "fldKyfTnsSum_05"
        Me.fldKyfTnsSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldKyfTnsSum_05.Text = Nothing
        Me.fldKyfTnsSum_05.Top = 3.615407!
        Me.fldKyfTnsSum_05.Width = 0.1770833!
        '
        'fldKyfTnsSum_06
        '
        Me.fldKyfTnsSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTnsSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldKyfTnsSum_06.CanGrow = False
        Me.fldKyfTnsSum_06.Height = 0.1875!
        Me.fldKyfTnsSum_06.Left = 6.582874!
        Me.fldKyfTnsSum_06.MultiLine = False
        Me.fldKyfTnsSum_06.Name = "fldKyfTnsSum_06"
        Me.fldKyfTnsSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldKyfTnsSum_06.Text = Nothing
        Me.fldKyfTnsSum_06.Top = 3.615407!
        Me.fldKyfTnsSum_06.Width = 0.1770833!
        '
        'Label132
        '
        Me.Label132.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label132.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label132.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label132.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label132.Height = 0.1875!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 0.395374!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label132.Text = "単位数単価"
        Me.Label132.Top = 3.802907!
        Me.Label132.Width = 1.052083!
        '
        'fldTanTnk01_01
        '
        Me.fldTanTnk01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk01_01.CanGrow = False
        Me.fldTanTnk01_01.Height = 0.1875!
        Me.fldTanTnk01_01.Left = 1.447458!
        Me.fldTanTnk01_01.MultiLine = False
        Me.fldTanTnk01_01.Name = "fldTanTnk01_01"
        Me.fldTanTnk01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldTanTnk01_01.Text = Nothing
        Me.fldTanTnk01_01.Top = 3.802907!
        Me.fldTanTnk01_01.Width = 0.1875815!
        '
        'fldTanTnk01_02
        '
        Me.fldTanTnk01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk01_02.CanGrow = False
        Me.fldTanTnk01_02.Height = 0.1875!
        Me.fldTanTnk01_02.Left = 1.624541!
        Me.fldTanTnk01_02.MultiLine = False
        Me.fldTanTnk01_02.Name = "fldTanTnk01_02"
        Me.fldTanTnk01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldTanTnk01_02.Text = Nothing
        Me.fldTanTnk01_02.Top = 3.802907!
        Me.fldTanTnk01_02.Width = 0.1770833!
        '
        'fldTanTnk01_03
        '
        Me.fldTanTnk01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk01_03.CanGrow = False
        Me.fldTanTnk01_03.Height = 0.1875!
        Me.fldTanTnk01_03.Left = 1.801624!
        Me.fldTanTnk01_03.MultiLine = False
        Me.fldTanTnk01_03.Name = "fldTanTnk01_03"
        Me.fldTanTnk01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldTanTnk01_03.Text = Nothing
        Me.fldTanTnk01_03.Top = 3.802907!
        Me.fldTanTnk01_03.Width = 0.1770833!
        '
        'fldTanTnk01_04
        '
        Me.fldTanTnk01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk01_04.CanGrow = False
        Me.fldTanTnk01_04.Height = 0.1875!
        Me.fldTanTnk01_04.Left = 1.978708!
        Me.fldTanTnk01_04.MultiLine = False
        Me.fldTanTnk01_04.Name = "fldTanTnk01_04"
        Me.fldTanTnk01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldTanTnk01_04.Text = Nothing
        Me.fldTanTnk01_04.Top = 3.802907!
        Me.fldTanTnk01_04.Width = 0.1770833!
        '
        'Label133
        '
        Me.Label133.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label133.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label133.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label133.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label133.Height = 0.1875!
        Me.Label133.HyperLink = Nothing
        Me.Label133.Left = 2.155791!
        Me.Label133.Name = "Label133"
        Me.Label133.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label133.Text = "円/単位"
        Me.Label133.Top = 3.802907!
        Me.Label133.Width = 0.3541667!
        '
        'fldTanTnk02_01
        '
        Me.fldTanTnk02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk02_01.CanGrow = False
        Me.fldTanTnk02_01.Height = 0.1875!
        Me.fldTanTnk02_01.Left = 2.509958!
        Me.fldTanTnk02_01.MultiLine = False
        Me.fldTanTnk02_01.Name = "fldTanTnk02_01"
        Me.fldTanTnk02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldTanTnk02_01.Text = Nothing
        Me.fldTanTnk02_01.Top = 3.802907!
        Me.fldTanTnk02_01.Width = 0.1876801!
        '
        'fldTanTnk02_02
        '
        Me.fldTanTnk02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk02_02.CanGrow = False
        Me.fldTanTnk02_02.Height = 0.1875!
        Me.fldTanTnk02_02.Left = 2.687041!
        Me.fldTanTnk02_02.MultiLine = False
        Me.fldTanTnk02_02.Name = "fldTanTnk02_02"
        Me.fldTanTnk02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldTanTnk02_02.Text = Nothing
        Me.fldTanTnk02_02.Top = 3.802907!
        Me.fldTanTnk02_02.Width = 0.1770833!
        '
        'fldTanTnk02_03
        '
        Me.fldTanTnk02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk02_03.CanGrow = False
        Me.fldTanTnk02_03.Height = 0.1875!
        Me.fldTanTnk02_03.Left = 2.864124!
        Me.fldTanTnk02_03.MultiLine = False
        Me.fldTanTnk02_03.Name = "fldTanTnk02_03"
        Me.fldTanTnk02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldTanTnk02_03.Text = Nothing
        Me.fldTanTnk02_03.Top = 3.802907!
        Me.fldTanTnk02_03.Width = 0.1770833!
        '
        'fldTanTnk02_04
        '
        Me.fldTanTnk02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk02_04.CanGrow = False
        Me.fldTanTnk02_04.Height = 0.1875!
        Me.fldTanTnk02_04.Left = 3.041208!
        Me.fldTanTnk02_04.MultiLine = False
        Me.fldTanTnk02_04.Name = "fldTanTnk02_04"
        Me.fldTanTnk02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldTanTnk02_04.Text = Nothing
        Me.fldTanTnk02_04.Top = 3.802907!
        Me.fldTanTnk02_04.Width = 0.1770833!
        '
        'Label134
        '
        Me.Label134.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label134.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label134.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label134.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label134.Height = 0.1875!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 3.218291!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label134.Text = "円/単位"
        Me.Label134.Top = 3.802907!
        Me.Label134.Width = 0.3541667!
        '
        'fldTanTnk03_01
        '
        Me.fldTanTnk03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk03_01.CanGrow = False
        Me.fldTanTnk03_01.Height = 0.1875!
        Me.fldTanTnk03_01.Left = 3.572458!
        Me.fldTanTnk03_01.MultiLine = False
        Me.fldTanTnk03_01.Name = "fldTanTnk03_01"
        Me.fldTanTnk03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldTanTnk03_01.Text = Nothing
        Me.fldTanTnk03_01.Top = 3.802907!
        Me.fldTanTnk03_01.Width = 0.1873849!
        '
        'fldTanTnk03_02
        '
        Me.fldTanTnk03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk03_02.CanGrow = False
        Me.fldTanTnk03_02.Height = 0.1875!
        Me.fldTanTnk03_02.Left = 3.749541!
        Me.fldTanTnk03_02.MultiLine = False
        Me.fldTanTnk03_02.Name = "fldTanTnk03_02"
        Me.fldTanTnk03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldTanTnk03_02.Text = Nothing
        Me.fldTanTnk03_02.Top = 3.802907!
        Me.fldTanTnk03_02.Width = 0.1770833!
        '
        'fldTanTnk03_03
        '
        Me.fldTanTnk03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk03_03.CanGrow = False
        Me.fldTanTnk03_03.Height = 0.1875!
        Me.fldTanTnk03_03.Left = 3.926624!
        Me.fldTanTnk03_03.MultiLine = False
        Me.fldTanTnk03_03.Name = "fldTanTnk03_03"
        Me.fldTanTnk03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldTanTnk03_03.Text = Nothing
        Me.fldTanTnk03_03.Top = 3.802907!
        Me.fldTanTnk03_03.Width = 0.1770833!
        '
        'fldTanTnk03_04
        '
        Me.fldTanTnk03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk03_04.CanGrow = False
        Me.fldTanTnk03_04.Height = 0.1875!
        Me.fldTanTnk03_04.Left = 4.103708!
        Me.fldTanTnk03_04.MultiLine = False
        Me.fldTanTnk03_04.Name = "fldTanTnk03_04"
        Me.fldTanTnk03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldTanTnk03_04.Text = Nothing
        Me.fldTanTnk03_04.Top = 3.802907!
        Me.fldTanTnk03_04.Width = 0.1770833!
        '
        'Label135
        '
        Me.Label135.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label135.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label135.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label135.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label135.Height = 0.1875!
        Me.Label135.HyperLink = Nothing
        Me.Label135.Left = 4.280791!
        Me.Label135.Name = "Label135"
        Me.Label135.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label135.Text = "円/単位"
        Me.Label135.Top = 3.802907!
        Me.Label135.Width = 0.3541667!
        '
        'fldTanTnk04_01
        '
        Me.fldTanTnk04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk04_01.CanGrow = False
        Me.fldTanTnk04_01.Height = 0.1875!
        Me.fldTanTnk04_01.Left = 4.634958!
        Me.fldTanTnk04_01.MultiLine = False
        Me.fldTanTnk04_01.Name = "fldTanTnk04_01"
        Me.fldTanTnk04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldTanTnk04_01.Text = Nothing
        Me.fldTanTnk04_01.Top = 3.802907!
        Me.fldTanTnk04_01.Width = 0.1874831!
        '
        'fldTanTnk04_02
        '
        Me.fldTanTnk04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk04_02.CanGrow = False
        Me.fldTanTnk04_02.Height = 0.1875!
        Me.fldTanTnk04_02.Left = 4.812041!
        Me.fldTanTnk04_02.MultiLine = False
        Me.fldTanTnk04_02.Name = "fldTanTnk04_02"
        Me.fldTanTnk04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldTanTnk04_02.Text = Nothing
        Me.fldTanTnk04_02.Top = 3.802907!
        Me.fldTanTnk04_02.Width = 0.1770833!
        '
        'fldTanTnk04_03
        '
        Me.fldTanTnk04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk04_03.CanGrow = False
        Me.fldTanTnk04_03.Height = 0.1875!
        Me.fldTanTnk04_03.Left = 4.989124!
        Me.fldTanTnk04_03.MultiLine = False
        Me.fldTanTnk04_03.Name = "fldTanTnk04_03"
        Me.fldTanTnk04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldTanTnk04_03.Text = Nothing
        Me.fldTanTnk04_03.Top = 3.802907!
        Me.fldTanTnk04_03.Width = 0.1770833!
        '
        'fldTanTnk04_04
        '
        Me.fldTanTnk04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTanTnk04_04.CanGrow = False
        Me.fldTanTnk04_04.Height = 0.1875!
        Me.fldTanTnk04_04.Left = 5.166208!
        Me.fldTanTnk04_04.MultiLine = False
        Me.fldTanTnk04_04.Name = "fldTanTnk04_04"
        Me.fldTanTnk04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
" 1"
        Me.fldTanTnk04_04.Text = Nothing
        Me.fldTanTnk04_04.Top = 3.802907!
        Me.fldTanTnk04_04.Width = 0.1770833!
        '
        'Label136
        '
        Me.Label136.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label136.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label136.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label136.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label136.Height = 0.1875!
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = 5.343291!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label136.Text = "円/単位"
        Me.Label136.Top = 3.802907!
        Me.Label136.Width = 0.3541667!
        '
        'Label137
        '
        Me.Label137.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label137.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label137.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label137.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label137.Height = 0.1875!
        Me.Label137.HyperLink = Nothing
        Me.Label137.Left = 5.697458!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label137.Text = Nothing
    End Sub

End Class
