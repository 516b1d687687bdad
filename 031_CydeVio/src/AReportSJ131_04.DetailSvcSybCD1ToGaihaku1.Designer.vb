Partial Public Class AReportSJ131_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。  
    'コード エディタを使用して変更しないでください。
#Region "ActiveReports Designer 生成コード"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label79, Me.fldSvcSybCD1_01, Me.fldSvcSybCD1_02, Me.Label80, Me.Label81, Me.fldYearS1_01, Me.fldYearS1_02, Me.Label82, Me.fldMonthS1_01, Me.fldMonthS1_02, Me.Label83, Me.fldDayS1_01, Me.fldDayS1_02, Me.Label84, Me.Label85, Me.Label86, Me.fldYearE1_01, Me.fldYearE1_02, Me.Label87, Me.fldMonthE1_01, Me.fldMonthE1_02, Me.Label88, Me.fldDayE1_01, Me.fldDayE1_02, Me.Label89, Me.Label90, Me.fldNyuin1_01, Me.fldNyuin1_02, Me.Label91, Me.fldGaihaku1_01, Me.fldGaihaku1_02, Me.fldSvcSybCD2_01, Me.fldSvcSybCD2_02, Me.Label92, Me.Label93, Me.fldYearS2_01, Me.fldYearS2_02, Me.Label94, Me.fldMonthS2_01, Me.fldMonthS2_02, Me.Label95, Me.fldDayS2_01, Me.fldDayS2_02, Me.Label96, Me.Label97, Me.Label98, Me.fldYearE2_01, Me.fldYearE2_02, Me.Label99, Me.fldMonthE2_01, Me.fldMonthE2_02, Me.Label100, Me.fldDayE2_01, Me.fldDayE2_02, Me.Label101, Me.Label102, Me.fldNyuin2_01, Me.fldNyuin2_02, Me.Label103, Me.fldGaihaku2_01, Me.fldGaihaku2_02, Me.Label116, Me.Label117, Me.Label118, Me.Label119, Me.Label120, Me.Label121, Me.Label122, Me.fldSvcNxMei01, Me.fldSvcCD01_01, Me.fldSvcCD01_02, Me.fldSvcCD01_03, Me.fldSvcCD01_04, Me.fldSvcCD01_05, Me.fldSvcCD01_06, Me.fldTns01_01, Me.fldTns01_02, Me.fldTns01_03, Me.fldTns01_04, Me.fldCnt01_01, Me.fldCnt01_02, Me.fldSvcTns01_01, Me.fldSvcTns01_02, Me.fldSvcTns01_03, Me.fldSvcTns01_04, Me.fldSvcTns01_05, Me.fldTekiyou01, Me.fldSvcNxMei02, Me.fldSvcCD02_01, Me.fldSvcCD02_02, Me.fldSvcCD02_03, Me.fldSvcCD02_04, Me.fldSvcCD02_05, Me.fldSvcCD02_06, Me.fldTns02_01, Me.fldTns02_02, Me.fldTns02_03, Me.fldTns02_04, Me.fldCnt02_01, Me.fldCnt02_02, Me.fldSvcTns02_01, Me.fldSvcTns02_02, Me.fldSvcTns02_03, Me.fldSvcTns02_04, Me.fldSvcTns02_05, Me.fldTekiyou02, Me.fldSvcNxMei03, Me.fldSvcCD03_01, Me.fldSvcCD03_02, Me.fldSvcCD03_03, Me.fldSvcCD03_04, Me.fldSvcCD03_05, Me.fldSvcCD03_06, Me.fldTns03_01, Me.fldTns03_02, Me.fldTns03_03, Me.fldTns03_04, Me.fldCnt03_01, Me.fldCnt03_02, Me.fldSvcTns03_01, Me.fldSvcTns03_02, Me.fldSvcTns03_03, Me.fldSvcTns03_04, Me.fldSvcTns03_05, Me.fldTekiyou03, Me.fldSvcNxMei04, Me.fldSvcCD04_01, Me.fldSvcCD04_02, Me.fldSvcCD04_03, Me.fldSvcCD04_04, Me.fldSvcCD04_05, Me.fldSvcCD04_06, Me.fldTns04_01, Me.fldTns04_02, Me.fldTns04_03, Me.fldTns04_04, Me.fldCnt04_01, Me.fldCnt04_02, Me.fldSvcTns04_01, Me.fldSvcTns04_02, Me.fldSvcTns04_03, Me.fldSvcTns04_04, Me.fldSvcTns04_05, Me.fldTekiyou04, Me.fldSvcNxMei05, Me.fldSvcCD05_01, Me.fldSvcCD05_02, Me.fldSvcCD05_03, Me.fldSvcCD05_04, Me.fldSvcCD05_05, Me.fldSvcCD05_06, Me.fldTns05_01, Me.fldTns05_02, Me.fldTns05_03, Me.fldTns05_04, Me.fldCnt05_01, Me.fldCnt05_02, Me.fldSvcTns05_01, Me.fldSvcTns05_02, Me.fldSvcTns05_03, Me.fldSvcTns05_04, Me.fldSvcTns05_05, Me.fldTekiyou05, Me.fldSvcNxMei06, Me.fldSvcCD06_01, Me.fldSvcCD06_02, Me.fldSvcCD06_03, Me.fldSvcCD06_04, Me.fldSvcCD06_05, Me.fldSvcCD06_06, Me.fldTns06_01, Me.fldTns06_02, Me.fldTns06_03, Me.fldTns06_04, Me.fldCnt06_01, Me.fldCnt06_02, Me.fldSvcTns06_01, Me.fldSvcTns06_02, Me.fldSvcTns06_03, Me.fldSvcTns06_04, Me.fldSvcTns06_05, Me.fldTekiyou06, Me.fldSvcNxMei07, Me.fldSvcCD07_01, Me.fldSvcCD07_02, Me.fldSvcCD07_03, Me.fldSvcCD07_04, Me.fldSvcCD07_05, Me.fldSvcCD07_06, Me.fldTns07_01, Me.fldTns07_02, Me.fldTns07_03, Me.fldTns07_04, Me.fldCnt07_01, Me.fldCnt07_02, Me.fldSvcTns07_01, Me.fldSvcTns07_02, Me.fldSvcTns07_03, Me.fldSvcTns07_04, Me.fldSvcTns07_05, Me.fldTekiyou07, Me.fldSvcNxMei08, Me.fldSvcCD08_01, Me.fldSvcCD08_02, Me.fldSvcCD08_03, Me.fldSvcCD08_04, Me.fldSvcCD08_05, Me.fldSvcCD08_06, Me.fldTns08_01, Me.fldTns08_02, Me.fldTns08_03, Me.fldTns08_04, Me.fldCnt08_01, Me.fldCnt08_02, Me.fldSvcTns08_01, Me.fldSvcTns08_02, Me.fldSvcTns08_03, Me.fldSvcTns08_04, Me.fldSvcTns08_05, Me.fldTekiyou08, Me.fldSvcNxMei09, Me.fldSvcCD09_01, Me.fldSvcCD09_02, Me.fldSvcCD09_03, Me.fldSvcCD09_04, Me.fldSvcCD09_05, Me.fldSvcCD09_06, Me.fldTns09_01, Me.fldTns09_02, Me.fldTns09_03, Me.fldTns09_04, Me.fldCnt09_01, Me.fldCnt09_02, Me.fldSvcTns09_01, Me.fldSvcTns09_02, Me.fldSvcTns09_03, Me.fldSvcTns09_04, Me.fldSvcTns09_05, Me.fldTekiyou09, Me.fldSvcNxMei10, Me.fldSvcCD10_01, Me.fldSvcCD10_02, Me.fldSvcCD10_03, Me.fldSvcCD10_04, Me.fldSvcCD10_05, Me.fldSvcCD10_06, Me.fldTns10_01, Me.fldTns10_02, Me.fldTns10_03, Me.fldTns10_04, Me.fldCnt10_01, Me.fldCnt10_02, Me.fldSvcTns10_01, Me.fldSvcTns10_02, Me.fldSvcTns10_03, Me.fldSvcTns10_04, Me.fldSvcTns10_05, Me.fldTekiyou10, Me.Label123, Me.Label124, Me.fldSvcSyrCD01_01, Me.fldSvcSyrCD01_02, Me.fldSvcSyrMei01, Me.fldSvcSyrCD02_01, Me.fldSvcSyrCD02_02, Me.fldSvcSyrMei02, Me.Label126, Me.fldSvcNis01_01, Me.fldSvcNis01_02, Me.Label127, Me.fldSvcNis02_01, Me.fldSvcNis02_02, Me.Label128, Me.Label125, Me.Label131, Me.fldKyfTns01_01, Me.fldKyfTns01_02, Me.fldKyfTns01_03, Me.fldKyfTns01_04, Me.fldKyfTns01_05, Me.fldKyfTns01_06, Me.fldKyfTns02_01, Me.fldKyfTns02_02, Me.fldKyfTns02_03, Me.fldKyfTns02_04, Me.fldKyfTns02_05, Me.fldKyfTns02_06, Me.fldKyfTnsSum_01, Me.fldKyfTnsSum_02, Me.fldKyfTnsSum_03, Me.fldKyfTnsSum_04, Me.fldKyfTnsSum_05, Me.fldKyfTnsSum_06, Me.Label132, Me.fldTanTnk01_01, Me.fldTanTnk01_02, Me.fldTanTnk01_03, Me.fldTanTnk01_04, Me.Label133, Me.fldTanTnk02_01, Me.fldTanTnk02_02, Me.fldTanTnk02_03, Me.fldTanTnk02_04, Me.Label134, Me.Label137, Me.Line6, Me.Label138, Me.Line7, Me.Label139, Me.Line8, Me.Label140, Me.Line9, Me.Label141, Me.Line10, Me.Label142, Me.Line11, Me.Label154, Me.fldHyoTtl01_01, Me.fldHyoTtl01_02, Me.fldHyoTtl01_03, Me.fldHyoTtl01_04, Me.fldHyoTtl01_05, Me.fldHyoTtl01_06, Me.fldHyoTtl02_01, Me.fldHyoTtl02_02, Me.fldHyoTtl02_03, Me.fldHyoTtl02_04, Me.fldHyoTtl02_05, Me.fldHyoTtl02_06, Me.Label155, Me.fldKyfSky01_01, Me.fldKyfSky01_02, Me.fldKyfSky01_03, Me.fldKyfSky01_04, Me.fldKyfSky01_05, Me.fldKyfSky01_06, Me.fldKyfSky02_01, Me.fldKyfSky02_02, Me.fldKyfSky02_03, Me.fldKyfSky02_04, Me.fldKyfSky02_05, Me.fldKyfSky02_06, Me.Line18, Me.Line19, Me.Line20, Me.Line21, Me.Line22, Me.Line23, Me.Line24, Me.Line25, Me.Line26, Me.Line27, Me.Line28, Me.Line29, Me.Label186, Me.Label187, Me.Label188, Me.Label189, Me.fldNKJgyNo_01, Me.fldNKJgyNo_02, Me.fldNKJgyNo_03, Me.fldNKJgyNo_04, Me.fldNKJgyNo_05, Me.fldNKJgyNo_06, Me.fldNKJgyNo_07, Me.fldNKJgyNo_08, Me.fldNKJgyNo_09, Me.fldNKJgyNo_10, Me.Label190, Me.fldNKNissuu_01, Me.fldNKNissuu_02, Me.Label191, Me.Line30, Me.fldNKJgyMei, Me.fldHyoTtlSum_01, Me.fldHyoTtlSum_02, Me.fldHyoTtlSum_03, Me.fldHyoTtlSum_04, Me.fldHyoTtlSum_05, Me.fldHyoTtlSum_06, Me.Label157, Me.Label158, Me.Label159, Me.Label160, Me.Label161, Me.Label162, Me.Label1, Me.Label2, Me.fldTkfScySky_01, Me.fldTkfScySky_02, Me.fldTkfScySky_03, Me.fldTkfScySky_04, Me.fldTkfScySky_05, Me.Label3, Me.fldTkfSgk_01, Me.fldTkfSgk_02, Me.fldTkfSgk_03, Me.fldTkfSgk_04, Me.fldTkfSgk_05, Me.Label4, Me.fldKyfRyoFtn01_01, Me.fldKyfRyoFtn01_02, Me.fldKyfRyoFtn01_03, Me.fldKyfRyoFtn01_04, Me.fldKyfRyoFtn01_05, Me.fldKyfRyoFtn01_06, Me.fldKyfRyoFtn02_01, Me.fldKyfRyoFtn02_02, Me.fldKyfRyoFtn02_03, Me.fldKyfRyoFtn02_04, Me.fldKyfRyoFtn02_05, Me.fldKyfRyoFtn02_06, Me.Label164, Me.Label165, Me.Label166, Me.Label167, Me.Label168, Me.Label169, Me.Label170, Me.fldJgnCyo01_01, Me.fldJgnCyo01_02, Me.fldJgnCyo01_03, Me.fldJgnCyo01_04, Me.fldJgnCyo01_05, Me.fldJgnCyo01_06, Me.fldJgnCyo02_01, Me.fldJgnCyo02_02, Me.fldJgnCyo02_03, Me.fldJgnCyo02_04, Me.fldJgnCyo02_05, Me.fldJgnCyo02_06, Me.fldJgnCyoSum_01, Me.fldJgnCyoSum_02, Me.fldJgnCyoSum_03, Me.fldJgnCyoSum_04, Me.fldJgnCyoSum_05, Me.fldJgnCyoSum_06, Me.Label173, Me.fldCyoRyoFtn01_01, Me.fldCyoRyoFtn01_02, Me.fldCyoRyoFtn01_03, Me.fldCyoRyoFtn01_04, Me.fldCyoRyoFtn01_05, Me.fldCyoRyoFtn01_06, Me.fldCyoRyoFtn02_01, Me.fldCyoRyoFtn02_02, Me.fldCyoRyoFtn02_03, Me.fldCyoRyoFtn02_04, Me.fldCyoRyoFtn02_05, Me.fldCyoRyoFtn02_06, Me.Label175, Me.fldJgkRyoFtn01_01, Me.fldJgkRyoFtn01_02, Me.fldJgkRyoFtn01_03, Me.fldJgkRyoFtn01_04, Me.fldJgkRyoFtn01_05, Me.fldJgkRyoFtn01_06, Me.fldJgkRyoFtn02_01, Me.fldJgkRyoFtn02_02, Me.fldJgkRyoFtn02_03, Me.fldJgkRyoFtn02_04, Me.fldJgkRyoFtn02_05, Me.fldJgkRyoFtn02_06, Me.fldCyoRyoFtnSum_01, Me.fldCyoRyoFtnSum_02, Me.fldCyoRyoFtnSum_03, Me.fldCyoRyoFtnSum_04, Me.fldCyoRyoFtnSum_05, Me.fldCyoRyoFtnSum_06, Me.fldJgkRyoFtnSum_01, Me.fldJgkRyoFtnSum_02, Me.fldJgkRyoFtnSum_03, Me.fldJgkRyoFtnSum_04, Me.fldJgkRyoFtnSum_05, Me.fldJgkRyoFtnSum_06, Me.Label193, Me.Label194, Me.fldDecRyoFtn01_01, Me.fldDecRyoFtn01_02, Me.fldDecRyoFtn01_03, Me.fldDecRyoFtn01_04, Me.fldDecRyoFtn01_05, Me.fldDecRyoFtn01_06, Me.fldDecRyoFtn02_01, Me.fldDecRyoFtn02_02, Me.fldDecRyoFtn02_03, Me.fldDecRyoFtn02_04, Me.fldDecRyoFtn02_05, Me.fldDecRyoFtn02_06, Me.fldDecRyoFtnSum_01, Me.fldDecRyoFtnSum_02, Me.fldDecRyoFtnSum_03, Me.fldDecRyoFtnSum_04, Me.fldDecRyoFtnSum_05, Me.fldDecRyoFtnSum_06, Me.Label176, Me.fldRcpKigKyf01_01, Me.fldRcpKigKyf01_02, Me.fldRcpKigKyf01_03, Me.fldRcpKigKyf01_04, Me.fldRcpKigKyf01_05, Me.fldRcpKigKyf01_06, Me.fldRcpKigKyf02_01, Me.fldRcpKigKyf02_02, Me.fldRcpKigKyf02_03, Me.fldRcpKigKyf02_04, Me.fldRcpKigKyf02_05, Me.fldRcpKigKyf02_06, Me.fldRcpKigKyfSum_01, Me.fldRcpKigKyfSum_02, Me.fldRcpKigKyfSum_03, Me.fldRcpKigKyfSum_04, Me.fldRcpKigKyfSum_05, Me.fldRcpKigKyfSum_06, Me.Label177, Me.fldJctJosRcp01_01, Me.fldJctJosRcp01_02, Me.fldJctJosRcp01_03, Me.fldJctJosRcp01_04, Me.fldJctJosRcp01_05, Me.fldJctJosRcp01_06, Me.fldJctJosRcp02_01, Me.fldJctJosRcp02_02, Me.fldJctJosRcp02_03, Me.fldJctJosRcp02_04, Me.fldJctJosRcp02_05, Me.fldJctJosRcp02_06, Me.fldJctJosRcpSum_01, Me.fldJctJosRcpSum_02, Me.fldJctJosRcpSum_03, Me.fldJctJosRcpSum_04, Me.fldJctJosRcpSum_05, Me.fldJctJosRcpSum_06})
        Me.Detail.Height = 6.750002!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        'Label79
        Me.Label79.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label79.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label79.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label79.Height = 0.4166667!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 0.2094488!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label79.Text = "サービス 種別"
        Me.Label79.Top = 0.08385827!
        Me.Label79.Width = 0.4479167!
        'fldSvcSybCD1_01
        Me.fldSvcSybCD1_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSybCD1_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSybCD1_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSybCD1_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSybCD1_01.CanGrow = False
        Me.fldSvcSybCD1_01.Height = 0.2083333!
        Me.fldSvcSybCD1_01.Left = 0.6573655!
        Me.fldSvcSybCD1_01.MultiLine = False
        Me.fldSvcSybCD1_01.Name = "fldSvcSybCD1_01"
        Me.fldSvcSybCD1_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcSybCD1_01.Text = Nothing
        Me.fldSvcSybCD1_01.Top = 0.08385827!
        Me.fldSvcSybCD1_01.Width = 0.1770833!
        'fldSvcSybCD1_02
        Me.fldSvcSybCD1_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSybCD1_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSybCD1_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSybCD1_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSybCD1_02.CanGrow = False
        Me.fldSvcSybCD1_02.Height = 0.2083333!
        Me.fldSvcSybCD1_02.Left = 0.8344489!
        Me.fldSvcSybCD1_02.MultiLine = False
        Me.fldSvcSybCD1_02.Name = "fldSvcSybCD1_02"
        Me.fldSvcSybCD1_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcSybCD1_02.Text = Nothing
        Me.fldSvcSybCD1_02.Top = 0.08385827!
        Me.fldSvcSybCD1_02.Width = 0.1770833!
        'Label80
        Me.Label80.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label80.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label80.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label80.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label80.Height = 0.2083333!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 1.011532!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 4pt; text-align: center; vertical-align: middle"
        Me.Label80.Text = "開始年月日"
        Me.Label80.Top = 0.08385827!
        Me.Label80.Width = 0.3333333!
        'Label81
        Me.Label81.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label81.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label81.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label81.Height = 0.2083333!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 1.344865!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label81.Text = "平成"
        Me.Label81.Top = 0.08385827!
        Me.Label81.Width = 0.2604167!
        'fldYearS1_01
        Me.fldYearS1_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearS1_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYearS1_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearS1_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearS1_01.CanGrow = False
        Me.fldYearS1_01.Height = 0.2083333!
        Me.fldYearS1_01.Left = 1.605282!
        Me.fldYearS1_01.MultiLine = False
        Me.fldYearS1_01.Name = "fldYearS1_01"
        Me.fldYearS1_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldYearS1_01.Text = Nothing
        Me.fldYearS1_01.Top = 0.08385827!
        Me.fldYearS1_01.Width = 0.1770833!
        'fldYearS1_02
        Me.fldYearS1_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearS1_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYearS1_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearS1_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearS1_02.CanGrow = False
        Me.fldYearS1_02.Height = 0.2083333!
        Me.fldYearS1_02.Left = 1.782365!
        Me.fldYearS1_02.MultiLine = False
        Me.fldYearS1_02.Name = "fldYearS1_02"
        Me.fldYearS1_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldYearS1_02.Text = Nothing
        Me.fldYearS1_02.Top = 0.08385827!
        Me.fldYearS1_02.Width = 0.1770833!
        'Label82
        Me.Label82.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label82.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label82.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label82.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label82.Height = 0.2083333!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 1.959448!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label82.Text = "年"
        Me.Label82.Top = 0.08385827!
        Me.Label82.Width = 0.1770833!
        'fldMonthS1_01
        Me.fldMonthS1_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthS1_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonthS1_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthS1_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonthS1_01.CanGrow = False
        Me.fldMonthS1_01.Height = 0.2083333!
        Me.fldMonthS1_01.Left = 2.136532!
        Me.fldMonthS1_01.MultiLine = False
        Me.fldMonthS1_01.Name = "fldMonthS1_01"
        Me.fldMonthS1_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldMonthS1_01.Text = Nothing
        Me.fldMonthS1_01.Top = 0.08385827!
        Me.fldMonthS1_01.Width = 0.1770833!
        'fldMonthS1_02
        Me.fldMonthS1_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthS1_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonthS1_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthS1_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonthS1_02.CanGrow = False
        Me.fldMonthS1_02.Height = 0.2083333!
        Me.fldMonthS1_02.Left = 2.313615!
        Me.fldMonthS1_02.MultiLine = False
        Me.fldMonthS1_02.Name = "fldMonthS1_02"
        Me.fldMonthS1_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldMonthS1_02.Text = Nothing
        Me.fldMonthS1_02.Top = 0.08385827!
        Me.fldMonthS1_02.Width = 0.1770833!
        'Label83
        Me.Label83.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label83.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label83.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label83.Height = 0.2083333!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 2.490698!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label83.Text = "月"
        Me.Label83.Top = 0.08385827!
        Me.Label83.Width = 0.1770833!
        'fldDayS1_01
        Me.fldDayS1_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayS1_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDayS1_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayS1_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayS1_01.CanGrow = False
        Me.fldDayS1_01.Height = 0.2083333!
        Me.fldDayS1_01.Left = 2.667782!
        Me.fldDayS1_01.MultiLine = False
        Me.fldDayS1_01.Name = "fldDayS1_01"
        Me.fldDayS1_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldDayS1_01.Text = Nothing
        Me.fldDayS1_01.Top = 0.08385827!
        Me.fldDayS1_01.Width = 0.1770833!
        'fldDayS1_02
        Me.fldDayS1_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayS1_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDayS1_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayS1_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayS1_02.CanGrow = False
        Me.fldDayS1_02.Height = 0.2083333!
        Me.fldDayS1_02.Left = 2.844865!
        Me.fldDayS1_02.MultiLine = False
        Me.fldDayS1_02.Name = "fldDayS1_02"
        Me.fldDayS1_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldDayS1_02.Text = Nothing
        Me.fldDayS1_02.Top = 0.08385827!
        Me.fldDayS1_02.Width = 0.1770833!
        'Label84
        Me.Label84.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label84.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label84.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label84.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label84.Height = 0.2083333!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 3.021948!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label84.Text = "日"
        Me.Label84.Top = 0.08385827!
        Me.Label84.Width = 0.1770833!
        'Label85
        Me.Label85.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label85.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label85.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label85.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label85.Height = 0.2083333!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 3.199032!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 4pt; text-align: center; vertical-align: middle"
        Me.Label85.Text = "終了年月日"
        Me.Label85.Top = 0.08385827!
        Me.Label85.Width = 0.3333333!
        'Label86
        Me.Label86.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label86.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label86.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label86.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label86.Height = 0.2083333!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 3.532365!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label86.Text = "平成"
        Me.Label86.Top = 0.08385827!
        Me.Label86.Width = 0.2604167!
        'fldYearE1_01
        Me.fldYearE1_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearE1_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYearE1_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearE1_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearE1_01.CanGrow = False
        Me.fldYearE1_01.Height = 0.2083333!
        Me.fldYearE1_01.Left = 3.792782!
        Me.fldYearE1_01.MultiLine = False
        Me.fldYearE1_01.Name = "fldYearE1_01"
        Me.fldYearE1_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldYearE1_01.Text = Nothing
        Me.fldYearE1_01.Top = 0.08385827!
        Me.fldYearE1_01.Width = 0.1770833!
        'fldYearE1_02
        Me.fldYearE1_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearE1_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYearE1_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearE1_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearE1_02.CanGrow = False
        Me.fldYearE1_02.Height = 0.2083333!
        Me.fldYearE1_02.Left = 3.969865!
        Me.fldYearE1_02.MultiLine = False
        Me.fldYearE1_02.Name = "fldYearE1_02"
        Me.fldYearE1_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldYearE1_02.Text = Nothing
        Me.fldYearE1_02.Top = 0.08385827!
        Me.fldYearE1_02.Width = 0.1770833!
        'Label87
        Me.Label87.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label87.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label87.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label87.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label87.Height = 0.2083333!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 4.146948!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label87.Text = "年"
        Me.Label87.Top = 0.08385827!
        Me.Label87.Width = 0.1770833!
        'fldMonthE1_01
        Me.fldMonthE1_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthE1_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonthE1_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthE1_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonthE1_01.CanGrow = False
        Me.fldMonthE1_01.Height = 0.2083333!
        Me.fldMonthE1_01.Left = 4.324032!
        Me.fldMonthE1_01.MultiLine = False
        Me.fldMonthE1_01.Name = "fldMonthE1_01"
        Me.fldMonthE1_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldMonthE1_01.Text = Nothing
        Me.fldMonthE1_01.Top = 0.08385827!
        Me.fldMonthE1_01.Width = 0.1770833!
        'fldMonthE1_02
        Me.fldMonthE1_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthE1_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonthE1_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthE1_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonthE1_02.CanGrow = False
        Me.fldMonthE1_02.Height = 0.2083333!
        Me.fldMonthE1_02.Left = 4.501115!
        Me.fldMonthE1_02.MultiLine = False
        Me.fldMonthE1_02.Name = "fldMonthE1_02"
        Me.fldMonthE1_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldMonthE1_02.Text = Nothing
        Me.fldMonthE1_02.Top = 0.08385827!
        Me.fldMonthE1_02.Width = 0.1770833!
        'Label88
        Me.Label88.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label88.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label88.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label88.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label88.Height = 0.2083333!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 4.678198!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label88.Text = "月"
        Me.Label88.Top = 0.08385827!
        Me.Label88.Width = 0.1770833!
        'fldDayE1_01
        Me.fldDayE1_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayE1_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDayE1_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayE1_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayE1_01.CanGrow = False
        Me.fldDayE1_01.Height = 0.2083333!
        Me.fldDayE1_01.Left = 4.855282!
        Me.fldDayE1_01.MultiLine = False
        Me.fldDayE1_01.Name = "fldDayE1_01"
        Me.fldDayE1_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldDayE1_01.Text = Nothing
        Me.fldDayE1_01.Top = 0.08385827!
        Me.fldDayE1_01.Width = 0.1770833!
        'fldDayE1_02
        Me.fldDayE1_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayE1_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDayE1_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayE1_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayE1_02.CanGrow = False
        Me.fldDayE1_02.Height = 0.2083333!
        Me.fldDayE1_02.Left = 5.032365!
        Me.fldDayE1_02.MultiLine = False
        Me.fldDayE1_02.Name = "fldDayE1_02"
        Me.fldDayE1_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldDayE1_02.Text = Nothing
        Me.fldDayE1_02.Top = 0.08385827!
        Me.fldDayE1_02.Width = 0.1770833!
        'Label89
        Me.Label89.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label89.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label89.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label89.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label89.Height = 0.2083333!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 5.209448!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label89.Text = "日"
        Me.Label89.Top = 0.08385827!
        Me.Label89.Width = 0.1770833!
        'Label90
        Me.Label90.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label90.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label90.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label90.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label90.Height = 0.2083333!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 5.386532!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label90.Text = "入院日数"
        Me.Label90.Top = 0.08385827!
        Me.Label90.Width = 0.3333333!
        'fldNyuin1_01
        Me.fldNyuin1_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuin1_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNyuin1_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuin1_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNyuin1_01.CanGrow = False
        Me.fldNyuin1_01.Height = 0.2083333!
        Me.fldNyuin1_01.Left = 5.719865!
        Me.fldNyuin1_01.MultiLine = False
        Me.fldNyuin1_01.Name = "fldNyuin1_01"
        Me.fldNyuin1_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldNyuin1_01.Text = Nothing
        Me.fldNyuin1_01.Top = 0.08385827!
        Me.fldNyuin1_01.Width = 0.1770833!
        'fldNyuin1_02
        Me.fldNyuin1_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuin1_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNyuin1_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuin1_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNyuin1_02.CanGrow = False
        Me.fldNyuin1_02.Height = 0.2083333!
        Me.fldNyuin1_02.Left = 5.896948!
        Me.fldNyuin1_02.MultiLine = False
        Me.fldNyuin1_02.Name = "fldNyuin1_02"
        Me.fldNyuin1_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldNyuin1_02.Text = Nothing
        Me.fldNyuin1_02.Top = 0.08385827!
        Me.fldNyuin1_02.Width = 0.1770833!
        'Label91
        Me.Label91.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label91.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label91.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label91.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label91.Height = 0.2083333!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 6.074032!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label91.Text = "外泊日数"
        Me.Label91.Top = 0.08385827!
        Me.Label91.Width = 0.3333333!
        'fldGaihaku1_01
        Me.fldGaihaku1_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldGaihaku1_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldGaihaku1_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldGaihaku1_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldGaihaku1_01.CanGrow = False
        Me.fldGaihaku1_01.Height = 0.2083333!
        Me.fldGaihaku1_01.Left = 6.407365!
        Me.fldGaihaku1_01.MultiLine = False
        Me.fldGaihaku1_01.Name = "fldGaihaku1_01"
        Me.fldGaihaku1_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldGaihaku1_01.Text = Nothing
        Me.fldGaihaku1_01.Top = 0.08385827!
        Me.fldGaihaku1_01.Width = 0.1770833!
        'fldGaihaku1_02
        Me.fldGaihaku1_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldGaihaku1_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldGaihaku1_02.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldGaihaku1_02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldGaihaku1_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldGaihaku1_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldGaihaku1_02.CanGrow = False
        Me.fldGaihaku1_02.Height = 0.2083333!
        Me.fldGaihaku1_02.Left = 6.584448!
        Me.fldGaihaku1_02.MultiLine = False
        Me.fldGaihaku1_02.Name = "fldGaihaku1_02"
        Me.fldGaihaku1_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldGaihaku1_02.Text = Nothing
        Me.fldGaihaku1_02.Top = 0.08385827!
    End Sub

#End Region
End Class
