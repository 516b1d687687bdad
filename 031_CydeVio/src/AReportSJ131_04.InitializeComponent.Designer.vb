Partial Public Class AReportSJ131_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは Active Reportsデザイナーで必要です。
    'Active Reports デザイナーを使用して変更できます。 
    'コード エディターを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.Label79 = New DataDynamics.ActiveReports.Label
        Me.fldSvcSybCD1_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcSybCD1_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label80 = New DataDynamics.ActiveReports.Label
        Me.Label81 = New DataDynamics.ActiveReports.Label
        Me.fldYearS1_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldYearS1_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label82 = New DataDynamics.ActiveReports.Label
        Me.fldMonthS1_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldMonthS1_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label83 = New DataDynamics.ActiveReports.Label
        Me.fldDayS1_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldDayS1_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label84 = New DataDynamics.ActiveReports.Label
        Me.Label85 = New DataDynamics.ActiveReports.Label
        Me.Label86 = New DataDynamics.ActiveReports.Label
        Me.fldYearE1_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldYearE1_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label87 = New DataDynamics.ActiveReports.Label
        Me.fldMonthE1_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldMonthE1_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label88 = New DataDynamics.ActiveReports.Label
        Me.fldDayE1_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldDayE1_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label89 = New DataDynamics.ActiveReports.Label
        Me.Label90 = New DataDynamics.ActiveReports.Label
        Me.fldNyuin1_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldNyuin1_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label91 = New DataDynamics.ActiveReports.Label
        Me.fldGaihaku1_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldGaihaku1_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcSybCD2_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcSybCD2_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label92 = New DataDynamics.ActiveReports.Label
        Me.Label93 = New DataDynamics.ActiveReports.Label
        Me.fldYearS2_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldYearS2_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label94 = New DataDynamics.ActiveReports.Label
        Me.fldMonthS2_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldMonthS2_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label95 = New DataDynamics.ActiveReports.Label
        Me.fldDayS2_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldDayS2_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label96 = New DataDynamics.ActiveReports.Label
        Me.Label97 = New DataDynamics.ActiveReports.Label
        Me.Label98 = New DataDynamics.ActiveReports.Label
        Me.fldYearE2_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldYearE2_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label99 = New DataDynamics.ActiveReports.Label
        Me.fldMonthE2_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldMonthE2_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label100 = New DataDynamics.ActiveReports.Label
        Me.fldDayE2_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldDayE2_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label101 = New DataDynamics.ActiveReports.Label
        Me.Label102 = New DataDynamics.ActiveReports.Label
        Me.fldNyuin2_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldNyuin2_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label103 = New DataDynamics.ActiveReports.Label
        Me.fldGaihaku2_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldGaihaku2_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label116 = New DataDynamics.ActiveReports.Label
        Me.Label117 = New DataDynamics.ActiveReports.Label
        Me.Label118 = New DataDynamics.ActiveReports.Label
        Me.Label119 = New DataDynamics.ActiveReports.Label
        Me.Label120 = New DataDynamics.ActiveReports.Label
        Me.Label121 = New DataDynamics.ActiveReports.Label
        Me.Label122 = New DataDynamics.ActiveReports.Label
        Me.fldSvcNxMei01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD01_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD01_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD01_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD01_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD01_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD01_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns01_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns01_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns01_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns01_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldCnt01_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldCnt01_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns01_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns01_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns01_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns01_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns01_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldTekiyou01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcNxMei02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD02_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD02_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD02_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD02_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD02_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD02_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns02_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns02_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns02_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns02_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldCnt02_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldCnt02_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns02_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns02_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns02_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns02_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns02_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldTekiyou02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcNxMei03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD03_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD03_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD03_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD03_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD03_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD03_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns03_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns03_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns03_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns03_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldCnt03_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldCnt03_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns03_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns03_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns03_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns03_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns03_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldTekiyou03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcNxMei04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD04_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD04_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD04_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD04_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD04_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD04_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns04_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns04_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns04_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns04_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldCnt04_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldCnt04_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns04_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns04_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns04_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns04_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns04_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldTekiyou04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcNxMei05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD05_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD05_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD05_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD05_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD05_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD05_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns05_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns05_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns05_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns05_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldCnt05_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldCnt05_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns05_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns05_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns05_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns05_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns05_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldTekiyou05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcNxMei06 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD06_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD06_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD06_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD06_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD06_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD06_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns06_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns06_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns06_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns06_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldCnt06_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldCnt06_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns06_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns06_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns06_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns06_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns06_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldTekiyou06 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcNxMei07 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD07_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD07_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD07_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD07_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD07_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD07_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns07_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns07_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns07_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns07_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldCnt07_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldCnt07_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns07_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns07_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns07_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns07_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns07_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldTekiyou07 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcNxMei08 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD08_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD08_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD08_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD08_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD08_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD08_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns08_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns08_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns08_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns08_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldCnt08_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldCnt08_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns08_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns08_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns08_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns08_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns08_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldTekiyou08 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcNxMei09 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD09_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD09_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD09_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD09_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD09_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD09_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns09_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns09_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns09_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns09_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldCnt09_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldCnt09_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns09_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns09_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns09_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns09_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns09_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldTekiyou09 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcNxMei10 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD10_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD10_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD10_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD10_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD10_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcCD10_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns10_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns10_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns10_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldTns10_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldCnt10_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldCnt10_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns10_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns10_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns10_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns10_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcTns10_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldTekiyou10 = New DataDynamics.ActiveReports.TextBox
        Me.Label123 = New DataDynamics.ActiveReports.Label
        Me.Label124 = New DataDynamics.ActiveReports.Label
        Me.fldSvcSyrCD01_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcSyrCD01_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcSyrMei01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcSyrCD02_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcSyrCD02_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcSyrMei02 = New DataDynamics.ActiveReports.TextBox
        Me.Label126 = New DataDynamics.ActiveReports.Label
        Me.fldSvcNis01_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcNis01_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label127 = New DataDynamics.ActiveReports.Label
        Me.fldSvcNis02_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcNis02_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label128 = New DataDynamics.ActiveReports.Label
        Me.Label125 = New DataDynamics.ActiveReports.Label
        Me.Label131 = New DataDynamics.ActiveReports.Label
        Me.fldKyfTns01_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfTns01_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfTns01_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfTns01_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfTns01_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfTns01_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfTns02_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfTns02_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfTns02_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfTns02_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfTns02_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfTns02_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfTnsSum_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfTnsSum_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfTnsSum_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfTnsSum_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfTnsSum_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfTnsSum_06 = New DataDynamics.ActiveReports.TextBox
        Me.Label132 = New DataDynamics.ActiveReports.Label
        Me.fldTanTnk01_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldTanTnk01_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldTanTnk01_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldTanTnk01_04 = New DataDynamics.ActiveReports.TextBox
        Me.Label133 = New DataDynamics.ActiveReports.Label
        Me.fldTanTnk02_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldTanTnk02_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldTanTnk02_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldTanTnk02_04 = New DataDynamics.ActiveReports.TextBox
        Me.Label134 = New DataDynamics.ActiveReports.Label
        Me.Label137 = New DataDynamics.ActiveReports.Label
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.Label138 = New DataDynamics.ActiveReports.Label
        Me.Line7 = New DataDynamics.ActiveReports.Line
        Me.Label139 = New DataDynamics.ActiveReports.Label
        Me.Line8 = New DataDynamics.ActiveReports.Line
        Me.Label140 = New DataDynamics.ActiveReports.Label
        Me.Line9 = New DataDynamics.ActiveReports.Line
        Me.Label141 = New DataDynamics.ActiveReports.Label
        Me.Line10 = New DataDynamics.ActiveReports.Line
        Me.Label142 = New DataDynamics.ActiveReports.Label
        Me.Line11 = New DataDynamics.ActiveReports.Line
        Me.Label154 = New DataDynamics.ActiveReports.Label
        Me.fldHyoTtl01_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldHyoTtl01_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldHyoTtl01_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldHyoTtl01_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldHyoTtl01_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldHyoTtl01_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldHyoTtl02_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldHyoTtl02_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldHyoTtl02_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldHyoTtl02_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldHyoTtl02_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldHyoTtl02_06 = New DataDynamics.ActiveReports.TextBox
        Me.Label155 = New DataDynamics.ActiveReports.Label
        Me.fldKyfSky01_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfSky01_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfSky01_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfSky01_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfSky01_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfSky01_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfSky02_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfSky02_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfSky02_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfSky02_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfSky02_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfSky02_06 = New DataDynamics.ActiveReports.TextBox
        Me.Line18 = New DataDynamics.ActiveReports.Line
        Me.Line19 = New DataDynamics.ActiveReports.Line
        Me.Line20 = New DataDynamics.ActiveReports.Line
        Me.Line21 = New DataDynamics.ActiveReports.Line
        Me.Line22 = New DataDynamics.ActiveReports.Line
        Me.Line23 = New DataDynamics.ActiveReports.Line
        Me.Line24 = New DataDynamics.ActiveReports.Line
        Me.Line25 = New DataDynamics.ActiveReports.Line
        Me.Line26 = New DataDynamics.ActiveReports.Line
        Me.Line27 = New DataDynamics.ActiveReports.Line
        Me.Line28 = New DataDynamics.ActiveReports.Line
        Me.Line29 = New DataDynamics.ActiveReports.Line
        Me.Label186 = New DataDynamics.ActiveReports.Label
        Me.Label187 = New DataDynamics.ActiveReports.Label
        Me.Label188 = New DataDynamics.ActiveReports.Label
        Me.Label189 = New DataDynamics.ActiveReports.Label
        Me.fldNKJgyNo_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldNKJgyNo_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldNKJgyNo_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldNKJgyNo_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldNKJgyNo_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldNKJgyNo_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldNKJgyNo_07 = New DataDynamics.ActiveReports.TextBox
        Me.fldNKJgyNo_08 = New DataDynamics.ActiveReports.TextBox
        Me.fldNKJgyNo_09 = New DataDynamics.ActiveReports.TextBox
        Me.fldNKJgyNo_10 = New DataDynamics.ActiveReports.TextBox
        Me.Label190 = New DataDynamics.ActiveReports.Label
        Me.fldNKNissuu_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldNKNissuu_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label191 = New DataDynamics.ActiveReports.Label
        Me.Line30 = New DataDynamics.ActiveReports.Line
        Me.fldNKJgyMei = New DataDynamics.ActiveReports.TextBox
        Me.fldHyoTtlSum_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldHyoTtlSum_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldHyoTtlSum_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldHyoTtlSum_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldHyoTtlSum_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldHyoTtlSum_06 = New DataDynamics.ActiveReports.TextBox
        Me.Label157 = New DataDynamics.ActiveReports.Label
        Me.Label158 = New DataDynamics.ActiveReports.Label
        Me.Label159 = New DataDynamics.ActiveReports.Label
        Me.Label160 = New DataDynamics.ActiveReports.Label
        Me.Label161 = New DataDynamics.ActiveReports.Label
        Me.Label162 = New DataDynamics.ActiveReports.Label
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.fldTkfScySky_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldTkfScySky_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldTkfScySky_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldTkfScySky_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldTkfScySky_05 = New DataDynamics.ActiveReports.TextBox
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.fldTkfSgk_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldTkfSgk_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldTkfSgk_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldTkfSgk_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldTkfSgk_05 = New DataDynamics.ActiveReports.TextBox
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.fldKyfRyoFtn01_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfRyoFtn01_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfRyoFtn01_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfRyoFtn01_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfRyoFtn01_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfRyoFtn01_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfRyoFtn02_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfRyoFtn02_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfRyoFtn02_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfRyoFtn02_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfRyoFtn02_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfRyoFtn02_06 = New DataDynamics.ActiveReports.TextBox
        Me.Label164 = New DataDynamics.ActiveReports.Label
        Me.Label165 = New DataDynamics.ActiveReports.Label
        Me.Label166 = New DataDynamics.ActiveReports.Label
        Me.Label167 = New DataDynamics.ActiveReports.Label
        Me.Label168 = New DataDynamics.ActiveReports.Label
        Me.Label169 = New DataDynamics.ActiveReports.Label
        Me.Label170 = New DataDynamics.ActiveReports.Label
        Me.fldJgnCyo01_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgnCyo01_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgnCyo01_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgnCyo01_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgnCyo01_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgnCyo01_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgnCyo02_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgnCyo02_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgnCyo02_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgnCyo02_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgnCyo02_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgnCyo02_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgnCyoSum_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgnCyoSum_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgnCyoSum_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgnCyoSum_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgnCyoSum_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgnCyoSum_06 = New DataDynamics.ActiveReports.TextBox
        Me.Label173 = New DataDynamics.ActiveReports.Label
        Me.fldCyoRyoFtn01_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldCyoRyoFtn01_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldCyoRyoFtn01_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldCyoRyoFtn01_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldCyoRyoFtn01_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldCyoRyoFtn01_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldCyoRyoFtn02_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldCyoRyoFtn02_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldCyoRyoFtn02_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldCyoRyoFtn02_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldCyoRyoFtn02_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldCyoRyoFtn02_06 = New DataDynamics.ActiveReports.TextBox
        Me.Label175 = New DataDynamics.ActiveReports.Label
        Me.fldJgkRyoFtn01_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn01_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn01_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn01_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn01_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn01_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn02_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn02_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn02_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn02_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn02_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn02_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldCyoRyoFtnSum_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldCyoRyoFtnSum_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldCyoRyoFtnSum_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldCyoRyoFtnSum_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldCyoRyoFtnSum_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldCyoRyoFtnSum_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtnSum_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtnSum_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtnSum_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtnSum_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtnSum_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtnSum_06 = New DataDynamics.ActiveReports.TextBox
        Me.Label193 = New DataDynamics.ActiveReports.Label
        Me.Label194 = New DataDynamics.ActiveReports.Label
        Me.fldDecRyoFtn01_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldDecRyoFtn01_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldDecRyoFtn01_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldDecRyoFtn01_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldDecRyoFtn01_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldDecRyoFtn01_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldDecRyoFtn02_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldDecRyoFtn02_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldDecRyoFtn02_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldDecRyoFtn02_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldDecRyoFtn02_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldDecRyoFtn02_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldDecRyoFtnSum_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldDecRyoFtnSum_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldDecRyoFtnSum_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldDecRyoFtnSum_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldDecRyoFtnSum_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldDecRyoFtnSum_06 = New DataDynamics.ActiveReports.TextBox
        Me.Label176 = New DataDynamics.ActiveReports.Label
        Me.fldRcpKigKyf01_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpKigKyf01_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpKigKyf01_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpKigKyf01_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpKigKyf01_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpKigKyf01_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpKigKyf02_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpKigKyf02_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpKigKyf02_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpKigKyf02_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpKigKyf02_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpKigKyf02_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpKigKyfSum_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpKigKyfSum_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpKigKyfSum_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpKigKyfSum_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpKigKyfSum_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldRcpKigKyfSum_06 = New DataDynamics.ActiveReports.TextBox
        Me.Label177 = New DataDynamics.ActiveReports.Label
        Me.fldJctJosRcp01_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp01_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp01_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp01_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp01_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp01_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp02_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp02_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp02_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp02_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp02_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcp02_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcpSum_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcpSum_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcpSum_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcpSum_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcpSum_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosRcpSum_06 = New DataDynamics.ActiveReports.TextBox
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Label20 = New DataDynamics.ActiveReports.Label
        Me.Label21 = New DataDynamics.ActiveReports.Label
        Me.Label24 = New DataDynamics.ActiveReports.Label
        Me.Label26 = New DataDynamics.ActiveReports.Label
        Me.Label60 = New DataDynamics.ActiveReports.Label
        Me.Label61 = New DataDynamics.ActiveReports.Label
        Me.fldScyCD_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldScyCD_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldScyCD_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldScyCD_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldScyCD_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldScyCD_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctNo_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctNo_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctNo_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctNo_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctNo_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJctNo_06 = New DataDynamics.ActiveReports.TextBox
        Me.Label63 = New DataDynamics.ActiveReports.Label
        Me.fldYear_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldYear_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label64 = New DataDynamics.ActiveReports.Label
        Me.fldMonth_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldMonth_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label65 = New DataDynamics.ActiveReports.Label
        Me.Label66 = New DataDynamics.ActiveReports.Label
        Me.Label67 = New DataDynamics.ActiveReports.Label
        Me.fldJkyNo_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_07 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_08 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_09 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_10 = New DataDynamics.ActiveReports.TextBox
        Me.Label68 = New DataDynamics.ActiveReports.Label
        Me.fldJkyMei = New DataDynamics.ActiveReports.TextBox
        Me.Label69 = New DataDynamics.ActiveReports.Label
        Me.fldJidouMei = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_07 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_08 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_09 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_10 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyMeiS = New DataDynamics.ActiveReports.TextBox
        Me.Label70 = New DataDynamics.ActiveReports.Label
        Me.fldChiikiKbn = New DataDynamics.ActiveReports.TextBox
        Me.Label72 = New DataDynamics.ActiveReports.Label
        Me.fldRyoFtnJgn_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtnJgn_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtnJgn_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtnJgn_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtnJgn_05 = New DataDynamics.ActiveReports.TextBox
        Me.Label73 = New DataDynamics.ActiveReports.Label
        Me.fldSyougaiKbn = New DataDynamics.ActiveReports.TextBox
        Me.Label74 = New DataDynamics.ActiveReports.Label
        Me.Label75 = New DataDynamics.ActiveReports.Label
        Me.fldJgyNoK_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoK_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoK_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoK_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoK_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoK_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoK_07 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoK_08 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoK_09 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoK_10 = New DataDynamics.ActiveReports.TextBox
        Me.Label76 = New DataDynamics.ActiveReports.Label
        Me.fldKekka = New DataDynamics.ActiveReports.TextBox
        Me.Label77 = New DataDynamics.ActiveReports.Label
        Me.fldKekkaGaku_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldKekkaGaku_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldKekkaGaku_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldKekkaGaku_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldKekkaGaku_05 = New DataDynamics.ActiveReports.TextBox
        Me.Label78 = New DataDynamics.ActiveReports.Label
        Me.fldJgyMeiK = New DataDynamics.ActiveReports.TextBox
        Me.Label192 = New DataDynamics.ActiveReports.Label
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.CrossSectionBox1 = New DataDynamics.ActiveReports.CrossSectionBox
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSybCD1_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSybCD1_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYearS1_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYearS1_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonthS1_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonthS1_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDayS1_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDayS1_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYearE1_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYearE1_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonthE1_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonthE1_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDayE1_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDayE1_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNyuin1_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNyuin1_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldGaihaku1_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldGaihaku1_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSybCD2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSybCD2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYearS2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYearS2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonthS2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonthS2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDayS2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDayS2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYearE2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYearE2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonthE2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonthE2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDayE2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDayE2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNyuin2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNyuin2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldGaihaku2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldGaihaku2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNxMei01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD01_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD01_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD01_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD01_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns01_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns01_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns01_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns01_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns01_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTekiyou01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNxMei02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD02_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD02_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD02_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD02_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns02_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns02_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns02_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns02_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns02_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTekiyou02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNxMei03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD03_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD03_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD03_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD03_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns03_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns03_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns03_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns03_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns03_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTekiyou03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNxMei04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD04_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD04_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD04_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD04_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns04_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns04_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns04_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns04_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns04_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTekiyou04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNxMei05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD05_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD05_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD05_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD05_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD05_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD05_06, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
        Me.InitializeComponentPart15()
        Me.InitializeComponentPart16()
        Me.InitializeComponentPart17()
        Me.InitializeComponentPart18()
    End Sub
End Class
