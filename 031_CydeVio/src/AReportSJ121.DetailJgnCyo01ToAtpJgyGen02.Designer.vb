Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Partial Public Class AReportSJ121
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "デザイナ管理メソッド"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Me.fldJgnCyo01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_03.CanGrow = False
        Me.fldJgnCyo01_03.Height = 0.1875!
        Me.fldJgnCyo01_03.Left = 1.801624!
        Me.fldJgnCyo01_03.MultiLine = False
        Me.fldJgnCyo01_03.Name = "fldJgnCyo01_03"
        Me.fldJgnCyo01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgnCyo01_03.Text = Nothing
        Me.fldJgnCyo01_03.Top = 4.916536!
        Me.fldJgnCyo01_03.Width = 0.1770833!
        '
        'fldJgnCyo01_04
        '
        Me.fldJgnCyo01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_04.CanGrow = False
        Me.fldJgnCyo01_04.Height = 0.1875!
        Me.fldJgnCyo01_04.Left = 1.978708!
        Me.fldJgnCyo01_04.MultiLine = False
        Me.fldJgnCyo01_04.Name = "fldJgnCyo01_04"
        Me.fldJgnCyo01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgnCyo01_04.Text = Nothing
        Me.fldJgnCyo01_04.Top = 4.916536!
        Me.fldJgnCyo01_04.Width = 0.1770833!
        '
        'fldJgnCyo01_05
        '
        Me.fldJgnCyo01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_05.CanGrow = False
        Me.fldJgnCyo01_05.Height = 0.1875!
        Me.fldJgnCyo01_05.Left = 2.155791!
        Me.fldJgnCyo01_05.MultiLine = False
        Me.fldJgnCyo01_05.Name = "fldJgnCyo01_05"
        Me.fldJgnCyo01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgnCyo01_05.Text = Nothing
        Me.fldJgnCyo01_05.Top = 4.916536!
        Me.fldJgnCyo01_05.Width = 0.1770833!
        '
        'fldJgnCyo01_06
        '
        Me.fldJgnCyo01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_06.CanGrow = False
        Me.fldJgnCyo01_06.Height = 0.1875!
        Me.fldJgnCyo01_06.Left = 2.332874!
        Me.fldJgnCyo01_06.MultiLine = False
        Me.fldJgnCyo01_06.Name = "fldJgnCyo01_06"
        Me.fldJgnCyo01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgnCyo01_06.Text = Nothing
        Me.fldJgnCyo01_06.Top = 4.916536!
        Me.fldJgnCyo01_06.Width = 0.1770833!
        '
        'fldJgnCyo02_01
        '
        Me.fldJgnCyo02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgnCyo02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_01.CanGrow = False
        Me.fldJgnCyo02_01.Height = 0.1875!
        Me.fldJgnCyo02_01.Left = 2.509958!
        Me.fldJgnCyo02_01.MultiLine = False
        Me.fldJgnCyo02_01.Name = "fldJgnCyo02_01"
        Me.fldJgnCyo02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgnCyo02_01.Text = Nothing
        Me.fldJgnCyo02_01.Top = 4.916536!
        Me.fldJgnCyo02_01.Width = 0.1876803!
        '
        'fldJgnCyo02_02
        '
        Me.fldJgnCyo02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_02.CanGrow = False
        Me.fldJgnCyo02_02.Height = 0.1875!
        Me.fldJgnCyo02_02.Left = 2.687041!
        Me.fldJgnCyo02_02.MultiLine = False
        Me.fldJgnCyo02_02.Name = "fldJgnCyo02_02"
        Me.fldJgnCyo02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgnCyo02_02.Text = Nothing
        Me.fldJgnCyo02_02.Top = 4.916536!
        Me.fldJgnCyo02_02.Width = 0.1770833!
        '
        'fldJgnCyo02_03
        '
        Me.fldJgnCyo02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_03.CanGrow = False
        Me.fldJgnCyo02_03.Height = 0.1875!
        Me.fldJgnCyo02_03.Left = 2.864124!
        Me.fldJgnCyo02_03.MultiLine = False
        Me.fldJgnCyo02_03.Name = "fldJgnCyo02_03"
        Me.fldJgnCyo02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgnCyo02_03.Text = Nothing
        Me.fldJgnCyo02_03.Top = 4.916536!
        Me.fldJgnCyo02_03.Width = 0.1770833!
        '
        'fldJgnCyo02_04
        '
        Me.fldJgnCyo02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_04.CanGrow = False
        Me.fldJgnCyo02_04.Height = 0.1875!
        Me.fldJgnCyo02_04.Left = 3.041208!
        Me.fldJgnCyo02_04.MultiLine = False
        Me.fldJgnCyo02_04.Name = "fldJgnCyo02_04"
        Me.fldJgnCyo02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgnCyo02_04.Text = Nothing
        Me.fldJgnCyo02_04.Top = 4.916536!
        Me.fldJgnCyo02_04.Width = 0.1770833!
        '
        'fldJgnCyo02_05
        '
        Me.fldJgnCyo02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_05.CanGrow = False
        Me.fldJgnCyo02_05.Height = 0.1875!
        Me.fldJgnCyo02_05.Left = 3.218291!
        Me.fldJgnCyo02_05.MultiLine = False
        Me.fldJgnCyo02_05.Name = "fldJgnCyo02_05"
        Me.fldJgnCyo02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgnCyo02_05.Text = Nothing
        Me.fldJgnCyo02_05.Top = 4.916536!
        Me.fldJgnCyo02_05.Width = 0.1770833!
        '
        'fldJgnCyo02_06
        '
        Me.fldJgnCyo02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo02_06.CanGrow = False
        Me.fldJgnCyo02_06.Height = 0.1875!
        Me.fldJgnCyo02_06.Left = 3.395374!
        Me.fldJgnCyo02_06.MultiLine = False
        Me.fldJgnCyo02_06.Name = "fldJgnCyo02_06"
        Me.fldJgnCyo02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgnCyo02_06.Text = Nothing
        Me.fldJgnCyo02_06.Top = 4.916536!
        Me.fldJgnCyo02_06.Width = 0.1770833!
        '
        'fldJgnCyo03_01
        '
        Me.fldJgnCyo03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgnCyo03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo03_01.CanGrow = False
        Me.fldJgnCyo03_01.Height = 0.1875!
        Me.fldJgnCyo03_01.Left = 3.572458!
        Me.fldJgnCyo03_01.MultiLine = False
        Me.fldJgnCyo03_01.Name = "fldJgnCyo03_01"
        Me.fldJgnCyo03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgnCyo03_01.Text = Nothing
        Me.fldJgnCyo03_01.Top = 4.916536!
        Me.fldJgnCyo03_01.Width = 0.1873851!
        '
        'fldJgnCyo03_02
        '
        Me.fldJgnCyo03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo03_02.CanGrow = False
        Me.fldJgnCyo03_02.Height = 0.1875!
        Me.fldJgnCyo03_02.Left = 3.749541!
        Me.fldJgnCyo03_02.MultiLine = False
        Me.fldJgnCyo03_02.Name = "fldJgnCyo03_02"
        Me.fldJgnCyo03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgnCyo03_02.Text = Nothing
        Me.fldJgnCyo03_02.Top = 4.916536!
        Me.fldJgnCyo03_02.Width = 0.1770833!
        '
        'fldJgnCyo03_03
        '
        Me.fldJgnCyo03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo03_03.CanGrow = False
        Me.fldJgnCyo03_03.Height = 0.1875!
        Me.fldJgnCyo03_03.Left = 3.926624!
        Me.fldJgnCyo03_03.MultiLine = False
        Me.fldJgnCyo03_03.Name = "fldJgnCyo03_03"
        Me.fldJgnCyo03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgnCyo03_03.Text = Nothing
        Me.fldJgnCyo03_03.Top = 4.916536!
        Me.fldJgnCyo03_03.Width = 0.1770833!
        '
        'fldJgnCyo03_04
        '
        Me.fldJgnCyo03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo03_04.CanGrow = False
        Me.fldJgnCyo03_04.Height = 0.1875!
        Me.fldJgnCyo03_04.Left = 4.103708!
        Me.fldJgnCyo03_04.MultiLine = False
        Me.fldJgnCyo03_04.Name = "fldJgnCyo03_04"
        Me.fldJgnCyo03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgnCyo03_04.Text = Nothing
        Me.fldJgnCyo03_04.Top = 4.916536!
        Me.fldJgnCyo03_04.Width = 0.1770833!
        '
        'fldJgnCyo03_05
        '
        Me.fldJgnCyo03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo03_05.CanGrow = False
        Me.fldJgnCyo03_05.Height = 0.1875!
        Me.fldJgnCyo03_05.Left = 4.280791!
        Me.fldJgnCyo03_05.MultiLine = False
        Me.fldJgnCyo03_05.Name = "fldJgnCyo03_05"
        Me.fldJgnCyo03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgnCyo03_05.Text = Nothing
        Me.fldJgnCyo03_05.Top = 4.916536!
        Me.fldJgnCyo03_05.Width = 0.1770833!
        '
        'fldJgnCyo03_06
        '
        Me.fldJgnCyo03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo03_06.CanGrow = False
        Me.fldJgnCyo03_06.Height = 0.1875!
        Me.fldJgnCyo03_06.Left = 4.457874!
        Me.fldJgnCyo03_06.MultiLine = False
        Me.fldJgnCyo03_06.Name = "fldJgnCyo03_06"
        Me.fldJgnCyo03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgnCyo03_06.Text = Nothing
        Me.fldJgnCyo03_06.Top = 4.916536!
        Me.fldJgnCyo03_06.Width = 0.1770833!
        '
        'fldJgnCyo04_01
        '
        Me.fldJgnCyo04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgnCyo04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo04_01.CanGrow = False
        Me.fldJgnCyo04_01.Height = 0.1875!
        Me.fldJgnCyo04_01.Left = 4.634958!
        Me.fldJgnCyo04_01.MultiLine = False
        Me.fldJgnCyo04_01.Name = "fldJgnCyo04_01"
        Me.fldJgnCyo04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgnCyo04_01.Text = Nothing
        Me.fldJgnCyo04_01.Top = 4.916536!
        Me.fldJgnCyo04_01.Width = 0.1874831!
        '
        'fldJgnCyo04_02
        '
        Me.fldJgnCyo04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo04_02.CanGrow = False
        Me.fldJgnCyo04_02.Height = 0.1875!
        Me.fldJgnCyo04_02.Left = 4.812041!
        Me.fldJgnCyo04_02.MultiLine = False
        Me.fldJgnCyo04_02.Name = "fldJgnCyo04_02"
        Me.fldJgnCyo04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgnCyo04_02.Text = Nothing
        Me.fldJgnCyo04_02.Top = 4.916536!
        Me.fldJgnCyo04_02.Width = 0.1770833!
        '
        'fldJgnCyo04_03
        '
        Me.fldJgnCyo04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo04_03.CanGrow = False
        Me.fldJgnCyo04_03.Height = 0.1875!
        Me.fldJgnCyo04_03.Left = 4.989124!
        Me.fldJgnCyo04_03.MultiLine = False
        Me.fldJgnCyo04_03.Name = "fldJgnCyo04_03"
        Me.fldJgnCyo04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgnCyo04_03.Text = Nothing
        Me.fldJgnCyo04_03.Top = 4.916536!
        Me.fldJgnCyo04_03.Width = 0.1770833!
        '
        'fldJgnCyo04_04
        '
        Me.fldJgnCyo04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo04_04.CanGrow = False
        Me.fldJgnCyo04_04.Height = 0.1875!
        Me.fldJgnCyo04_04.Left = 5.166208!
        Me.fldJgnCyo04_04.MultiLine = False
        Me.fldJgnCyo04_04.Name = "fldJgnCyo04_04"
        Me.fldJgnCyo04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgnCyo04_04.Text = Nothing
        Me.fldJgnCyo04_04.Top = 4.916536!
        Me.fldJgnCyo04_04.Width = 0.1770833!
        '
        'fldJgnCyo04_05
        '
        Me.fldJgnCyo04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo04_05.CanGrow = False
        Me.fldJgnCyo04_05.Height = 0.1875!
        Me.fldJgnCyo04_05.Left = 5.343291!
        Me.fldJgnCyo04_05.MultiLine = False
        Me.fldJgnCyo04_05.Name = "fldJgnCyo04_05"
        Me.fldJgnCyo04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgnCyo04_05.Text = Nothing
        Me.fldJgnCyo04_05.Top = 4.916536!
        Me.fldJgnCyo04_05.Width = 0.1770833!
        '
        'fldJgnCyo04_06
        '
        Me.fldJgnCyo04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo04_06.CanGrow = False
        Me.fldJgnCyo04_06.Height = 0.1875!
        Me.fldJgnCyo04_06.Left = 5.520374!
        Me.fldJgnCyo04_06.MultiLine = False
        Me.fldJgnCyo04_06.Name = "fldJgnCyo04_06"
        Me.fldJgnCyo04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgnCyo04_06.Text = Nothing
        Me.fldJgnCyo04_06.Top = 4.916536!
        Me.fldJgnCyo04_06.Width = 0.1770833!
        '
        'fldJgnCyoSum_01
        '
        Me.fldJgnCyoSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgnCyoSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_01.CanGrow = False
        Me.fldJgnCyoSum_01.Height = 0.1875!
        Me.fldJgnCyoSum_01.Left = 5.697458!
        Me.fldJgnCyoSum_01.MultiLine = False
        Me.fldJgnCyoSum_01.Name = "fldJgnCyoSum_01"
        Me.fldJgnCyoSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgnCyoSum_01.Text = Nothing
        Me.fldJgnCyoSum_01.Top = 4.916536!
        Me.fldJgnCyoSum_01.Width = 0.1875818!
        '
        'fldJgnCyoSum_02
        '
        Me.fldJgnCyoSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_02.CanGrow = False
        Me.fldJgnCyoSum_02.Height = 0.1875!
        Me.fldJgnCyoSum_02.Left = 5.874541!
        Me.fldJgnCyoSum_02.MultiLine = False
        Me.fldJgnCyoSum_02.Name = "fldJgnCyoSum_02"
        Me.fldJgnCyoSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgnCyoSum_02.Text = Nothing
        Me.fldJgnCyoSum_02.Top = 4.916536!
        Me.fldJgnCyoSum_02.Width = 0.1770833!
        '
        'fldJgnCyoSum_03
        '
        Me.fldJgnCyoSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_03.CanGrow = False
        Me.fldJgnCyoSum_03.Height = 0.1875!
        Me.fldJgnCyoSum_03.Left = 6.051624!
        Me.fldJgnCyoSum_03.MultiLine = False
        Me.fldJgnCyoSum_03.Name = "fldJgnCyoSum_03"
        Me.fldJgnCyoSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgnCyoSum_03.Text = Nothing
        Me.fldJgnCyoSum_03.Top = 4.916536!
        Me.fldJgnCyoSum_03.Width = 0.1770833!
        '
        'fldJgnCyoSum_04
        '
        Me.fldJgnCyoSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_04.CanGrow = False
        Me.fldJgnCyoSum_04.Height = 0.1875!
        Me.fldJgnCyoSum_04.Left = 6.228708!
        Me.fldJgnCyoSum_04.MultiLine = False
        Me.fldJgnCyoSum_04.Name = "fldJgnCyoSum_04"
        Me.fldJgnCyoSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgnCyoSum_04.Text = Nothing
        Me.fldJgnCyoSum_04.Top = 4.916536!
        Me.fldJgnCyoSum_04.Width = 0.1770833!
        '
        'fldJgnCyoSum_05
        '
        Me.fldJgnCyoSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_05.CanGrow = False
        Me.fldJgnCyoSum_05.Height = 0.1875!
        Me.fldJgnCyoSum_05.Left = 6.405791!
        Me.fldJgnCyoSum_05.MultiLine = False
        Me.fldJgnCyoSum_05.Name = "fldJgnCyoSum_05"
        Me.fldJgnCyoSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgnCyoSum_05.Text = Nothing
        Me.fldJgnCyoSum_05.Top = 4.916536!
        Me.fldJgnCyoSum_05.Width = 0.1770833!
        '
        'fldJgnCyoSum_06
        '
        Me.fldJgnCyoSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgnCyoSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_06.CanGrow = False
        Me.fldJgnCyoSum_06.Height = 0.1875!
        Me.fldJgnCyoSum_06.Left = 6.582874!
        Me.fldJgnCyoSum_06.MultiLine = False
        Me.fldJgnCyoSum_06.Name = "fldJgnCyoSum_06"
        Me.fldJgnCyoSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldJgnCyoSum_06.Text = Nothing
        Me.fldJgnCyoSum_06.Top = 4.916536!
        Me.fldJgnCyoSum_06.Width = 0.1770833!
        '
        'Label190
        '
        Me.Label190.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label190.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label190.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label190.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label190.Height = 0.375!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 0.395374!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label190.Text = "Ａ型減免"
        Me.Label190.Top = 5.104036!
        Me.Label190.Width = 0.4164371!
        '
        'Label171
        '
        Me.Label171.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label171.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label171.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label171.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label171.Height = 0.1875!
        Me.Label171.HyperLink = Nothing
        Me.Label171.Left = 0.7912074!
        Me.Label171.Name = "Label171"
        Me.Label171.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label171.Text = "事業者減免"
        Me.Label171.Top = 5.104036!
        Me.Label171.Width = 0.65625!
        '
        'Label172
        '
        Me.Label172.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label172.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label172.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label172.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label172.Height = 0.1875!
        Me.Label172.HyperLink = Nothing
        Me.Label172.Left = 0.7912074!
        Me.Label172.Name = "Label172"
        Me.Label172.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label172.Text = "減免後利用者負担額"
        Me.Label172.Top = 5.291536!
        Me.Label172.Width = 0.6666667!
        '
        'Label173
        '
        Me.Label173.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label173.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label173.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label173.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label173.Height = 0.1875!
        Me.Label173.HyperLink = Nothing
        Me.Label173.Left = 0.395374!
        Me.Label173.Name = "Label173"
        Me.Label173.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label173.Text = "調整後利用者負担額"
        Me.Label173.Top = 5.479036!
        Me.Label173.Width = 1.052083!
        '
        'Label174
        '
        Me.Label174.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label174.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label174.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label174.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label174.Height = 0.1875!
        Me.Label174.HyperLink = Nothing
        Me.Label174.Left = 0.395374!
        Me.Label174.Name = "Label174"
        Me.Label174.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 6pt; text-align: center; vertical-align: middle"
        Me.Label174.Text = "上限額管理後利用者負担額"
        Me.Label174.Top = 5.666536!
        Me.Label174.Width = 1.052083!
        '
        'Label186
        '
        Me.Label186.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label186.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label186.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label186.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label186.Height = 0.1875!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 0.395374!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label186.Text = "決定利用者負担額"
        Me.Label186.Top = 5.854036!
        Me.Label186.Width = 1.052083!
        '
        'Label189
        '
        Me.Label189.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label189.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label189.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label189.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label189.Height = 0.375!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 0.395374!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label189.Text = "請求額"
        Me.Label189.Top = 6.041536!
        Me.Label189.Width = 0.3958333!
        '
        'Label175
        '
        Me.Label175.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label175.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label175.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label175.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label175.Height = 0.1875!
        Me.Label175.HyperLink = Nothing
        Me.Label175.Left = 0.7912074!
        Me.Label175.Name = "Label175"
        Me.Label175.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label175.Text = "給付費"
        Me.Label175.Top = 6.041536!
        Me.Label175.Width = 0.65625!
        '
        'Label176
        '
        Me.Label176.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label176.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label176.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label176.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label176.Height = 0.1875!
        Me.Label176.HyperLink = Nothing
        Me.Label176.Left = 0.7912074!
        Me.Label176.Name = "Label176"
        Me.Label176.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label176.Text = "特別対策費"
        Me.Label176.Top = 6.229036!
        Me.Label176.Width = 0.65625!
        '
        'Label177
        '
        Me.Label177.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label177.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label177.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label177.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label177.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label177.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label177.Height = 0.1875!
        Me.Label177.HyperLink = Nothing
        Me.Label177.Left = 0.395374!
        Me.Label177.Name = "Label177"
        Me.Label177.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label177.Text = "自治体助成分請求額"
        Me.Label177.Top = 6.416536!
        Me.Label177.Width = 1.052083!
        '
        'fldAtpJgyGen01_01
        '
        Me.fldAtpJgyGen01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpJgyGen01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAtpJgyGen01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpJgyGen01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAtpJgyGen01_01.CanGrow = False
        Me.fldAtpJgyGen01_01.Height = 0.1875!
        Me.fldAtpJgyGen01_01.Left = 1.447458!
        Me.fldAtpJgyGen01_01.MultiLine = False
        Me.fldAtpJgyGen01_01.Name = "fldAtpJgyGen01_01"
        Me.fldAtpJgyGen01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldAtpJgyGen01_01.Text = Nothing
        Me.fldAtpJgyGen01_01.Top = 5.104036!
        Me.fldAtpJgyGen01_01.Width = 0.1875816!
        '
        'fldAtpJgyGen01_02
        '
        Me.fldAtpJgyGen01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpJgyGen01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGen01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpJgyGen01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAtpJgyGen01_02.CanGrow = False
        Me.fldAtpJgyGen01_02.Height = 0.1875!
        Me.fldAtpJgyGen01_02.Left = 1.624541!
        Me.fldAtpJgyGen01_02.MultiLine = False
        Me.fldAtpJgyGen01_02.Name = "fldAtpJgyGen01_02"
        Me.fldAtpJgyGen01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldAtpJgyGen01_02.Text = Nothing
        Me.fldAtpJgyGen01_02.Top = 5.104036!
        Me.fldAtpJgyGen01_02.Width = 0.1770833!
        '
        'fldAtpJgyGen01_03
        '
        Me.fldAtpJgyGen01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpJgyGen01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGen01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpJgyGen01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAtpJgyGen01_03.CanGrow = False
        Me.fldAtpJgyGen01_03.Height = 0.1875!
        Me.fldAtpJgyGen01_03.Left = 1.801624!
        Me.fldAtpJgyGen01_03.MultiLine = False
        Me.fldAtpJgyGen01_03.Name = "fldAtpJgyGen01_03"
        Me.fldAtpJgyGen01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldAtpJgyGen01_03.Text = Nothing
        Me.fldAtpJgyGen01_03.Top = 5.104036!
        Me.fldAtpJgyGen01_03.Width = 0.1770833!
        '
        'fldAtpJgyGen01_04
        '
        Me.fldAtpJgyGen01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpJgyGen01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGen01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpJgyGen01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAtpJgyGen01_04.CanGrow = False
        Me.fldAtpJgyGen01_04.Height = 0.1875!
        Me.fldAtpJgyGen01_04.Left = 1.978708!
        Me.fldAtpJgyGen01_04.MultiLine = False
        Me.fldAtpJgyGen01_04.Name = "fldAtpJgyGen01_04"
        Me.fldAtpJgyGen01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldAtpJgyGen01_04.Text = Nothing
        Me.fldAtpJgyGen01_04.Top = 5.104036!
        Me.fldAtpJgyGen01_04.Width = 0.1770833!
        '
        'fldAtpJgyGen01_05
        '
        Me.fldAtpJgyGen01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpJgyGen01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGen01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpJgyGen01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAtpJgyGen01_05.CanGrow = False
        Me.fldAtpJgyGen01_05.Height = 0.1875!
        Me.fldAtpJgyGen01_05.Left = 2.155791!
        Me.fldAtpJgyGen01_05.MultiLine = False
        Me.fldAtpJgyGen01_05.Name = "fldAtpJgyGen01_05"
        Me.fldAtpJgyGen01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldAtpJgyGen01_05.Text = Nothing
        Me.fldAtpJgyGen01_05.Top = 5.104036!
        Me.fldAtpJgyGen01_05.Width = 0.1770833!
        '
        'fldAtpJgyGen01_06
        '
        Me.fldAtpJgyGen01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpJgyGen01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGen01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpJgyGen01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAtpJgyGen01_06.CanGrow = False
        Me.fldAtpJgyGen01_06.Height = 0.1875!
        Me.fldAtpJgyGen01_06.Left = 2.332874!
        Me.fldAtpJgyGen01_06.MultiLine = False
        Me.fldAtpJgyGen01_06.Name = "fldAtpJgyGen01_06"
        Me.fldAtpJgyGen01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldAtpJgyGen01_06.Text = Nothing
        Me.fldAtpJgyGen01_06.Top = 5.104036!
        Me.fldAtpJgyGen01_06.Width = 0.1770833!
        '
        'fldAtpJgyGen02_01
        '
        Me.fldAtpJgyGen02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpJgyGen02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAtpJgyGen02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpJgyGen02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAtpJgyGen02_01.CanGrow = False
        Me.fldAtpJgyGen02_01.Height = 0.1875!
        Me.fldAtpJgyGen02_01.Left = 2.509958!
        Me.fldAtpJgyGen02_01.MultiLine = False
        Me.fldAtpJgyGen02_01.Name = "fldAtpJgyGen02_01"
        Me.fldAtpJgyGen02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldAtpJgyGen02_01.Text = Nothing
        Me.fldAtpJgyGen02_01.Top = 5.104036!
        Me.fldAtpJgyGen02_01.Width = 0.1876803!
        '
        'fldAtpJgyGen02_02
        '
        Me.fldAtpJgyGen02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpJgyGen02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpJgyGen02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpJgyGen02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAtpJgyGen02_02.CanGrow = False
        Me.fldAtpJgyGen02_02.Height = 0.1875!
        Me.fldAtpJgyGen02_02.Left = 2.687041!
        Me.fldAtpJgyGen02_02.MultiLine = False
        Me.fldAtpJgyGen02_02.Name = "fldAtpJgyGen02_02"
        Me.fldAtpJgyGen02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldAtpJgyGen02_02.Text = Nothing
    End Sub

#End Region

End Class
