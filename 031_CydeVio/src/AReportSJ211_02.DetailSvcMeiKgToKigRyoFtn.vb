Imports DataDynamics.ActiveReports

Partial Public Class AReportSJ211_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label73, Me.Label1, Me.Label51, Me.Label52, Me.Label53, Me.Label54, Me.Label55, Me.Label56, Me.Label57, Me.Label60, Me.fldSvcMeiKg_01, Me.fldCntKg_01, Me.fldTanisuKg_01, Me.fldHiyouKg_01, Me.fldKigKyfRec_01, Me.fldKigTbtRec_01, Me.fldKigRyoFtn_01, Me.fldKigJctJse_01, Me.fldSvcMeiKg_02, Me.fldCntKg_02, Me.fldTanisuKg_02, Me.fldHiyouKg_02, Me.fldKigKyfRec_02, Me.fldKigTbtRec_02, Me.fldKigRyoFtn_02, Me.fldKigJctJse_02, Me.fldSvcMeiKg_03, Me.fldCntKg_03, Me.fldTanisuKg_03, Me.fldHiyouKg_03, Me.fldKigKyfRec_03, Me.fldKigTbtRec_03, Me.fldKigRyoFtn_03, Me.fldKigJctJse_03, Me.fldSvcMeiKg_04, Me.fldCntKg_04, Me.fldTanisuKg_04, Me.fldHiyouKg_04, Me.fldKigKyfRec_04, Me.fldKigTbtRec_04, Me.fldKigRyoFtn_04, Me.fldKigJctJse_04, Me.fldSvcMeiKg_05, Me.fldCntKg_05, Me.fldTanisuKg_05, Me.fldHiyouKg_05, Me.fldKigKyfRec_05, Me.fldKigTbtRec_05, Me.fldKigRyoFtn_05, Me.fldKigJctJse_05, Me.fldSvcMeiKg_06, Me.fldCntKg_06, Me.fldTanisuKg_06, Me.fldHiyouKg_06, Me.fldKigKyfRec_06, Me.fldKigTbtRec_06, Me.fldKigRyoFtn_06, Me.fldKigJctJse_06, Me.fldSvcMeiKn_01, Me.fldCntKn_01, Me.fldTanisuKn_01, Me.fldHiyouKn_01, Me.fldKrnKyfRec_01, Me.fldKrnTbtRec_01, Me.fldKrnRyoFtn_01, Me.fldKrnJctJse_01, Me.fldSvcMeiKn_02, Me.fldCntKn_02, Me.fldTanisuKn_02, Me.fldHiyouKn_02, Me.fldKrnKyfRec_02, Me.fldKrnTbtRec_02, Me.fldKrnRyoFtn_02, Me.fldKrnJctJse_02, Me.fldSvcMeiKn_03, Me.fldCntKn_03, Me.fldTanisuKn_03, Me.fldHiyouKn_03, Me.fldKrnKyfRec_03, Me.fldKrnTbtRec_03, Me.fldKrnRyoFtn_03, Me.fldKrnJctJse_03, Me.Label67, Me.Label72, Me.fldCntSumS, Me.fldTanisuSumS, Me.fldHiyouSumS, Me.fldKyfRecSumS, Me.fldTbtRecSumS, Me.fldRyoFtnSumS, Me.fldJctJseSumS, Me.Line4, Me.Line6, Me.Line7, Me.Line8, Me.Line9, Me.Line10, Me.Line11, Me.Line12, Me.Line13, Me.Line14, Me.Line15, Me.Line16, Me.Line17, Me.Line18, Me.Line19, Me.Line20, Me.Line21, Me.Line22, Me.Line23, Me.Line24, Me.Line25, Me.Line26, Me.Line27, Me.Line28, Me.Line29, Me.Label61, Me.Label93, Me.Line30, Me.Line31, Me.Line32, Me.Line33, Me.Line34, Me.Line35, Me.Line36, Me.Line37, Me.Line38, Me.Line39, Me.Line40, Me.Line41, Me.Line42, Me.Line43, Me.Line44, Me.Line45, Me.fldSvcMeiSf_01, Me.fldCntSf_01, Me.fldSgfKyfRec_01, Me.Label77, Me.Label81, Me.Label85, Me.Label89, Me.fldSvcMeiSf_02, Me.fldCntSf_02, Me.fldSgfKyfRec_02, Me.Label74, Me.Label78, Me.Label82, Me.Label86, Me.Label90, Me.fldSvcMeiSf_03, Me.fldCntSf_03, Me.fldSgfKyfRec_03, Me.Label75, Me.Label79, Me.Label83, Me.Label87, Me.Label91, Me.fldSvcMeiSf_04, Me.fldCntSf_04, Me.fldSgfKyfRec_04, Me.Label76, Me.Label80, Me.Label84, Me.Label88, Me.Label92, Me.Label63, Me.Label70, Me.fldCntTkf, Me.Label64, Me.fldKyfRecTkf, Me.Label68, Me.Label71, Me.Label69, Me.fldSvcMeiSk_01, Me.fldCntSk_01, Me.Label94, Me.fldHiyouSk_01, Me.fldSkKyfRec_01, Me.Label98, Me.Label102, Me.Label106, Me.fldSvcMeiSk_02, Me.fldCntSk_02, Me.Label95, Me.fldHiyouSk_02, Me.fldSkKyfRec_02, Me.Label99, Me.Label103, Me.Label107, Me.fldSvcMeiSk_03, Me.fldCntSk_03, Me.Label96, Me.fldHiyouSk_03, Me.fldSkKyfRec_03, Me.Label100, Me.Label104, Me.Label108, Me.fldSvcMeiSk_04, Me.fldCntSk_04, Me.Label97, Me.fldHiyouSk_04, Me.fldSkKyfRec_04, Me.Label101, Me.Label105, Me.Label109, Me.Label65, Me.fldCntSumG, Me.fldTanisuSumG, Me.fldHiyouSumG, Me.fldKyfRecSumG, Me.fldTkbTshSumG, Me.fldRyoFtnSumG, Me.fldJctJseSumG})
        Me.Detail.Height = 5.870079!
        Me.Detail.Name = "Detail"
        '
        'Label73
        '
        Me.Label73.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label73.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label73.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label73.Height = 0.2811025!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 2.842979!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: mid" &
            "dle"
        Me.Label73.Text = Nothing
        Me.Label73.Top = 3.088977!
        Me.Label73.Width = 0.7395833!
        '
        'Label1
        '
        Me.Label1.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label1.Height = 0.3229167!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.4055118!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: mid" &
            "dle"
        Me.Label1.Text = "区　　　分"
        Me.Label1.Top = 0.05787402!
        Me.Label1.Width = 1.697917!
        '
        'Label51
        '
        Me.Label51.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label51.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label51.Height = 0.3229167!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 2.103429!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: midd" &
            "le"
        Me.Label51.Text = "件数"
        Me.Label51.Top = 0.05787402!
        Me.Label51.Width = 0.7395833!
        '
        'Label52
        '
        Me.Label52.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label52.Height = 0.3229167!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 2.843012!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: midd" &
            "le"
        Me.Label52.Text = "単位数"
        Me.Label52.Top = 0.05787402!
        Me.Label52.Width = 0.7395833!
        '
        'Label53
        '
        Me.Label53.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label53.Height = 0.3229167!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 3.582596!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: midd" &
            "le"
        Me.Label53.Text = "費用合計"
        Me.Label53.Top = 0.05787402!
        Me.Label53.Width = 0.7395833!
        '
        'Label54
        '
        Me.Label54.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label54.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label54.Height = 0.3229167!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 4.322179!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: midd" &
            "le"
        Me.Label54.Text = "給付費" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "請求額"
        Me.Label54.Top = 0.05787402!
        Me.Label54.Width = 0.7395833!
        '
        'Label55
        '
        Me.Label55.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label55.Height = 0.3229167!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 5.061762!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8.25pt; text-align: center; vertical-align: m" &
            "iddle"
        Me.Label55.Text = "特別対策費" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "請求額"
        Me.Label55.Top = 0.05787402!
        Me.Label55.Width = 0.7395833!
        '
        'Label56
        '
        Me.Label56.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label56.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label56.Height = 0.3229167!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 5.801346!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: midd" &
            "le"
        Me.Label56.Text = "利用者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "負担額"
        Me.Label56.Top = 0.05787402!
        Me.Label56.Width = 0.7395833!
        '
        'Label57
        '
        Me.Label57.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label57.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label57.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label57.Height = 0.3229167!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 6.540929!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: midd" &
            "le"
        Me.Label57.Text = "自治体" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "助成分"
        Me.Label57.Top = 0.05787402!
        Me.Label57.Width = 0.6458333!
        '
        'Label60
        '
        Me.Label60.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label60.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label60.Height = 1.625!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.4055118!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: mid" &
            "dle"
        Me.Label60.Text = "特 例 介 護 給 付 費"
        Me.Label60.Top = 0.380791!
        Me.Label60.Width = 0.2291667!
        '
        'fldSvcMeiKg_01
        '
        Me.fldSvcMeiKg_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcMeiKg_01.CanGrow = False
        Me.fldSvcMeiKg_01.Height = 0.2708333!
        Me.fldSvcMeiKg_01.Left = 0.6346784!
        Me.fldSvcMeiKg_01.Name = "fldSvcMeiKg_01"
        Me.fldSvcMeiKg_01.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKg_01.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKg_01.Top = 0.380791!
        Me.fldSvcMeiKg_01.Width = 1.46875!
        '
        'fldCntKg_01
        '
        Me.fldCntKg_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKg_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKg_01.CanGrow = False
        Me.fldCntKg_01.Height = 0.2708333!
        Me.fldCntKg_01.Left = 2.103429!
        Me.fldCntKg_01.MultiLine = False
        Me.fldCntKg_01.Name = "fldCntKg_01"
        Me.fldCntKg_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" &
            "ddle; ddo-char-set: 1"
        Me.fldCntKg_01.Text = "999"
        Me.fldCntKg_01.Top = 0.380791!
        Me.fldCntKg_01.Width = 0.7395833!
        '
        'fldTanisuKg_01
        '
        Me.fldTanisuKg_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKg_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKg_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTanisuKg_01.CanGrow = False
        Me.fldTanisuKg_01.Height = 0.2708333!
        Me.fldTanisuKg_01.Left = 2.843012!
        Me.fldTanisuKg_01.MultiLine = False
        Me.fldTanisuKg_01.Name = "fldTanisuKg_01"
        Me.fldTanisuKg_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldTanisuKg_01.Text = "999,999,999"
        Me.fldTanisuKg_01.Top = 0.380791!
        Me.fldTanisuKg_01.Width = 0.7395833!
        '
        'fldHiyouKg_01
        '
        Me.fldHiyouKg_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHiyouKg_01.CanGrow = False
        Me.fldHiyouKg_01.Height = 0.2708333!
        Me.fldHiyouKg_01.Left = 3.582596!
        Me.fldHiyouKg_01.MultiLine = False
        Me.fldHiyouKg_01.Name = "fldHiyouKg_01"
        Me.fldHiyouKg_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldHiyouKg_01.Text = "999,999,999"
        Me.fldHiyouKg_01.Top = 0.380791!
        Me.fldHiyouKg_01.Width = 0.7395833!
        '
        'fldKigKyfRec_01
        '
        Me.fldKigKyfRec_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigKyfRec_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigKyfRec_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKigKyfRec_01.CanGrow = False
        Me.fldKigKyfRec_01.Height = 0.2708333!
        Me.fldKigKyfRec_01.Left = 4.322179!
        Me.fldKigKyfRec_01.MultiLine = False
        Me.fldKigKyfRec_01.Name = "fldKigKyfRec_01"
        Me.fldKigKyfRec_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldKigKyfRec_01.Text = "999,999,999"
        Me.fldKigKyfRec_01.Top = 0.380791!
        Me.fldKigKyfRec_01.Width = 0.7395833!
        '
        'fldKigTbtRec_01
        '
        Me.fldKigTbtRec_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigTbtRec_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigTbtRec_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKigTbtRec_01.CanGrow = False
        Me.fldKigTbtRec_01.Height = 0.2708333!
        Me.fldKigTbtRec_01.Left = 5.061762!
        Me.fldKigTbtRec_01.MultiLine = False
        Me.fldKigTbtRec_01.Name = "fldKigTbtRec_01"
        Me.fldKigTbtRec_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldKigTbtRec_01.Text = "999,999,999"
        Me.fldKigTbtRec_01.Top = 0.380791!
        Me.fldKigTbtRec_01.Width = 0.7395833!
        '
        'fldKigRyoFtn_01
        '
        Me.fldKigRyoFtn_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigRyoFtn_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigRyoFtn_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKigRyoFtn_01.CanGrow = False
        Me.fldKigRyoFtn_01.Height = 0.2708333!
        Me.fldKigRyoFtn_01.Left = 5.801346!
        Me.fldKigRyoFtn_01.MultiLine = False
        Me.fldKigRyoFtn_01.Name = "fldKigRyoFtn_01"
        Me.fldKigRyoFtn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldKigRyoFtn_01.Text = "999,999,999"
        Me.fldKigRyoFtn_01.Top = 0.380791!
        Me.fldKigRyoFtn_01.Width = 0.7395833!
        '
        'fldKigJctJse_01
        '
        Me.fldKigJctJse_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_01.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKigJctJse_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKigJctJse_01.CanGrow = False
        Me.fldKigJctJse_01.Height = 0.2708333!
        Me.fldKigJctJse_01.Left = 6.540929!
        Me.fldKigJctJse_01.MultiLine = False
        Me.fldKigJctJse_01.Name = "fldKigJctJse_01"
        Me.fldKigJctJse_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldKigJctJse_01.Text = "9,999,999"
        Me.fldKigJctJse_01.Top = 0.380791!
        Me.fldKigJctJse_01.Width = 0.6458333!
        '
        'fldSvcMeiKg_02
        '
        Me.fldSvcMeiKg_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_02.CanGrow = False
        Me.fldSvcMeiKg_02.Height = 0.2708333!
        Me.fldSvcMeiKg_02.Left = 0.6346784!
        Me.fldSvcMeiKg_02.Name = "fldSvcMeiKg_02"
        Me.fldSvcMeiKg_02.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKg_02.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKg_02.Top = 0.6516241!
        Me.fldSvcMeiKg_02.Width = 1.46875!
        '
        'fldCntKg_02
        '
        Me.fldCntKg_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKg_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKg_02.CanGrow = False
        Me.fldCntKg_02.Height = 0.2708333!
        Me.fldCntKg_02.Left = 2.103429!
        Me.fldCntKg_02.MultiLine = False
        Me.fldCntKg_02.Name = "fldCntKg_02"
        Me.fldCntKg_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" &
            "ddle; ddo-char-set: 1"
        Me.fldCntKg_02.Text = "999"
        Me.fldCntKg_02.Top = 0.6516241!
        Me.fldCntKg_02.Width = 0.7395833!
        '
        'fldTanisuKg_02
        '
        Me.fldTanisuKg_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKg_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKg_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_02.CanGrow = False
        Me.fldTanisuKg_02.Height = 0.2708333!
        Me.fldTanisuKg_02.Left = 2.843012!
        Me.fldTanisuKg_02.MultiLine = False
        Me.fldTanisuKg_02.Name = "fldTanisuKg_02"
        Me.fldTanisuKg_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldTanisuKg_02.Text = "999,999,999"
        Me.fldTanisuKg_02.Top = 0.6516241!
        Me.fldTanisuKg_02.Width = 0.7395833!
        '
        'fldHiyouKg_02
        '
        Me.fldHiyouKg_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_02.CanGrow = False
        Me.fldHiyouKg_02.Height = 0.2708333!
        Me.fldHiyouKg_02.Left = 3.582596!
        Me.fldHiyouKg_02.MultiLine = False
        Me.fldHiyouKg_02.Name = "fldHiyouKg_02"
        Me.fldHiyouKg_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldHiyouKg_02.Text = "999,999,999"
        Me.fldHiyouKg_02.Top = 0.6516241!
        Me.fldHiyouKg_02.Width = 0.7395833!
        '
        'fldKigKyfRec_02
        '
        Me.fldKigKyfRec_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigKyfRec_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigKyfRec_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_02.CanGrow = False
        Me.fldKigKyfRec_02.Height = 0.2708333!
        Me.fldKigKyfRec_02.Left = 4.322179!
        Me.fldKigKyfRec_02.MultiLine = False
        Me.fldKigKyfRec_02.Name = "fldKigKyfRec_02"
        Me.fldKigKyfRec_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldKigKyfRec_02.Text = "999,999,999"
        Me.fldKigKyfRec_02.Top = 0.6516241!
        Me.fldKigKyfRec_02.Width = 0.7395833!
        '
        'fldKigTbtRec_02
        '
        Me.fldKigTbtRec_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigTbtRec_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigTbtRec_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_02.CanGrow = False
        Me.fldKigTbtRec_02.Height = 0.2708333!
        Me.fldKigTbtRec_02.Left = 5.061762!
        Me.fldKigTbtRec_02.MultiLine = False
        Me.fldKigTbtRec_02.Name = "fldKigTbtRec_02"
        Me.fldKigTbtRec_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldKigTbtRec_02.Text = "999,999,999"
        Me.fldKigTbtRec_02.Top = 0.6516241!
        Me.fldKigTbtRec_02.Width = 0.7395833!
        '
        'fldKigRyoFtn_02
        '
        Me.fldKigRyoFtn_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigRyoFtn_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigRyoFtn_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_02.CanGrow = False
        Me.fldKigRyoFtn_02.Height = 0.2708333!
        Me.fldKigRyoFtn_02.Left = 5.801346!
        Me.fldKigRyoFtn_02.MultiLine = False
        Me.fldKigRyoFtn_02.Name = "fldKigRyoFtn_02"
        Me.fldKigRyoFtn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldKigRyoFtn_02.Text = "999,999,999"
        Me.fldKigRyoFtn_02.Top = 0.6516241!
        Me.fldKigRyoFtn_02.Width = 0.7395833!
        '
        'fldKigJctJse_02
        '
        Me.fldKigJctJse_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_02.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKigJctJse_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_02.CanGrow = False
        Me.fldKigJctJse_02.Height = 0.2708333!
        Me.fldKigJctJse_02.Left = 6.540929!
        Me.fldKigJctJse_02.MultiLine = False
        Me.fldKigJctJse_02.Name = "fldKigJctJse_02"
        Me.fldKigJctJse_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldKigJctJse_02.Text = "9,999,999"
        Me.fldKigJctJse_02.Top = 0.6516241!
        Me.fldKigJctJse_02.Width = 0.6458333!
        '
        'fldSvcMeiKg_03
        '
        Me.fldSvcMeiKg_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_03.CanGrow = False
        Me.fldSvcMeiKg_03.Height = 0.2708333!
        Me.fldSvcMeiKg_03.Left = 0.6346784!
        Me.fldSvcMeiKg_03.Name = "fldSvcMeiKg_03"
        Me.fldSvcMeiKg_03.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKg_03.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKg_03.Top = 0.9224571!
        Me.fldSvcMeiKg_03.Width = 1.46875!
        '
        'fldCntKg_03
        '
        Me.fldCntKg_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKg_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKg_03.CanGrow = False
        Me.fldCntKg_03.Height = 0.2708333!
        Me.fldCntKg_03.Left = 2.103429!
        Me.fldCntKg_03.MultiLine = False
        Me.fldCntKg_03.Name = "fldCntKg_03"
        Me.fldCntKg_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" &
            "ddle; ddo-char-set: 1"
        Me.fldCntKg_03.Text = "999"
        Me.fldCntKg_03.Top = 0.9224571!
        Me.fldCntKg_03.Width = 0.7395833!
        '
        'fldTanisuKg_03
        '
        Me.fldTanisuKg_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKg_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKg_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_03.CanGrow = False
        Me.fldTanisuKg_03.Height = 0.2708333!
        Me.fldTanisuKg_03.Left = 2.843012!
        Me.fldTanisuKg_03.MultiLine = False
        Me.fldTanisuKg_03.Name = "fldTanisuKg_03"
        Me.fldTanisuKg_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldTanisuKg_03.Text = "999,999,999"
        Me.fldTanisuKg_03.Top = 0.9224571!
        Me.fldTanisuKg_03.Width = 0.7395833!
        '
        'fldHiyouKg_03
        '
        Me.fldHiyouKg_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_03.CanGrow = False
        Me.fldHiyouKg_03.Height = 0.2708333!
        Me.fldHiyouKg_03.Left = 3.582596!
        Me.fldHiyouKg_03.MultiLine = False
        Me.fldHiyouKg_03.Name = "fldHiyouKg_03"
        Me.fldHiyouKg_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldHiyouKg_03.Text = "999,999,999"
        Me.fldHiyouKg_03.Top = 0.9224571!
        Me.fldHiyouKg_03.Width = 0.7395833!
        '
        'fldKigKyfRec_03
        '
        Me.fldKigKyfRec_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigKyfRec_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigKyfRec_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_03.CanGrow = False
        Me.fldKigKyfRec_03.Height = 0.2708333!
        Me.fldKigKyfRec_03.Left = 4.322179!
        Me.fldKigKyfRec_03.MultiLine = False
        Me.fldKigKyfRec_03.Name = "fldKigKyfRec_03"
        Me.fldKigKyfRec_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldKigKyfRec_03.Text = "999,999,999"
        Me.fldKigKyfRec_03.Top = 0.9224571!
        Me.fldKigKyfRec_03.Width = 0.7395833!
        '
        'fldKigTbtRec_03
        '
        Me.fldKigTbtRec_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigTbtRec_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigTbtRec_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_03.CanGrow = False
        Me.fldKigTbtRec_03.Height = 0.2708333!
        Me.fldKigTbtRec_03.Left = 5.061762!
        Me.fldKigTbtRec_03.MultiLine = False
        Me.fldKigTbtRec_03.Name = "fldKigTbtRec_03"
        Me.fldKigTbtRec_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldKigTbtRec_03.Text = "999,999,999"
        Me.fldKigTbtRec_03.Top = 0.9224571!
        Me.fldKigTbtRec_03.Width = 0.7395833!
        '
        'fldKigRyoFtn_03
        '
        Me.fldKigRyoFtn_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigRyoFtn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigRyoFtn_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_03.CanGrow = False
        Me.fldKigRyoFtn_03.Height = 0.2708333!
        Me.fldKigRyoFtn_03.Left = 5.801346!
        Me.fldKigRyoFtn_03.MultiLine = False
        Me.fldKigRyoFtn_03.Name = "fldKigRyoFtn_03"
        Me.fldKigRyoFtn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldKigRyoFtn_03.Text = "999,999,999"
        Me.fldKigRyoFtn_03.Top = 0.9224571!
        Me.fldKigRyoFtn_03.Width = 0.7395833!
        '
        'fldKigJctJse_03
        '
        Me.fldKigJctJse_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_03.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKigJctJse_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigJctJse_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigJctJse_03.CanGrow = False
        Me.fldKigJctJse_03.Height = 0.2708333!
        Me.fldKigJctJse_03.Left = 6.540929!
        Me.fldKigJctJse_03.MultiLine = False
        Me.fldKigJctJse_03.Name = "fldKigJctJse_03"
        Me.fldKigJctJse_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldKigJctJse_03.Text = "9,999,999"
        Me.fldKigJctJse_03.Top = 0.9224571!
        Me.fldKigJctJse_03.Width = 0.6458333!
        '
        'fldSvcMeiKg_04
        '
        Me.fldSvcMeiKg_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiKg_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiKg_04.CanGrow = False
        Me.fldSvcMeiKg_04.Height = 0.2708333!
        Me.fldSvcMeiKg_04.Left = 0.6346784!
        Me.fldSvcMeiKg_04.Name = "fldSvcMeiKg_04"
        Me.fldSvcMeiKg_04.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiKg_04.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiKg_04.Top = 1.193291!
        Me.fldSvcMeiKg_04.Width = 1.46875!
        '
        'fldCntKg_04
        '
        Me.fldCntKg_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntKg_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntKg_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntKg_04.CanGrow = False
        Me.fldCntKg_04.Height = 0.2708333!
        Me.fldCntKg_04.Left = 2.103429!
        Me.fldCntKg_04.MultiLine = False
        Me.fldCntKg_04.Name = "fldCntKg_04"
        Me.fldCntKg_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: mi" &
            "ddle; ddo-char-set: 1"
        Me.fldCntKg_04.Text = "999"
        Me.fldCntKg_04.Top = 1.193291!
        Me.fldCntKg_04.Width = 0.7395833!
        '
        'fldTanisuKg_04
        '
        Me.fldTanisuKg_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKg_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuKg_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuKg_04.CanGrow = False
        Me.fldTanisuKg_04.Height = 0.2708333!
        Me.fldTanisuKg_04.Left = 2.843012!
        Me.fldTanisuKg_04.MultiLine = False
        Me.fldTanisuKg_04.Name = "fldTanisuKg_04"
        Me.fldTanisuKg_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldTanisuKg_04.Text = "999,999,999"
        Me.fldTanisuKg_04.Top = 1.193291!
        Me.fldTanisuKg_04.Width = 0.7395833!
        '
        'fldHiyouKg_04
        '
        Me.fldHiyouKg_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouKg_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouKg_04.CanGrow = False
        Me.fldHiyouKg_04.Height = 0.2708333!
        Me.fldHiyouKg_04.Left = 3.582596!
        Me.fldHiyouKg_04.MultiLine = False
        Me.fldHiyouKg_04.Name = "fldHiyouKg_04"
        Me.fldHiyouKg_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldHiyouKg_04.Text = "999,999,999"
        Me.fldHiyouKg_04.Top = 1.193291!
        Me.fldHiyouKg_04.Width = 0.7395833!
        '
        'fldKigKyfRec_04
        '
        Me.fldKigKyfRec_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigKyfRec_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigKyfRec_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigKyfRec_04.CanGrow = False
        Me.fldKigKyfRec_04.Height = 0.2708333!
        Me.fldKigKyfRec_04.Left = 4.322179!
        Me.fldKigKyfRec_04.MultiLine = False
        Me.fldKigKyfRec_04.Name = "fldKigKyfRec_04"
        Me.fldKigKyfRec_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldKigKyfRec_04.Text = "999,999,999"
        Me.fldKigKyfRec_04.Top = 1.193291!
        Me.fldKigKyfRec_04.Width = 0.7395833!
        '
        'fldKigTbtRec_04
        '
        Me.fldKigTbtRec_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigTbtRec_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigTbtRec_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigTbtRec_04.CanGrow = False
        Me.fldKigTbtRec_04.Height = 0.2708333!
        Me.fldKigTbtRec_04.Left = 5.061762!
        Me.fldKigTbtRec_04.MultiLine = False
        Me.fldKigTbtRec_04.Name = "fldKigTbtRec_04"
        Me.fldKigTbtRec_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: m" &
            "iddle; ddo-char-set: 1"
        Me.fldKigTbtRec_04.Text = "999,999,999"
        Me.fldKigTbtRec_04.Top = 1.193291!
        Me.fldKigTbtRec_04.Width = 0.7395833!
        '
        'fldKigRyoFtn_04
        '
        Me.fldKigRyoFtn_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigRyoFtn_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKigRyoFtn_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKigRyoFtn_04.CanGrow = False
    End Sub

End Class
