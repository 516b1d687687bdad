Partial Public Class AReportSJ311
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ:  以下のプロシージャは ActiveReports デザイナで必要です。
    '        修正するには、ActiveReports デザイナを使用してください。
    '        コード エディタは使用しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label17
        '
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label17.Text = "平成"
        Me.Label17.Top = 3.75!
        Me.Label17.Width = 0.4479167!
        '
        'fldYear2_01
        '
        Me.fldYear2_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear2_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldYear2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYear2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldYear2_01.CanGrow = False
        Me.fldYear2_01.Height = 0.2291667!
        Me.fldYear2_01.Left = 0.6979167!
        Me.fldYear2_01.MultiLine = False
        Me.fldYear2_01.Name = "fldYear2_01"
        Me.fldYear2_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldYear2_01.Text = Nothing
        Me.fldYear2_01.Top = 3.75!
        Me.fldYear2_01.Width = 0.28125!
        '
        'fldYear2_02
        '
        Me.fldYear2_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear2_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldYear2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYear2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldYear2_02.CanGrow = False
        Me.fldYear2_02.Height = 0.2291667!
        Me.fldYear2_02.Left = 0.9791667!
        Me.fldYear2_02.MultiLine = False
        Me.fldYear2_02.Name = "fldYear2_02"
        Me.fldYear2_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldYear2_02.Text = Nothing
        Me.fldYear2_02.Top = 3.75!
        Me.fldYear2_02.Width = 0.28125!
        '
        'Label18
        '
        Me.Label18.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label18.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label18.Height = 0.2291667!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 1.260417!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label18.Text = "年"
        Me.Label18.Top = 3.75!
        Me.Label18.Width = 0.28125!
        '
        'fldMonth2_01
        '
        Me.fldMonth2_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth2_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldMonth2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonth2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldMonth2_01.CanGrow = False
        Me.fldMonth2_01.Height = 0.2291667!
        Me.fldMonth2_01.Left = 1.541667!
        Me.fldMonth2_01.MultiLine = False
        Me.fldMonth2_01.Name = "fldMonth2_01"
        Me.fldMonth2_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldMonth2_01.Text = Nothing
        Me.fldMonth2_01.Top = 3.75!
        Me.fldMonth2_01.Width = 0.28125!
        '
        'fldMonth2_02
        '
        Me.fldMonth2_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth2_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldMonth2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonth2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldMonth2_02.CanGrow = False
        Me.fldMonth2_02.Height = 0.2291667!
        Me.fldMonth2_02.Left = 1.822917!
        Me.fldMonth2_02.MultiLine = False
        Me.fldMonth2_02.Name = "fldMonth2_02"
        Me.fldMonth2_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldMonth2_02.Text = Nothing
        Me.fldMonth2_02.Top = 3.75!
        Me.fldMonth2_02.Width = 0.28125!
        '
        'Label19
        '
        Me.Label19.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label19.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label19.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label19.Height = 0.2291667!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 2.104167!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label19.Text = "月分"
        Me.Label19.Top = 3.75!
        Me.Label19.Width = 0.3645833!
        '
        'Label26
        '
        Me.Label26.Height = 0.2395833!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 1.916667!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 16pt; font-weight: bold; text-align: center; v" & _
            "ertical-align: middle; ddo-char-set: 1"
        Me.Label26.Text = "サービス利用計画作成費　請求書"
        Me.Label26.Top = 0.40625!
        Me.Label26.Width = 3.34375!
        '
        'Label188
        '
        Me.Label188.Height = 0.1979167!
        Me.Label188.HyperLink = Nothing
        Me.Label188.Left = 0.1145833!
        Me.Label188.Name = "Label188"
        Me.Label188.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label188.Text = "(様式第四)"
        Me.Label188.Top = 0!
        Me.Label188.Width = 0.7916667!
        '
        'Label15
        '
        Me.Label15.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label15.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label15.Height = 0.2291667!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 4.9375!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label15.Text = "地域区分"
        Me.Label15.Top = 4.083333!
        Me.Label15.Width = 0.6458333!
        '
        'fldChiikiKbn
        '
        Me.fldChiikiKbn.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldChiikiKbn.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldChiikiKbn.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldChiikiKbn.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldChiikiKbn.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldChiikiKbn.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldChiikiKbn.CanGrow = False
        Me.fldChiikiKbn.Height = 0.2291667!
        Me.fldChiikiKbn.Left = 5.583333!
        Me.fldChiikiKbn.Name = "fldChiikiKbn"
        Me.fldChiikiKbn.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldChiikiKbn.Text = Nothing
        Me.fldChiikiKbn.Top = 4.083333!
        Me.fldChiikiKbn.Width = 1.604167!
        '
        'Label189
        '
        Me.Label189.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label189.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label189.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label189.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.Height = 0.2291667!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 4.937402!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label189.Text = "単位数単価"
        Me.Label189.Top = 4.312599!
        Me.Label189.Width = 1.114567!
        '
        'fldTniTnk_01
        '
        Me.fldTniTnk_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTniTnk_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTniTnk_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTniTnk_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTniTnk_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTniTnk_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTniTnk_01.CanGrow = False
        Me.fldTniTnk_01.Height = 0.2291667!
        Me.fldTniTnk_01.Left = 6.051969!
        Me.fldTniTnk_01.MultiLine = False
        Me.fldTniTnk_01.Name = "fldTniTnk_01"
        Me.fldTniTnk_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldTniTnk_01.Text = Nothing
        Me.fldTniTnk_01.Top = 4.312599!
        Me.fldTniTnk_01.Width = 0.1875!
        '
        'fldTniTnk_02
        '
        Me.fldTniTnk_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTniTnk_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTniTnk_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTniTnk_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTniTnk_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTniTnk_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTniTnk_02.CanGrow = False
        Me.fldTniTnk_02.Height = 0.2291667!
        Me.fldTniTnk_02.Left = 6.239469!
        Me.fldTniTnk_02.MultiLine = False
        Me.fldTniTnk_02.Name = "fldTniTnk_02"
        Me.fldTniTnk_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldTniTnk_02.Text = Nothing
        Me.fldTniTnk_02.Top = 4.312599!
        Me.fldTniTnk_02.Width = 0.1875!
        '
        'fldTniTnk_03
        '
        Me.fldTniTnk_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTniTnk_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTniTnk_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTniTnk_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTniTnk_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTniTnk_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTniTnk_03.CanGrow = False
        Me.fldTniTnk_03.Height = 0.2291667!
        Me.fldTniTnk_03.Left = 6.426969!
        Me.fldTniTnk_03.MultiLine = False
        Me.fldTniTnk_03.Name = "fldTniTnk_03"
        Me.fldTniTnk_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldTniTnk_03.Text = Nothing
        Me.fldTniTnk_03.Top = 4.312599!
        Me.fldTniTnk_03.Width = 0.1875!
        '
        'fldTniTnk_04
        '
        Me.fldTniTnk_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTniTnk_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTniTnk_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTniTnk_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTniTnk_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTniTnk_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTniTnk_04.CanGrow = False
        Me.fldTniTnk_04.Height = 0.2291667!
        Me.fldTniTnk_04.Left = 6.614469!
        Me.fldTniTnk_04.MultiLine = False
        Me.fldTniTnk_04.Name = "fldTniTnk_04"
        Me.fldTniTnk_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldTniTnk_04.Text = Nothing
        Me.fldTniTnk_04.Top = 4.312599!
        Me.fldTniTnk_04.Width = 0.1875!
        '
        'Label16
        '
        Me.Label16.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label16.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label16.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label16.Height = 0.2291667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 6.801969!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 6pt; text-align: center; vertical-align: middl" & _
            "e"
        Me.Label16.Text = "円／単位"
        Me.Label16.Top = 4.312599!
        Me.Label16.Width = 0.3855319!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label44, Me.fldPageCnt_01, Me.fldPageCnt_02, Me.Label48, Me.fldPageNo_01, Me.fldPageNo_02, Me.Label49, Me.fldRcpSumF_01, Me.fldRcpSumF_02, Me.fldRcpSumF_03, Me.fldRcpSumF_04, Me.fldRcpSumF_05, Me.fldRcpSumF_06, Me.Label190, Me.fldSyoKei, Me.fldPageCnt, Me.fldPageNo})
        Me.PageFooter.Height = 1.135417!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label44
        '
        Me.Label44.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label44.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label44.Height = 0.21875!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 5.0625!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middl" & _
            "e"
        Me.Label44.Text = "小計"
        Me.Label44.Top = 0!
        Me.Label44.Width = 0.8854167!
        '
        'fldPageCnt_01
        '
        Me.fldPageCnt_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldPageCnt_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldPageCnt_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldPageCnt_01.CanGrow = False
        Me.fldPageCnt_01.Height = 0.21875!
        Me.fldPageCnt_01.Left = 5.59375!
        Me.fldPageCnt_01.MultiLine = False
        Me.fldPageCnt_01.Name = "fldPageCnt_01"
        Me.fldPageCnt_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldPageCnt_01.Text = Nothing
        Me.fldPageCnt_01.Top = 0.75!
        Me.fldPageCnt_01.Width = 0.1875!
        '
        'fldPageCnt_02
        '
        Me.fldPageCnt_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldPageCnt_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldPageCnt_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldPageCnt_02.CanGrow = False
        Me.fldPageCnt_02.Height = 0.21875!
        Me.fldPageCnt_02.Left = 5.78125!
        Me.fldPageCnt_02.MultiLine = False
        Me.fldPageCnt_02.Name = "fldPageCnt_02"
        Me.fldPageCnt_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldPageCnt_02.Text = Nothing
        Me.fldPageCnt_02.Top = 0.75!
        Me.fldPageCnt_02.Width = 0.1875!
        '
        'Label48
        '
        Me.Label48.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label48.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label48.Height = 0.21875!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 5.96875!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middl" & _
            "e"
        Me.Label48.Text = "枚中"
        Me.Label48.Top = 0.75!
        Me.Label48.Width = 0.375!
        '
        'fldPageNo_01
        '
        Me.fldPageNo_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldPageNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldPageNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldPageNo_01.CanGrow = False
        Me.fldPageNo_01.Height = 0.21875!
        Me.fldPageNo_01.Left = 6.34375!
        Me.fldPageNo_01.MultiLine = False
        Me.fldPageNo_01.Name = "fldPageNo_01"
        Me.fldPageNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldPageNo_01.Text = Nothing
        Me.fldPageNo_01.Top = 0.75!
        Me.fldPageNo_01.Width = 0.1875!
        '
        'fldPageNo_02
        '
        Me.fldPageNo_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldPageNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldPageNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldPageNo_02.CanGrow = False
        Me.fldPageNo_02.Height = 0.21875!
        Me.fldPageNo_02.Left = 6.53125!
        Me.fldPageNo_02.MultiLine = False
        Me.fldPageNo_02.Name = "fldPageNo_02"
        Me.fldPageNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldPageNo_02.Text = Nothing
        Me.fldPageNo_02.Top = 0.75!
        Me.fldPageNo_02.Width = 0.1875!
        '
        'Label49
        '
        Me.Label49.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label49.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label49.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label49.Height = 0.21875!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 6.71875!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middl" & _
            "e"
        Me.Label49.Text = "枚目"
        Me.Label49.Top = 0.75!
        Me.Label49.Width = 0.375!
        '
        'fldRcpSumF_01
        '
        Me.fldRcpSumF_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpSumF_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldRcpSumF_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpSumF_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldRcpSumF_01.CanGrow = False
        Me.fldRcpSumF_01.Height = 0.21875!
        Me.fldRcpSumF_01.Left = 5.947917!
        Me.fldRcpSumF_01.MultiLine = False
        Me.fldRcpSumF_01.Name = "fldRcpSumF_01"
        Me.fldRcpSumF_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldRcpSumF_01.Text = Nothing
        Me.fldRcpSumF_01.Top = 0!
        Me.fldRcpSumF_01.Width = 0.1770833!
        '
        'fldRcpSumF_02
        '
        Me.fldRcpSumF_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpSumF_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldRcpSumF_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpSumF_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpSumF_02.CanGrow = False
        Me.fldRcpSumF_02.Height = 0.21875!
        Me.fldRcpSumF_02.Left = 6.125!
        Me.fldRcpSumF_02.MultiLine = False
        Me.fldRcpSumF_02.Name = "fldRcpSumF_02"
        Me.fldRcpSumF_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldRcpSumF_02.Text = Nothing
        Me.fldRcpSumF_02.Top = 0!
        Me.fldRcpSumF_02.Width = 0.1770833!
        '
        'fldRcpSumF_03
        '
        Me.fldRcpSumF_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpSumF_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldRcpSumF_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpSumF_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpSumF_03.CanGrow = False
        Me.fldRcpSumF_03.Height = 0.21875!
        Me.fldRcpSumF_03.Left = 6.302083!
        Me.fldRcpSumF_03.MultiLine = False
        Me.fldRcpSumF_03.Name = "fldRcpSumF_03"
        Me.fldRcpSumF_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldRcpSumF_03.Text = Nothing
        Me.fldRcpSumF_03.Top = 0!
        Me.fldRcpSumF_03.Width = 0.1770833!
        '
        'fldRcpSumF_04
        '
        Me.fldRcpSumF_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpSumF_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldRcpSumF_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpSumF_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpSumF_04.CanGrow = False
        Me.fldRcpSumF_04.Height = 0.21875!
        Me.fldRcpSumF_04.Left = 6.479167!
        Me.fldRcpSumF_04.MultiLine = False
        Me.fldRcpSumF_04.Name = "fldRcpSumF_04"
        Me.fldRcpSumF_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldRcpSumF_04.Text = Nothing
        Me.fldRcpSumF_04.Top = 0!
        Me.fldRcpSumF_04.Width = 0.1770833!
        '
        'fldRcpSumF_05
        '
        Me.fldRcpSumF_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpSumF_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldRcpSumF_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpSumF_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpSumF_05.CanGrow = False
        Me.fldRcpSumF_05.Height = 0.21875!
        Me.fldRcpSumF_05.Left = 6.65625!
        Me.fldRcpSumF_05.MultiLine = False
        Me.fldRcpSumF_05.Name = "fldRcpSumF_05"
        Me.fldRcpSumF_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldRcpSumF_05.Text = Nothing
        Me.fldRcpSumF_05.Top = 0!
        Me.fldRcpSumF_05.Width = 0.1770833!
        '
        'fldRcpSumF_06
        '
        Me.fldRcpSumF_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpSumF_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldRcpSumF_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpSumF_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpSumF_06.CanGrow = False
        Me.fldRcpSumF_06.Height = 0.21875!
        Me.fldRcpSumF_06.Left = 6.833333!
        Me.fldRcpSumF_06.MultiLine = False
        Me.fldRcpSumF_06.Name = "fldRcpSumF_06"
        Me.fldRcpSumF_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldRcpSumF_06.Text = Nothing
        Me.fldRcpSumF_06.Top = 0!
        Me.fldRcpSumF_06.Width = 0.1770833!
        '
        'Label190
        '
        Me.Label190.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label190.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label190.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label190.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label190.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label190.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label190.Height = 0.21875!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 7.010417!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middl" & _
            "e"
        Me.Label190.Text = "円"
        Me.Label190.Top = 0!
        Me.Label190.Width = 0.1770833!
        '
        'fldSyoKei
        '
        Me.fldSyoKei.Height = 0.2291667!
        Me.fldSyoKei.Left = 1.75!
        Me.fldSyoKei.Name = "fldSyoKei"
        Me.fldSyoKei.Style = "font-size: 9pt; ddo-char-set: 1"
        Me.fldSyoKei.Text = "fldSyoKei"
        Me.fldSyoKei.Top = 0!
        Me.fldSyoKei.Visible = False
        Me.fldSyoKei.Width = 1.583333!
        '
        'fldPageCnt
        '
        Me.fldPageCnt.CanGrow = False
        Me.fldPageCnt.Height = 0.1875!
        Me.fldPageCnt.Left = 3.520833!
        Me.fldPageCnt.MultiLine = False
        Me.fldPageCnt.Name = "fldPageCnt"
        Me.fldPageCnt.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldPageCnt.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.fldPageCnt.Text = "fldPageCnt"
        Me.fldPageCnt.Top = 0.75!
        Me.fldPageCnt.Visible = False
        Me.fldPageCnt.Width = 0.84375!
        '
        'fldPageNo
        '
        Me.fldPageNo.CanGrow = False
        Me.fldPageNo.Height = 0.1875!
        Me.fldPageNo.Left = 4.458333!
        Me.fldPageNo.MultiLine = False
        Me.fldPageNo.Name = "fldPageNo"
        Me.fldPageNo.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle"
        Me.fldPageNo.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
        Me.fldPageNo.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.fldPageNo.Text = "fldPageNo"
        Me.fldPageNo.Top = 0.75!
        Me.fldPageNo.Visible = False
        Me.fldPageNo.Width = 0.84375!
        '
        'Label20
        '
        Me.Label20.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label20.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label20.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label20.Height = 2.510417!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 3.176378!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middl" & _
            "e"
        Me.Label20.Text = "請" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "求" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "業" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "者"
        Me.Label20.Top = 1.239764!
        Me.Label20.Width = 0.28125!
        '
        'Label21
        '
        Me.Label21.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label21.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label21.Height = 0.2291667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 3.457628!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middl" & _
            "e"
        Me.Label21.Text = "指定事業所番号"
        Me.Label21.Top = 1.239764!
        Me.Label21.Width = 0.8541667!
        '
        'fldJgyNo_01
        '
        Me.fldJgyNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo_01.CanGrow = False
        Me.fldJgyNo_01.Height = 0.2291667!
        Me.fldJgyNo_01.Left = 4.311795!
        Me.fldJgyNo_01.MultiLine = False
        Me.fldJgyNo_01.Name = "fldJgyNo_01"
        Me.fldJgyNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_01.Text = "9"
        Me.fldJgyNo_01.Top = 1.239764!
        Me.fldJgyNo_01.Width = 0.2811182!
        '
        'fldJgyNo_02
        '
        Me.fldJgyNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo_02.CanGrow = False
        Me.fldJgyNo_02.Height = 0.2291667!
        Me.fldJgyNo_02.Left = 4.592914!
        Me.fldJgyNo_02.MultiLine = False
        Me.fldJgyNo_02.Name = "fldJgyNo_02"
        Me.fldJgyNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_02.Text = "9"
        Me.fldJgyNo_02.Top = 1.239764!
        Me.fldJgyNo_02.Width = 0.2708333!
        '
        'fldJgyNo_03
        '
        Me.fldJgyNo_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo_03.CanGrow = False
        Me.fldJgyNo_03.Height = 0.2291667!
        Me.fldJgyNo_03.Left = 4.863747!
        Me.fldJgyNo_03.MultiLine = False
        Me.fldJgyNo_03.Name = "fldJgyNo_03"
        Me.fldJgyNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_03.Text = "9"
        Me.fldJgyNo_03.Top = 1.239764!
        Me.fldJgyNo_03.Width = 0.2708333!
        '
        'fldJgyNo_04
        '
        Me.fldJgyNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo_04.CanGrow = False
        Me.fldJgyNo_04.Height = 0.2291667!
        Me.fldJgyNo_04.Left = 5.13458!
        Me.fldJgyNo_04.MultiLine = False
        Me.fldJgyNo_04.Name = "fldJgyNo_04"
        Me.fldJgyNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_04.Text = "9"
        Me.fldJgyNo_04.Top = 1.239764!
        Me.fldJgyNo_04.Width = 0.2708333!
        '
        'fldJgyNo_05
        '
        Me.fldJgyNo_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo_05.CanGrow = False
        Me.fldJgyNo_05.Height = 0.2291667!
        Me.fldJgyNo_05.Left = 5.405414!
        Me.fldJgyNo_05.MultiLine = False
        Me.fldJgyNo_05.Name = "fldJgyNo_05"
        Me.fldJgyNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_05.Text = "9"
        Me.fldJgyNo_05.Top = 1.239764!
        Me.fldJgyNo_05.Width = 0.2708333!
        '
        'fldJgyNo_06
        '
        Me.fldJgyNo_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo_06.CanGrow = False
        Me.fldJgyNo_06.Height = 0.2291667!
        Me.fldJgyNo_06.Left = 5.676247!
        Me.fldJgyNo_06.MultiLine = False
        Me.fldJgyNo_06.Name = "fldJgyNo_06"
        Me.fldJgyNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_06.Text = "9"
        Me.fldJgyNo_06.Top = 1.239764!
        Me.fldJgyNo_06.Width = 0.2708333!
        '
        'fldJgyNo_07
        '
        Me.fldJgyNo_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo_07.CanGrow = False
        Me.fldJgyNo_07.Height = 0.2291667!
        Me.fldJgyNo_07.Left = 5.94708!
        Me.fldJgyNo_07.MultiLine = False
        Me.fldJgyNo_07.Name = "fldJgyNo_07"
        Me.fldJgyNo_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_07.Text = "9"
        Me.fldJgyNo_07.Top = 1.239764!
        Me.fldJgyNo_07.Width = 0.2708333!
        '
        'fldJgyNo_08
        '
        Me.fldJgyNo_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo_08.CanGrow = False
        Me.fldJgyNo_08.Height = 0.2291667!
        Me.fldJgyNo_08.Left = 6.217914!
        Me.fldJgyNo_08.MultiLine = False
        Me.fldJgyNo_08.Name = "fldJgyNo_08"
        Me.fldJgyNo_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_08.Text = "9"
        Me.fldJgyNo_08.Top = 1.239764!
        Me.fldJgyNo_08.Width = 0.2708333!
        '
        'fldJgyNo_09
        '
        Me.fldJgyNo_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo_09.CanGrow = False
        Me.fldJgyNo_09.Height = 0.2291667!
        Me.fldJgyNo_09.Left = 6.488747!
        Me.fldJgyNo_09.MultiLine = False
        Me.fldJgyNo_09.Name = "fldJgyNo_09"
        Me.fldJgyNo_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_09.Text = "9"
        Me.fldJgyNo_09.Top = 1.239764!
        Me.fldJgyNo_09.Width = 0.2708333!
        '
        'fldJgyNo_10
        '
        Me.fldJgyNo_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_10.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldJgyNo_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    End Sub

End Class
