Partial Public Class AReportRJ411
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは、ActiveReports デザイナで必要です。  
    'コードの修正には ActiveReports デザイナを使用してください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label188, Me.Label193, Me.Label26, Me.Line1, Me.Line2, Me.Line3, Me.Line5, Me.Label72, Me.fldRyoFtnJgn_01, Me.fldRyoFtnJgn_02, Me.fldRyoFtnJgn_03, Me.fldRyoFtnJgn_04, Me.fldRyoFtnJgn_05, Me.Label123, Me.Label124, Me.Label126, Me.Label131, Me.Label132, Me.Label143, Me.Label172, Me.Label191, Me.fldJgkRet, Me.Label192, Me.Label194, Me.Label195, Me.fldNo01, Me.fldNo02, Me.fldNo03, Me.fldNo04, Me.fldNo05, Me.fldJgyNo01, Me.fldJgyNo02, Me.fldJgyNo03, Me.fldJgyNo04, Me.fldJgyNo05, Me.fldJgyMei01, Me.fldJgyMei02, Me.fldJgyMei03, Me.fldJgyMei04, Me.fldJgyMei05, Me.fldSvcGaku01_01, Me.fldSvcGaku01_02, Me.fldSvcGaku01_03, Me.fldSvcGaku01_04, Me.fldSvcGaku01_05, Me.fldSvcGaku01_06, Me.fldSvcGaku02_01, Me.fldSvcGaku02_02, Me.fldSvcGaku02_03, Me.fldSvcGaku02_04, Me.fldSvcGaku02_05, Me.fldSvcGaku02_06, Me.fldSvcGaku03_01, Me.fldSvcGaku03_02, Me.fldSvcGaku03_03, Me.fldSvcGaku03_04, Me.fldSvcGaku03_05, Me.fldSvcGaku03_06, Me.fldSvcGaku04_01, Me.fldSvcGaku04_02, Me.fldSvcGaku04_03, Me.fldSvcGaku04_04, Me.fldSvcGaku04_05, Me.fldSvcGaku04_06, Me.fldSvcGaku05_01, Me.fldSvcGaku05_02, Me.fldSvcGaku05_03, Me.fldSvcGaku05_04, Me.fldSvcGaku05_05, Me.fldSvcGaku05_06, Me.fldRyoFtn01_01, Me.fldRyoFtn01_02, Me.fldRyoFtn01_03, Me.fldRyoFtn01_04, Me.fldRyoFtn01_05, Me.fldRyoFtn01_06, Me.fldRyoFtn02_01, Me.fldRyoFtn02_02, Me.fldRyoFtn02_03, Me.fldRyoFtn02_04, Me.fldRyoFtn02_05, Me.fldRyoFtn02_06, Me.fldRyoFtn03_01, Me.fldRyoFtn03_02, Me.fldRyoFtn03_03, Me.fldRyoFtn03_04, Me.fldRyoFtn03_05, Me.fldRyoFtn03_06, Me.fldRyoFtn04_01, Me.fldRyoFtn04_02, Me.fldRyoFtn04_03, Me.fldRyoFtn04_04, Me.fldRyoFtn04_05, Me.fldRyoFtn04_06, Me.fldRyoFtn05_01, Me.fldRyoFtn05_02, Me.fldRyoFtn05_03, Me.fldRyoFtn05_04, Me.fldRyoFtn05_05, Me.fldRyoFtn05_06, Me.fldJgkRyoFtn01_01, Me.fldJgkRyoFtn01_02, Me.fldJgkRyoFtn01_03, Me.fldJgkRyoFtn01_04, Me.fldJgkRyoFtn01_05, Me.fldJgkRyoFtn01_06, Me.fldJgkRyoFtn02_01, Me.fldJgkRyoFtn02_02, Me.fldJgkRyoFtn02_03, Me.fldJgkRyoFtn02_04, Me.fldJgkRyoFtn02_05, Me.fldJgkRyoFtn02_06, Me.fldJgkRyoFtn03_01, Me.fldJgkRyoFtn03_02, Me.fldJgkRyoFtn03_03, Me.fldJgkRyoFtn03_04, Me.fldJgkRyoFtn03_05, Me.fldJgkRyoFtn03_06, Me.fldJgkRyoFtn04_01, Me.fldJgkRyoFtn04_02, Me.fldJgkRyoFtn04_03, Me.fldJgkRyoFtn04_04, Me.fldJgkRyoFtn04_05, Me.fldJgkRyoFtn04_06, Me.fldJgkRyoFtn05_01, Me.fldJgkRyoFtn05_02, Me.fldJgkRyoFtn05_03, Me.fldJgkRyoFtn05_04, Me.fldJgkRyoFtn05_05, Me.fldJgkRyoFtn05_06, Me.Label199, Me.Label200, Me.Label201, Me.Label202, Me.Label203, Me.Label204, Me.Label205, Me.fldNo06, Me.fldNo07, Me.fldNo08, Me.fldNo09, Me.fldJgyNo06, Me.fldJgyNo07, Me.fldJgyNo08, Me.fldJgyNo09, Me.fldJgyMei06, Me.fldJgyMei07, Me.fldJgyMei08, Me.fldJgyMei09, Me.fldSvcGaku06_01, Me.fldSvcGaku06_02, Me.fldSvcGaku06_03, Me.fldSvcGaku06_04, Me.fldSvcGaku06_05, Me.fldSvcGaku06_06, Me.fldSvcGaku07_01, Me.fldSvcGaku07_02, Me.fldSvcGaku07_03, Me.fldSvcGaku07_04, Me.fldSvcGaku07_05, Me.fldSvcGaku07_06, Me.fldSvcGaku08_01, Me.fldSvcGaku08_02, Me.fldSvcGaku08_03, Me.fldSvcGaku08_04, Me.fldSvcGaku08_05, Me.fldSvcGaku08_06, Me.fldSvcGaku09_01, Me.fldSvcGaku09_02, Me.fldSvcGaku09_03, Me.fldSvcGaku09_04, Me.fldSvcGaku09_05, Me.fldSvcGaku09_06, Me.fldRyoFtn06_01, Me.fldRyoFtn06_02, Me.fldRyoFtn06_03, Me.fldRyoFtn06_04, Me.fldRyoFtn06_05, Me.fldRyoFtn06_06, Me.fldRyoFtn07_01, Me.fldRyoFtn07_02, Me.fldRyoFtn07_03, Me.fldRyoFtn07_04, Me.fldRyoFtn07_05, Me.fldRyoFtn07_06, Me.fldRyoFtn08_01, Me.fldRyoFtn08_02, Me.fldRyoFtn08_03, Me.fldRyoFtn08_04, Me.fldRyoFtn08_05, Me.fldRyoFtn08_06, Me.fldRyoFtn09_01, Me.fldRyoFtn09_02, Me.fldRyoFtn09_03, Me.fldRyoFtn09_04, Me.fldRyoFtn09_05, Me.fldRyoFtn09_06, Me.fldJgkRyoFtn06_01, Me.fldJgkRyoFtn06_02, Me.fldJgkRyoFtn06_03, Me.fldJgkRyoFtn06_04, Me.fldJgkRyoFtn06_05, Me.fldJgkRyoFtn06_06, Me.fldJgkRyoFtn07_01, Me.fldJgkRyoFtn07_02, Me.fldJgkRyoFtn07_03, Me.fldJgkRyoFtn07_04, Me.fldJgkRyoFtn07_05, Me.fldJgkRyoFtn07_06, Me.fldJgkRyoFtn08_01, Me.fldJgkRyoFtn08_02, Me.fldJgkRyoFtn08_03, Me.fldJgkRyoFtn08_04, Me.fldJgkRyoFtn08_05, Me.fldJgkRyoFtn08_06, Me.fldJgkRyoFtn09_01, Me.fldJgkRyoFtn09_02, Me.fldJgkRyoFtn09_03, Me.fldJgkRyoFtn09_04, Me.fldJgkRyoFtn09_05, Me.fldJgkRyoFtn09_06, Me.Label210, Me.fldSvcGakuSum_01, Me.fldSvcGakuSum_02, Me.fldSvcGakuSum_03, Me.fldSvcGakuSum_04, Me.fldSvcGakuSum_05, Me.fldSvcGakuSum_06, Me.fldRyoFtnSum_01, Me.fldRyoFtnSum_02, Me.fldRyoFtnSum_03, Me.fldRyoFtnSum_04, Me.fldRyoFtnSum_05, Me.fldRyoFtnSum_06, Me.fldJgkRyoFtnSum_01, Me.fldJgkRyoFtnSum_02, Me.fldJgkRyoFtnSum_03, Me.fldJgkRyoFtnSum_04, Me.fldJgkRyoFtnSum_05, Me.fldJgkRyoFtnSum_06, Me.Label211, Me.fldKakuninbi, Me.Label212, Me.Label20, Me.Label21, Me.Label24, Me.fldJgyNoS_01, Me.fldJgyNoS_02, Me.fldJgyNoS_03, Me.fldJgyNoS_04, Me.fldJgyNoS_05, Me.fldJgyNoS_06, Me.fldJgyNoS_07, Me.fldJgyNoS_08, Me.fldJgyNoS_09, Me.fldJgyNoS_10, Me.fldJgyMeiS, Me.Label189, Me.fldCityCD_01, Me.fldCityCD_02, Me.fldCityCD_03, Me.fldCityCD_04, Me.fldCityCD_05, Me.fldCityCD_06, Me.Label190, Me.Label67, Me.fldJkyNo_01, Me.fldJkyNo_02, Me.fldJkyNo_03, Me.fldJkyNo_04, Me.fldJkyNo_05, Me.fldJkyNo_06, Me.fldJkyNo_07, Me.fldJkyNo_08, Me.fldJkyNo_09, Me.fldJkyNo_10, Me.Label68, Me.fldJkyMei, Me.Label69, Me.fldJidouMei, Me.fldNengou, Me.fldYear_01, Me.fldYear_02, Me.Label64, Me.fldMonth_01, Me.fldMonth_02, Me.Label65})
        '
        'Detail
        '
        Me.Detail.Height = 9.75!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Label188
        '
        Me.Label188.Height = 0.2083333!
        Me.Label188.HyperLink = Nothing
        Me.Label188.Left = 6.25!
        Me.Label188.Name = "Label188"
        Me.Label188.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label188.Text = "(様式２)"
        Me.Label188.Top = 0!
        Me.Label188.Width = 0.7916667!
        '
        'Label193
        '
        Me.Label193.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label193.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label193.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label193.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label193.Height = 0.21875!
        Me.Label193.HyperLink = Nothing
        Me.Label193.Left = 0.2291667!
        Me.Label193.Name = "Label193"
        Me.Label193.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; vertical-align: bottom; ddo-char-set: 1"
        Me.Label193.Text = "　　　　　２　利用者負担額の合算額が、負担上限月額以下のため、調整事務は行わない。"
        Me.Label193.Top = 3.520833!
        Me.Label193.Width = 6.677083!
        '
        'Label26
        '
        Me.Label26.Height = 0.2291667!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.04166667!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 14pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label26.Text = "利用者負担上限額管理結果票"
        Me.Label26.Top = 0.3229167!
        Me.Label26.Width = 7.21875!
        '
        'Line1
        '
        Me.Line1.Height = 9.5!
        Me.Line1.Left = 0.04166667!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.2083333!
        Me.Line1.Width = 0!
        Me.Line1.X1 = 0.04166667!
        Me.Line1.X2 = 0.04166667!
        Me.Line1.Y1 = 0.2083333!
        Me.Line1.Y2 = 9.708333!
        '
        'Line2
        '
        Me.Line2.Height = 9.499672!
        Me.Line2.Left = 7.260417!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.2086614!
        Me.Line2.Width = 0!
        Me.Line2.X1 = 7.260417!
        Me.Line2.X2 = 7.260417!
        Me.Line2.Y1 = 0.2086614!
        Me.Line2.Y2 = 9.708333!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0.04166667!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.2083333!
        Me.Line3.Width = 7.21875!
        Me.Line3.X1 = 0.04166667!
        Me.Line3.X2 = 7.260417!
        Me.Line3.Y1 = 0.2083333!
        Me.Line3.Y2 = 0.2083333!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 0.04166667!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 9.708333!
        Me.Line5.Width = 7.21875!
        Me.Line5.X1 = 0.04166667!
        Me.Line5.X2 = 7.260417!
        Me.Line5.Y1 = 9.708333!
        Me.Line5.Y2 = 9.708333!
        '
        'Label72
        '
        Me.Label72.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label72.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label72.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label72.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label72.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label72.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label72.Height = 0.21875!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 0.2291667!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label72.Text = "利用者負担上限月額"
        Me.Label72.Top = 2.6875!
        Me.Label72.Width = 1.625!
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
        Me.fldRyoFtnJgn_01.Height = 0.21875!
        Me.fldRyoFtnJgn_01.Left = 1.854167!
        Me.fldRyoFtnJgn_01.MultiLine = False
        Me.fldRyoFtnJgn_01.Name = "fldRyoFtnJgn_01"
        Me.fldRyoFtnJgn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldRyoFtnJgn_01.Text = "9"
        Me.fldRyoFtnJgn_01.Top = 2.6875!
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
        Me.fldRyoFtnJgn_02.Height = 0.21875!
        Me.fldRyoFtnJgn_02.Left = 2.03125!
        Me.fldRyoFtnJgn_02.MultiLine = False
        Me.fldRyoFtnJgn_02.Name = "fldRyoFtnJgn_02"
        Me.fldRyoFtnJgn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldRyoFtnJgn_02.Text = "9"
        Me.fldRyoFtnJgn_02.Top = 2.6875!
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
        Me.fldRyoFtnJgn_03.Height = 0.21875!
        Me.fldRyoFtnJgn_03.Left = 2.208333!
        Me.fldRyoFtnJgn_03.MultiLine = False
        Me.fldRyoFtnJgn_03.Name = "fldRyoFtnJgn_03"
        Me.fldRyoFtnJgn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldRyoFtnJgn_03.Text = "9"
        Me.fldRyoFtnJgn_03.Top = 2.6875!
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
        Me.fldRyoFtnJgn_04.Height = 0.21875!
        Me.fldRyoFtnJgn_04.Left = 2.385417!
        Me.fldRyoFtnJgn_04.MultiLine = False
        Me.fldRyoFtnJgn_04.Name = "fldRyoFtnJgn_04"
        Me.fldRyoFtnJgn_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldRyoFtnJgn_04.Text = "9"
        Me.fldRyoFtnJgn_04.Top = 2.6875!
        Me.fldRyoFtnJgn_04.Width = 0.1770833!
        '
        'fldRyoFtnJgn_05
        '
        Me.fldRyoFtnJgn_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldRyoFtnJgn_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnJgn_05.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldRyoFtnJgn_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldRyoFtnJgn_05.CanGrow = False
        Me.fldRyoFtnJgn_05.Height = 0.21875!
        Me.fldRyoFtnJgn_05.Left = 2.5625!
        Me.fldRyoFtnJgn_05.MultiLine = False
        Me.fldRyoFtnJgn_05.Name = "fldRyoFtnJgn_05"
        Me.fldRyoFtnJgn_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldRyoFtnJgn_05.Text = "9"
        Me.fldRyoFtnJgn_05.Top = 2.6875!
        Me.fldRyoFtnJgn_05.Width = 0.1770833!
        '
        'Label123
        '
        Me.Label123.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label123.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label123.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label123.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label123.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label123.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label123.Height = 1.802083!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 0.2291667!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label123.Text = "利 用 者 負 担 額 集 計 ・ 調 整 欄"
        Me.Label123.Top = 4.40625!
        Me.Label123.Width = 0.1875!
        '
        'Label124
        '
        Me.Label124.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label124.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label124.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label124.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label124.Height = 0.21875!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 0.4166667!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label124.Text = "項番"
        Me.Label124.Top = 4.40625!
        Me.Label124.Width = 1.260417!
        '
        'Label126
        '
        Me.Label126.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label126.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label126.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label126.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label126.Height = 0.21875!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 0.4166667!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label126.Text = "事業所番号"
        Me.Label126.Top = 4.625!
        Me.Label126.Width = 1.260417!
        '
        'Label131
        '
        Me.Label131.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label131.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label131.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label131.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label131.Height = 0.6770833!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 0.4166667!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label131.Text = "事業所名称"
        Me.Label131.Top = 4.84375!
        Me.Label131.Width = 1.260417!
        '
        'Label132
        '
        Me.Label132.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label132.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label132.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label132.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label132.Height = 0.2291667!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 0.4166667!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label132.Text = "総費用額"
        Me.Label132.Top = 5.520833!
        Me.Label132.Width = 1.260417!
        '
        'Label143
        '
        Me.Label143.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label143.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label143.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label143.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Height = 0.2291667!
        Me.Label143.HyperLink = Nothing
        Me.Label143.Left = 0.4166667!
        Me.Label143.Name = "Label143"
        Me.Label143.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label143.Text = "利用者負担額"
        Me.Label143.Top = 5.75!
        Me.Label143.Width = 1.260417!
        '
        'Label172
        '
        Me.Label172.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label172.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label172.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label172.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label172.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label172.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label172.Height = 0.2291667!
        Me.Label172.HyperLink = Nothing
        Me.Label172.Left = 0.4166667!
        Me.Label172.Name = "Label172"
        Me.Label172.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label172.Text = "管理結果後利用者負担額"
        Me.Label172.Top = 5.979167!
        Me.Label172.Width = 1.270735!
        '
        'Label191
        '
        Me.Label191.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label191.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label191.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label191.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label191.Height = 0.21875!
        Me.Label191.HyperLink = Nothing
        Me.Label191.Left = 0.2291667!
        Me.Label191.Name = "Label191"
        Me.Label191.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label191.Text = "利用者負担上限額管理結果"
        Me.Label191.Top = 3.041667!
        Me.Label191.Width = 2.333333!
        '
        'fldJgkRet
        '
        Me.fldJgkRet.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRet.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgkRet.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRet.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgkRet.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRet.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgkRet.CanGrow = False
        Me.fldJgkRet.Height = 0.21875!
        Me.fldJgkRet.Left = 2.5625!
        Me.fldJgkRet.MultiLine = False
        Me.fldJgkRet.Name = "fldJgkRet"
        Me.fldJgkRet.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRet.Text = "９"
        Me.fldJgkRet.Top = 3.041667!
        Me.fldJgkRet.Width = 0.3541667!
        '
        'Label192
        '
        Me.Label192.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label192.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label192.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label192.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label192.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label192.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label192.Height = 0.2604167!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 0.2291667!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; vertical-align: bottom; ddo-char-set: 1"
        Me.Label192.Text = "　　　　　１　管理事業所で利用者負担額を充当したため、他事業所の利用者負担は発生しない。"
        Me.Label192.Top = 3.260417!
        Me.Label192.Width = 6.677083!
        '
        'Label194
        '
        Me.Label194.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label194.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label194.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label194.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label194.Height = 0.21875!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 0.2291667!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; vertical-align: bottom; ddo-char-set: 1"
        Me.Label194.Text = "　　　　　３　利用者負担額の合算額が、負担上限月額を超過するため、下記のとおり調整した。"
        Me.Label194.Top = 3.739583!
        Me.Label194.Width = 6.677083!
        '
        'Label195
        '
        Me.Label195.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label195.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label195.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label195.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label195.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label195.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label195.Height = 0.1145833!
        Me.Label195.HyperLink = Nothing
        Me.Label195.Left = 0.2291667!
        Me.Label195.Name = "Label195"
        Me.Label195.Style = "font-family: 'ＭＳ Ｐ明朝'; vertical-align: bottom; ddo-char-set: 1"
        Me.Label195.Text = Nothing
        Me.Label195.Top = 3.958333!
        Me.Label195.Width = 6.677083!
        '
        'fldNo01
        '
        Me.fldNo01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNo01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNo01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNo01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNo01.CanGrow = False
        Me.fldNo01.Height = 0.21875!
        Me.fldNo01.Left = 1.677083!
        Me.fldNo01.MultiLine = False
        Me.fldNo01.Name = "fldNo01"
        Me.fldNo01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldNo01.Text = "9"
        Me.fldNo01.Top = 4.40625!
        Me.fldNo01.Width = 1.0625!
        '
        'fldNo02
        '
        Me.fldNo02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNo02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNo02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNo02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNo02.CanGrow = False
        Me.fldNo02.Height = 0.21875!
        Me.fldNo02.Left = 2.739583!
        Me.fldNo02.MultiLine = False
        Me.fldNo02.Name = "fldNo02"
        Me.fldNo02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldNo02.Text = "9"
        Me.fldNo02.Top = 4.40625!
        Me.fldNo02.Width = 1.0625!
        '
        'fldNo03
        '
        Me.fldNo03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNo03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNo03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNo03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNo03.CanGrow = False
        Me.fldNo03.Height = 0.21875!
        Me.fldNo03.Left = 3.802083!
        Me.fldNo03.MultiLine = False
        Me.fldNo03.Name = "fldNo03"
        Me.fldNo03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldNo03.Text = "9"
        Me.fldNo03.Top = 4.40625!
        Me.fldNo03.Width = 1.0625!
        '
        'fldNo04
        '
        Me.fldNo04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNo04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNo04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNo04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNo04.CanGrow = False
        Me.fldNo04.Height = 0.21875!
        Me.fldNo04.Left = 4.864583!
        Me.fldNo04.MultiLine = False
        Me.fldNo04.Name = "fldNo04"
        Me.fldNo04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldNo04.Text = "9"
        Me.fldNo04.Top = 4.40625!
        Me.fldNo04.Width = 1.0625!
        '
        'fldNo05
        '
        Me.fldNo05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNo05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNo05.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNo05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNo05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNo05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNo05.CanGrow = False
        Me.fldNo05.Height = 0.21875!
        Me.fldNo05.Left = 5.927083!
        Me.fldNo05.MultiLine = False
        Me.fldNo05.Name = "fldNo05"
        Me.fldNo05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldNo05.Text = "9"
        Me.fldNo05.Top = 4.40625!
        Me.fldNo05.Width = 1.0625!
        '
        'fldJgyNo01
        '
        Me.fldJgyNo01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo01.CanGrow = False
        Me.fldJgyNo01.Height = 0.21875!
        Me.fldJgyNo01.Left = 1.677083!
        Me.fldJgyNo01.MultiLine = False
        Me.fldJgyNo01.Name = "fldJgyNo01"
        Me.fldJgyNo01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgyNo01.Text = "1234567890"
        Me.fldJgyNo01.Top = 4.625!
        Me.fldJgyNo01.Width = 1.0625!
        '
        'fldJgyNo02
        '
        Me.fldJgyNo02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo02.CanGrow = False
        Me.fldJgyNo02.Height = 0.21875!
        Me.fldJgyNo02.Left = 2.739583!
        Me.fldJgyNo02.MultiLine = False
        Me.fldJgyNo02.Name = "fldJgyNo02"
        Me.fldJgyNo02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgyNo02.Text = "1234567890"
        Me.fldJgyNo02.Top = 4.625!
        Me.fldJgyNo02.Width = 1.0625!
        '
        'fldJgyNo03
        '
        Me.fldJgyNo03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo03.CanGrow = False
        Me.fldJgyNo03.Height = 0.21875!
        Me.fldJgyNo03.Left = 3.802083!
        Me.fldJgyNo03.MultiLine = False
        Me.fldJgyNo03.Name = "fldJgyNo03"
        Me.fldJgyNo03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgyNo03.Text = "1234567890"
        Me.fldJgyNo03.Top = 4.625!
        Me.fldJgyNo03.Width = 1.0625!
        '
        'fldJgyNo04
        '
        Me.fldJgyNo04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo04.CanGrow = False
        Me.fldJgyNo04.Height = 0.21875!
        Me.fldJgyNo04.Left = 4.864583!
        Me.fldJgyNo04.MultiLine = False
        Me.fldJgyNo04.Name = "fldJgyNo04"
        Me.fldJgyNo04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgyNo04.Text = "1234567890"
        Me.fldJgyNo04.Top = 4.625!
        Me.fldJgyNo04.Width = 1.0625!
        '
        'fldJgyNo05
        '
        Me.fldJgyNo05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo05.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo05.CanGrow = False
        Me.fldJgyNo05.Height = 0.21875!
        Me.fldJgyNo05.Left = 5.927083!
        Me.fldJgyNo05.MultiLine = False
        Me.fldJgyNo05.Name = "fldJgyNo05"
        Me.fldJgyNo05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgyNo05.Text = "1234567890"
        Me.fldJgyNo05.Top = 4.625!
        Me.fldJgyNo05.Width = 1.0625!
        '
        'fldJgyMei01
        '
        Me.fldJgyMei01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyMei01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMei01.CanGrow = False
        Me.fldJgyMei01.Height = 0.6770833!
        Me.fldJgyMei01.Left = 1.677083!
        Me.fldJgyMei01.Name = "fldJgyMei01"
        Me.fldJgyMei01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgyMei01.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●"
        Me.fldJgyMei01.Top = 4.84375!
        Me.fldJgyMei01.Width = 1.0625!
        '
        'fldJgyMei02
        '
        Me.fldJgyMei02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyMei02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMei02.CanGrow = False
        Me.fldJgyMei02.Height = 0.6770833!
        Me.fldJgyMei02.Left = 2.739583!
        Me.fldJgyMei02.Name = "fldJgyMei02"
        Me.fldJgyMei02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgyMei02.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●"
        Me.fldJgyMei02.Top = 4.84375!
        Me.fldJgyMei02.Width = 1.0625!
        '
        'fldJgyMei03
        '
        Me.fldJgyMei03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyMei03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMei03.CanGrow = False
        Me.fldJgyMei03.Height = 0.6770833!
        Me.fldJgyMei03.Left = 3.802083!
        Me.fldJgyMei03.Name = "fldJgyMei03"
        Me.fldJgyMei03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgyMei03.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●"
        Me.fldJgyMei03.Top = 4.84375!
        Me.fldJgyMei03.Width = 1.0625!
    End Sub

End Class
