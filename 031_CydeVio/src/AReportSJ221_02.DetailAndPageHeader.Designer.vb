Partial Public Class AReportSJ221_02
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "デザイナで生成されたコード"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()

        Me.fldSKGaku03_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku03_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSKGaku03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSKGaku03_06.CanGrow = False
        Me.fldSKGaku03_06.Height = 0.1875!
        Me.fldSKGaku03_06.Left = 5.166995!
        Me.fldSKGaku03_06.MultiLine = False
        Me.fldSKGaku03_06.Name = "fldSKGaku03_06"
        Me.fldSKGaku03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSKGaku03_06.Text = Nothing
        Me.fldSKGaku03_06.Top = 6.532035!
        Me.fldSKGaku03_06.Width = 0.1770833!
        '
        'fldSKGaku04_01
        '
        Me.fldSKGaku04_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku04_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSKGaku04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSKGaku04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSKGaku04_01.CanGrow = False
        Me.fldSKGaku04_01.Height = 0.1875!
        Me.fldSKGaku04_01.Left = 4.281578!
        Me.fldSKGaku04_01.MultiLine = False
        Me.fldSKGaku04_01.Name = "fldSKGaku04_01"
        Me.fldSKGaku04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSKGaku04_01.Text = Nothing
        Me.fldSKGaku04_01.Top = 6.719535!
        Me.fldSKGaku04_01.Width = 0.18732!
        '
        'fldSKGaku04_02
        '
        Me.fldSKGaku04_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku04_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSKGaku04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKGaku04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSKGaku04_02.CanGrow = False
        Me.fldSKGaku04_02.Height = 0.1875!
        Me.fldSKGaku04_02.Left = 4.458661!
        Me.fldSKGaku04_02.MultiLine = False
        Me.fldSKGaku04_02.Name = "fldSKGaku04_02"
        Me.fldSKGaku04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSKGaku04_02.Text = Nothing
        Me.fldSKGaku04_02.Top = 6.719535!
        Me.fldSKGaku04_02.Width = 0.1770833!
        '
        'fldSKGaku04_03
        '
        Me.fldSKGaku04_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku04_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSKGaku04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKGaku04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSKGaku04_03.CanGrow = False
        Me.fldSKGaku04_03.Height = 0.1875!
        Me.fldSKGaku04_03.Left = 4.635745!
        Me.fldSKGaku04_03.MultiLine = False
        Me.fldSKGaku04_03.Name = "fldSKGaku04_03"
        Me.fldSKGaku04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSKGaku04_03.Text = Nothing
        Me.fldSKGaku04_03.Top = 6.719535!
        Me.fldSKGaku04_03.Width = 0.1770833!
        '
        'fldSKGaku04_04
        '
        Me.fldSKGaku04_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku04_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSKGaku04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKGaku04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSKGaku04_04.CanGrow = False
        Me.fldSKGaku04_04.Height = 0.1875!
        Me.fldSKGaku04_04.Left = 4.812828!
        Me.fldSKGaku04_04.MultiLine = False
        Me.fldSKGaku04_04.Name = "fldSKGaku04_04"
        Me.fldSKGaku04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSKGaku04_04.Text = Nothing
        Me.fldSKGaku04_04.Top = 6.719535!
        Me.fldSKGaku04_04.Width = 0.1770833!
        '
        'fldSKGaku04_05
        '
        Me.fldSKGaku04_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku04_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSKGaku04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKGaku04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSKGaku04_05.CanGrow = False
        Me.fldSKGaku04_05.Height = 0.1875!
        Me.fldSKGaku04_05.Left = 4.989911!
        Me.fldSKGaku04_05.MultiLine = False
        Me.fldSKGaku04_05.Name = "fldSKGaku04_05"
        Me.fldSKGaku04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSKGaku04_05.Text = Nothing
        Me.fldSKGaku04_05.Top = 6.719535!
        Me.fldSKGaku04_05.Width = 0.1770833!
        '
        'fldSKGaku04_06
        '
        Me.fldSKGaku04_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku04_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSKGaku04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKGaku04_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku04_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSKGaku04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSKGaku04_06.CanGrow = False
        Me.fldSKGaku04_06.Height = 0.1875!
        Me.fldSKGaku04_06.Left = 5.166995!
        Me.fldSKGaku04_06.MultiLine = False
        Me.fldSKGaku04_06.Name = "fldSKGaku04_06"
        Me.fldSKGaku04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSKGaku04_06.Text = Nothing
        Me.fldSKGaku04_06.Top = 6.719535!
        Me.fldSKGaku04_06.Width = 0.1770833!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label67, Me.Label20, Me.Label21, Me.Label24, Me.Label26, Me.Label60, Me.Label61, Me.fldScyCD_01, Me.fldScyCD_02, Me.fldScyCD_03, Me.fldScyCD_04, Me.fldScyCD_05, Me.fldScyCD_06, Me.fldJctNo_01, Me.fldJctNo_02, Me.fldJctNo_03, Me.fldJctNo_04, Me.fldJctNo_05, Me.fldJctNo_06, Me.Label63, Me.fldYear_01, Me.fldYear_02, Me.Label64, Me.fldMonth_01, Me.fldMonth_02, Me.Label65, Me.Label66, Me.fldJkyNo_01, Me.fldJkyNo_02, Me.fldJkyNo_03, Me.fldJkyNo_04, Me.fldJkyNo_05, Me.fldJkyNo_06, Me.fldJkyNo_07, Me.fldJkyNo_08, Me.fldJkyNo_09, Me.fldJkyNo_10, Me.Label68, Me.fldJkyMei, Me.Label69, Me.fldJidouMei, Me.fldJgyNoS_01, Me.fldJgyNoS_02, Me.fldJgyNoS_03, Me.fldJgyNoS_04, Me.fldJgyNoS_05, Me.fldJgyNoS_06, Me.fldJgyNoS_07, Me.fldJgyNoS_08, Me.fldJgyNoS_09, Me.fldJgyNoS_10, Me.fldJgyMeiS, Me.Label70, Me.fldChiikiKbn, Me.Label72, Me.fldRyoFtnJgn_01, Me.fldRyoFtnJgn_02, Me.fldRyoFtnJgn_03, Me.fldRyoFtnJgn_04, Me.fldRyoFtnJgn_05, Me.Label74, Me.Label75, Me.fldJgyNoK_01, Me.fldJgyNoK_02, Me.fldJgyNoK_03, Me.fldJgyNoK_04, Me.fldJgyNoK_05, Me.fldJgyNoK_06, Me.fldJgyNoK_07, Me.fldJgyNoK_08, Me.fldJgyNoK_09, Me.fldJgyNoK_10, Me.Label76, Me.fldKekka, Me.Label77, Me.fldKekkaGaku_01, Me.fldKekkaGaku_02, Me.fldKekkaGaku_03, Me.fldKekkaGaku_04, Me.fldKekkaGaku_05, Me.Label78, Me.fldJgyMeiK, Me.LabelYoshiki, Me.CrossSectionBox1})
        Me.PageHeader.Height = 3.559028!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label67
        '
        Me.Label67.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label67.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label67.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label67.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label67.Height = 0.375!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 0.207874!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label67.Text = "受 給 者 証 番 号"
        Me.Label67.Top = 1.572917!
        Me.Label67.Width = 1.104167!
        '
        'Label20
        '
        Me.Label20.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label20.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label20.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label20.Height = 1.416667!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 3.176624!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label20.Text = "請" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "求" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "業" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "者"
        Me.Label20.Top = 1.28125!
        Me.Label20.Width = 0.1666667!
        '
        'Label21
        '
        Me.Label21.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label21.Height = 0.2916667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 3.343291!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label21.Text = "登録事業所番号"
        Me.Label21.Top = 1.28125!
        Me.Label21.Width = 0.8125!
        '
        'Label24
        '
        Me.Label24.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label24.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Height = 1.125!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 3.343291!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label24.Text = "事業者及び" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その事業所" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の名称"
        Me.Label24.Top = 1.572917!
        Me.Label24.Width = 0.8125!
        '
        'Label26
        '
        Me.Label26.Height = 0.2291667!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 1.916208!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle;" & _
            " ddo-char-set: 1"
        Me.Label26.Text = "特例介護給付費・特例訓練等給付費明細書"
        Me.Label26.Top = 0.25!
        Me.Label26.Width = 3.166667!
        '
        'Label60
        '
        Me.Label60.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label60.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label60.Height = 0.2083333!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.207874!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label60.Text = "市町村番号"
        Me.Label60.Top = 0.8645833!
        Me.Label60.Width = 0.9583333!
        '
        'Label61
        '
        Me.Label61.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label61.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label61.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label61.Height = 0.2083333!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0.207874!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label61.Text = "助成自治体番号"
        Me.Label61.Top = 1.072917!
        Me.Label61.Width = 0.9583333!
        '
        'fldScyCD_01
        '
        Me.fldScyCD_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldScyCD_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldScyCD_01.CanGrow = False
        Me.fldScyCD_01.Height = 0.2083333!
        Me.fldScyCD_01.Left = 1.166208!
        Me.fldScyCD_01.MultiLine = False
        Me.fldScyCD_01.Name = "fldScyCD_01"
        Me.fldScyCD_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldScyCD_01.Text = "9"
        Me.fldScyCD_01.Top = 0.8645833!
        Me.fldScyCD_01.Width = 0.2604167!
        '
        'fldScyCD_02
        '
        Me.fldScyCD_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldScyCD_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldScyCD_02.CanGrow = False
        Me.fldScyCD_02.Height = 0.2083333!
        Me.fldScyCD_02.Left = 1.426624!
        Me.fldScyCD_02.MultiLine = False
        Me.fldScyCD_02.Name = "fldScyCD_02"
        Me.fldScyCD_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldScyCD_02.Text = Nothing
        Me.fldScyCD_02.Top = 0.8645833!
        Me.fldScyCD_02.Width = 0.2604167!
        '
        'fldScyCD_03
        '
        Me.fldScyCD_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldScyCD_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldScyCD_03.CanGrow = False
        Me.fldScyCD_03.Height = 0.2083333!
        Me.fldScyCD_03.Left = 1.687041!
        Me.fldScyCD_03.MultiLine = False
        Me.fldScyCD_03.Name = "fldScyCD_03"
        Me.fldScyCD_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldScyCD_03.Text = Nothing
        Me.fldScyCD_03.Top = 0.8645833!
        Me.fldScyCD_03.Width = 0.2604167!
        '
        'fldScyCD_04
        '
        Me.fldScyCD_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldScyCD_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldScyCD_04.CanGrow = False
        Me.fldScyCD_04.Height = 0.2083333!
        Me.fldScyCD_04.Left = 1.947458!
        Me.fldScyCD_04.MultiLine = False
        Me.fldScyCD_04.Name = "fldScyCD_04"
        Me.fldScyCD_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldScyCD_04.Text = Nothing
        Me.fldScyCD_04.Top = 0.8645833!
        Me.fldScyCD_04.Width = 0.2604167!
        '
        'fldScyCD_05
        '
        Me.fldScyCD_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldScyCD_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldScyCD_05.CanGrow = False
        Me.fldScyCD_05.Height = 0.2083333!
        Me.fldScyCD_05.Left = 2.207874!
        Me.fldScyCD_05.MultiLine = False
        Me.fldScyCD_05.Name = "fldScyCD_05"
        Me.fldScyCD_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldScyCD_05.Text = Nothing
        Me.fldScyCD_05.Top = 0.8645833!
        Me.fldScyCD_05.Width = 0.2604167!
        '
        'fldScyCD_06
        '
        Me.fldScyCD_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldScyCD_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldScyCD_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScyCD_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldScyCD_06.CanGrow = False
        Me.fldScyCD_06.Height = 0.2083333!
        Me.fldScyCD_06.Left = 2.468291!
        Me.fldScyCD_06.MultiLine = False
        Me.fldScyCD_06.Name = "fldScyCD_06"
        Me.fldScyCD_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldScyCD_06.Text = Nothing
        Me.fldScyCD_06.Top = 0.8645833!
        Me.fldScyCD_06.Width = 0.2604167!
        '
        'fldJctNo_01
        '
        Me.fldJctNo_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJctNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJctNo_01.CanGrow = False
        Me.fldJctNo_01.Height = 0.2083333!
        Me.fldJctNo_01.Left = 1.166208!
        Me.fldJctNo_01.MultiLine = False
        Me.fldJctNo_01.Name = "fldJctNo_01"
        Me.fldJctNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJctNo_01.Text = "9"
        Me.fldJctNo_01.Top = 1.072917!
        Me.fldJctNo_01.Width = 0.2604167!
        '
        'fldJctNo_02
        '
        Me.fldJctNo_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJctNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJctNo_02.CanGrow = False
        Me.fldJctNo_02.Height = 0.2083333!
        Me.fldJctNo_02.Left = 1.426624!
        Me.fldJctNo_02.MultiLine = False
        Me.fldJctNo_02.Name = "fldJctNo_02"
        Me.fldJctNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJctNo_02.Text = Nothing
        Me.fldJctNo_02.Top = 1.072917!
        Me.fldJctNo_02.Width = 0.2604167!
        '
        'fldJctNo_03
        '
        Me.fldJctNo_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJctNo_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctNo_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJctNo_03.CanGrow = False
        Me.fldJctNo_03.Height = 0.2083333!
        Me.fldJctNo_03.Left = 1.687041!
        Me.fldJctNo_03.MultiLine = False
        Me.fldJctNo_03.Name = "fldJctNo_03"
        Me.fldJctNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJctNo_03.Text = Nothing
        Me.fldJctNo_03.Top = 1.072917!
        Me.fldJctNo_03.Width = 0.2604167!
        '
        'fldJctNo_04
        '
        Me.fldJctNo_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJctNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctNo_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJctNo_04.CanGrow = False
        Me.fldJctNo_04.Height = 0.2083333!
        Me.fldJctNo_04.Left = 1.947458!
        Me.fldJctNo_04.MultiLine = False
        Me.fldJctNo_04.Name = "fldJctNo_04"
        Me.fldJctNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJctNo_04.Text = Nothing
        Me.fldJctNo_04.Top = 1.072917!
        Me.fldJctNo_04.Width = 0.2604167!
        '
        'fldJctNo_05
        '
        Me.fldJctNo_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJctNo_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctNo_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJctNo_05.CanGrow = False
        Me.fldJctNo_05.Height = 0.2083333!
        Me.fldJctNo_05.Left = 2.207874!
        Me.fldJctNo_05.MultiLine = False
        Me.fldJctNo_05.Name = "fldJctNo_05"
        Me.fldJctNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJctNo_05.Text = Nothing
        Me.fldJctNo_05.Top = 1.072917!
        Me.fldJctNo_05.Width = 0.2604167!
        '
        'fldJctNo_06
        '
        Me.fldJctNo_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJctNo_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctNo_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJctNo_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctNo_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJctNo_06.CanGrow = False
        Me.fldJctNo_06.Height = 0.2083333!
        Me.fldJctNo_06.Left = 2.468291!
        Me.fldJctNo_06.MultiLine = False
        Me.fldJctNo_06.Name = "fldJctNo_06"
        Me.fldJctNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJctNo_06.Text = Nothing
        Me.fldJctNo_06.Top = 1.072917!
        Me.fldJctNo_06.Width = 0.2604167!
        '
        'Label63
        '
        Me.Label63.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label63.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label63.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label63.Height = 0.2083333!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 4.666208!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label63.Text = "平成"
        Me.Label63.Top = 0.8645833!
        Me.Label63.Width = 0.4479167!
        '
        'fldYear_01
        '
        Me.fldYear_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldYear_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYear_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldYear_01.CanGrow = False
        Me.fldYear_01.Height = 0.2083333!
        Me.fldYear_01.Left = 5.114125!
        Me.fldYear_01.MultiLine = False
        Me.fldYear_01.Name = "fldYear_01"
        Me.fldYear_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: top;" & _
            " ddo-char-set: 1"
        Me.fldYear_01.Text = "8"
        Me.fldYear_01.Top = 0.8645833!
        Me.fldYear_01.Width = 0.2604167!
        '
        'fldYear_02
        '
        Me.fldYear_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldYear_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYear_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldYear_02.CanGrow = False
        Me.fldYear_02.Height = 0.2083333!
        Me.fldYear_02.Left = 5.374541!
        Me.fldYear_02.MultiLine = False
        Me.fldYear_02.Name = "fldYear_02"
        Me.fldYear_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: top;" & _
            " ddo-char-set: 1"
        Me.fldYear_02.Text = "8"
        Me.fldYear_02.Top = 0.8645833!
        Me.fldYear_02.Width = 0.2604167!
        '
        'Label64
        '
        Me.Label64.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label64.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label64.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label64.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label64.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label64.Height = 0.2083333!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 5.634958!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label64.Text = "年"
        Me.Label64.Top = 0.8645833!
        Me.Label64.Width = 0.2604167!
        '
        'fldMonth_01
        '
        Me.fldMonth_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldMonth_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonth_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldMonth_01.CanGrow = False
        Me.fldMonth_01.Height = 0.2083333!
        Me.fldMonth_01.Left = 5.895375!
        Me.fldMonth_01.MultiLine = False
        Me.fldMonth_01.Name = "fldMonth_01"
        Me.fldMonth_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: top;" & _
            " ddo-char-set: 1"
        Me.fldMonth_01.Text = "8"
        Me.fldMonth_01.Top = 0.8645833!
        Me.fldMonth_01.Width = 0.2604167!
        '
        'fldMonth_02
        '
        Me.fldMonth_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldMonth_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonth_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldMonth_02.CanGrow = False
        Me.fldMonth_02.Height = 0.2083333!
        Me.fldMonth_02.Left = 6.155791!
        Me.fldMonth_02.MultiLine = False
        Me.fldMonth_02.Name = "fldMonth_02"
        Me.fldMonth_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: top;" & _
            " ddo-char-set: 1"
        Me.fldMonth_02.Text = "8"
        Me.fldMonth_02.Top = 0.8645833!
        Me.fldMonth_02.Width = 0.2604167!
        '
        'Label65
        '
        Me.Label65.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label65.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label65.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label65.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label65.Height = 0.2083333!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 6.416208!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label65.Text = "月分"
        Me.Label65.Top = 0.8645833!
        Me.Label65.Width = 0.34375!
        '
        'Label66
        '
        Me.Label66.Height = 0.2916667!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 0.3425029!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle;" & _
            " ddo-char-set: 1"
        Me.Label66.Text = "（居宅介護、重度訪問介護、同行援護、行動援護、児童デイサービス、短期入所、生活介護、自立訓練、就労継" & _
            "続支援）"
        Me.Label66.Top = 0.46875!
        Me.Label66.Width = 6.335827!
        '
        'fldJkyNo_01
        '
        Me.fldJkyNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJkyNo_01.CanGrow = False
        Me.fldJkyNo_01.Height = 0.375!
        Me.fldJkyNo_01.Left = 1.312041!
        Me.fldJkyNo_01.MultiLine = False
        Me.fldJkyNo_01.Name = "fldJkyNo_01"
        Me.fldJkyNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJkyNo_01.Text = Nothing
        Me.fldJkyNo_01.Top = 1.572917!
        Me.fldJkyNo_01.Width = 0.1770833!
        '
        'fldJkyNo_02
        '
        Me.fldJkyNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJkyNo_02.CanGrow = False
        Me.fldJkyNo_02.Height = 0.375!
        Me.fldJkyNo_02.Left = 1.489124!
        Me.fldJkyNo_02.MultiLine = False
        Me.fldJkyNo_02.Name = "fldJkyNo_02"
        Me.fldJkyNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJkyNo_02.Text = Nothing
        Me.fldJkyNo_02.Top = 1.572917!
        Me.fldJkyNo_02.Width = 0.1770833!
        '
        'fldJkyNo_03
        '
        Me.fldJkyNo_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJkyNo_03.CanGrow = False
        Me.fldJkyNo_03.Height = 0.375!
        Me.fldJkyNo_03.Left = 1.666208!
        Me.fldJkyNo_03.MultiLine = False
        Me.fldJkyNo_03.Name = "fldJkyNo_03"
        Me.fldJkyNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJkyNo_03.Text = Nothing
        Me.fldJkyNo_03.Top = 1.572917!
        Me.fldJkyNo_03.Width = 0.1770833!
        '
        'fldJkyNo_04
        '
        Me.fldJkyNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJkyNo_04.CanGrow = False
        Me.fldJkyNo_04.Height = 0.375!
        Me.fldJkyNo_04.Left = 1.843291!
        Me.fldJkyNo_04.MultiLine = False
        Me.fldJkyNo_04.Name = "fldJkyNo_04"
        Me.fldJkyNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJkyNo_04.Text = Nothing
        Me.fldJkyNo_04.Top = 1.572917!
        Me.fldJkyNo_04.Width = 0.1770833!
        '
        'fldJkyNo_05
        '
        Me.fldJkyNo_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJkyNo_05.CanGrow = False
        Me.fldJkyNo_05.Height = 0.375!
        Me.fldJkyNo_05.Left = 2.020374!
        Me.fldJkyNo_05.MultiLine = False
        Me.fldJkyNo_05.Name = "fldJkyNo_05"
        Me.fldJkyNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
        Me.fldJkyNo_05.Text = Nothing
        Me.fldJkyNo_05.Top = 1.572917!
        Me.fldJkyNo_05.Width = 0.1770833!
        '
        'fldJkyNo_06
        '
        Me.fldJkyNo_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJkyNo_06.CanGrow = False
        Me.fldJkyNo_06.Height = 0.375!
        Me.fldJkyNo_06.Left = 2.197458!
        Me.fldJkyNo_06.MultiLine = False
        Me.fldJkyNo_06.Name = "fldJkyNo_06"
        Me.fldJkyNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1"
    End Sub

#End Region


End Class
