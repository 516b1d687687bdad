Partial Public Class AReportSJ121_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        Me.fldJgyNoS_03.Height = 0.2916667!
        Me.fldJgyNoS_03.Left = 4.676461!
        Me.fldJgyNoS_03.MultiLine = False
        Me.fldJgyNoS_03.Name = "fldJgyNoS_03"
        Me.fldJgyNoS_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle;" & _
            " ddo-char-set: 1"
        Me.fldJgyNoS_03.Text = Nothing
        Me.fldJgyNoS_03.Top = 1.281102!
        Me.fldJgyNoS_03.Width = 0.2604167!
        'fldJgyNoS_04
        Me.fldJgyNoS_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_04.CanGrow = False
        Me.fldJgyNoS_04.Height = 0.2916667!
        Me.fldJgyNoS_04.Left = 4.936877!
        Me.fldJgyNoS_04.MultiLine = False
        Me.fldJgyNoS_04.Name = "fldJgyNoS_04"
        Me.fldJgyNoS_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle;" & _
            " ddo-char-set: 1"
        Me.fldJgyNoS_04.Text = Nothing
        Me.fldJgyNoS_04.Top = 1.281102!
        Me.fldJgyNoS_04.Width = 0.2604167!
        'fldJgyNoS_05
        Me.fldJgyNoS_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_05.CanGrow = False
        Me.fldJgyNoS_05.Height = 0.2916667!
        Me.fldJgyNoS_05.Left = 5.197294!
        Me.fldJgyNoS_05.MultiLine = False
        Me.fldJgyNoS_05.Name = "fldJgyNoS_05"
        Me.fldJgyNoS_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle;" & _
            " ddo-char-set: 1"
        Me.fldJgyNoS_05.Text = Nothing
        Me.fldJgyNoS_05.Top = 1.281102!
        Me.fldJgyNoS_05.Width = 0.2604167!
        'fldJgyNoS_06
        Me.fldJgyNoS_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_06.CanGrow = False
        Me.fldJgyNoS_06.Height = 0.2916667!
        Me.fldJgyNoS_06.Left = 5.457711!
        Me.fldJgyNoS_06.MultiLine = False
        Me.fldJgyNoS_06.Name = "fldJgyNoS_06"
        Me.fldJgyNoS_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle;" & _
            " ddo-char-set: 1"
        Me.fldJgyNoS_06.Text = Nothing
        Me.fldJgyNoS_06.Top = 1.281102!
        Me.fldJgyNoS_06.Width = 0.2604167!
        'fldJgyNoS_07
        Me.fldJgyNoS_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_07.CanGrow = False
        Me.fldJgyNoS_07.Height = 0.2916667!
        Me.fldJgyNoS_07.Left = 5.718127!
        Me.fldJgyNoS_07.MultiLine = False
        Me.fldJgyNoS_07.Name = "fldJgyNoS_07"
        Me.fldJgyNoS_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle;" & _
            " ddo-char-set: 1"
        Me.fldJgyNoS_07.Text = Nothing
        Me.fldJgyNoS_07.Top = 1.281102!
        Me.fldJgyNoS_07.Width = 0.2604167!
        'fldJgyNoS_08
        Me.fldJgyNoS_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_08.CanGrow = False
        Me.fldJgyNoS_08.Height = 0.2916667!
        Me.fldJgyNoS_08.Left = 5.978544!
        Me.fldJgyNoS_08.MultiLine = False
        Me.fldJgyNoS_08.Name = "fldJgyNoS_08"
        Me.fldJgyNoS_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle;" & _
            " ddo-char-set: 1"
        Me.fldJgyNoS_08.Text = Nothing
        Me.fldJgyNoS_08.Top = 1.281102!
        Me.fldJgyNoS_08.Width = 0.2604167!
        'fldJgyNoS_09
        Me.fldJgyNoS_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_09.CanGrow = False
        Me.fldJgyNoS_09.Height = 0.2916667!
        Me.fldJgyNoS_09.Left = 6.238961!
        Me.fldJgyNoS_09.MultiLine = False
        Me.fldJgyNoS_09.Name = "fldJgyNoS_09"
        Me.fldJgyNoS_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle;" & _
            " ddo-char-set: 1"
        Me.fldJgyNoS_09.Text = Nothing
        Me.fldJgyNoS_09.Top = 1.281102!
        Me.fldJgyNoS_09.Width = 0.2604167!
        'fldJgyNoS_10
        Me.fldJgyNoS_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoS_10.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoS_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoS_10.CanGrow = False
        Me.fldJgyNoS_10.Height = 0.2916667!
        Me.fldJgyNoS_10.Left = 6.499377!
        Me.fldJgyNoS_10.MultiLine = False
        Me.fldJgyNoS_10.Name = "fldJgyNoS_10"
        Me.fldJgyNoS_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 16pt; text-align: center; vertical-align: middle;" & _
            " ddo-char-set: 1"
        Me.fldJgyNoS_10.Text = Nothing
        Me.fldJgyNoS_10.Top = 1.281102!
        Me.fldJgyNoS_10.Width = 0.2604167!
        'fldJgyMeiS
        Me.fldJgyMeiS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMeiS.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMeiS.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMeiS.CanGrow = False
        Me.fldJgyMeiS.Height = 0.75!
        Me.fldJgyMeiS.Left = 4.155627!
        Me.fldJgyMeiS.Name = "fldJgyMeiS"
        Me.fldJgyMeiS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgyMeiS.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●" & _
            "１２３４５６７８９●１２３４５６７８９●"
        Me.fldJgyMeiS.Top = 1.572769!
        Me.fldJgyMeiS.Width = 2.604167!
        'Label70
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
        'fldChiikiKbn
        Me.fldChiikiKbn.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldChiikiKbn.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldChiikiKbn.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldChiikiKbn.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldChiikiKbn.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldChiikiKbn.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldChiikiKbn.CanGrow = False
        Me.fldChiikiKbn.Height = 0.1875!
        Me.fldChiikiKbn.Left = 4.936877!
        Me.fldChiikiKbn.MultiLine = False
        Me.fldChiikiKbn.Name = "fldChiikiKbn"
        Me.fldChiikiKbn.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldChiikiKbn.Text = "１２３４５６７８９●１２"
        Me.fldChiikiKbn.Top = 2.322769!
        Me.fldChiikiKbn.Width = 1.822917!
        'Label71
        Me.Label71.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label71.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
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
        'fldATypGenJ
        Me.fldATypGenJ.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldATypGenJ.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldATypGenJ.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldATypGenJ.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldATypGenJ.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldATypGenJ.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldATypGenJ.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldATypGenJ.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldATypGenJ.CanGrow = False
        Me.fldATypGenJ.Height = 0.1875!
        Me.fldATypGenJ.Left = 5.738748!
        Me.fldATypGenJ.MultiLine = False
        Me.fldATypGenJ.Name = "fldATypGenJ"
        Me.fldATypGenJ.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldATypGenJ.Text = "１２３４５６７"
        Me.fldATypGenJ.Top = 2.510088!
        Me.fldATypGenJ.Width = 1.020867!
        'Label72
        Me.Label72.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label72.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label72.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label72.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label72.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label72.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label72.Height = 0.2083333!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 0.2079562!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label72.Text = "利用者負担上限月額 ①"
        Me.Label72.Top = 2.791733!
        Me.Label72.Width = 1.458333!
        'fldRyoFtnJgn_01
        Me.fldRyoFtnJgn_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnJgn_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_01.CanGrow = False
        Me.fldRyoFtnJgn_01.Height = 0.2083333!
        Me.fldRyoFtnJgn_01.Left = 1.66629!
        Me.fldRyoFtnJgn_01.MultiLine = False
        Me.fldRyoFtnJgn_01.Name = "fldRyoFtnJgn_01"
        Me.fldRyoFtnJgn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: top;" & _
            " ddo-char-set: 1"
        Me.fldRyoFtnJgn_01.Text = "9"
        Me.fldRyoFtnJgn_01.Top = 2.791733!
        Me.fldRyoFtnJgn_01.Width = 0.1770833!
        'fldRyoFtnJgn_02
        Me.fldRyoFtnJgn_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnJgn_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_02.CanGrow = False
        Me.fldRyoFtnJgn_02.Height = 0.2083333!
        Me.fldRyoFtnJgn_02.Left = 1.843373!
        Me.fldRyoFtnJgn_02.MultiLine = False
        Me.fldRyoFtnJgn_02.Name = "fldRyoFtnJgn_02"
        Me.fldRyoFtnJgn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: top;" & _
            " ddo-char-set: 1"
        Me.fldRyoFtnJgn_02.Text = Nothing
        Me.fldRyoFtnJgn_02.Top = 2.791733!
        Me.fldRyoFtnJgn_02.Width = 0.1770833!
        'fldRyoFtnJgn_03
        Me.fldRyoFtnJgn_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnJgn_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_03.CanGrow = False
        Me.fldRyoFtnJgn_03.Height = 0.2083333!
        Me.fldRyoFtnJgn_03.Left = 2.020456!
        Me.fldRyoFtnJgn_03.MultiLine = False
        Me.fldRyoFtnJgn_03.Name = "fldRyoFtnJgn_03"
        Me.fldRyoFtnJgn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: top;" & _
            " ddo-char-set: 1"
        Me.fldRyoFtnJgn_03.Text = Nothing
        Me.fldRyoFtnJgn_03.Top = 2.791733!
        Me.fldRyoFtnJgn_03.Width = 0.1770833!
        'fldRyoFtnJgn_04
        Me.fldRyoFtnJgn_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnJgn_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_04.CanGrow = False
        Me.fldRyoFtnJgn_04.Height = 0.2083333!
        Me.fldRyoFtnJgn_04.Left = 2.19754!
        Me.fldRyoFtnJgn_04.MultiLine = False
        Me.fldRyoFtnJgn_04.Name = "fldRyoFtnJgn_04"
        Me.fldRyoFtnJgn_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: top;" & _
            " ddo-char-set: 1"
        Me.fldRyoFtnJgn_04.Text = Nothing
        Me.fldRyoFtnJgn_04.Top = 2.791733!
        Me.fldRyoFtnJgn_04.Width = 0.1770833!
        'fldRyoFtnJgn_05
        Me.fldRyoFtnJgn_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnJgn_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_05.CanGrow = False
        Me.fldRyoFtnJgn_05.Height = 0.2083333!
        Me.fldRyoFtnJgn_05.Left = 2.374623!
        Me.fldRyoFtnJgn_05.MultiLine = False
        Me.fldRyoFtnJgn_05.Name = "fldRyoFtnJgn_05"
        Me.fldRyoFtnJgn_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: top;" & _
            " ddo-char-set: 1"
        Me.fldRyoFtnJgn_05.Text = Nothing
        Me.fldRyoFtnJgn_05.Top = 2.791733!
        Me.fldRyoFtnJgn_05.Width = 0.1770833!
        'Label73
        Me.Label73.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label73.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label73.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label73.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label73.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label73.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label73.Height = 0.2083333!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 2.551657!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label73.Text = "就労継続支援Ａ型減免対象者"
        Me.Label73.Top = 2.791733!
        Me.Label73.Width = 1.479085!
        'fldATypGenR
        Me.fldATypGenR.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldATypGenR.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldATypGenR.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldATypGenR.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldATypGenR.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldATypGenR.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldATypGenR.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldATypGenR.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldATypGenR.CanGrow = False
        Me.fldATypGenR.Height = 0.2083333!
        Me.fldATypGenR.Left = 4.030791!
        Me.fldATypGenR.MultiLine = False
        Me.fldATypGenR.Name = "fldATypGenR"
        Me.fldATypGenR.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldATypGenR.Text = "１２"
        Me.fldATypGenR.Top = 2.791733!
        Me.fldATypGenR.Width = 0.34375!
        'Label74
        Me.Label74.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label74.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label74.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label74.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label74.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label74.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label74.Height = 0.4166667!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 0.2076937!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label74.Text = "利用者負担上限額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "管理事業所"
        Me.Label74.Top = 3.09375!
        Me.Label74.Width = 1.21875!
        'Label75
        Me.Label75.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label75.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label75.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label75.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label75.Height = 0.2083333!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 1.426444!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label75.Text = "指定事業所番号"
        Me.Label75.Top = 3.09375!
        Me.Label75.Width = 1.052083!
        'fldJgyNoK_01
        Me.fldJgyNoK_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_01.CanGrow = False
        Me.fldJgyNoK_01.Height = 0.2083333!
        Me.fldJgyNoK_01.Left = 2.478527!
        Me.fldJgyNoK_01.MultiLine = False
        Me.fldJgyNoK_01.Name = "fldJgyNoK_01"
        Me.fldJgyNoK_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJgyNoK_01.Text = "9"
        Me.fldJgyNoK_01.Top = 3.09375!
        Me.fldJgyNoK_01.Width = 0.1770833!
        'fldJgyNoK_02
        Me.fldJgyNoK_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_02.CanGrow = False
        Me.fldJgyNoK_02.Height = 0.2083333!
        Me.fldJgyNoK_02.Left = 2.65561!
        Me.fldJgyNoK_02.MultiLine = False
        Me.fldJgyNoK_02.Name = "fldJgyNoK_02"
        Me.fldJgyNoK_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJgyNoK_02.Text = Nothing
        Me.fldJgyNoK_02.Top = 3.09375!
        Me.fldJgyNoK_02.Width = 0.1770833!
        'fldJgyNoK_03
        Me.fldJgyNoK_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_03.CanGrow = False
        Me.fldJgyNoK_03.Height = 0.2083333!
        Me.fldJgyNoK_03.Left = 2.832694!
        Me.fldJgyNoK_03.MultiLine = False
        Me.fldJgyNoK_03.Name = "fldJgyNoK_03"
        Me.fldJgyNoK_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJgyNoK_03.Text = Nothing
        Me.fldJgyNoK_03.Top = 3.09375!
        Me.fldJgyNoK_03.Width = 0.1770833!
        'fldJgyNoK_04
        Me.fldJgyNoK_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_04.CanGrow = False
        Me.fldJgyNoK_04.Height = 0.2083333!
        Me.fldJgyNoK_04.Left = 3.009777!
        Me.fldJgyNoK_04.MultiLine = False
        Me.fldJgyNoK_04.Name = "fldJgyNoK_04"
        Me.fldJgyNoK_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJgyNoK_04.Text = Nothing
        Me.fldJgyNoK_04.Top = 3.09375!
        Me.fldJgyNoK_04.Width = 0.1770833!
        'fldJgyNoK_05
        Me.fldJgyNoK_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_05.CanGrow = False
        Me.fldJgyNoK_05.Height = 0.2083333!
        Me.fldJgyNoK_05.Left = 3.18686!
        Me.fldJgyNoK_05.MultiLine = False
        Me.fldJgyNoK_05.Name = "fldJgyNoK_05"
        Me.fldJgyNoK_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJgyNoK_05.Text = Nothing
        Me.fldJgyNoK_05.Top = 3.09375!
        Me.fldJgyNoK_05.Width = 0.1770833!
        'fldJgyNoK_06
        Me.fldJgyNoK_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_06.CanGrow = False
        Me.fldJgyNoK_06.Height = 0.2083333!
        Me.fldJgyNoK_06.Left = 3.363944!
        Me.fldJgyNoK_06.MultiLine = False
        Me.fldJgyNoK_06.Name = "fldJgyNoK_06"
        Me.fldJgyNoK_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJgyNoK_06.Text = Nothing
        Me.fldJgyNoK_06.Top = 3.09375!
        Me.fldJgyNoK_06.Width = 0.1770833!
        'fldJgyNoK_07
        Me.fldJgyNoK_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_07.CanGrow = False
        Me.fldJgyNoK_07.Height = 0.2083333!
        Me.fldJgyNoK_07.Left = 3.541027!
        Me.fldJgyNoK_07.MultiLine = False
        Me.fldJgyNoK_07.Name = "fldJgyNoK_07"
        Me.fldJgyNoK_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJgyNoK_07.Text = Nothing
        Me.fldJgyNoK_07.Top = 3.09375!
        Me.fldJgyNoK_07.Width = 0.1770833!
        'fldJgyNoK_08
        Me.fldJgyNoK_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_08.CanGrow = False
        Me.fldJgyNoK_08.Height = 0.2083333!
        Me.fldJgyNoK_08.Left = 3.71811!
        Me.fldJgyNoK_08.MultiLine = False
        Me.fldJgyNoK_08.Name = "fldJgyNoK_08"
        Me.fldJgyNoK_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJgyNoK_08.Text = Nothing
        Me.fldJgyNoK_08.Top = 3.09375!
        Me.fldJgyNoK_08.Width = 0.1770833!
        'fldJgyNoK_09
        Me.fldJgyNoK_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_09.CanGrow = False
        Me.fldJgyNoK_09.Height = 0.2083333!
        Me.fldJgyNoK_09.Left = 3.895194!
        Me.fldJgyNoK_09.MultiLine = False
        Me.fldJgyNoK_09.Name = "fldJgyNoK_09"
        Me.fldJgyNoK_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJgyNoK_09.Text = Nothing
        Me.fldJgyNoK_09.Top = 3.09375!
        Me.fldJgyNoK_09.Width = 0.1770833!
        'fldJgyNoK_10
        Me.fldJgyNoK_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_10.CanGrow = False
        Me.fldJgyNoK_10.Height = 0.2083333!
        Me.fldJgyNoK_10.Left = 4.072277!
        Me.fldJgyNoK_10.MultiLine = False
        Me.fldJgyNoK_10.Name = "fldJgyNoK_10"
        Me.fldJgyNoK_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJgyNoK_10.Text = Nothing
        Me.fldJgyNoK_10.Top = 3.09375!
        Me.fldJgyNoK_10.Width = 0.1770833!
        'Label76
        Me.Label76.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label76.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label76.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label76.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label76.Height = 0.2083333!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 4.249361!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label76.Text = "管理結果"
        Me.Label76.Top = 3.09375!
        Me.Label76.Width = 0.65625!
        'fldKekka
        Me.fldKekka.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekka.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKekka.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekka.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekka.CanGrow = False
        Me.fldKekka.Height = 0.2083333!
        Me.fldKekka.Left = 4.905611!
        Me.fldKekka.MultiLine = False
        Me.fldKekka.Name = "fldKekka"
        Me.fldKekka.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldKekka.Text = Nothing
        Me.fldKekka.Top = 3.09375!
        Me.fldKekka.Width = 0.1770833!
        'Label77
        Me.Label77.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label77.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label77.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label77.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label77.Height = 0.2083333!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 5.082694!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label77.Text = "管理結果額"
        Me.Label77.Top = 3.09375!
        Me.Label77.Width = 0.7916667!
        'fldKekkaGaku_01
        Me.fldKekkaGaku_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKekkaGaku_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_01.CanGrow = False
        Me.fldKekkaGaku_01.Height = 0.2083333!
        Me.fldKekkaGaku_01.Left = 5.874361!
        Me.fldKekkaGaku_01.MultiLine = False
        Me.fldKekkaGaku_01.Name = "fldKekkaGaku_01"
        Me.fldKekkaGaku_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldKekkaGaku_01.Text = Nothing
        Me.fldKekkaGaku_01.Top = 3.09375!
        Me.fldKekkaGaku_01.Width = 0.1770833!
        'fldKekkaGaku_02
        Me.fldKekkaGaku_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKekkaGaku_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_02.CanGrow = False
        Me.fldKekkaGaku_02.Height = 0.2083333!
        Me.fldKekkaGaku_02.Left = 6.051444!
        Me.fldKekkaGaku_02.MultiLine = False
        Me.fldKekkaGaku_02.Name = "fldKekkaGaku_02"
        Me.fldKekkaGaku_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldKekkaGaku_02.Text = Nothing
        Me.fldKekkaGaku_02.Top = 3.09375!
        Me.fldKekkaGaku_02.Width = 0.1770833!
        'fldKekkaGaku_03
        Me.fldKekkaGaku_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKekkaGaku_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_03.CanGrow = False
        Me.fldKekkaGaku_03.Height = 0.2083333!
        Me.fldKekkaGaku_03.Left = 6.228527!
        Me.fldKekkaGaku_03.MultiLine = False
        Me.fldKekkaGaku_03.Name = "fldKekkaGaku_03"
        Me.fldKekkaGaku_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldKekkaGaku_03.Text = Nothing
        Me.fldKekkaGaku_03.Top = 3.09375!
        Me.fldKekkaGaku_03.Width = 0.1770833!
        'fldKekkaGaku_04
        Me.fldKekkaGaku_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKekkaGaku_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_04.CanGrow = False
        Me.fldKekkaGaku_04.Height = 0.2083333!
        Me.fldKekkaGaku_04.Left = 6.405611!
        Me.fldKekkaGaku_04.MultiLine = False
        Me.fldKekkaGaku_04.Name = "fldKekkaGaku_04"
        Me.fldKekkaGaku_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldKekkaGaku_04.Text = Nothing
        Me.fldKekkaGaku_04.Top = 3.09375!
        Me.fldKekkaGaku_04.Width = 0.1770833!
        'fldKekkaGaku_05
        Me.fldKekkaGaku_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKekkaGaku_05.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_05.CanGrow = False
        Me.fldKekkaGaku_05.Height = 0.2083333!
        Me.fldKekkaGaku_05.Left = 6.582694!
        Me.fldKekkaGaku_05.MultiLine = False
        Me.fldKekkaGaku_05.Name = "fldKekkaGaku_05"
        Me.fldKekkaGaku_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldKekkaGaku_05.Text = Nothing
        Me.fldKekkaGaku_05.Top = 3.09375!
        Me.fldKekkaGaku_05.Width = 0.1770833!
        'Label78
        Me.Label78.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label78.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label78.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label78.Height = 0.2083333!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 1.426444!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label78.Text = "事業所名称"
        Me.Label78.Top = 3.302083!
        Me.Label78.Width = 0.7708333!
        'fldJgyMeiK
        Me.fldJgyMeiK.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiK.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMeiK.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiK.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMeiK.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiK.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMeiK.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiK.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMeiK.CanGrow = False
        Me.fldJgyMeiK.Height = 0.2083333!
        Me.fldJgyMeiK.Left = 2.197277!
        Me.fldJgyMeiK.MultiLine = False
    End Sub

End Class
