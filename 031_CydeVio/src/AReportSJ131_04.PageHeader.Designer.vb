Partial Public Class AReportSJ131_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart16()
        Me.fldJkyNo_08.Left = 2.551362!
        Me.fldJkyNo_08.MultiLine = False
        Me.fldJkyNo_08.Name = "fldJkyNo_08"
        Me.fldJkyNo_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle; d" & _
                               "do-char-set: 1"
        Me.fldJkyNo_08.Text = Nothing
        Me.fldJkyNo_08.Top = 1.572917!
        Me.fldJkyNo_08.Width = 0.1770833!
        '
        'fldJkyNo_09
        '
        Me.fldJkyNo_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_09.CanGrow = False
        Me.fldJkyNo_09.Height = 0.375!
        Me.fldJkyNo_09.Left = 2.728445!
        Me.fldJkyNo_09.MultiLine = False
        Me.fldJkyNo_09.Name = "fldJkyNo_09"
        Me.fldJkyNo_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle; d" & _
                               "do-char-set: 1"
        Me.fldJkyNo_09.Text = Nothing
        Me.fldJkyNo_09.Top = 1.572917!
        Me.fldJkyNo_09.Width = 0.1770833!
        '
        'fldJkyNo_10
        '
        Me.fldJkyNo_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_10.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo_10.CanGrow = False
        Me.fldJkyNo_10.Height = 0.375!
        Me.fldJkyNo_10.Left = 2.905528!
        Me.fldJkyNo_10.MultiLine = False
        Me.fldJkyNo_10.Name = "fldJkyNo_10"
        Me.fldJkyNo_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle; d" & _
                               "do-char-set: 1"
        Me.fldJkyNo_10.Text = Nothing
        Me.fldJkyNo_10.Top = 1.572917!
        Me.fldJkyNo_10.Width = 0.1770833!
        '
        'Label68
        '
        Me.Label68.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label68.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label68.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label68.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Height = 0.375!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 0.2076115!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label68.Text = "支給決定障害者等 氏" & ChrW(&H3000) & ChrW(&H3000) & ChrW(&H3000) & ChrW(&H3000) & ChrW(&H3000) & ChrW(&H3000) & ChrW(&H3000) & ChrW(&H3000) & ChrW(&H3000) & "名"
        Me.Label68.Top = 1.947917!
        Me.Label68.Width = 1.104167!
        '
        'fldJkyMei
        '
        Me.fldJkyMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyMei.CanGrow = False
        Me.fldJkyMei.Height = 0.375!
        Me.fldJkyMei.Left = 1.311778!
        Me.fldJkyMei.MultiLine = False
        Me.fldJkyMei.Name = "fldJkyMei"
        Me.fldJkyMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldJkyMei.Text = "１２３４５６７８９●１２３４５６"
        Me.fldJkyMei.Top = 1.947917!
        Me.fldJkyMei.Width = 1.770833!
        '
        'Label69
        '
        Me.Label69.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label69.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label69.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Height = 0.375!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 0.2076115!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label69.Text = "支 給 決 定 に 係 る" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "障   害   児  氏   名"
        Me.Label69.Top = 2.322917!
        Me.Label69.Width = 1.114501!
        '
        'fldJidouMei
        '
        Me.fldJidouMei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJidouMei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJidouMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJidouMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJidouMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJidouMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJidouMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJidouMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJidouMei.CanGrow = False
        Me.fldJidouMei.Height = 0.375!
        Me.fldJidouMei.Left = 1.311778!
        Me.fldJidouMei.MultiLine = False
        Me.fldJidouMei.Name = "fldJidouMei"
        Me.fldJidouMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldJidouMei.Text = "１２３４５６７８９●１２３４５６"
        Me.fldJidouMei.Top = 2.322917!
        Me.fldJidouMei.Width = 1.770833!
        '
        'fldJgyNoS_01
        '
        Me.fldJgyNoS_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_01.CanGrow = False
        Me.fldJgyNoS_01.Height = 0.2916667!
        Me.fldJgyNoS_01.Left = 4.155529!
        Me.fldJgyNoS_01.MultiLine = False
        Me.fldJgyNoS_01.Name = "fldJgyNoS_01"
        Me.fldJgyNoS_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle; d" & _
                               "do-char-set: 1"
        Me.fldJgyNoS_01.Text = Nothing
        Me.fldJgyNoS_01.Top = 1.28125!
        Me.fldJgyNoS_01.Width = 0.2604167!
        '
        'fldJgyNoS_02
        '
        Me.fldJgyNoS_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_02.CanGrow = False
        Me.fldJgyNoS_02.Height = 0.2916667!
        Me.fldJgyNoS_02.Left = 4.415945!
        Me.fldJgyNoS_02.MultiLine = False
        Me.fldJgyNoS_02.Name = "fldJgyNoS_02"
        Me.fldJgyNoS_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle; d" & _
                               "do-char-set: 1"
        Me.fldJgyNoS_02.Text = Nothing
        Me.fldJgyNoS_02.Top = 1.28125!
        Me.fldJgyNoS_02.Width = 0.2604167!
        '
        'fldJgyNoS_03
        '
        Me.fldJgyNoS_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_03.CanGrow = False
        Me.fldJgyNoS_03.Height = 0.2916667!
        Me.fldJgyNoS_03.Left = 4.676362!
        Me.fldJgyNoS_03.MultiLine = False
        Me.fldJgyNoS_03.Name = "fldJgyNoS_03"
        Me.fldJgyNoS_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle; d" & _
                               "do-char-set: 1"
        Me.fldJgyNoS_03.Text = Nothing
        Me.fldJgyNoS_03.Top = 1.28125!
        Me.fldJgyNoS_03.Width = 0.2604167!
        '
        'fldJgyNoS_04
        '
        Me.fldJgyNoS_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_04.CanGrow = False
        Me.fldJgyNoS_04.Height = 0.2916667!
        Me.fldJgyNoS_04.Left = 4.936779!
        Me.fldJgyNoS_04.MultiLine = False
        Me.fldJgyNoS_04.Name = "fldJgyNoS_04"
        Me.fldJgyNoS_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle; d" & _
                               "do-char-set: 1"
        Me.fldJgyNoS_04.Text = Nothing
        Me.fldJgyNoS_04.Top = 1.28125!
        Me.fldJgyNoS_04.Width = 0.2604167!
        '
        'fldJgyNoS_05
        '
        Me.fldJgyNoS_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_05.CanGrow = False
        Me.fldJgyNoS_05.Height = 0.2916667!
        Me.fldJgyNoS_05.Left = 5.197195!
        Me.fldJgyNoS_05.MultiLine = False
        Me.fldJgyNoS_05.Name = "fldJgyNoS_05"
        Me.fldJgyNoS_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle; d" & _
                               "do-char-set: 1"
        Me.fldJgyNoS_05.Text = Nothing
        Me.fldJgyNoS_05.Top = 1.28125!
        Me.fldJgyNoS_05.Width = 0.2604167!
        '
        'fldJgyNoS_06
        '
        Me.fldJgyNoS_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_06.CanGrow = False
        Me.fldJgyNoS_06.Height = 0.2916667!
        Me.fldJgyNoS_06.Left = 5.457612!
        Me.fldJgyNoS_06.MultiLine = False
        Me.fldJgyNoS_06.Name = "fldJgyNoS_06"
        Me.fldJgyNoS_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle; d" & _
                               "do-char-set: 1"
        Me.fldJgyNoS_06.Text = Nothing
        Me.fldJgyNoS_06.Top = 1.28125!
        Me.fldJgyNoS_06.Width = 0.2604167!
        '
        'fldJgyNoS_07
        '
        Me.fldJgyNoS_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_07.CanGrow = False
        Me.fldJgyNoS_07.Height = 0.2916667!
        Me.fldJgyNoS_07.Left = 5.718029!
        Me.fldJgyNoS_07.MultiLine = False
        Me.fldJgyNoS_07.Name = "fldJgyNoS_07"
        Me.fldJgyNoS_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle; d" & _
                               "do-char-set: 1"
        Me.fldJgyNoS_07.Text = Nothing
        Me.fldJgyNoS_07.Top = 1.28125!
        Me.fldJgyNoS_07.Width = 0.2604167!
        '
        'fldJgyNoS_08
        '
        Me.fldJgyNoS_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_08.CanGrow = False
        Me.fldJgyNoS_08.Height = 0.2916667!
        Me.fldJgyNoS_08.Left = 5.978445!
        Me.fldJgyNoS_08.MultiLine = False
        Me.fldJgyNoS_08.Name = "fldJgyNoS_08"
        Me.fldJgyNoS_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle; d" & _
                               "do-char-set: 1"
        Me.fldJgyNoS_08.Text = Nothing
        Me.fldJgyNoS_08.Top = 1.28125!
        Me.fldJgyNoS_08.Width = 0.2604167!
        '
        'fldJgyNoS_09
        '
        Me.fldJgyNoS_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_09.CanGrow = False
        Me.fldJgyNoS_09.Height = 0.2916667!
        Me.fldJgyNoS_09.Left = 6.238862!
        Me.fldJgyNoS_09.MultiLine = False
        Me.fldJgyNoS_09.Name = "fldJgyNoS_09"
        Me.fldJgyNoS_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle; d" & _
                               "do-char-set: 1"
        Me.fldJgyNoS_09.Text = Nothing
        Me.fldJgyNoS_09.Top = 1.28125!
        Me.fldJgyNoS_09.Width = 0.2604167!
        '
        'fldJgyNoS_10
        '
        Me.fldJgyNoS_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_10.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_10.CanGrow = False
        Me.fldJgyNoS_10.Height = 0.2916667!
        Me.fldJgyNoS_10.Left = 6.499279!
        Me.fldJgyNoS_10.MultiLine = False
        Me.fldJgyNoS_10.Name = "fldJgyNoS_10"
        Me.fldJgyNoS_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle; d" & _
                               "do-char-set: 1"
        Me.fldJgyNoS_10.Text = Nothing
        Me.fldJgyNoS_10.Top = 1.28125!
        Me.fldJgyNoS_10.Width = 0.2604167!
        '
        'fldJgyMeiS
        '
        Me.fldJgyMeiS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMeiS.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMeiS.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMeiS.CanGrow = False
        Me.fldJgyMeiS.Height = 0.9375!
        Me.fldJgyMeiS.Left = 4.155529!
        Me.fldJgyMeiS.Name = "fldJgyMeiS"
        Me.fldJgyMeiS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgyMeiS.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５"
        Me.fldJgyMeiS.Top = 1.572917!
        Me.fldJgyMeiS.Width = 2.604167!
        '
        'Label70
        '
        Me.Label70.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label70.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label70.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label70.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label70.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Height = 0.1875!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 4.155529!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label70.Text = "地域区分"
        Me.Label70.Top = 2.510417!
        Me.Label70.Width = 0.78125!
        '
        'fldChiikiKbn
        '
        Me.fldChiikiKbn.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldChiikiKbn.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldChiikiKbn.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldChiikiKbn.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldChiikiKbn.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldChiikiKbn.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldChiikiKbn.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldChiikiKbn.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldChiikiKbn.CanGrow = False
        Me.fldChiikiKbn.Height = 0.1875!
        Me.fldChiikiKbn.Left = 4.936779!
        Me.fldChiikiKbn.MultiLine = False
        Me.fldChiikiKbn.Name = "fldChiikiKbn"
        Me.fldChiikiKbn.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldChiikiKbn.Text = "１２３４５６７８９●１２"
        Me.fldChiikiKbn.Top = 2.510417!
        Me.fldChiikiKbn.Width = 1.822917!
        '
        'Label72
        '
        Me.Label72.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label72.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label72.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label72.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label72.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label72.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label72.Height = 0.2083333!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 0.2076115!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label72.Text = "利用者負担上限月額 ①"
        Me.Label72.Top = 2.90625!
        Me.Label72.Width = 1.458333!
        '
        'fldRyoFtnJgn_01
        '
        Me.fldRyoFtnJgn_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnJgn_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_01.CanGrow = False
        Me.fldRyoFtnJgn_01.Height = 0.2083333!
        Me.fldRyoFtnJgn_01.Left = 1.665945!
        Me.fldRyoFtnJgn_01.MultiLine = False
        Me.fldRyoFtnJgn_01.Name = "fldRyoFtnJgn_01"
        Me.fldRyoFtnJgn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
                                   "do-char-set: 1"
        Me.fldRyoFtnJgn_01.Text = "9"
        Me.fldRyoFtnJgn_01.Top = 2.90625!
        Me.fldRyoFtnJgn_01.Width = 0.1770833!
        '
        'fldRyoFtnJgn_02
        '
        Me.fldRyoFtnJgn_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnJgn_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_02.CanGrow = False
        Me.fldRyoFtnJgn_02.Height = 0.2083333!
        Me.fldRyoFtnJgn_02.Left = 1.843028!
        Me.fldRyoFtnJgn_02.MultiLine = False
        Me.fldRyoFtnJgn_02.Name = "fldRyoFtnJgn_02"
        Me.fldRyoFtnJgn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
                                   "do-char-set: 1"
        Me.fldRyoFtnJgn_02.Text = Nothing
        Me.fldRyoFtnJgn_02.Top = 2.90625!
        Me.fldRyoFtnJgn_02.Width = 0.1770833!
        '
        'fldRyoFtnJgn_03
        '
        Me.fldRyoFtnJgn_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnJgn_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_03.CanGrow = False
        Me.fldRyoFtnJgn_03.Height = 0.2083333!
        Me.fldRyoFtnJgn_03.Left = 2.020112!
        Me.fldRyoFtnJgn_03.MultiLine = False
        Me.fldRyoFtnJgn_03.Name = "fldRyoFtnJgn_03"
        Me.fldRyoFtnJgn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
                                   "do-char-set: 1"
        Me.fldRyoFtnJgn_03.Text = Nothing
        Me.fldRyoFtnJgn_03.Top = 2.90625!
        Me.fldRyoFtnJgn_03.Width = 0.1770833!
        '
        'fldRyoFtnJgn_04
        '
        Me.fldRyoFtnJgn_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnJgn_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_04.CanGrow = False
        Me.fldRyoFtnJgn_04.Height = 0.2083333!
        Me.fldRyoFtnJgn_04.Left = 2.197195!
        Me.fldRyoFtnJgn_04.MultiLine = False
        Me.fldRyoFtnJgn_04.Name = "fldRyoFtnJgn_04"
        Me.fldRyoFtnJgn_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
                                   "do-char-set: 1"
        Me.fldRyoFtnJgn_04.Text = Nothing
        Me.fldRyoFtnJgn_04.Top = 2.90625!
        Me.fldRyoFtnJgn_04.Width = 0.1770833!
        '
        'fldRyoFtnJgn_05
        '
        Me.fldRyoFtnJgn_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnJgn_05.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_05.CanGrow = False
        Me.fldRyoFtnJgn_05.Height = 0.2083333!
        Me.fldRyoFtnJgn_05.Left = 2.374278!
        Me.fldRyoFtnJgn_05.MultiLine = False
        Me.fldRyoFtnJgn_05.Name = "fldRyoFtnJgn_05"
        Me.fldRyoFtnJgn_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
                                   "do-char-set: 1"
        Me.fldRyoFtnJgn_05.Text = Nothing
        Me.fldRyoFtnJgn_05.Top = 2.90625!
        Me.fldRyoFtnJgn_05.Width = 0.1770833!
        '
        'Label73
        '
        Me.Label73.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label73.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label73.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label73.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label73.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label73.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label73.Height = 0.2083333!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 3.176378!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label73.Text = "障害支援区分"
        Me.Label73.Top = 2.906299!
        Me.Label73.Width = 1.479167!
        '
        'fldSyougaiKbn
        '
        Me.fldSyougaiKbn.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSyougaiKbn.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSyougaiKbn.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSyougaiKbn.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSyougaiKbn.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSyougaiKbn.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSyougaiKbn.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSyougaiKbn.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSyougaiKbn.CanGrow = False
        Me.fldSyougaiKbn.Height = 0.2083333!
        Me.fldSyougaiKbn.Left = 4.655545!
        Me.fldSyougaiKbn.MultiLine = False
        Me.fldSyougaiKbn.Name = "fldSyougaiKbn"
        Me.fldSyougaiKbn.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSyougaiKbn.Text = "１２"
        Me.fldSyougaiKbn.Top = 2.906299!
        Me.fldSyougaiKbn.Width = 0.34375!
        '
        'Label74
        '
        Me.Label74.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label74.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label74.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label74.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label74.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label74.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label74.Height = 0.4166667!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 0.2076115!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label74.Text = "利用者負担上限額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "管理事業所"
        Me.Label74.Top = 3.322917!
        Me.Label74.Width = 1.21875!
        '
        'Label75
        '
        Me.Label75.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label75.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label75.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label75.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label75.Height = 0.2083333!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 1.426362!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label75.Text = "指定事業所番号"
        Me.Label75.Top = 3.322917!
        Me.Label75.Width = 1.052083!
        '
        'fldJgyNoK_01
        '
        Me.fldJgyNoK_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_01.CanGrow = False
        Me.fldJgyNoK_01.Height = 0.2083333!
        Me.fldJgyNoK_01.Left = 2.478445!
        Me.fldJgyNoK_01.MultiLine = False
        Me.fldJgyNoK_01.Name = "fldJgyNoK_01"
        Me.fldJgyNoK_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
                                "do-char-set: 1"
        Me.fldJgyNoK_01.Text = Nothing
        Me.fldJgyNoK_01.Top = 3.322917!
        Me.fldJgyNoK_01.Width = 0.1770833!
        '
        'fldJgyNoK_02
        '
        Me.fldJgyNoK_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_02.CanGrow = False
        Me.fldJgyNoK_02.Height = 0.2083333!
        Me.fldJgyNoK_02.Left = 2.655528!
        Me.fldJgyNoK_02.MultiLine = False
        Me.fldJgyNoK_02.Name = "fldJgyNoK_02"
        Me.fldJgyNoK_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
                                "do-char-set: 1"
        Me.fldJgyNoK_02.Text = Nothing
        Me.fldJgyNoK_02.Top = 3.322917!
        Me.fldJgyNoK_02.Width = 0.1770833!
        '
        'fldJgyNoK_03
        '
        Me.fldJgyNoK_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_03.CanGrow = False
        Me.fldJgyNoK_03.Height = 0.2083333!
        Me.fldJgyNoK_03.Left = 2.832612!
        Me.fldJgyNoK_03.MultiLine = False
        Me.fldJgyNoK_03.Name = "fldJgyNoK_03"
        Me.fldJgyNoK_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
                                "do-char-set: 1"
        Me.fldJgyNoK_03.Text = Nothing
        Me.fldJgyNoK_03.Top = 3.322917!
        Me.fldJgyNoK_03.Width = 0.1770833!
        '
        'fldJgyNoK_04
        '
        Me.fldJgyNoK_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_04.CanGrow = False
        Me.fldJgyNoK_04.Height = 0.2083333!
        Me.fldJgyNoK_04.Left = 3.009695!
        Me.fldJgyNoK_04.MultiLine = False
        Me.fldJgyNoK_04.Name = "fldJgyNoK_04"
        Me.fldJgyNoK_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
                                "do-char-set: 1"
        Me.fldJgyNoK_04.Text = Nothing
        Me.fldJgyNoK_04.Top = 3.322917!
        Me.fldJgyNoK_04.Width = 0.1770833!
        '
        'fldJgyNoK_05
        '
        Me.fldJgyNoK_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_05.CanGrow = False
        Me.fldJgyNoK_05.Height = 0.2083333!
        Me.fldJgyNoK_05.Left = 3.186778!
        Me.fldJgyNoK_05.MultiLine = False
        Me.fldJgyNoK_05.Name = "fldJgyNoK_05"
        Me.fldJgyNoK_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
                                "do-char-set: 1"
        Me.fldJgyNoK_05.Text = Nothing
        Me.fldJgyNoK_05.Top = 3.322917!
        Me.fldJgyNoK_05.Width = 0.1770833!
        '
        'fldJgyNoK_06
        '
        Me.fldJgyNoK_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_06.CanGrow = False
        Me.fldJgyNoK_06.Height = 0.2083333!
        Me.fldJgyNoK_06.Left = 3.363862!
        Me.fldJgyNoK_06.MultiLine = False
        Me.fldJgyNoK_06.Name = "fldJgyNoK_06"
        Me.fldJgyNoK_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
                                "do-char-set: 1"
        Me.fldJgyNoK_06.Text = Nothing
        Me.fldJgyNoK_06.Top = 3.322917!
        Me.fldJgyNoK_06.Width = 0.1770833!
        '
        'fldJgyNoK_07
        '
        Me.fldJgyNoK_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_07.CanGrow = False
        Me.fldJgyNoK_07.Height = 0.2083333!
        Me.fldJgyNoK_07.Left = 3.540945!
        Me.fldJgyNoK_07.MultiLine = False
        Me.fldJgyNoK_07.Name = "fldJgyNoK_07"
        Me.fldJgyNoK_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
                                "do-char-set: 1"
        Me.fldJgyNoK_07.Text = Nothing
        Me.fldJgyNoK_07.Top = 3.322917!
        Me.fldJgyNoK_07.Width = 0.1770833!
        '
        'fldJgyNoK_08
        '
        Me.fldJgyNoK_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_08.CanGrow = False
        Me.fldJgyNoK_08.Height = 0.2083333!
        Me.fldJgyNoK_08.Left = 3.718028!
        Me.fldJgyNoK_08.MultiLine = False
        Me.fldJgyNoK_08.Name = "fldJgyNoK_08"
        Me.fldJgyNoK_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
                                "do-char-set: 1"
        Me.fldJgyNoK_08.Text = Nothing
        Me.fldJgyNoK_08.Top = 3.322917!
        Me.fldJgyNoK_08.Width = 0.1770833!
        '
        'fldJgyNoK_09
        '
        Me.fldJgyNoK_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_09.CanGrow = False
        Me.fldJgyNoK_09.Height = 0.2083333!
        Me.fldJgyNoK_09.Left = 3.895112!
        Me.fldJgyNoK_09.MultiLine = False
        Me.fldJgyNoK_09.Name = "fldJgyNoK_09"
        Me.fldJgyNoK_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
                                "do-char-set: 1"
        Me.fldJgyNoK_09.Text = Nothing
        Me.fldJgyNoK_09.Top = 3.322917!
        Me.fldJgyNoK_09.Width = 0.1770833!
        '
        'fldJgyNoK_10
        '
        Me.fldJgyNoK_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_10.CanGrow = False
        Me.fldJgyNoK_10.Height = 0.2083333!
        Me.fldJgyNoK_10.Left = 4.072195!
        Me.fldJgyNoK_10.MultiLine = False
        Me.fldJgyNoK_10.Name = "fldJgyNoK_10"
        Me.fldJgyNoK_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
                                "do-char-set: 1"
        Me.fldJgyNoK_10.Text = Nothing
        Me.fldJgyNoK_10.Top = 3.322917!
        Me.fldJgyNoK_10.Width = 0.1770833!
        '
        'Label76
        '
        Me.Label76.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label76.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label76.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label76.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label76.Height = 0.2083333!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 4.249279!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label76.Text = "管理結果"
        Me.Label76.Top = 3.322917!
        Me.Label76.Width = 0.65625!
        '
        'fldKekka
        '
        Me.fldKekka.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekka.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKekka.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekka.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekka.CanGrow = False
        Me.fldKekka.Height = 0.2083333!
        Me.fldKekka.Left = 4.905529!
        Me.fldKekka.MultiLine = False
        Me.fldKekka.Name = "fldKekka"
        Me.fldKekka.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
                            "do-char-set: 1"
        Me.fldKekka.Text = Nothing
        Me.fldKekka.Top = 3.322917!
        Me.fldKekka.Width = 0.1770833!
        '
        'Label77
        '
        Me.Label77.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label77.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label77.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label77.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label77.Height = 0.2083333!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 5.082612!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label77.Text = "管理結果額"
        Me.Label77.Top = 3.322917!
        Me.Label77.Width = 0.7916667!
        '
End Sub

End Class
