Partial Public Class AReportSJ131
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label123, Me.Label124, Me.fldSvcSyrCD01_01, Me.fldSvcSyrCD01_02, Me.fldSvcSyrMei01, Me.fldSvcSyrCD02_01, Me.fldSvcSyrCD02_02, Me.fldSvcSyrMei02, Me.Label126, Me.fldSvcNis01_01, Me.fldSvcNis01_02, Me.Label127, Me.fldSvcNis02_01, Me.fldSvcNis02_02, Me.Label128, Me.Label125, Me.Label131,
            Me.fldKyfTns01_01, Me.fldKyfTns01_02, Me.fldKyfTns01_03, Me.fldKyfTns01_04, Me.fldKyfTns01_05, Me.fldKyfTns01_06,
            Me.fldKyfTns02_01, Me.fldKyfTns02_02, Me.fldKyfTns02_03, Me.fldKyfTns02_04, Me.fldKyfTns02_05, Me.fldKyfTns02_06,
            Me.fldKyfTnsSum_01, Me.fldKyfTnsSum_02, Me.fldKyfTnsSum_03, Me.fldKyfTnsSum_04, Me.fldKyfTnsSum_05, Me.fldKyfTnsSum_06,
            Me.Label132, Me.fldTanTnk01_01, Me.fldTanTnk01_02, Me.fldTanTnk01_03, Me.fldTanTnk01_04,
            Me.Label133, Me.fldTanTnk02_01, Me.fldTanTnk02_02, Me.fldTanTnk02_03, Me.fldTanTnk02_04,
            Me.Label134, Me.Label137, Me.Line6, Me.Label138, Me.Line7, Me.Label139, Me.Line8, Me.Label140, Me.Line9, Me.Label141, Me.Line10, Me.Label142, Me.Line11,
            Me.Label143, Me.fldKyfRtu01_01, Me.fldKyfRtu01_02, Me.fldKyfRtu01_03,
            Me.Line12, Me.Line13, Me.Line14, Me.Line15, Me.Line16, Me.Line17,
            Me.Label150, Me.fldKyfRtu02_01, Me.fldKyfRtu02_02, Me.fldKyfRtu02_03,
            Me.Label151, Me.Label154,
            Me.fldHyoTtl01_01, Me.fldHyoTtl01_02, Me.fldHyoTtl01_03, Me.fldHyoTtl01_04, Me.fldHyoTtl01_05, Me.fldHyoTtl01_06,
            Me.fldHyoTtl02_01, Me.fldHyoTtl02_02, Me.fldHyoTtl02_03, Me.fldHyoTtl02_04, Me.fldHyoTtl02_05, Me.fldHyoTtl02_06,
            Me.Label155, Me.Label156,
            Me.fldKyfSky01_01, Me.fldKyfSky01_02, Me.fldKyfSky01_03, Me.fldKyfSky01_04, Me.fldKyfSky01_05, Me.fldKyfSky01_06,
            Me.fldKyfSky02_01, Me.fldKyfSky02_02, Me.fldKyfSky02_03, Me.fldKyfSky02_04, Me.fldKyfSky02_05, Me.fldKyfSky02_06,
            Me.Line18, Me.Line19, Me.Line20, Me.Line21, Me.Line22, Me.Line23,
            Me.Label163,
            Me.fldKyfRyoFtn01_01, Me.fldKyfRyoFtn01_02, Me.fldKyfRyoFtn01_03, Me.fldKyfRyoFtn01_04, Me.fldKyfRyoFtn01_05, Me.fldKyfRyoFtn01_06,
            Me.fldKyfRyoFtn02_01, Me.fldKyfRyoFtn02_02, Me.fldKyfRyoFtn02_03, Me.fldKyfRyoFtn02_04, Me.fldKyfRyoFtn02_05, Me.fldKyfRyoFtn02_06,
            Me.Line24, Me.Line25, Me.Line26, Me.Line27, Me.Line28, Me.Line29,
            Me.Label170,
            Me.fldJgnCyo01_01, Me.fldJgnCyo01_02, Me.fldJgnCyo01_03, Me.fldJgnCyo01_04, Me.fldJgnCyo01_05, Me.fldJgnCyo01_06,
            Me.fldJgnCyo02_01, Me.fldJgnCyo02_02, Me.fldJgnCyo02_03, Me.fldJgnCyo02_04, Me.fldJgnCyo02_05, Me.fldJgnCyo02_06,
            Me.Label173,
            Me.fldCyoRyoFtn01_01, Me.fldCyoRyoFtn01_02, Me.fldCyoRyoFtn01_03, Me.fldCyoRyoFtn01_04, Me.fldCyoRyoFtn01_05, Me.fldCyoRyoFtn01_06,
            Me.fldCyoRyoFtn02_01, Me.fldCyoRyoFtn02_02, Me.fldCyoRyoFtn02_03, Me.fldCyoRyoFtn02_04, Me.fldCyoRyoFtn02_05, Me.fldCyoRyoFtn02_06,
            Me.Label175,
            Me.fldJgkRyoFtn01_01, Me.fldJgkRyoFtn01_02, Me.fldJgkRyoFtn01_03, Me.fldJgkRyoFtn01_04, Me.fldJgkRyoFtn01_05, Me.fldJgkRyoFtn01_06,
            Me.fldJgkRyoFtn02_01, Me.fldJgkRyoFtn02_02, Me.fldJgkRyoFtn02_03, Me.fldJgkRyoFtn02_04, Me.fldJgkRyoFtn02_05, Me.fldJgkRyoFtn02_06,
            Me.Label186, Me.Label187, Me.Label188, Me.Label189,
            Me.fldNKJgyNo_01, Me.fldNKJgyNo_02, Me.fldNKJgyNo_03, Me.fldNKJgyNo_04, Me.fldNKJgyNo_05, Me.fldNKJgyNo_06, Me.fldNKJgyNo_07, Me.fldNKJgyNo_08, Me.fldNKJgyNo_09, Me.fldNKJgyNo_10,
            Me.Label190, Me.fldNKNissuu_01, Me.fldNKNissuu_02, Me.Label191, Me.Line30, Me.fldNKJgyMei,
            Me.Label144, Me.Label145, Me.Label146, Me.Label147, Me.Label148, Me.Label149,
            Me.fldHyoTtlSum_01, Me.fldHyoTtlSum_02, Me.fldHyoTtlSum_03, Me.fldHyoTtlSum_04, Me.fldHyoTtlSum_05, Me.fldHyoTtlSum_06,
            Me.Label157, Me.Label158, Me.Label159, Me.Label160, Me.Label161, Me.Label162,
            Me.Label164, Me.Label165, Me.Label166, Me.Label167, Me.Label168, Me.Label169,
            Me.fldJgnCyoSum_01, Me.fldJgnCyoSum_02, Me.fldJgnCyoSum_03, Me.fldJgnCyoSum_04, Me.fldJgnCyoSum_05, Me.fldJgnCyoSum_06,
            Me.fldCyoRyoFtnSum_01, Me.fldCyoRyoFtnSum_02, Me.fldCyoRyoFtnSum_03, Me.fldCyoRyoFtnSum_04, Me.fldCyoRyoFtnSum_05, Me.fldCyoRyoFtnSum_06,
            Me.fldJgkRyoFtnSum_01, Me.fldJgkRyoFtnSum_02, Me.fldJgkRyoFtnSum_03, Me.fldJgkRyoFtnSum_04, Me.fldJgkRyoFtnSum_05, Me.fldJgkRyoFtnSum_06,
            Me.Label193, Me.Label194,
            Me.fldDecRyoFtn01_01, Me.fldDecRyoFtn01_02, Me.fldDecRyoFtn01_03, Me.fldDecRyoFtn01_04, Me.fldDecRyoFtn01_05, Me.fldDecRyoFtn01_06,
            Me.fldDecRyoFtn02_01, Me.fldDecRyoFtn02_02, Me.fldDecRyoFtn02_03, Me.fldDecRyoFtn02_04, Me.fldDecRyoFtn02_05, Me.fldDecRyoFtn02_06,
            Me.fldDecRyoFtnSum_01, Me.fldDecRyoFtnSum_02, Me.fldDecRyoFtnSum_03, Me.fldDecRyoFtnSum_04, Me.fldDecRyoFtnSum_05, Me.fldDecRyoFtnSum_06,
            Me.Label176,
            Me.fldRcpKigKyf01_01, Me.fldRcpKigKyf01_02, Me.fldRcpKigKyf01_03, Me.fldRcpKigKyf01_04, Me.fldRcpKigKyf01_05, Me.fldRcpKigKyf01_06,
            Me.fldRcpKigKyf02_01, Me.fldRcpKigKyf02_02, Me.fldRcpKigKyf02_03, Me.fldRcpKigKyf02_04, Me.fldRcpKigKyf02_05, Me.fldRcpKigKyf02_06,
            Me.fldRcpKigKyfSum_01, Me.fldRcpKigKyfSum_02, Me.fldRcpKigKyfSum_03, Me.fldRcpKigKyfSum_04, Me.fldRcpKigKyfSum_05, Me.fldRcpKigKyfSum_06,
            Me.Label195,
            Me.fldRcpTkbTsh01_01, Me.fldRcpTkbTsh01_02, Me.fldRcpTkbTsh01_03, Me.fldRcpTkbTsh01_04, Me.fldRcpTkbTsh01_05, Me.fldRcpTkbTsh01_06,
            Me.fldRcpTkbTsh02_01, Me.fldRcpTkbTsh02_02, Me.fldRcpTkbTsh02_03, Me.fldRcpTkbTsh02_04, Me.fldRcpTkbTsh02_05, Me.fldRcpTkbTsh02_06,
            Me.fldRcpTkbTshSum_01, Me.fldRcpTkbTshSum_02, Me.fldRcpTkbTshSum_03, Me.fldRcpTkbTshSum_04, Me.fldRcpTkbTshSum_05, Me.fldRcpTkbTshSum_06,
            Me.Label177,
            Me.fldJctJosRcp01_01, Me.fldJctJosRcp01_02, Me.fldJctJosRcp01_03, Me.fldJctJosRcp01_04, Me.fldJctJosRcp01_05, Me.fldJctJosRcp01_06,
            Me.fldJctJosRcp02_01, Me.fldJctJosRcp02_02, Me.fldJctJosRcp02_03, Me.fldJctJosRcp02_04, Me.fldJctJosRcp02_05, Me.fldJctJosRcp02_06,
            Me.fldJctJosRcpSum_01, Me.fldJctJosRcpSum_02, Me.fldJctJosRcpSum_03, Me.fldJctJosRcpSum_04, Me.fldJctJosRcpSum_05, Me.fldJctJosRcpSum_06,
            Me.Label79, Me.fldSvcSybCD1_01, Me.fldSvcSybCD1_02, Me.Label80, Me.Label81, Me.fldYearS1_01, Me.fldYearS1_02, Me.Label82, Me.fldMonthS1_01, Me.fldMonthS1_02, Me.Label83, Me.fldDayS1_01, Me.fldDayS1_02,
            Me.Label84, Me.Label85, Me.Label86, Me.fldYearE1_01, Me.fldYearE1_02, Me.Label87, Me.fldMonthE1_01, Me.fldMonthE1_02, Me.Label88, Me.fldDayE1_01, Me.fldDayE1_02,
            Me.Label89, Me.Label90, Me.fldNyuin1_01, Me.fldNyuin1_02, Me.Label91, Me.fldGaihaku1_01, Me.fldGaihaku1_02,
            Me.fldSvcSybCD2_01, Me.fldSvcSybCD2_02, Me.Label92, Me.Label93, Me.fldYearS2_01, Me.fldYearS2_02, Me.Label94, Me.fldMonthS2_01, Me.fldMonthS2_02, Me.Label95, Me.fldDayS2_01, Me.fldDayS2_02,
            Me.Label96, Me.Label97, Me.Label98, Me.fldYearE2_01, Me.fldYearE2_02, Me.Label99, Me.fldMonthE2_01, Me.fldMonthE2_02, Me.Label100, Me.fldDayE2_01, Me.fldDayE2_02,
            Me.Label101, Me.Label102, Me.fldNyuin2_01, Me.fldNyuin2_02, Me.Label103, Me.fldGaihaku2_01, Me.fldGaihaku2_02,
            Me.Label116, Me.Label117, Me.Label118, Me.Label119, Me.Label120, Me.Label121, Me.Label122,
            Me.fldSvcNxMei01, Me.fldSvcCD01_01, Me.fldSvcCD01_02, Me.fldSvcCD01_03, Me.fldSvcCD01_04, Me.fldSvcCD01_05, Me.fldSvcCD01_06, Me.fldTns01_01, Me.fldTns01_02, Me.fldTns01_03, Me.fldTns01_04, Me.fldCnt01_01, Me.fldCnt01_02, Me.fldSvcTns01_01, Me.fldSvcTns01_02, Me.fldSvcTns01_03, Me.fldSvcTns01_04, Me.fldSvcTns01_05, Me.fldTekiyou01,
            Me.fldSvcNxMei02, Me.fldSvcCD02_01, Me.fldSvcCD02_02, Me.fldSvcCD02_03, Me.fldSvcCD02_04, Me.fldSvcCD02_05, Me.fldSvcCD02_06, Me.fldTns02_01, Me.fldTns02_02, Me.fldTns02_03, Me.fldTns02_04, Me.fldCnt02_01, Me.fldCnt02_02, Me.fldSvcTns02_01, Me.fldSvcTns02_02, Me.fldSvcTns02_03, Me.fldSvcTns02_04, Me.fldSvcTns02_05, Me.fldTekiyou02,
            Me.fldSvcNxMei03, Me.fldSvcCD03_01, Me.fldSvcCD03_02, Me.fldSvcCD03_03, Me.fldSvcCD03_04, Me.fldSvcCD03_05, Me.fldSvcCD03_06, Me.fldTns03_01, Me.fldTns03_02, Me.fldTns03_03, Me.fldTns03_04, Me.fldCnt03_01, Me.fldCnt03_02, Me.fldSvcTns03_01, Me.fldSvcTns03_02, Me.fldSvcTns03_03, Me.fldSvcTns03_04, Me.fldSvcTns03_05, Me.fldTekiyou03,
            Me.fldSvcNxMei04, Me.fldSvcCD04_01, Me.fldSvcCD04_02, Me.fldSvcCD04_03, Me.fldSvcCD04_04, Me.fldSvcCD04_05, Me.fldSvcCD04_06, Me.fldTns04_01, Me.fldTns04_02, Me.fldTns04_03, Me.fldTns04_04, Me.fldCnt04_01, Me.fldCnt04_02, Me.fldSvcTns04_01, Me.fldSvcTns04_02, Me.fldSvcTns04_03, Me.fldSvcTns04_04, Me.fldSvcTns04_05, Me.fldTekiyou04,
            Me.fldSvcNxMei05, Me.fldSvcCD05_01, Me.fldSvcCD05_02, Me.fldSvcCD05_03, Me.fldSvcCD05_04, Me.fldSvcCD05_05, Me.fldSvcCD05_06, Me.fldTns05_01, Me.fldTns05_02, Me.fldTns05_03, Me.fldTns05_04, Me.fldCnt05_01, Me.fldCnt05_02, Me.fldSvcTns05_01, Me.fldSvcTns05_02, Me.fldSvcTns05_03, Me.fldSvcTns05_04, Me.fldSvcTns05_05, Me.fldTekiyou05,
            Me.fldSvcNxMei06, Me.fldSvcCD06_01, Me.fldSvcCD06_02, Me.fldSvcCD06_03, Me.fldSvcCD06_04, Me.fldSvcCD06_05, Me.fldSvcCD06_06, Me.fldTns06_01, Me.fldTns06_02, Me.fldTns06_03, Me.fldTns06_04, Me.fldCnt06_01, Me.fldCnt06_02, Me.fldSvcTns06_01, Me.fldSvcTns06_02, Me.fldSvcTns06_03, Me.fldSvcTns06_04, Me.fldSvcTns06_05, Me.fldTekiyou06,
            Me.fldSvcNxMei07, Me.fldSvcCD07_01, Me.fldSvcCD07_02, Me.fldSvcCD07_03, Me.fldSvcCD07_04, Me.fldSvcCD07_05, Me.fldSvcCD07_06, Me.fldTns07_01, Me.fldTns07_02, Me.fldTns07_03, Me.fldTns07_04, Me.fldCnt07_01, Me.fldCnt07_02, Me.fldSvcTns07_01, Me.fldSvcTns07_02, Me.fldSvcTns07_03, Me.fldSvcTns07_04, Me.fldSvcTns07_05, Me.fldTekiyou07,
            Me.fldSvcNxMei08, Me.fldSvcCD08_01, Me.fldSvcCD08_02, Me.fldSvcCD08_03, Me.fldSvcCD08_04, Me.fldSvcCD08_05, Me.fldSvcCD08_06, Me.fldTns08_01, Me.fldTns08_02, Me.fldTns08_03, Me.fldTns08_04, Me.fldCnt08_01, Me.fldCnt08_02, Me.fldSvcTns08_01, Me.fldSvcTns08_02, Me.fldSvcTns08_03, Me.fldSvcTns08_04, Me.fldSvcTns08_05, Me.fldTekiyou08,
            Me.fldSvcNxMei09, Me.fldSvcCD09_01, Me.fldSvcCD09_02, Me.fldSvcCD09_03, Me.fldSvcCD09_04, Me.fldSvcCD09_05, Me.fldSvcCD09_06, Me.fldTns09_01, Me.fldTns09_02, Me.fldTns09_03, Me.fldTns09_04, Me.fldCnt09_01, Me.fldCnt09_02, Me.fldSvcTns09_01, Me.fldSvcTns09_02, Me.fldSvcTns09_03, Me.fldSvcTns09_04, Me.fldSvcTns09_05, Me.fldTekiyou09,
            Me.fldSvcNxMei10, Me.fldSvcCD10_01, Me.fldSvcCD10_02, Me.fldSvcCD10_03, Me.fldSvcCD10_04, Me.fldSvcCD10_05, Me.fldSvcCD10_06, Me.fldTns10_01, Me.fldTns10_02, Me.fldTns10_03, Me.fldTns10_04, Me.fldCnt10_01, Me.fldCnt10_02, Me.fldSvcTns10_01, Me.fldSvcTns10_02, Me.fldSvcTns10_03, Me.fldSvcTns10_04, Me.fldSvcTns10_05, Me.fldTekiyou10})
        Me.Detail.Height = 6.875!
        Me.Detail.Name = "Detail"
        '
        'Label123
        '
        Me.Label123.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label123.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label123.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label123.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label123.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label123.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label123.Height = 2.8125!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 0.2086614!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label123.Text = "請 求 額 集 計 欄"
        Me.Label123.Top = 3.604134!
        Me.Label123.Width = 0.1875!
        '
        'Label124
        '
        Me.Label124.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label124.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label124.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label124.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label124.Height = 0.1875!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 0.3961614!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label124.Text = "サービス種類コード"
        Me.Label124.Top = 3.604134!
        Me.Label124.Width = 1.052083!
        '
        'fldSvcSyrCD01_01
        '
        Me.fldSvcSyrCD01_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcSyrCD01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSyrCD01_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcSyrCD01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSyrCD01_01.CanGrow = False
        Me.fldSvcSyrCD01_01.Height = 0.1875!
        Me.fldSvcSyrCD01_01.Left = 1.448246!
        Me.fldSvcSyrCD01_01.MultiLine = False
        Me.fldSvcSyrCD01_01.Name = "fldSvcSyrCD01_01"
        Me.fldSvcSyrCD01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcSyrCD01_01.Text = Nothing
        Me.fldSvcSyrCD01_01.Top = 3.604134!
        Me.fldSvcSyrCD01_01.Width = 0.1770833!
        '
        'fldSvcSyrCD01_02
        '
        Me.fldSvcSyrCD01_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcSyrCD01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyrCD01_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcSyrCD01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSyrCD01_02.CanGrow = False
        Me.fldSvcSyrCD01_02.Height = 0.1875!
        Me.fldSvcSyrCD01_02.Left = 1.625328!
        Me.fldSvcSyrCD01_02.MultiLine = False
        Me.fldSvcSyrCD01_02.Name = "fldSvcSyrCD01_02"
        Me.fldSvcSyrCD01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcSyrCD01_02.Text = Nothing
        Me.fldSvcSyrCD01_02.Top = 3.604134!
        Me.fldSvcSyrCD01_02.Width = 0.1770833!
        '
        'fldSvcSyrMei01
        '
        Me.fldSvcSyrMei01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcSyrMei01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyrMei01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcSyrMei01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSyrMei01.CanGrow = False
        Me.fldSvcSyrMei01.Height = 0.1978347!
        Me.fldSvcSyrMei01.Left = 1.802411!
        Me.fldSvcSyrMei01.Name = "fldSvcSyrMei01"
        Me.fldSvcSyrMei01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcSyrMei01.Text = "１２３４５６１２３４５６"
        Me.fldSvcSyrMei01.Top = 3.604134!
        Me.fldSvcSyrMei01.Width = 0.7083333!
        '
        'fldSvcSyrCD02_01
        '
        Me.fldSvcSyrCD02_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcSyrCD02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSyrCD02_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcSyrCD02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSyrCD02_01.CanGrow = False
        Me.fldSvcSyrCD02_01.Height = 0.1875!
        Me.fldSvcSyrCD02_01.Left = 2.510746!
        Me.fldSvcSyrCD02_01.MultiLine = False
        Me.fldSvcSyrCD02_01.Name = "fldSvcSyrCD02_01"
        Me.fldSvcSyrCD02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcSyrCD02_01.Text = Nothing
        Me.fldSvcSyrCD02_01.Top = 3.604134!
        Me.fldSvcSyrCD02_01.Width = 0.1770833!
        '
        'fldSvcSyrCD02_02
        '
        Me.fldSvcSyrCD02_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcSyrCD02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyrCD02_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcSyrCD02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSyrCD02_02.CanGrow = False
        Me.fldSvcSyrCD02_02.Height = 0.1875!
        Me.fldSvcSyrCD02_02.Left = 2.687828!
        Me.fldSvcSyrCD02_02.MultiLine = False
        Me.fldSvcSyrCD02_02.Name = "fldSvcSyrCD02_02"
        Me.fldSvcSyrCD02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcSyrCD02_02.Text = Nothing
        Me.fldSvcSyrCD02_02.Top = 3.604134!
        Me.fldSvcSyrCD02_02.Width = 0.1770833!
        '
        'fldSvcSyrMei02
        '
        Me.fldSvcSyrMei02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcSyrMei02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSyrMei02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcSyrMei02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSyrMei02.CanGrow = False
        Me.fldSvcSyrMei02.Height = 0.1978347!
        Me.fldSvcSyrMei02.Left = 2.864912!
        Me.fldSvcSyrMei02.Name = "fldSvcSyrMei02"
        Me.fldSvcSyrMei02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcSyrMei02.Text = "１２３４５６１２３４５６"
        Me.fldSvcSyrMei02.Top = 3.604134!
        Me.fldSvcSyrMei02.Width = 0.7083333!
        '
        'Label126
        '
        Me.Label126.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label126.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label126.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label126.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label126.Height = 0.1875!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 0.3961614!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label126.Text = "サービス利用日数"
        Me.Label126.Top = 3.791634!
        Me.Label126.Width = 1.052083!
        '
        'fldSvcNis01_01
        '
        Me.fldSvcNis01_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcNis01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNis01_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcNis01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis01_01.CanGrow = False
        Me.fldSvcNis01_01.Height = 0.1875!
        Me.fldSvcNis01_01.Left = 1.448246!
        Me.fldSvcNis01_01.MultiLine = False
        Me.fldSvcNis01_01.Name = "fldSvcNis01_01"
        Me.fldSvcNis01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcNis01_01.Text = Nothing
        Me.fldSvcNis01_01.Top = 3.791634!
        Me.fldSvcNis01_01.Width = 0.1770833!
        '
        'fldSvcNis01_02
        '
        Me.fldSvcNis01_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcNis01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis01_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcNis01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis01_02.CanGrow = False
        Me.fldSvcNis01_02.Height = 0.1875!
        Me.fldSvcNis01_02.Left = 1.625328!
        Me.fldSvcNis01_02.MultiLine = False
        Me.fldSvcNis01_02.Name = "fldSvcNis01_02"
        Me.fldSvcNis01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcNis01_02.Text = Nothing
        Me.fldSvcNis01_02.Top = 3.791634!
        Me.fldSvcNis01_02.Width = 0.1770833!
        '
        'Label127
        '
        Me.Label127.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label127.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label127.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Height = 0.1875!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 1.802411!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; vertical-align: middle"
        Me.Label127.Text = " 日"
        Me.Label127.Top = 3.791634!
        Me.Label127.Width = 0.7083333!
        '
        'fldSvcNis02_01
        '
        Me.fldSvcNis02_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcNis02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNis02_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcNis02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis02_01.CanGrow = False
        Me.fldSvcNis02_01.Height = 0.1875!
        Me.fldSvcNis02_01.Left = 2.510746!
        Me.fldSvcNis02_01.MultiLine = False
        Me.fldSvcNis02_01.Name = "fldSvcNis02_01"
        Me.fldSvcNis02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcNis02_01.Text = Nothing
        Me.fldSvcNis02_01.Top = 3.791634!
        Me.fldSvcNis02_01.Width = 0.1770833!
        '
        'fldSvcNis02_02
        '
        Me.fldSvcNis02_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcNis02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis02_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldSvcNis02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNis02_02.CanGrow = False
        Me.fldSvcNis02_02.Height = 0.1875!
        Me.fldSvcNis02_02.Left = 2.687828!
        Me.fldSvcNis02_02.MultiLine = False
        Me.fldSvcNis02_02.Name = "fldSvcNis02_02"
        Me.fldSvcNis02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcNis02_02.Text = Nothing
        Me.fldSvcNis02_02.Top = 3.791634!
        Me.fldSvcNis02_02.Width = 0.1770833!
        '
        'Label128
        '
        Me.Label128.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label128.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label128.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label128.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label128.Height = 0.1875!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 2.864912!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; vertical-align: middle"
        Me.Label128.Text = " 日"
        Me.Label128.Top = 3.791634!
        Me.Label128.Width = 0.7083333!
        '
        'Label125
        '
        Me.Label125.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label125.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label125.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label125.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label125.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label125.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label125.Height = 0.375!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 3.573245!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label125.Text = "合計"
        Me.Label125.Top = 3.604134!
        Me.Label125.Width = 1.0625!
        '
        'Label131
        '
        Me.Label131.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label131.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label131.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label131.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label131.Height = 0.1875!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 0.3961614!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label131.Text = "給付単位数"
        Me.Label131.Top = 3.979134!
        Me.Label131.Width = 1.052083!
        '
        'fldKyfTns01_01
        '
        Me.fldKyfTns01_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfTns01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfTns01_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfTns01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_01.CanGrow = False
        Me.fldKyfTns01_01.Height = 0.1875!
        Me.fldKyfTns01_01.Left = 1.448246!
        Me.fldKyfTns01_01.MultiLine = False
        Me.fldKyfTns01_01.Name = "fldKyfTns01_01"
        Me.fldKyfTns01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns01_01.Text = Nothing
        Me.fldKyfTns01_01.Top = 3.979134!
        Me.fldKyfTns01_01.Width = 0.1875817!
        '
        'fldKyfTns01_02
        '
        Me.fldKyfTns01_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfTns01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfTns01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_02.CanGrow = False
        Me.fldKyfTns01_02.Height = 0.1875!
        Me.fldKyfTns01_02.Left = 1.625328!
        Me.fldKyfTns01_02.MultiLine = False
        Me.fldKyfTns01_02.Name = "fldKyfTns01_02"
        Me.fldKyfTns01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns01_02.Text = Nothing
        Me.fldKyfTns01_02.Top = 3.979134!
        Me.fldKyfTns01_02.Width = 0.1770833!
        '
        'fldKyfTns01_03
        '
        Me.fldKyfTns01_03.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfTns01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_03.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfTns01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_03.CanGrow = False
        Me.fldKyfTns01_03.Height = 0.1875!
        Me.fldKyfTns01_03.Left = 1.802411!
        Me.fldKyfTns01_03.MultiLine = False
        Me.fldKyfTns01_03.Name = "fldKyfTns01_03"
        Me.fldKyfTns01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns01_03.Text = Nothing
        Me.fldKyfTns01_03.Top = 3.979134!
        Me.fldKyfTns01_03.Width = 0.1770833!
        '
        'fldKyfTns01_04
        '
        Me.fldKyfTns01_04.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfTns01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_04.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfTns01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_04.CanGrow = False
        Me.fldKyfTns01_04.Height = 0.1875!
        Me.fldKyfTns01_04.Left = 1.979496!
        Me.fldKyfTns01_04.MultiLine = False
        Me.fldKyfTns01_04.Name = "fldKyfTns01_04"
        Me.fldKyfTns01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns01_04.Text = Nothing
        Me.fldKyfTns01_04.Top = 3.979134!
        Me.fldKyfTns01_04.Width = 0.1770833!
        '
        'fldKyfTns01_05
        '
        Me.fldKyfTns01_05.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfTns01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_05.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfTns01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_05.CanGrow = False
        Me.fldKyfTns01_05.Height = 0.1875!
        Me.fldKyfTns01_05.Left = 2.156578!
        Me.fldKyfTns01_05.MultiLine = False
        Me.fldKyfTns01_05.Name = "fldKyfTns01_05"
        Me.fldKyfTns01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns01_05.Text = Nothing
        Me.fldKyfTns01_05.Top = 3.979134!
        Me.fldKyfTns01_05.Width = 0.1770833!
        '
        'fldKyfTns01_06
        '
        Me.fldKyfTns01_06.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfTns01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_06.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfTns01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns01_06.CanGrow = False
        Me.fldKyfTns01_06.Height = 0.1875!
        Me.fldKyfTns01_06.Left = 2.333662!
        Me.fldKyfTns01_06.MultiLine = False
        Me.fldKyfTns01_06.Name = "fldKyfTns01_06"
        Me.fldKyfTns01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns01_06.Text = Nothing
        Me.fldKyfTns01_06.Top = 3.979134!
        Me.fldKyfTns01_06.Width = 0.1770833!
        '
        'fldKyfTns02_01
        '
        Me.fldKyfTns02_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfTns02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfTns02_01.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfTns02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns02_01.CanGrow = False
        Me.fldKyfTns02_01.Height = 0.1875!
        Me.fldKyfTns02_01.Left = 2.510746!
        Me.fldKyfTns02_01.MultiLine = False
        Me.fldKyfTns02_01.Name = "fldKyfTns02_01"
        Me.fldKyfTns02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns02_01.Text = Nothing
        Me.fldKyfTns02_01.Top = 3.979134!
        Me.fldKyfTns02_01.Width = 0.1876803!
        '
        'fldKyfTns02_02
        '
        Me.fldKyfTns02_02.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfTns02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns02_02.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfTns02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns02_02.CanGrow = False
        Me.fldKyfTns02_02.Height = 0.1875!
        Me.fldKyfTns02_02.Left = 2.687828!
        Me.fldKyfTns02_02.MultiLine = False
        Me.fldKyfTns02_02.Name = "fldKyfTns02_02"
        Me.fldKyfTns02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns02_02.Text = Nothing
        Me.fldKyfTns02_02.Top = 3.979134!
        Me.fldKyfTns02_02.Width = 0.1770833!
        '
        'fldKyfTns02_03
        '
        Me.fldKyfTns02_03.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfTns02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns02_03.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfTns02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns02_03.CanGrow = False
        Me.fldKyfTns02_03.Height = 0.1875!
        Me.fldKyfTns02_03.Left = 2.864912!
        Me.fldKyfTns02_03.MultiLine = False
        Me.fldKyfTns02_03.Name = "fldKyfTns02_03"
        Me.fldKyfTns02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns02_03.Text = Nothing
        Me.fldKyfTns02_03.Top = 3.979134!
        Me.fldKyfTns02_03.Width = 0.1770833!
        '
        'fldKyfTns02_04
        '
        Me.fldKyfTns02_04.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfTns02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns02_04.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfTns02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns02_04.CanGrow = False
        Me.fldKyfTns02_04.Height = 0.1875!
        Me.fldKyfTns02_04.Left = 3.041995!
        Me.fldKyfTns02_04.MultiLine = False
        Me.fldKyfTns02_04.Name = "fldKyfTns02_04"
        Me.fldKyfTns02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns02_04.Text = Nothing
        Me.fldKyfTns02_04.Top = 3.979134!
        Me.fldKyfTns02_04.Width = 0.1770833!
        '
        'fldKyfTns02_05
        '
        Me.fldKyfTns02_05.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfTns02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns02_05.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfTns02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns02_05.CanGrow = False
        Me.fldKyfTns02_05.Height = 0.1875!
        Me.fldKyfTns02_05.Left = 3.219078!
        Me.fldKyfTns02_05.MultiLine = False
        Me.fldKyfTns02_05.Name = "fldKyfTns02_05"
        Me.fldKyfTns02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns02_05.Text = Nothing
        Me.fldKyfTns02_05.Top = 3.979134!
        Me.fldKyfTns02_05.Width = 0.1770833!
        '
        'fldKyfTns02_06
        '
        Me.fldKyfTns02_06.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfTns02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns02_06.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfTns02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns02_06.CanGrow = False
        Me.fldKyfTns02_06.Height = 0.1875!
        Me.fldKyfTns02_06.Left = 3.396162!
        Me.fldKyfTns02_06.MultiLine = False
        Me.fldKyfTns02_06.Name = "fldKyfTns02_06"
        Me.fldKyfTns02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns02_06.Text = Nothing
        Me.fldKyfTns02_06.Top = 3.979134!
        Me.fldKyfTns02_06.Width = 0.1770833!
        '
        'fldKyfTnsSum_01
        '
        Me.fldKyfTnsSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.fldKyfTnsSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
    End Sub

#End Region
End Class
