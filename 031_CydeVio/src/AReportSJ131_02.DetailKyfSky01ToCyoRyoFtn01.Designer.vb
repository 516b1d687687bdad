Partial Public Class AReportSJ131_02
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "Designerで使用するコード"

    'メモ:  以下のプロシージャは、Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'fldKyfSky01_04
        '
        Me.fldKyfSky01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky01_04.CanGrow = False
        Me.fldKyfSky01_04.Height = 0.1875!
        Me.fldKyfSky01_04.Left = 1.978708!
        Me.fldKyfSky01_04.MultiLine = False
        Me.fldKyfSky01_04.Name = "fldKyfSky01_04"
        Me.fldKyfSky01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfSky01_04.Text = Nothing
        Me.fldKyfSky01_04.Top = 4.728544!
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
        Me.fldKyfSky01_05.Left = 2.155791!
        Me.fldKyfSky01_05.MultiLine = False
        Me.fldKyfSky01_05.Name = "fldKyfSky01_05"
        Me.fldKyfSky01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldKyfSky01_05.Text = Nothing
        Me.fldKyfSky01_05.Top = 4.728544!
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
        Me.fldKyfSky01_06.Left = 2.332874!
        Me.fldKyfSky01_06.MultiLine = False
        Me.fldKyfSky01_06.Name = "fldKyfSky01_06"
        Me.fldKyfSky01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldKyfSky01_06.Text = Nothing
        Me.fldKyfSky01_06.Top = 4.728544!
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
        Me.fldKyfSky02_01.Left = 2.509958!
        Me.fldKyfSky02_01.MultiLine = False
        Me.fldKyfSky02_01.Name = "fldKyfSky02_01"
        Me.fldKyfSky02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldKyfSky02_01.Text = Nothing
        Me.fldKyfSky02_01.Top = 4.728544!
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
        Me.fldKyfSky02_02.Left = 2.687041!
        Me.fldKyfSky02_02.MultiLine = False
        Me.fldKyfSky02_02.Name = "fldKyfSky02_02"
        Me.fldKyfSky02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldKyfSky02_02.Text = Nothing
        Me.fldKyfSky02_02.Top = 4.728544!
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
        Me.fldKyfSky02_03.Left = 2.864124!
        Me.fldKyfSky02_03.MultiLine = False
        Me.fldKyfSky02_03.Name = "fldKyfSky02_03"
        Me.fldKyfSky02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldKyfSky02_03.Text = Nothing
        Me.fldKyfSky02_03.Top = 4.728544!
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
        Me.fldKyfSky02_04.Left = 3.041208!
        Me.fldKyfSky02_04.MultiLine = False
        Me.fldKyfSky02_04.Name = "fldKyfSky02_04"
        Me.fldKyfSky02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldKyfSky02_04.Text = Nothing
        Me.fldKyfSky02_04.Top = 4.728544!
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
        Me.fldKyfSky02_05.Left = 3.218291!
        Me.fldKyfSky02_05.MultiLine = False
        Me.fldKyfSky02_05.Name = "fldKyfSky02_05"
        Me.fldKyfSky02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldKyfSky02_05.Text = Nothing
        Me.fldKyfSky02_05.Top = 4.728544!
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
        Me.fldKyfSky02_06.Left = 3.395374!
        Me.fldKyfSky02_06.MultiLine = False
        Me.fldKyfSky02_06.Name = "fldKyfSky02_06"
        Me.fldKyfSky02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldKyfSky02_06.Text = Nothing
        Me.fldKyfSky02_06.Top = 4.728544!
        Me.fldKyfSky02_06.Width = 0.1770833!
        '
        'Line18
        '
        Me.Line18.Height = 0.1875!
        Me.Line18.Left = 3.572458!
        Me.Line18.LineWeight = 2.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 4.728544!
        Me.Line18.Width = 0.177083!
        Me.Line18.X1 = 3.749541!
        Me.Line18.X2 = 3.572458!
        Me.Line18.Y1 = 4.728544!
        Me.Line18.Y2 = 4.916044!
        '
        'Line19
        '
        Me.Line19.Height = 0.1875!
        Me.Line19.Left = 3.749541!
        Me.Line19.LineWeight = 2.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 4.728544!
        Me.Line19.Width = 0.177083!
        Me.Line19.X1 = 3.926624!
        Me.Line19.X2 = 3.749541!
        Me.Line19.Y1 = 4.728544!
        Me.Line19.Y2 = 4.916044!
        '
        'Line20
        '
        Me.Line20.Height = 0.1875!
        Me.Line20.Left = 3.926624!
        Me.Line20.LineWeight = 2.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 4.728544!
        Me.Line20.Width = 0.1770837!
        Me.Line20.X1 = 4.103708!
        Me.Line20.X2 = 3.926624!
        Me.Line20.Y1 = 4.728544!
        Me.Line20.Y2 = 4.916044!
        '
        'Line21
        '
        Me.Line21.Height = 0.1875!
        Me.Line21.Left = 4.103708!
        Me.Line21.LineWeight = 2.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 4.728544!
        Me.Line21.Width = 0.177083!
        Me.Line21.X1 = 4.280791!
        Me.Line21.X2 = 4.103708!
        Me.Line21.Y1 = 4.728544!
        Me.Line21.Y2 = 4.916044!
        '
        'Line22
        '
        Me.Line22.Height = 0.1875!
        Me.Line22.Left = 4.280791!
        Me.Line22.LineWeight = 2.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 4.728544!
        Me.Line22.Width = 0.177083!
        Me.Line22.X1 = 4.457874!
        Me.Line22.X2 = 4.280791!
        Me.Line22.Y1 = 4.728544!
        Me.Line22.Y2 = 4.916044!
        '
        'Line23
        '
        Me.Line23.Height = 0.1875!
        Me.Line23.Left = 4.457874!
        Me.Line23.LineWeight = 2.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 4.728544!
        Me.Line23.Width = 0.177084!
        Me.Line23.X1 = 4.634958!
        Me.Line23.X2 = 4.457874!
        Me.Line23.Y1 = 4.728544!
        Me.Line23.Y2 = 4.916044!
        '
        'Label163
        '
        Me.Label163.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label163.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label163.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label163.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label163.Height = 0.1875!
        Me.Label163.HyperLink = Nothing
        Me.Label163.Left = 0.7912074!
        Me.Label163.Name = "Label163"
        Me.Label163.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 6pt; text-align: center; vertical-align: middle"
        Me.Label163.Text = "利用者負担額②"
        Me.Label163.Top = 4.916044!
        Me.Label163.Width = 0.65625!
        '
        'fldKyfRyoFtn01_01
        '
        Me.fldKyfRyoFtn01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfRyoFtn01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_01.CanGrow = False
        Me.fldKyfRyoFtn01_01.Height = 0.1875!
        Me.fldKyfRyoFtn01_01.Left = 1.447458!
        Me.fldKyfRyoFtn01_01.MultiLine = False
        Me.fldKyfRyoFtn01_01.Name = "fldKyfRyoFtn01_01"
        Me.fldKyfRyoFtn01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldKyfRyoFtn01_01.Text = Nothing
        Me.fldKyfRyoFtn01_01.Top = 4.916044!
        Me.fldKyfRyoFtn01_01.Width = 0.1875817!
        '
        'fldKyfRyoFtn01_02
        '
        Me.fldKyfRyoFtn01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn01_02.CanGrow = False
        Me.fldKyfRyoFtn01_02.Height = 0.1875!
        Me.fldKyfRyoFtn01_02.Left = 1.624541!
        Me.fldKyfRyoFtn01_02.MultiLine = False
        Me.fldKyfRyoFtn01_02.Name = "fldKyfRyoFtn01_02"
        Me.fldKyfRyoFtn01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldKyfRyoFtn01_02.Text = Nothing
        Me.fldKyfRyoFtn01_02.Top = 4.916044!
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
        Me.fldKyfRyoFtn01_03.Left = 1.801624!
        Me.fldKyfRyoFtn01_03.MultiLine = False
        Me.fldKyfRyoFtn01_03.Name = "fldKyfRyoFtn01_03"
        Me.fldKyfRyoFtn01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldKyfRyoFtn01_03.Text = Nothing
        Me.fldKyfRyoFtn01_03.Top = 4.916044!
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
        Me.fldKyfRyoFtn01_04.Left = 1.978708!
        Me.fldKyfRyoFtn01_04.MultiLine = False
        Me.fldKyfRyoFtn01_04.Name = "fldKyfRyoFtn01_04"
        Me.fldKyfRyoFtn01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldKyfRyoFtn01_04.Text = Nothing
        Me.fldKyfRyoFtn01_04.Top = 4.916044!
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
        Me.fldKyfRyoFtn01_05.Left = 2.155791!
        Me.fldKyfRyoFtn01_05.MultiLine = False
        Me.fldKyfRyoFtn01_05.Name = "fldKyfRyoFtn01_05"
        Me.fldKyfRyoFtn01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldKyfRyoFtn01_05.Text = Nothing
        Me.fldKyfRyoFtn01_05.Top = 4.916044!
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
        Me.fldKyfRyoFtn01_06.Left = 2.332874!
        Me.fldKyfRyoFtn01_06.MultiLine = False
        Me.fldKyfRyoFtn01_06.Name = "fldKyfRyoFtn01_06"
        Me.fldKyfRyoFtn01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldKyfRyoFtn01_06.Text = Nothing
        Me.fldKyfRyoFtn01_06.Top = 4.916044!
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
        Me.fldKyfRyoFtn02_01.Left = 2.509958!
        Me.fldKyfRyoFtn02_01.MultiLine = False
        Me.fldKyfRyoFtn02_01.Name = "fldKyfRyoFtn02_01"
        Me.fldKyfRyoFtn02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldKyfRyoFtn02_01.Text = Nothing
        Me.fldKyfRyoFtn02_01.Top = 4.916044!
        Me.fldKyfRyoFtn02_01.Width = 0.1876803!
        '
        'fldKyfRyoFtn02_02
        '
        Me.fldKyfRyoFtn02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRyoFtn02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRyoFtn02_02.CanGrow = False
        Me.fldKyfRyoFtn02_02.Height = 0.1875!
        Me.fldKyfRyoFtn02_02.Left = 2.687041!
        Me.fldKyfRyoFtn02_02.MultiLine = False
        Me.fldKyfRyoFtn02_02.Name = "fldKyfRyoFtn02_02"
        Me.fldKyfRyoFtn02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldKyfRyoFtn02_02.Text = Nothing
        Me.fldKyfRyoFtn02_02.Top = 4.916044!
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
        Me.fldKyfRyoFtn02_03.Left = 2.864124!
        Me.fldKyfRyoFtn02_03.MultiLine = False
        Me.fldKyfRyoFtn02_03.Name = "fldKyfRyoFtn02_03"
        Me.fldKyfRyoFtn02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldKyfRyoFtn02_03.Text = Nothing
        Me.fldKyfRyoFtn02_03.Top = 4.916044!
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
        Me.fldKyfRyoFtn02_04.Left = 3.041208!
        Me.fldKyfRyoFtn02_04.MultiLine = False
        Me.fldKyfRyoFtn02_04.Name = "fldKyfRyoFtn02_04"
        Me.fldKyfRyoFtn02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldKyfRyoFtn02_04.Text = Nothing
        Me.fldKyfRyoFtn02_04.Top = 4.916044!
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
        Me.fldKyfRyoFtn02_05.Left = 3.218291!
        Me.fldKyfRyoFtn02_05.MultiLine = False
        Me.fldKyfRyoFtn02_05.Name = "fldKyfRyoFtn02_05"
        Me.fldKyfRyoFtn02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldKyfRyoFtn02_05.Text = Nothing
        Me.fldKyfRyoFtn02_05.Top = 4.916044!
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
        Me.fldKyfRyoFtn02_06.Left = 3.395374!
        Me.fldKyfRyoFtn02_06.MultiLine = False
        Me.fldKyfRyoFtn02_06.Name = "fldKyfRyoFtn02_06"
        Me.fldKyfRyoFtn02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldKyfRyoFtn02_06.Text = Nothing
        Me.fldKyfRyoFtn02_06.Top = 4.916044!
        Me.fldKyfRyoFtn02_06.Width = 0.1770833!
        '
        'Line24
        '
        Me.Line24.Height = 0.1875!
        Me.Line24.Left = 3.749541!
        Me.Line24.LineWeight = 2.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 4.916044!
        Me.Line24.Width = 0.177083!
        Me.Line24.X1 = 3.926624!
        Me.Line24.X2 = 3.749541!
        Me.Line24.Y1 = 4.916044!
        Me.Line24.Y2 = 5.103544!
        '
        'Line25
        '
        Me.Line25.Height = 0.1875!
        Me.Line25.Left = 3.926624!
        Me.Line25.LineWeight = 2.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Top = 4.916044!
        Me.Line25.Width = 0.1770837!
        Me.Line25.X1 = 4.103708!
        Me.Line25.X2 = 3.926624!
        Me.Line25.Y1 = 4.916044!
        Me.Line25.Y2 = 5.103544!
        '
        'Line26
        '
        Me.Line26.Height = 0.1875!
        Me.Line26.Left = 4.103708!
        Me.Line26.LineWeight = 2.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Top = 4.916044!
        Me.Line26.Width = 0.177083!
        Me.Line26.X1 = 4.280791!
        Me.Line26.X2 = 4.103708!
        Me.Line26.Y1 = 4.916044!
        Me.Line26.Y2 = 5.103544!
        '
        'Line27
        '
        Me.Line27.Height = 0.1875!
        Me.Line27.Left = 4.280791!
        Me.Line27.LineWeight = 2.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Top = 4.916044!
        Me.Line27.Width = 0.177083!
        Me.Line27.X1 = 4.457874!
        Me.Line27.X2 = 4.280791!
        Me.Line27.Y1 = 4.916044!
        Me.Line27.Y2 = 5.103544!
        '
        'Line28
        '
        Me.Line28.Height = 0.1875!
        Me.Line28.Left = 4.457874!
        Me.Line28.LineWeight = 2.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Top = 4.916044!
        Me.Line28.Width = 0.177084!
        Me.Line28.X1 = 4.634958!
        Me.Line28.X2 = 4.457874!
        Me.Line28.Y1 = 4.916044!
        Me.Line28.Y2 = 5.103544!
        '
        'Line29
        '
        Me.Line29.Height = 0.1875!
        Me.Line29.Left = 3.572458!
        Me.Line29.LineWeight = 2.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Top = 4.916044!
        Me.Line29.Width = 0.177083!
        Me.Line29.X1 = 3.749541!
        Me.Line29.X2 = 3.572458!
        Me.Line29.Y1 = 4.916044!
        Me.Line29.Y2 = 5.103544!
        '
        'Label170
        '
        Me.Label170.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label170.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label170.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label170.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label170.Height = 0.1875!
        Me.Label170.HyperLink = Nothing
        Me.Label170.Left = 0.395374!
        Me.Label170.Name = "Label170"
        Me.Label170.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: midd" &
    "le"
        Me.Label170.Text = "上限月額調整(①②の内少ない数)"
        Me.Label170.Top = 5.103544!
        Me.Label170.Width = 1.052083!
        '
        'fldJgnCyo01_01
        '
        Me.fldJgnCyo01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgnCyo01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_01.CanGrow = False
        Me.fldJgnCyo01_01.Height = 0.1875!
        Me.fldJgnCyo01_01.Left = 1.447458!
        Me.fldJgnCyo01_01.MultiLine = False
        Me.fldJgnCyo01_01.Name = "fldJgnCyo01_01"
        Me.fldJgnCyo01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo01_01.Text = Nothing
        Me.fldJgnCyo01_01.Top = 5.103544!
        Me.fldJgnCyo01_01.Width = 0.1875817!
        '
        'fldJgnCyo01_02
        '
        Me.fldJgnCyo01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_02.CanGrow = False
        Me.fldJgnCyo01_02.Height = 0.1875!
        Me.fldJgnCyo01_02.Left = 1.624541!
        Me.fldJgnCyo01_02.MultiLine = False
        Me.fldJgnCyo01_02.Name = "fldJgnCyo01_02"
        Me.fldJgnCyo01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo01_02.Text = Nothing
        Me.fldJgnCyo01_02.Top = 5.103544!
        Me.fldJgnCyo01_02.Width = 0.1770833!
        '
        'fldJgnCyo01_03
        '
        Me.fldJgnCyo01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyo01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyo01_03.CanGrow = False
        Me.fldJgnCyo01_03.Height = 0.1875!
        Me.fldJgnCyo01_03.Left = 1.801624!
        Me.fldJgnCyo01_03.MultiLine = False
        Me.fldJgnCyo01_03.Name = "fldJgnCyo01_03"
        Me.fldJgnCyo01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo01_03.Text = Nothing
        Me.fldJgnCyo01_03.Top = 5.103544!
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
        Me.fldJgnCyo01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo01_04.Text = Nothing
        Me.fldJgnCyo01_04.Top = 5.103544!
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
        Me.fldJgnCyo01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo01_05.Text = Nothing
        Me.fldJgnCyo01_05.Top = 5.103544!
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
        Me.fldJgnCyo01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo01_06.Text = Nothing
        Me.fldJgnCyo01_06.Top = 5.103544!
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
        Me.fldJgnCyo02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo02_01.Text = Nothing
        Me.fldJgnCyo02_01.Top = 5.103544!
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
        Me.fldJgnCyo02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo02_02.Text = Nothing
        Me.fldJgnCyo02_02.Top = 5.103544!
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
        Me.fldJgnCyo02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo02_03.Text = Nothing
        Me.fldJgnCyo02_03.Top = 5.103544!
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
        Me.fldJgnCyo02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo02_04.Text = Nothing
        Me.fldJgnCyo02_04.Top = 5.103544!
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
        Me.fldJgnCyo02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo02_05.Text = Nothing
        Me.fldJgnCyo02_05.Top = 5.103544!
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
        Me.fldJgnCyo02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldJgnCyo02_06.Text = Nothing
        Me.fldJgnCyo02_06.Top = 5.103544!
        Me.fldJgnCyo02_06.Width = 0.1770833!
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
        Me.Label173.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: midd" &
    "le"
        Me.Label173.Text = "調整後利用者負担額"
        Me.Label173.Top = 5.291044!
        Me.Label173.Width = 1.052083!
        '
        'fldCyoRyoFtn01_01
        '
        Me.fldCyoRyoFtn01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn01_01.CanGrow = False
        Me.fldCyoRyoFtn01_01.Height = 0.1875!
        Me.fldCyoRyoFtn01_01.Left = 1.447458!
        Me.fldCyoRyoFtn01_01.MultiLine = False
        Me.fldCyoRyoFtn01_01.Name = "fldCyoRyoFtn01_01"
        Me.fldCyoRyoFtn01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldCyoRyoFtn01_01.Text = Nothing
        Me.fldCyoRyoFtn01_01.Top = 5.291044!
        Me.fldCyoRyoFtn01_01.Width = 0.1875817!
        '
        'fldCyoRyoFtn01_02
        '
        Me.fldCyoRyoFtn01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn01_02.CanGrow = False
        Me.fldCyoRyoFtn01_02.Height = 0.1875!
        Me.fldCyoRyoFtn01_02.Left = 1.624541!
        Me.fldCyoRyoFtn01_02.MultiLine = False
        Me.fldCyoRyoFtn01_02.Name = "fldCyoRyoFtn01_02"
        Me.fldCyoRyoFtn01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldCyoRyoFtn01_02.Text = Nothing
        Me.fldCyoRyoFtn01_02.Top = 5.291044!
        Me.fldCyoRyoFtn01_02.Width = 0.1770833!
        '
        'fldCyoRyoFtn01_03
        '
        Me.fldCyoRyoFtn01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn01_03.CanGrow = False
        Me.fldCyoRyoFtn01_03.Height = 0.1875!
        Me.fldCyoRyoFtn01_03.Left = 1.801624!
        Me.fldCyoRyoFtn01_03.MultiLine = False
        Me.fldCyoRyoFtn01_03.Name = "fldCyoRyoFtn01_03"
        Me.fldCyoRyoFtn01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldCyoRyoFtn01_03.Text = Nothing
        Me.fldCyoRyoFtn01_03.Top = 5.291044!
        Me.fldCyoRyoFtn01_03.Width = 0.1770833!
        '
        'fldCyoRyoFtn01_04
        '
        Me.fldCyoRyoFtn01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn01_04.CanGrow = False
        Me.fldCyoRyoFtn01_04.Height = 0.1875!
        Me.fldCyoRyoFtn01_04.Left = 1.978708!
        Me.fldCyoRyoFtn01_04.MultiLine = False
        Me.fldCyoRyoFtn01_04.Name = "fldCyoRyoFtn01_04"
        Me.fldCyoRyoFtn01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.fldCyoRyoFtn01_04.Text = Nothing
        Me.fldCyoRyoFtn01_04.Top = 5.291044!
        Me.fldCyoRyoFtn01_04.Width = 0.1770833!
        '
        'fldCyoRyoFtn01_05
        '
        Me.fldCyoRyoFtn01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    End Sub

#End Region

End Class
