Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ121_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.fldKyfSky01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky01_05.CanGrow = False
        Me.fldKyfSky01_05.Height = 0.1875!
        Me.fldKyfSky01_05.Left = 2.155693!
        Me.fldKyfSky01_05.MultiLine = False
        Me.fldKyfSky01_05.Name = "fldKyfSky01_05"
        Me.fldKyfSky01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfSky01_05.Text = Nothing
        Me.fldKyfSky01_05.Top = 4.178051!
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
        Me.fldKyfSky01_06.Left = 2.332776!
        Me.fldKyfSky01_06.MultiLine = False
        Me.fldKyfSky01_06.Name = "fldKyfSky01_06"
        Me.fldKyfSky01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfSky01_06.Text = Nothing
        Me.fldKyfSky01_06.Top = 4.178051!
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
        Me.fldKyfSky02_01.Left = 2.50986!
        Me.fldKyfSky02_01.MultiLine = False
        Me.fldKyfSky02_01.Name = "fldKyfSky02_01"
        Me.fldKyfSky02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfSky02_01.Text = Nothing
        Me.fldKyfSky02_01.Top = 4.178051!
        Me.fldKyfSky02_01.Width = 0.1876801!
        '
        'fldKyfSky02_02
        '
        Me.fldKyfSky02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky02_02.CanGrow = False
        Me.fldKyfSky02_02.Height = 0.1875!
        Me.fldKyfSky02_02.Left = 2.686943!
        Me.fldKyfSky02_02.MultiLine = False
        Me.fldKyfSky02_02.Name = "fldKyfSky02_02"
        Me.fldKyfSky02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfSky02_02.Text = Nothing
        Me.fldKyfSky02_02.Top = 4.178051!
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
        Me.fldKyfSky02_03.Left = 2.864026!
        Me.fldKyfSky02_03.MultiLine = False
        Me.fldKyfSky02_03.Name = "fldKyfSky02_03"
        Me.fldKyfSky02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfSky02_03.Text = Nothing
        Me.fldKyfSky02_03.Top = 4.178051!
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
        Me.fldKyfSky02_04.Left = 3.04111!
        Me.fldKyfSky02_04.MultiLine = False
        Me.fldKyfSky02_04.Name = "fldKyfSky02_04"
        Me.fldKyfSky02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfSky02_04.Text = Nothing
        Me.fldKyfSky02_04.Top = 4.178051!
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
        Me.fldKyfSky02_05.Left = 3.218193!
        Me.fldKyfSky02_05.MultiLine = False
        Me.fldKyfSky02_05.Name = "fldKyfSky02_05"
        Me.fldKyfSky02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfSky02_05.Text = Nothing
        Me.fldKyfSky02_05.Top = 4.178051!
        Me.fldKyfSky02_05.Width = 0.1770833!
        '
        'fldKyfSky02_06
        '
        Me.fldKyfSky02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky02_06.CanGrow = False
        Me.fldKyfSky02_06.Height = 0.1875!
        Me.fldKyfSky02_06.Left = 3.395276!
        Me.fldKyfSky02_06.MultiLine = False
        Me.fldKyfSky02_06.Name = "fldKyfSky02_06"
        Me.fldKyfSky02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfSky02_06.Text = Nothing
        Me.fldKyfSky02_06.Top = 4.178051!
        Me.fldKyfSky02_06.Width = 0.1770833!
        '
        'fldKyfSky03_01
        '
        Me.fldKyfSky03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky03_01.CanGrow = False
        Me.fldKyfSky03_01.Height = 0.1875!
        Me.fldKyfSky03_01.Left = 3.57236!
        Me.fldKyfSky03_01.MultiLine = False
        Me.fldKyfSky03_01.Name = "fldKyfSky03_01"
        Me.fldKyfSky03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfSky03_01.Text = Nothing
        Me.fldKyfSky03_01.Top = 4.178051!
        Me.fldKyfSky03_01.Width = 0.1873849!
        '
        'fldKyfSky03_02
        '
        Me.fldKyfSky03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky03_02.CanGrow = False
        Me.fldKyfSky03_02.Height = 0.1875!
        Me.fldKyfSky03_02.Left = 3.749443!
        Me.fldKyfSky03_02.MultiLine = False
        Me.fldKyfSky03_02.Name = "fldKyfSky03_02"
        Me.fldKyfSky03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfSky03_02.Text = Nothing
        Me.fldKyfSky03_02.Top = 4.178051!
        Me.fldKyfSky03_02.Width = 0.1770833!
        '
        'fldKyfSky03_03
        '
        Me.fldKyfSky03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky03_03.CanGrow = False
        Me.fldKyfSky03_03.Height = 0.1875!
        Me.fldKyfSky03_03.Left = 3.926526!
        Me.fldKyfSky03_03.MultiLine = False
        Me.fldKyfSky03_03.Name = "fldKyfSky03_03"
        Me.fldKyfSky03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfSky03_03.Text = Nothing
        Me.fldKyfSky03_03.Top = 4.178051!
        Me.fldKyfSky03_03.Width = 0.1770833!
        '
        'fldKyfSky03_04
        '
        Me.fldKyfSky03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky03_04.CanGrow = False
        Me.fldKyfSky03_04.Height = 0.1875!
        Me.fldKyfSky03_04.Left = 4.10361!
        Me.fldKyfSky03_04.MultiLine = False
        Me.fldKyfSky03_04.Name = "fldKyfSky03_04"
        Me.fldKyfSky03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfSky03_04.Text = Nothing
        Me.fldKyfSky03_04.Top = 4.178051!
        Me.fldKyfSky03_04.Width = 0.1770833!
        '
        'fldKyfSky03_05
        '
        Me.fldKyfSky03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky03_05.CanGrow = False
        Me.fldKyfSky03_05.Height = 0.1875!
        Me.fldKyfSky03_05.Left = 4.280693!
        Me.fldKyfSky03_05.MultiLine = False
        Me.fldKyfSky03_05.Name = "fldKyfSky03_05"
        Me.fldKyfSky03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfSky03_05.Text = Nothing
        Me.fldKyfSky03_05.Top = 4.178051!
        Me.fldKyfSky03_05.Width = 0.1770833!
        '
        'fldKyfSky03_06
        '
        Me.fldKyfSky03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky03_06.CanGrow = False
        Me.fldKyfSky03_06.Height = 0.1875!
        Me.fldKyfSky03_06.Left = 4.457776!
        Me.fldKyfSky03_06.MultiLine = False
        Me.fldKyfSky03_06.Name = "fldKyfSky03_06"
        Me.fldKyfSky03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfSky03_06.Text = Nothing
        Me.fldKyfSky03_06.Top = 4.178051!
        Me.fldKyfSky03_06.Width = 0.1770833!
        '
        'fldKyfSky04_01
        '
        Me.fldKyfSky04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky04_01.CanGrow = False
        Me.fldKyfSky04_01.Height = 0.1875!
        Me.fldKyfSky04_01.Left = 4.63486!
        Me.fldKyfSky04_01.MultiLine = False
        Me.fldKyfSky04_01.Name = "fldKyfSky04_01"
        Me.fldKyfSky04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfSky04_01.Text = Nothing
        Me.fldKyfSky04_01.Top = 4.178051!
        Me.fldKyfSky04_01.Width = 0.1874831!
        '
        'fldKyfSky04_02
        '
        Me.fldKyfSky04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky04_02.CanGrow = False
        Me.fldKyfSky04_02.Height = 0.1875!
        Me.fldKyfSky04_02.Left = 4.811943!
        Me.fldKyfSky04_02.MultiLine = False
        Me.fldKyfSky04_02.Name = "fldKyfSky04_02"
        Me.fldKyfSky04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfSky04_02.Text = Nothing
        Me.fldKyfSky04_02.Top = 4.178051!
        Me.fldKyfSky04_02.Width = 0.1770833!
        '
        'fldKyfSky04_03
        '
        Me.fldKyfSky04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky04_03.CanGrow = False
        Me.fldKyfSky04_03.Height = 0.1875!
        Me.fldKyfSky04_03.Left = 4.989026!
        Me.fldKyfSky04_03.MultiLine = False
        Me.fldKyfSky04_03.Name = "fldKyfSky04_03"
        Me.fldKyfSky04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfSky04_03.Text = Nothing
        Me.fldKyfSky04_03.Top = 4.178051!
        Me.fldKyfSky04_03.Width = 0.1770833!
        '
        'fldKyfSky04_04
        '
        Me.fldKyfSky04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky04_04.CanGrow = False
        Me.fldKyfSky04_04.Height = 0.1875!
        Me.fldKyfSky04_04.Left = 5.16611!
        Me.fldKyfSky04_04.MultiLine = False
        Me.fldKyfSky04_04.Name = "fldKyfSky04_04"
        Me.fldKyfSky04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfSky04_04.Text = Nothing
        Me.fldKyfSky04_04.Top = 4.178051!
        Me.fldKyfSky04_04.Width = 0.1770833!
        '
        'fldKyfSky04_05
        '
        Me.fldKyfSky04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky04_05.CanGrow = False
        Me.fldKyfSky04_05.Height = 0.1875!
        Me.fldKyfSky04_05.Left = 5.343193!
        Me.fldKyfSky04_05.MultiLine = False
        Me.fldKyfSky04_05.Name = "fldKyfSky04_05"
        Me.fldKyfSky04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfSky04_05.Text = Nothing
        Me.fldKyfSky04_05.Top = 4.178051!
        Me.fldKyfSky04_05.Width = 0.1770833!
        '
        'fldKyfSky04_06
        '
        Me.fldKyfSky04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky04_06.CanGrow = False
        Me.fldKyfSky04_06.Height = 0.1875!
        Me.fldKyfSky04_06.Left = 5.520276!
        Me.fldKyfSky04_06.MultiLine = False
        Me.fldKyfSky04_06.Name = "fldKyfSky04_06"
        Me.fldKyfSky04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfSky04_06.Text = Nothing
        Me.fldKyfSky04_06.Top = 4.178051!
        Me.fldKyfSky04_06.Width = 0.1770833!
        '
        'Line18
        '
        Me.Line18.Height = 0.1875!
        Me.Line18.Left = 5.69736!
        Me.Line18.LineWeight = 2.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 4.178051!
        Me.Line18.Width = 0.177083!
        Me.Line18.X1 = 5.874443!
        Me.Line18.X2 = 5.69736!
        Me.Line18.Y1 = 4.178051!
        Me.Line18.Y2 = 4.365551!
        '
        'Line19
        '
        Me.Line19.Height = 0.1875!
        Me.Line19.Left = 5.874443!
        Me.Line19.LineWeight = 2.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 4.178051!
        Me.Line19.Width = 0.177083!
        Me.Line19.X1 = 6.051526!
        Me.Line19.X2 = 5.874443!
        Me.Line19.Y1 = 4.178051!
        Me.Line19.Y2 = 4.365551!
        '
        'Line20
        '
        Me.Line20.Height = 0.1875!
        Me.Line20.Left = 6.051526!
        Me.Line20.LineWeight = 2.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 4.178051!
        Me.Line20.Width = 0.177084!
        Me.Line20.X1 = 6.22861!
        Me.Line20.X2 = 6.051526!
        Me.Line20.Y1 = 4.178051!
        Me.Line20.Y2 = 4.365551!
        '
        'Line21
        '
        Me.Line21.Height = 0.1875!
        Me.Line21.Left = 6.22861!
        Me.Line21.LineWeight = 2.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 4.178051!
        Me.Line21.Width = 0.177083!
        Me.Line21.X1 = 6.405693!
        Me.Line21.X2 = 6.22861!
        Me.Line21.Y1 = 4.178051!
        Me.Line21.Y2 = 4.365551!
        '
        'Line22
        '
        Me.Line22.Height = 0.1875!
        Me.Line22.Left = 6.405693!
        Me.Line22.LineWeight = 2.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 4.178051!
        Me.Line22.Width = 0.177083!
        Me.Line22.X1 = 6.582776!
        Me.Line22.X2 = 6.405693!
        Me.Line22.Y1 = 4.178051!
        Me.Line22.Y2 = 4.365551!
        '
        'Line23
        '
        Me.Line23.Height = 0.1875!
        Me.Line23.Left = 6.582776!
        Me.Line23.LineWeight = 2.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 4.178051!
        Me.Line23.Width = 0.177084!
        Me.Line23.X1 = 6.75986!
        Me.Line23.X2 = 6.582776!
        Me.Line23.Y1 = 4.178051!
        Me.Line23.Y2 = 4.365551!
        '
        'Label157
        '
        Me.Label157.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label157.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label157.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label157.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label157.Height = 0.1875!
        Me.Label157.HyperLink = Nothing
        Me.Label157.Left = 5.69736!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label157.Text = Nothing
        Me.Label157.Top = 4.178051!
        Me.Label157.Width = 0.1770833!
        '
        'Label158
        '
        Me.Label158.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label158.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label158.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label158.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label158.Height = 0.1875!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 5.874443!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label158.Text = Nothing
        Me.Label158.Top = 4.178051!
        Me.Label158.Width = 0.1770833!
        '
        'Label159
        '
        Me.Label159.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label159.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label159.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label159.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label159.Height = 0.1875!
        Me.Label159.HyperLink = Nothing
        Me.Label159.Left = 6.051526!
        Me.Label159.Name = "Label159"
        Me.Label159.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label159.Text = Nothing
        Me.Label159.Top = 4.178051!
        Me.Label159.Width = 0.1770833!
        '
        'Label160
        '
        Me.Label160.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label160.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label160.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label160.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label160.Height = 0.1875!
        Me.Label160.HyperLink = Nothing
        Me.Label160.Left = 6.22861!
        Me.Label160.Name = "Label160"
        Me.Label160.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label160.Text = Nothing
        Me.Label160.Top = 4.178051!
        Me.Label160.Width = 0.1770833!
        '
        'Label161
        '
        Me.Label161.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label161.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label161.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label161.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label161.Height = 0.1875!
        Me.Label161.HyperLink = Nothing
        Me.Label161.Left = 6.405693!
        Me.Label161.Name = "Label161"
        Me.Label161.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label161.Text = Nothing
        Me.Label161.Top = 4.178051!
        Me.Label161.Width = 0.1770833!
        '
        'Label162
        '
        Me.Label162.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label162.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label162.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label162.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label162.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label162.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label162.Height = 0.1875!
        Me.Label162.HyperLink = Nothing
        Me.Label162.Left = 6.582776!
        Me.Label162.Name = "Label162"
        Me.Label162.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label162.Text = Nothing
        Me.Label162.Top = 4.178051!
        Me.Label162.Width = 0.1770833!
        '
        'fldKyfRyoFtn01_02
        '
        Me.fldKyfRyoFtn01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_02.CanGrow = False
        Me.fldKyfRyoFtn01_02.Height = 0.1875!
        Me.fldKyfRyoFtn01_02.Left = 1.624443!
        Me.fldKyfRyoFtn01_02.MultiLine = False
        Me.fldKyfRyoFtn01_02.Name = "fldKyfRyoFtn01_02"
        Me.fldKyfRyoFtn01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfRyoFtn01_02.Text = Nothing
        Me.fldKyfRyoFtn01_02.Top = 4.365551!
        Me.fldKyfRyoFtn01_02.Width = 0.1770833!
        '
        'fldKyfRyoFtn01_03
        '
        Me.fldKyfRyoFtn01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_03.CanGrow = False
        Me.fldKyfRyoFtn01_03.Height = 0.1875!
        Me.fldKyfRyoFtn01_03.Left = 1.801526!
        Me.fldKyfRyoFtn01_03.MultiLine = False
        Me.fldKyfRyoFtn01_03.Name = "fldKyfRyoFtn01_03"
        Me.fldKyfRyoFtn01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfRyoFtn01_03.Text = Nothing
        Me.fldKyfRyoFtn01_03.Top = 4.365551!
        Me.fldKyfRyoFtn01_03.Width = 0.1770833!
        '
        'fldKyfRyoFtn01_04
        '
        Me.fldKyfRyoFtn01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_04.CanGrow = False
        Me.fldKyfRyoFtn01_04.Height = 0.1875!
        Me.fldKyfRyoFtn01_04.Left = 1.97861!
        Me.fldKyfRyoFtn01_04.MultiLine = False
        Me.fldKyfRyoFtn01_04.Name = "fldKyfRyoFtn01_04"
        Me.fldKyfRyoFtn01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfRyoFtn01_04.Text = Nothing
        Me.fldKyfRyoFtn01_04.Top = 4.365551!
        Me.fldKyfRyoFtn01_04.Width = 0.1770833!
        '
        'fldKyfRyoFtn01_05
        '
        Me.fldKyfRyoFtn01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_05.CanGrow = False
        Me.fldKyfRyoFtn01_05.Height = 0.1875!
        Me.fldKyfRyoFtn01_05.Left = 2.155693!
        Me.fldKyfRyoFtn01_05.MultiLine = False
        Me.fldKyfRyoFtn01_05.Name = "fldKyfRyoFtn01_05"
        Me.fldKyfRyoFtn01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfRyoFtn01_05.Text = Nothing
        Me.fldKyfRyoFtn01_05.Top = 4.365551!
        Me.fldKyfRyoFtn01_05.Width = 0.1770833!
        '
        'fldKyfRyoFtn01_06
        '
        Me.fldKyfRyoFtn01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_06.CanGrow = False
        Me.fldKyfRyoFtn01_06.Height = 0.1875!
        Me.fldKyfRyoFtn01_06.Left = 2.332776!
        Me.fldKyfRyoFtn01_06.MultiLine = False
        Me.fldKyfRyoFtn01_06.Name = "fldKyfRyoFtn01_06"
        Me.fldKyfRyoFtn01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfRyoFtn01_06.Text = Nothing
        Me.fldKyfRyoFtn01_06.Top = 4.365551!
        Me.fldKyfRyoFtn01_06.Width = 0.1770833!
        '
        'fldKyfRyoFtn02_01
        '
        Me.fldKyfRyoFtn02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfRyoFtn02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_01.CanGrow = False
        Me.fldKyfRyoFtn02_01.Height = 0.1875!
        Me.fldKyfRyoFtn02_01.Left = 2.50986!
        Me.fldKyfRyoFtn02_01.MultiLine = False
        Me.fldKyfRyoFtn02_01.Name = "fldKyfRyoFtn02_01"
        Me.fldKyfRyoFtn02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfRyoFtn02_01.Text = Nothing
        Me.fldKyfRyoFtn02_01.Top = 4.365551!
        Me.fldKyfRyoFtn02_01.Width = 0.1876801!
        '
        'fldKyfRyoFtn02_02
        '
        Me.fldKyfRyoFtn02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_02.CanGrow = False
        Me.fldKyfRyoFtn02_02.Height = 0.1875!
        Me.fldKyfRyoFtn02_02.Left = 2.686943!
        Me.fldKyfRyoFtn02_02.MultiLine = False
        Me.fldKyfRyoFtn02_02.Name = "fldKyfRyoFtn02_02"
        Me.fldKyfRyoFtn02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfRyoFtn02_02.Text = Nothing
        Me.fldKyfRyoFtn02_02.Top = 4.365551!
        Me.fldKyfRyoFtn02_02.Width = 0.1770833!
        '
        'fldKyfRyoFtn02_03
        '
        Me.fldKyfRyoFtn02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_03.CanGrow = False
        Me.fldKyfRyoFtn02_03.Height = 0.1875!
        Me.fldKyfRyoFtn02_03.Left = 2.864026!
        Me.fldKyfRyoFtn02_03.MultiLine = False
        Me.fldKyfRyoFtn02_03.Name = "fldKyfRyoFtn02_03"
        Me.fldKyfRyoFtn02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfRyoFtn02_03.Text = Nothing
        Me.fldKyfRyoFtn02_03.Top = 4.365551!
        Me.fldKyfRyoFtn02_03.Width = 0.1770833!
        '
        'fldKyfRyoFtn02_04
        '
        Me.fldKyfRyoFtn02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_04.CanGrow = False
        Me.fldKyfRyoFtn02_04.Height = 0.1875!
        Me.fldKyfRyoFtn02_04.Left = 3.04111!
        Me.fldKyfRyoFtn02_04.MultiLine = False
        Me.fldKyfRyoFtn02_04.Name = "fldKyfRyoFtn02_04"
        Me.fldKyfRyoFtn02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfRyoFtn02_04.Text = Nothing
        Me.fldKyfRyoFtn02_04.Top = 4.365551!
        Me.fldKyfRyoFtn02_04.Width = 0.1770833!
        '
        'fldKyfRyoFtn02_05
        '
        Me.fldKyfRyoFtn02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_05.CanGrow = False
        Me.fldKyfRyoFtn02_05.Height = 0.1875!
        Me.fldKyfRyoFtn02_05.Left = 3.218193!
        Me.fldKyfRyoFtn02_05.MultiLine = False
        Me.fldKyfRyoFtn02_05.Name = "fldKyfRyoFtn02_05"
        Me.fldKyfRyoFtn02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfRyoFtn02_05.Text = Nothing
        Me.fldKyfRyoFtn02_05.Top = 4.365551!
        Me.fldKyfRyoFtn02_05.Width = 0.1770833!
        '
        'fldKyfRyoFtn02_06
        '
        Me.fldKyfRyoFtn02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_06.CanGrow = False
        Me.fldKyfRyoFtn02_06.Height = 0.1875!
        Me.fldKyfRyoFtn02_06.Left = 3.395276!
        Me.fldKyfRyoFtn02_06.MultiLine = False
        Me.fldKyfRyoFtn02_06.Name = "fldKyfRyoFtn02_06"
        Me.fldKyfRyoFtn02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfRyoFtn02_06.Text = Nothing
        Me.fldKyfRyoFtn02_06.Top = 4.365551!
        Me.fldKyfRyoFtn02_06.Width = 0.1770833!
        '
        'fldKyfRyoFtn03_01
        '
        Me.fldKyfRyoFtn03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfRyoFtn03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_01.CanGrow = False
        Me.fldKyfRyoFtn03_01.Height = 0.1875!
        Me.fldKyfRyoFtn03_01.Left = 3.57236!
        Me.fldKyfRyoFtn03_01.MultiLine = False
        Me.fldKyfRyoFtn03_01.Name = "fldKyfRyoFtn03_01"
        Me.fldKyfRyoFtn03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfRyoFtn03_01.Text = Nothing
        Me.fldKyfRyoFtn03_01.Top = 4.365551!
        Me.fldKyfRyoFtn03_01.Width = 0.1873849!
        '
        'fldKyfRyoFtn03_02
        '
        Me.fldKyfRyoFtn03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_02.CanGrow = False
        Me.fldKyfRyoFtn03_02.Height = 0.1875!
        Me.fldKyfRyoFtn03_02.Left = 3.749443!
        Me.fldKyfRyoFtn03_02.MultiLine = False
        Me.fldKyfRyoFtn03_02.Name = "fldKyfRyoFtn03_02"
        Me.fldKyfRyoFtn03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfRyoFtn03_02.Text = Nothing
        Me.fldKyfRyoFtn03_02.Top = 4.365551!
        Me.fldKyfRyoFtn03_02.Width = 0.1770833!
        '
        'fldKyfRyoFtn03_03
        '
        Me.fldKyfRyoFtn03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_03.CanGrow = False
        Me.fldKyfRyoFtn03_03.Height = 0.1875!
        Me.fldKyfRyoFtn03_03.Left = 3.926526!
        Me.fldKyfRyoFtn03_03.MultiLine = False
        Me.fldKyfRyoFtn03_03.Name = "fldKyfRyoFtn03_03"
        Me.fldKyfRyoFtn03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfRyoFtn03_03.Text = Nothing
        Me.fldKyfRyoFtn03_03.Top = 4.365551!
        Me.fldKyfRyoFtn03_03.Width = 0.1770833!
        '
        'fldKyfRyoFtn03_04
        '
        Me.fldKyfRyoFtn03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_04.CanGrow = False
        Me.fldKyfRyoFtn03_04.Height = 0.1875!
        Me.fldKyfRyoFtn03_04.Left = 4.10361!
        Me.fldKyfRyoFtn03_04.MultiLine = False
        Me.fldKyfRyoFtn03_04.Name = "fldKyfRyoFtn03_04"
        Me.fldKyfRyoFtn03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfRyoFtn03_04.Text = Nothing
        Me.fldKyfRyoFtn03_04.Top = 4.365551!
        Me.fldKyfRyoFtn03_04.Width = 0.1770833!
        '
        'fldKyfRyoFtn03_05
        '
        Me.fldKyfRyoFtn03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_05.CanGrow = False
        Me.fldKyfRyoFtn03_05.Height = 0.1875!
        Me.fldKyfRyoFtn03_05.Left = 4.280693!
        Me.fldKyfRyoFtn03_05.MultiLine = False
        Me.fldKyfRyoFtn03_05.Name = "fldKyfRyoFtn03_05"
        Me.fldKyfRyoFtn03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldKyfRyoFtn03_05.Text = Nothing
        Me.fldKyfRyoFtn03_05.Top = 4.365551!
        Me.fldKyfRyoFtn03_05.Width = 0.1770833!
        '
        'fldKyfRyoFtn03_06
        '
        Me.fldKyfRyoFtn03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    End Sub

End Class
