Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ121_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        Me.fldJkyNo_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJkyNo_07.CanGrow = False
        Me.fldJkyNo_07.Height = 0.375!
        Me.fldJkyNo_07.Left = 2.374377!
        Me.fldJkyNo_07.MultiLine = False
        Me.fldJkyNo_07.Name = "fldJkyNo_07"
        Me.fldJkyNo_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJkyNo_07.Text = Nothing
        Me.fldJkyNo_07.Top = 1.572769!
        Me.fldJkyNo_07.Width = 0.1770833!
        '
        'fldJkyNo_08
        '
        Me.fldJkyNo_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJkyNo_08.CanGrow = False
        Me.fldJkyNo_08.Height = 0.375!
        Me.fldJkyNo_08.Left = 2.55146!
        Me.fldJkyNo_08.MultiLine = False
        Me.fldJkyNo_08.Name = "fldJkyNo_08"
        Me.fldJkyNo_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJkyNo_08.Text = Nothing
        Me.fldJkyNo_08.Top = 1.572769!
        Me.fldJkyNo_08.Width = 0.1770833!
        '
        'fldJkyNo_09
        '
        Me.fldJkyNo_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJkyNo_09.CanGrow = False
        Me.fldJkyNo_09.Height = 0.375!
        Me.fldJkyNo_09.Left = 2.728544!
        Me.fldJkyNo_09.MultiLine = False
        Me.fldJkyNo_09.Name = "fldJkyNo_09"
        Me.fldJkyNo_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJkyNo_09.Text = Nothing
        Me.fldJkyNo_09.Top = 1.572769!
        Me.fldJkyNo_09.Width = 0.1770833!
        '
        'fldJkyNo_10
        '
        Me.fldJkyNo_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_10.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJkyNo_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJkyNo_10.CanGrow = False
        Me.fldJkyNo_10.Height = 0.375!
        Me.fldJkyNo_10.Left = 2.905627!
        Me.fldJkyNo_10.MultiLine = False
        Me.fldJkyNo_10.Name = "fldJkyNo_10"
        Me.fldJkyNo_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJkyNo_10.Text = Nothing
        Me.fldJkyNo_10.Top = 1.572769!
        Me.fldJkyNo_10.Width = 0.1770833!
        '
        'Label68
        '
        Me.Label68.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label68.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label68.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label68.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Height = 0.375!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 0.2077104!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label68.Text = "支給決定障害者等 氏　　　　　　　　　名"
        Me.Label68.Top = 1.947769!
        Me.Label68.Width = 1.104167!
        '
        'fldJkyMei
        '
        Me.fldJkyMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJkyMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyMei.CanGrow = False
        Me.fldJkyMei.Height = 0.375!
        Me.fldJkyMei.Left = 1.311877!
        Me.fldJkyMei.MultiLine = False
        Me.fldJkyMei.Name = "fldJkyMei"
        Me.fldJkyMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldJkyMei.Text = "１２３４５６７８９●１２３４５６"
        Me.fldJkyMei.Top = 1.947769!
        Me.fldJkyMei.Width = 1.770833!
        '
        'Label69
        '
        Me.Label69.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label69.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label69.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Height = 0.375!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 0.2077104!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "font-family: ＭＳ Ｐ明朝; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label69.Text = "支 給 決 定 に 係 る" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "障   害   児  氏   名"
        Me.Label69.Top = 2.322769!
        Me.Label69.Width = 1.114436!
        '
        'fldJidouMei
        '
        Me.fldJidouMei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJidouMei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJidouMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJidouMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJidouMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJidouMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJidouMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJidouMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJidouMei.CanGrow = False
        Me.fldJidouMei.Height = 0.375!
        Me.fldJidouMei.Left = 1.311877!
        Me.fldJidouMei.MultiLine = False
        Me.fldJidouMei.Name = "fldJidouMei"
        Me.fldJidouMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldJidouMei.Text = "１２３４５６７８９●１２３４５６"
        Me.fldJidouMei.Top = 2.322769!
        Me.fldJidouMei.Width = 1.770833!
        '
        'fldJgyNoS_01
        '
        Me.fldJgyNoS_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNoS_01.CanGrow = False
        Me.fldJgyNoS_01.Height = 0.2916667!
        Me.fldJgyNoS_01.Left = 4.155627!
        Me.fldJgyNoS_01.MultiLine = False
        Me.fldJgyNoS_01.Name = "fldJgyNoS_01"
        Me.fldJgyNoS_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoS_01.Text = "9"
        Me.fldJgyNoS_01.Top = 1.281102!
        Me.fldJgyNoS_01.Width = 0.2604167!
        '
        'fldJgyNoS_02
        '
        Me.fldJgyNoS_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNoS_02.CanGrow = False
        Me.fldJgyNoS_02.Height = 0.2916667!
        Me.fldJgyNoS_02.Left = 4.416044!
        Me.fldJgyNoS_02.MultiLine = False
        Me.fldJgyNoS_02.Name = "fldJgyNoS_02"
        Me.fldJgyNoS_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoS_02.Text = Nothing
        Me.fldJgyNoS_02.Top = 1.281102!
        Me.fldJgyNoS_02.Width = 0.2604167!
        '
        'fldJgyNoS_03
        '
        Me.fldJgyNoS_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNoS_03.CanGrow = False
        Me.fldJgyNoS_03.Height = 0.2916667!
        Me.fldJgyNoS_03.Left = 4.676461!
        Me.fldJgyNoS_03.MultiLine = False
        Me.fldJgyNoS_03.Name = "fldJgyNoS_03"
        Me.fldJgyNoS_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoS_03.Text = Nothing
        Me.fldJgyNoS_03.Top = 1.281102!
        Me.fldJgyNoS_03.Width = 0.2604167!
        '
        'fldJgyNoS_04
        '
        Me.fldJgyNoS_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNoS_04.CanGrow = False
        Me.fldJgyNoS_04.Height = 0.2916667!
        Me.fldJgyNoS_04.Left = 4.936877!
        Me.fldJgyNoS_04.MultiLine = False
        Me.fldJgyNoS_04.Name = "fldJgyNoS_04"
        Me.fldJgyNoS_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoS_04.Text = Nothing
        Me.fldJgyNoS_04.Top = 1.281102!
        Me.fldJgyNoS_04.Width = 0.2604167!
        '
        'fldJgyNoS_05
        '
        Me.fldJgyNoS_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNoS_05.CanGrow = False
        Me.fldJgyNoS_05.Height = 0.2916667!
        Me.fldJgyNoS_05.Left = 5.197294!
        Me.fldJgyNoS_05.MultiLine = False
        Me.fldJgyNoS_05.Name = "fldJgyNoS_05"
        Me.fldJgyNoS_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoS_05.Text = Nothing
        Me.fldJgyNoS_05.Top = 1.281102!
        Me.fldJgyNoS_05.Width = 0.2604167!
        '
        'fldJgyNoS_06
        '
        Me.fldJgyNoS_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNoS_06.CanGrow = False
        Me.fldJgyNoS_06.Height = 0.2916667!
        Me.fldJgyNoS_06.Left = 5.457711!
        Me.fldJgyNoS_06.MultiLine = False
        Me.fldJgyNoS_06.Name = "fldJgyNoS_06"
        Me.fldJgyNoS_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoS_06.Text = Nothing
        Me.fldJgyNoS_06.Top = 1.281102!
        Me.fldJgyNoS_06.Width = 0.2604167!
        '
        'fldJgyNoS_07
        '
        Me.fldJgyNoS_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNoS_07.CanGrow = False
        Me.fldJgyNoS_07.Height = 0.2916667!
        Me.fldJgyNoS_07.Left = 5.718127!
        Me.fldJgyNoS_07.MultiLine = False
        Me.fldJgyNoS_07.Name = "fldJgyNoS_07"
        Me.fldJgyNoS_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoS_07.Text = Nothing
        Me.fldJgyNoS_07.Top = 1.281102!
        Me.fldJgyNoS_07.Width = 0.2604167!
        '
        'fldJgyNoS_08
        '
        Me.fldJgyNoS_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNoS_08.CanGrow = False
        Me.fldJgyNoS_08.Height = 0.2916667!
        Me.fldJgyNoS_08.Left = 5.978544!
        Me.fldJgyNoS_08.MultiLine = False
        Me.fldJgyNoS_08.Name = "fldJgyNoS_08"
        Me.fldJgyNoS_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoS_08.Text = Nothing
        Me.fldJgyNoS_08.Top = 1.281102!
        Me.fldJgyNoS_08.Width = 0.2604167!
        '
        'fldJgyNoS_09
        '
        Me.fldJgyNoS_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNoS_09.CanGrow = False
        Me.fldJgyNoS_09.Height = 0.2916667!
        Me.fldJgyNoS_09.Left = 6.238961!
        Me.fldJgyNoS_09.MultiLine = False
        Me.fldJgyNoS_09.Name = "fldJgyNoS_09"
        Me.fldJgyNoS_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoS_09.Text = Nothing
        Me.fldJgyNoS_09.Top = 1.281102!
        Me.fldJgyNoS_09.Width = 0.2604167!
        '
        'fldJgyNoS_10
        '
        Me.fldJgyNoS_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_10.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNoS_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNoS_10.CanGrow = False
        Me.fldJgyNoS_10.Height = 0.2916667!
        Me.fldJgyNoS_10.Left = 6.499377!
        Me.fldJgyNoS_10.MultiLine = False
        Me.fldJgyNoS_10.Name = "fldJgyNoS_10"
        Me.fldJgyNoS_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoS_10.Text = Nothing
        Me.fldJgyNoS_10.Top = 1.281102!
        Me.fldJgyNoS_10.Width = 0.2604167!
        '
        'fldJgyMeiS
        '
        Me.fldJgyMeiS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMeiS.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyMeiS.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMeiS.CanGrow = False
        Me.fldJgyMeiS.Height = 0.75!
        Me.fldJgyMeiS.Left = 4.155627!
        Me.fldJgyMeiS.Name = "fldJgyMeiS"
        Me.fldJgyMeiS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgyMeiS.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９" & _
            "●"
        Me.fldJgyMeiS.Top = 1.572769!
        Me.fldJgyMeiS.Width = 2.604167!
        '
        'Label70
        '
        Me.Label70.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label70.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label70.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Height = 0.1875!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 4.155627!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label70.Text = "地域区分"
        Me.Label70.Top = 2.322769!
        Me.Label70.Width = 0.78125!
        '
        'fldChiikiKbn
        '
        Me.fldChiikiKbn.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldChiikiKbn.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldChiikiKbn.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldChiikiKbn.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldChiikiKbn.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldChiikiKbn.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldChiikiKbn.CanGrow = False
        Me.fldChiikiKbn.Height = 0.1875!
        Me.fldChiikiKbn.Left = 4.936877!
        Me.fldChiikiKbn.MultiLine = False
        Me.fldChiikiKbn.Name = "fldChiikiKbn"
        Me.fldChiikiKbn.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldChiikiKbn.Text = "１２３４５６７８９●１２"
        Me.fldChiikiKbn.Top = 2.322769!
        Me.fldChiikiKbn.Width = 1.822917!
        '
        'Label71
        '
        Me.Label71.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label71.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label71.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label71.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label71.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label71.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label71.Height = 0.1875!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 3.343127!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label71.Text = "就労継続支援Ａ型事業者負担減免措置実施"
        Me.Label71.Top = 2.510269!
        Me.Label71.Width = 2.385384!
        '
        'fldATypGenJ
        '
        Me.fldATypGenJ.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldATypGenJ.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldATypGenJ.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldATypGenJ.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldATypGenJ.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldATypGenJ.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldATypGenJ.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldATypGenJ.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldATypGenJ.CanGrow = False
        Me.fldATypGenJ.Height = 0.1875!
        Me.fldATypGenJ.Left = 5.738748!
        Me.fldATypGenJ.MultiLine = False
        Me.fldATypGenJ.Name = "fldATypGenJ"
        Me.fldATypGenJ.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldATypGenJ.Text = "１２３４５６７"
        Me.fldATypGenJ.Top = 2.510088!
        Me.fldATypGenJ.Width = 1.020867!
        '
        'Label72
        '
        Me.Label72.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label72.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label72.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label72.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label72.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label72.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label72.Height = 0.2083333!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 0.2079562!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label72.Text = "利用者負担上限月額 ①"
        Me.Label72.Top = 2.791733!
        Me.Label72.Width = 1.458333!
        '
        'fldRyoFtnJgn_01
        '
        Me.fldRyoFtnJgn_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldRyoFtnJgn_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnJgn_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldRyoFtnJgn_01.CanGrow = False
        Me.fldRyoFtnJgn_01.Height = 0.2083333!
        Me.fldRyoFtnJgn_01.Left = 1.66629!
        Me.fldRyoFtnJgn_01.MultiLine = False
        Me.fldRyoFtnJgn_01.Name = "fldRyoFtnJgn_01"
        Me.fldRyoFtnJgn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: top; d" & _
            "do-char-set: 1"
        Me.fldRyoFtnJgn_01.Text = "9"
        Me.fldRyoFtnJgn_01.Top = 2.791733!
        Me.fldRyoFtnJgn_01.Width = 0.1770833!
        '
        'fldRyoFtnJgn_02
        '
        Me.fldRyoFtnJgn_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldRyoFtnJgn_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnJgn_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldRyoFtnJgn_02.CanGrow = False
        Me.fldRyoFtnJgn_02.Height = 0.2083333!
        Me.fldRyoFtnJgn_02.Left = 1.843373!
        Me.fldRyoFtnJgn_02.MultiLine = False
        Me.fldRyoFtnJgn_02.Name = "fldRyoFtnJgn_02"
        Me.fldRyoFtnJgn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: top; d" & _
            "do-char-set: 1"
        Me.fldRyoFtnJgn_02.Text = Nothing
        Me.fldRyoFtnJgn_02.Top = 2.791733!
        Me.fldRyoFtnJgn_02.Width = 0.1770833!
        '
        'fldRyoFtnJgn_03
        '
        Me.fldRyoFtnJgn_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldRyoFtnJgn_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnJgn_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldRyoFtnJgn_03.CanGrow = False
        Me.fldRyoFtnJgn_03.Height = 0.2083333!
        Me.fldRyoFtnJgn_03.Left = 2.020456!
        Me.fldRyoFtnJgn_03.MultiLine = False
        Me.fldRyoFtnJgn_03.Name = "fldRyoFtnJgn_03"
        Me.fldRyoFtnJgn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: top; d" & _
            "do-char-set: 1"
        Me.fldRyoFtnJgn_03.Text = Nothing
        Me.fldRyoFtnJgn_03.Top = 2.791733!
        Me.fldRyoFtnJgn_03.Width = 0.1770833!
        '
        'fldRyoFtnJgn_04
        '
        Me.fldRyoFtnJgn_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldRyoFtnJgn_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnJgn_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldRyoFtnJgn_04.CanGrow = False
        Me.fldRyoFtnJgn_04.Height = 0.2083333!
        Me.fldRyoFtnJgn_04.Left = 2.19754!
        Me.fldRyoFtnJgn_04.MultiLine = False
        Me.fldRyoFtnJgn_04.Name = "fldRyoFtnJgn_04"
        Me.fldRyoFtnJgn_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: top; d" & _
            "do-char-set: 1"
        Me.fldRyoFtnJgn_04.Text = Nothing
        Me.fldRyoFtnJgn_04.Top = 2.791733!
        Me.fldRyoFtnJgn_04.Width = 0.1770833!
        '
        'fldRyoFtnJgn_05
        '
        Me.fldRyoFtnJgn_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldRyoFtnJgn_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnJgn_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldRyoFtnJgn_05.CanGrow = False
        Me.fldRyoFtnJgn_05.Height = 0.2083333!
        Me.fldRyoFtnJgn_05.Left = 2.374623!
        Me.fldRyoFtnJgn_05.MultiLine = False
        Me.fldRyoFtnJgn_05.Name = "fldRyoFtnJgn_05"
        Me.fldRyoFtnJgn_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: top; d" & _
            "do-char-set: 1"
        Me.fldRyoFtnJgn_05.Text = Nothing
        Me.fldRyoFtnJgn_05.Top = 2.791733!
        Me.fldRyoFtnJgn_05.Width = 0.1770833!
        '
        'Label73
        '
        Me.Label73.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label73.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label73.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label73.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label73.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label73.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label73.Height = 0.2083333!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 2.551657!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label73.Text = "就労継続支援Ａ型減免対象者"
        Me.Label73.Top = 2.791733!
        Me.Label73.Width = 1.479085!
        '
        'fldATypGenR
        '
        Me.fldATypGenR.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldATypGenR.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldATypGenR.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldATypGenR.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldATypGenR.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldATypGenR.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldATypGenR.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldATypGenR.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldATypGenR.CanGrow = False
        Me.fldATypGenR.Height = 0.2083333!
        Me.fldATypGenR.Left = 4.030791!
        Me.fldATypGenR.MultiLine = False
        Me.fldATypGenR.Name = "fldATypGenR"
        Me.fldATypGenR.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldATypGenR.Text = "１２"
        Me.fldATypGenR.Top = 2.791733!
        Me.fldATypGenR.Width = 0.34375!
        '
        'Label74
        '
        Me.Label74.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label74.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label74.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label74.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label74.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label74.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label74.Height = 0.4166667!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 0.2076937!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label74.Text = "利用者負担上限額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "管理事業所"
        Me.Label74.Top = 3.09375!
        Me.Label74.Width = 1.21875!
        '
        'Label75
        '
        Me.Label75.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label75.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label75.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label75.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label75.Height = 0.2083333!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 1.426444!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label75.Text = "指定事業所番号"
        Me.Label75.Top = 3.09375!
        Me.Label75.Width = 1.052083!
        '
        'fldJgyNoK_01
        '
        Me.fldJgyNoK_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNoK_01.CanGrow = False
        Me.fldJgyNoK_01.Height = 0.2083333!
        Me.fldJgyNoK_01.Left = 2.478527!
        Me.fldJgyNoK_01.MultiLine = False
        Me.fldJgyNoK_01.Name = "fldJgyNoK_01"
        Me.fldJgyNoK_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoK_01.Text = "9"
        Me.fldJgyNoK_01.Top = 3.09375!
        Me.fldJgyNoK_01.Width = 0.1770833!
        '
        'fldJgyNoK_02
        '
        Me.fldJgyNoK_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNoK_02.CanGrow = False
        Me.fldJgyNoK_02.Height = 0.2083333!
        Me.fldJgyNoK_02.Left = 2.65561!
        Me.fldJgyNoK_02.MultiLine = False
        Me.fldJgyNoK_02.Name = "fldJgyNoK_02"
        Me.fldJgyNoK_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoK_02.Text = Nothing
        Me.fldJgyNoK_02.Top = 3.09375!
        Me.fldJgyNoK_02.Width = 0.1770833!
        '
        'fldJgyNoK_03
        '
        Me.fldJgyNoK_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNoK_03.CanGrow = False
        Me.fldJgyNoK_03.Height = 0.2083333!
        Me.fldJgyNoK_03.Left = 2.832694!
        Me.fldJgyNoK_03.MultiLine = False
        Me.fldJgyNoK_03.Name = "fldJgyNoK_03"
        Me.fldJgyNoK_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoK_03.Text = Nothing
        Me.fldJgyNoK_03.Top = 3.09375!
        Me.fldJgyNoK_03.Width = 0.1770833!
        '
        'fldJgyNoK_04
        '
        Me.fldJgyNoK_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNoK_04.CanGrow = False
        Me.fldJgyNoK_04.Height = 0.2083333!
        Me.fldJgyNoK_04.Left = 3.009777!
        Me.fldJgyNoK_04.MultiLine = False
        Me.fldJgyNoK_04.Name = "fldJgyNoK_04"
        Me.fldJgyNoK_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoK_04.Text = Nothing
        Me.fldJgyNoK_04.Top = 3.09375!
        Me.fldJgyNoK_04.Width = 0.1770833!
        '
        'fldJgyNoK_05
        '
        Me.fldJgyNoK_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNoK_05.CanGrow = False
        Me.fldJgyNoK_05.Height = 0.2083333!
        Me.fldJgyNoK_05.Left = 3.18686!
        Me.fldJgyNoK_05.MultiLine = False
        Me.fldJgyNoK_05.Name = "fldJgyNoK_05"
        Me.fldJgyNoK_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoK_05.Text = Nothing
        Me.fldJgyNoK_05.Top = 3.09375!
        Me.fldJgyNoK_05.Width = 0.1770833!
        '
        'fldJgyNoK_06
        '
        Me.fldJgyNoK_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNoK_06.CanGrow = False
        Me.fldJgyNoK_06.Height = 0.2083333!
        Me.fldJgyNoK_06.Left = 3.363944!
        Me.fldJgyNoK_06.MultiLine = False
        Me.fldJgyNoK_06.Name = "fldJgyNoK_06"
        Me.fldJgyNoK_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoK_06.Text = Nothing
        Me.fldJgyNoK_06.Top = 3.09375!
        Me.fldJgyNoK_06.Width = 0.1770833!
        '
        'fldJgyNoK_07
        '
        Me.fldJgyNoK_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNoK_07.CanGrow = False
        Me.fldJgyNoK_07.Height = 0.2083333!
        Me.fldJgyNoK_07.Left = 3.541027!
        Me.fldJgyNoK_07.MultiLine = False
        Me.fldJgyNoK_07.Name = "fldJgyNoK_07"
        Me.fldJgyNoK_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoK_07.Text = Nothing
        Me.fldJgyNoK_07.Top = 3.09375!
        Me.fldJgyNoK_07.Width = 0.1770833!
        '
        'fldJgyNoK_08
        '
        Me.fldJgyNoK_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNoK_08.CanGrow = False
        Me.fldJgyNoK_08.Height = 0.2083333!
        Me.fldJgyNoK_08.Left = 3.71811!
        Me.fldJgyNoK_08.MultiLine = False
        Me.fldJgyNoK_08.Name = "fldJgyNoK_08"
        Me.fldJgyNoK_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoK_08.Text = Nothing
        Me.fldJgyNoK_08.Top = 3.09375!
        Me.fldJgyNoK_08.Width = 0.1770833!
        '
        'fldJgyNoK_09
        '
        Me.fldJgyNoK_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNoK_09.CanGrow = False
        Me.fldJgyNoK_09.Height = 0.2083333!
        Me.fldJgyNoK_09.Left = 3.895194!
        Me.fldJgyNoK_09.MultiLine = False
        Me.fldJgyNoK_09.Name = "fldJgyNoK_09"
        Me.fldJgyNoK_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNoK_09.Text = Nothing
        Me.fldJgyNoK_09.Top = 3.09375!
        Me.fldJgyNoK_09.Width = 0.1770833!
        '
        'fldJgyNoK_10
        '
        Me.fldJgyNoK_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNoK_10.CanGrow = False
    End Sub
End Class
