Partial Public Class AReportSJ221_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    ' 原本に無かった部品。Detail の一覧 (ヘッダ・フッタに無い宣言済みの欄) と、Label79 から fldDayS1_01 までの欄の配置を、
    ' 同じ名前の欄を持つ兄弟帳票 (2行目の欄, AReportSJ131, AReportSJ221, AReportSJ221_03) から位置を合わせて写した。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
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
        CType(Me.fldRyoCnt1_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoCnt1_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.fldRyoCnt2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoCnt2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.fldTns05_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns05_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns05_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns05_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt05_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt05_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns05_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns05_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns05_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns05_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns05_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTekiyou05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNxMei06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD06_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD06_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD06_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD06_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD06_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD06_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns06_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns06_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns06_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns06_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt06_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt06_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns06_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns06_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns06_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns06_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns06_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTekiyou06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNxMei07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD07_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD07_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD07_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD07_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD07_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD07_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns07_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns07_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns07_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns07_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt07_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt07_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns07_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns07_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns07_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns07_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns07_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTekiyou07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNxMei08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD08_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD08_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD08_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD08_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD08_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD08_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns08_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns08_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns08_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns08_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt08_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt08_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns08_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns08_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns08_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns08_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns08_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTekiyou08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNxMei09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD09_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD09_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD09_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD09_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD09_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD09_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns09_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns09_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns09_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns09_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt09_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt09_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns09_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns09_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns09_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns09_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns09_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTekiyou09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNxMei10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD10_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD10_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD10_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD10_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD10_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD10_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns10_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns10_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns10_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns10_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt10_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt10_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns10_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns10_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns10_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns10_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns10_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTekiyou10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNxMei11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD11_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD11_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD11_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD11_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD11_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD11_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns11_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns11_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns11_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns11_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt11_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt11_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns11_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns11_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns11_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns11_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns11_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTekiyou11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNxMei12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD12_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD12_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD12_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD12_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD12_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD12_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns12_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns12_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns12_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns12_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt12_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt12_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns12_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns12_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns12_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns12_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns12_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTekiyou12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNxMei13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD13_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD13_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD13_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD13_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD13_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcCD13_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns13_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns13_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns13_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTns13_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt13_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCnt13_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns13_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns13_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns13_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns13_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcTns13_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTekiyou13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyrCD01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyrCD01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyrMei01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyrCD02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyrCD02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyrMei02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyrCD03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyrCD03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyrMei03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyrCD04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyrCD04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcSyrMei04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNis01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNis01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNis02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNis02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNis03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNis03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNis04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcNis04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns01_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns01_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns01_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns01_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns02_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns02_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns02_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns02_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns03_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns03_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns03_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns03_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns04_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns04_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns04_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTns04_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTnsSum_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTnsSum_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTnsSum_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTnsSum_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTnsSum_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfTnsSum_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk01_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk01_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk02_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk02_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk03_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk03_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk04_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTanTnk04_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl01_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl01_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl01_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl01_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl02_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl02_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl02_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl02_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl03_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl03_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl03_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl03_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl04_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl04_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl04_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtl04_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtlSum_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtlSum_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtlSum_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtlSum_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtlSum_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHyoTtlSum_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfSky01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfSky01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfSky01_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfSky01_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfSky01_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfSky01_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfSky02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfSky02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfSky02_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfSky02_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfSky02_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfSky02_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfSky03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfSky03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfSky03_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfSky03_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfSky03_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfSky03_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfSky04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfSky04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfSky04_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfSky04_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfSky04_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfSky04_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRyoFtn01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRyoFtn01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRyoFtn01_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRyoFtn01_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRyoFtn01_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRyoFtn01_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRyoFtn02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRyoFtn02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRyoFtn02_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRyoFtn02_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRyoFtn02_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRyoFtn02_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRyoFtn03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRyoFtn03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRyoFtn03_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRyoFtn03_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRyoFtn03_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRyoFtn03_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRyoFtn04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRyoFtn04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRyoFtn04_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRyoFtn04_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRyoFtn04_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfRyoFtn04_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyo01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyo01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyo01_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyo01_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyo01_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyo01_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyo02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyo02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyo02_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyo02_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyo02_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyo02_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyo03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyo03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyo03_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyo03_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyo03_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyo03_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyo04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyo04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyo04_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyo04_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyo04_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyo04_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyoSum_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyoSum_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyoSum_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyoSum_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyoSum_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgnCyoSum_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtn01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtn01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtn01_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtn01_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtn01_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtn01_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtn02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtn02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtn02_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtn02_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtn02_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtn02_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtn03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtn03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtn03_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtn03_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtn03_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtn03_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtn04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtn04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtn04_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtn04_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtn04_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtn04_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtnSum_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtnSum_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtnSum_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtnSum_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtnSum_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCyoRyoFtnSum_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn01_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn01_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn01_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn01_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn02_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn02_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn02_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn02_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn03_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn03_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn03_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn03_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn04_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn04_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn04_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn04_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtnSum_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtnSum_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtnSum_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtnSum_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtnSum_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtnSum_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtn01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtn01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtn01_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtn01_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtn01_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtn01_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtn02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtn02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtn02_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtn02_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtn02_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtn02_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtn03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtn03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtn03_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtn03_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtn03_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtn03_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtn04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtn04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtn04_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtn04_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtn04_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtn04_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtnSum_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtnSum_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtnSum_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtnSum_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtnSum_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldDecRyoFtnSum_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyf01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyf01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyf01_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyf01_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyf01_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyf01_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyf02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyf02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyf02_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyf02_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyf02_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyf02_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyf03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyf03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyf03_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyf03_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyf03_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyf03_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyf04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyf04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyf04_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyf04_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyf04_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyf04_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyfSum_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyfSum_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyfSum_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyfSum_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyfSum_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKigKyfSum_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcp01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcp01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcp01_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcp01_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcp01_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcp01_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcp02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcp02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcp02_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcp02_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcp02_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcp02_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcp03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcp03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcp03_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcp03_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcp03_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcp03_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcp04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcp04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcp04_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcp04_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcp04_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcp04_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcpSum_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcpSum_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcpSum_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcpSum_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcpSum_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosRcpSum_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvc01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvc01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvc01_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvc01_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvc01_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvc01_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvc02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvc02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvc02_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvc02_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvc02_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvc02_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvc03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvc03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvc03_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvc03_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvc03_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvc03_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvc04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvc04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvc04_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvc04_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvc04_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvc04_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvcSum_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvcSum_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvcSum_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvcSum_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvcSum_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRcpKsfSvcSum_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldScyCD_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldScyCD_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldScyCD_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldScyCD_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldScyCD_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldScyCD_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctNo_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctNo_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctNo_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctNo_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctNo_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctNo_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYear_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYear_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonth_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonth_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJidouMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoS_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoS_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoS_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoS_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoS_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoS_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoS_07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoS_08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoS_09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoS_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyMeiS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldChiikiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtnJgn_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtnJgn_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtnJgn_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtnJgn_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtnJgn_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoK_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoK_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoK_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoK_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoK_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoK_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoK_07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoK_08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoK_09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoK_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKekka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKekkaGaku_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKekkaGaku_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKekkaGaku_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKekkaGaku_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKekkaGaku_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyMeiK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelYoshiki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CrossSectionBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldPageCnt_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldPageCnt_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldPageNo_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldPageNo_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label185, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label79, Me.fldSvcSybCD1_01, Me.fldSvcSybCD1_02, Me.Label80, Me.Label81, Me.fldYearS1_01, Me.fldYearS1_02, Me.Label82, Me.fldMonthS1_01, Me.fldMonthS1_02, _
            Me.Label83, Me.fldDayS1_01, Me.fldDayS1_02, Me.Label84, Me.Label85, Me.Label86, Me.fldYearE1_01, Me.fldYearE1_02, Me.Label87, Me.fldMonthE1_01, _
            Me.fldMonthE1_02, Me.Label88, Me.fldDayE1_01, Me.fldDayE1_02, Me.Label89, Me.Label90, Me.fldRyoCnt1_01, Me.fldRyoCnt1_02, Me.Label91, Me.fldSvcSybCD2_01, _
            Me.fldSvcSybCD2_02, Me.Label92, Me.Label93, Me.fldYearS2_01, Me.fldYearS2_02, Me.Label94, Me.fldMonthS2_01, Me.fldMonthS2_02, Me.Label95, Me.fldDayS2_01, _
            Me.fldDayS2_02, Me.Label96, Me.Label97, Me.Label98, Me.fldYearE2_01, Me.fldYearE2_02, Me.Label99, Me.fldMonthE2_01, Me.fldMonthE2_02, Me.Label100, _
            Me.fldDayE2_01, Me.fldDayE2_02, Me.Label101, Me.Label102, Me.fldRyoCnt2_01, Me.fldRyoCnt2_02, Me.Label103, Me.Label116, Me.Label117, Me.Label118, _
            Me.Label119, Me.Label120, Me.Label121, Me.Label122, Me.fldSvcNxMei01, Me.fldSvcCD01_01, Me.fldSvcCD01_02, Me.fldSvcCD01_03, Me.fldSvcCD01_04, Me.fldSvcCD01_05, _
            Me.fldSvcCD01_06, Me.fldTns01_01, Me.fldTns01_02, Me.fldTns01_03, Me.fldTns01_04, Me.fldCnt01_01, Me.fldCnt01_02, Me.fldSvcTns01_01, Me.fldSvcTns01_02, Me.fldSvcTns01_03, _
            Me.fldSvcTns01_04, Me.fldSvcTns01_05, Me.fldTekiyou01, Me.fldSvcNxMei02, Me.fldSvcCD02_01, Me.fldSvcCD02_02, Me.fldSvcCD02_03, Me.fldSvcCD02_04, Me.fldSvcCD02_05, Me.fldSvcCD02_06, _
            Me.fldTns02_01, Me.fldTns02_02, Me.fldTns02_03, Me.fldTns02_04, Me.fldCnt02_01, Me.fldCnt02_02, Me.fldSvcTns02_01, Me.fldSvcTns02_02, Me.fldSvcTns02_03, Me.fldSvcTns02_04, _
            Me.fldSvcTns02_05, Me.fldTekiyou02, Me.fldSvcNxMei03, Me.fldSvcCD03_01, Me.fldSvcCD03_02, Me.fldSvcCD03_03, Me.fldSvcCD03_04, Me.fldSvcCD03_05, Me.fldSvcCD03_06, Me.fldTns03_01, _
            Me.fldTns03_02, Me.fldTns03_03, Me.fldTns03_04, Me.fldCnt03_01, Me.fldCnt03_02, Me.fldSvcTns03_01, Me.fldSvcTns03_02, Me.fldSvcTns03_03, Me.fldSvcTns03_04, Me.fldSvcTns03_05, _
            Me.fldTekiyou03, Me.fldSvcNxMei04, Me.fldSvcCD04_01, Me.fldSvcCD04_02, Me.fldSvcCD04_03, Me.fldSvcCD04_04, Me.fldSvcCD04_05, Me.fldSvcCD04_06, Me.fldTns04_01, Me.fldTns04_02, _
            Me.fldTns04_03, Me.fldTns04_04, Me.fldCnt04_01, Me.fldCnt04_02, Me.fldSvcTns04_01, Me.fldSvcTns04_02, Me.fldSvcTns04_03, Me.fldSvcTns04_04, Me.fldSvcTns04_05, Me.fldTekiyou04, _
            Me.fldSvcNxMei05, Me.fldSvcCD05_01, Me.fldSvcCD05_02, Me.fldSvcCD05_03, Me.fldSvcCD05_04, Me.fldSvcCD05_05, Me.fldSvcCD05_06, Me.fldTns05_01, Me.fldTns05_02, Me.fldTns05_03, _
            Me.fldTns05_04, Me.fldCnt05_01, Me.fldCnt05_02, Me.fldSvcTns05_01, Me.fldSvcTns05_02, Me.fldSvcTns05_03, Me.fldSvcTns05_04, Me.fldSvcTns05_05, Me.fldTekiyou05, Me.fldSvcNxMei06, _
            Me.fldSvcCD06_01, Me.fldSvcCD06_02, Me.fldSvcCD06_03, Me.fldSvcCD06_04, Me.fldSvcCD06_05, Me.fldSvcCD06_06, Me.fldTns06_01, Me.fldTns06_02, Me.fldTns06_03, Me.fldTns06_04, _
            Me.fldCnt06_01, Me.fldCnt06_02, Me.fldSvcTns06_01, Me.fldSvcTns06_02, Me.fldSvcTns06_03, Me.fldSvcTns06_04, Me.fldSvcTns06_05, Me.fldTekiyou06, Me.fldSvcNxMei07, Me.fldSvcCD07_01, _
            Me.fldSvcCD07_02, Me.fldSvcCD07_03, Me.fldSvcCD07_04, Me.fldSvcCD07_05, Me.fldSvcCD07_06, Me.fldTns07_01, Me.fldTns07_02, Me.fldTns07_03, Me.fldTns07_04, Me.fldCnt07_01, _
            Me.fldCnt07_02, Me.fldSvcTns07_01, Me.fldSvcTns07_02, Me.fldSvcTns07_03, Me.fldSvcTns07_04, Me.fldSvcTns07_05, Me.fldTekiyou07, Me.fldSvcNxMei08, Me.fldSvcCD08_01, Me.fldSvcCD08_02, _
            Me.fldSvcCD08_03, Me.fldSvcCD08_04, Me.fldSvcCD08_05, Me.fldSvcCD08_06, Me.fldTns08_01, Me.fldTns08_02, Me.fldTns08_03, Me.fldTns08_04, Me.fldCnt08_01, Me.fldCnt08_02, _
            Me.fldSvcTns08_01, Me.fldSvcTns08_02, Me.fldSvcTns08_03, Me.fldSvcTns08_04, Me.fldSvcTns08_05, Me.fldTekiyou08, Me.fldSvcNxMei09, Me.fldSvcCD09_01, Me.fldSvcCD09_02, Me.fldSvcCD09_03, _
            Me.fldSvcCD09_04, Me.fldSvcCD09_05, Me.fldSvcCD09_06, Me.fldTns09_01, Me.fldTns09_02, Me.fldTns09_03, Me.fldTns09_04, Me.fldCnt09_01, Me.fldCnt09_02, Me.fldSvcTns09_01, _
            Me.fldSvcTns09_02, Me.fldSvcTns09_03, Me.fldSvcTns09_04, Me.fldSvcTns09_05, Me.fldTekiyou09, Me.fldSvcNxMei10, Me.fldSvcCD10_01, Me.fldSvcCD10_02, Me.fldSvcCD10_03, Me.fldSvcCD10_04, _
            Me.fldSvcCD10_05, Me.fldSvcCD10_06, Me.fldTns10_01, Me.fldTns10_02, Me.fldTns10_03, Me.fldTns10_04, Me.fldCnt10_01, Me.fldCnt10_02, Me.fldSvcTns10_01, Me.fldSvcTns10_02, _
            Me.fldSvcTns10_03, Me.fldSvcTns10_04, Me.fldSvcTns10_05, Me.fldTekiyou10, Me.fldSvcNxMei11, Me.fldSvcCD11_01, Me.fldSvcCD11_02, Me.fldSvcCD11_03, Me.fldSvcCD11_04, Me.fldSvcCD11_05, _
            Me.fldSvcCD11_06, Me.fldTns11_01, Me.fldTns11_02, Me.fldTns11_03, Me.fldTns11_04, Me.fldCnt11_01, Me.fldCnt11_02, Me.fldSvcTns11_01, Me.fldSvcTns11_02, Me.fldSvcTns11_03, _
            Me.fldSvcTns11_04, Me.fldSvcTns11_05, Me.fldTekiyou11, Me.fldSvcNxMei12, Me.fldSvcCD12_01, Me.fldSvcCD12_02, Me.fldSvcCD12_03, Me.fldSvcCD12_04, Me.fldSvcCD12_05, Me.fldSvcCD12_06, _
            Me.fldTns12_01, Me.fldTns12_02, Me.fldTns12_03, Me.fldTns12_04, Me.fldCnt12_01, Me.fldCnt12_02, Me.fldSvcTns12_01, Me.fldSvcTns12_02, Me.fldSvcTns12_03, Me.fldSvcTns12_04, _
            Me.fldSvcTns12_05, Me.fldTekiyou12, Me.fldSvcNxMei13, Me.fldSvcCD13_01, Me.fldSvcCD13_02, Me.fldSvcCD13_03, Me.fldSvcCD13_04, Me.fldSvcCD13_05, Me.fldSvcCD13_06, Me.fldTns13_01, _
            Me.fldTns13_02, Me.fldTns13_03, Me.fldTns13_04, Me.fldCnt13_01, Me.fldCnt13_02, Me.fldSvcTns13_01, Me.fldSvcTns13_02, Me.fldSvcTns13_03, Me.fldSvcTns13_04, Me.fldSvcTns13_05, _
            Me.fldTekiyou13, Me.Label123, Me.Label124, Me.fldSvcSyrCD01_01, Me.fldSvcSyrCD01_02, Me.fldSvcSyrMei01, Me.fldSvcSyrCD02_01, Me.fldSvcSyrCD02_02, Me.fldSvcSyrMei02, Me.fldSvcSyrCD03_01, _
            Me.fldSvcSyrCD03_02, Me.fldSvcSyrMei03, Me.fldSvcSyrCD04_01, Me.fldSvcSyrCD04_02, Me.fldSvcSyrMei04, Me.Label126, Me.fldSvcNis01_01, Me.fldSvcNis01_02, Me.Label127, Me.fldSvcNis02_01, _
            Me.fldSvcNis02_02, Me.Label128, Me.fldSvcNis03_01, Me.fldSvcNis03_02, Me.Label129, Me.fldSvcNis04_01, Me.fldSvcNis04_02, Me.Label130, Me.Label125, Me.Label131, _
            Me.fldKyfTns01_01, Me.fldKyfTns01_02, Me.fldKyfTns01_03, Me.fldKyfTns01_04, Me.fldKyfTns01_05, Me.fldKyfTns01_06, Me.fldKyfTns02_01, Me.fldKyfTns02_02, Me.fldKyfTns02_03, Me.fldKyfTns02_04, _
            Me.fldKyfTns02_05, Me.fldKyfTns02_06, Me.fldKyfTns03_01, Me.fldKyfTns03_02, Me.fldKyfTns03_03, Me.fldKyfTns03_04, Me.fldKyfTns03_05, Me.fldKyfTns03_06, Me.fldKyfTns04_01, Me.fldKyfTns04_02, _
            Me.fldKyfTns04_03, Me.fldKyfTns04_04, Me.fldKyfTns04_05, Me.fldKyfTns04_06, Me.fldKyfTnsSum_01, Me.fldKyfTnsSum_02, Me.fldKyfTnsSum_03, Me.fldKyfTnsSum_04, Me.fldKyfTnsSum_05, Me.fldKyfTnsSum_06, _
            Me.Label132, Me.fldTanTnk01_01, Me.fldTanTnk01_02, Me.fldTanTnk01_03, Me.fldTanTnk01_04, Me.Label133, Me.fldTanTnk02_01, Me.fldTanTnk02_02, Me.fldTanTnk02_03, Me.fldTanTnk02_04, _
            Me.Label134, Me.fldTanTnk03_01, Me.fldTanTnk03_02, Me.fldTanTnk03_03, Me.fldTanTnk03_04, Me.Label135, Me.fldTanTnk04_01, Me.fldTanTnk04_02, Me.fldTanTnk04_03, Me.fldTanTnk04_04, _
            Me.Label136, Me.Label137, Me.Line6, Me.Label138, Me.Line7, Me.Label139, Me.Line8, Me.Label140, Me.Line9, Me.Label141, _
            Me.Line10, Me.Label142, Me.Line11, Me.Label154, Me.fldHyoTtl01_01, Me.fldHyoTtl01_02, Me.fldHyoTtl01_03, Me.fldHyoTtl01_04, Me.fldHyoTtl01_05, Me.fldHyoTtl01_06, _
            Me.fldHyoTtl02_01, Me.fldHyoTtl02_02, Me.fldHyoTtl02_03, Me.fldHyoTtl02_04, Me.fldHyoTtl02_05, Me.fldHyoTtl02_06, Me.fldHyoTtl03_01, Me.fldHyoTtl03_02, Me.fldHyoTtl03_03, Me.fldHyoTtl03_04, _
            Me.fldHyoTtl03_05, Me.fldHyoTtl03_06, Me.fldHyoTtl04_01, Me.fldHyoTtl04_02, Me.fldHyoTtl04_03, Me.fldHyoTtl04_04, Me.fldHyoTtl04_05, Me.fldHyoTtl04_06, Me.fldHyoTtlSum_01, Me.fldHyoTtlSum_02, _
            Me.fldHyoTtlSum_03, Me.fldHyoTtlSum_04, Me.fldHyoTtlSum_05, Me.fldHyoTtlSum_06, Me.Label156, Me.fldKyfSky01_01, Me.fldKyfSky01_02, Me.fldKyfSky01_03, Me.fldKyfSky01_04, Me.fldKyfSky01_05, _
            Me.fldKyfSky01_06, Me.fldKyfSky02_01, Me.fldKyfSky02_02, Me.fldKyfSky02_03, Me.fldKyfSky02_04, Me.fldKyfSky02_05, Me.fldKyfSky02_06, Me.fldKyfSky03_01, Me.fldKyfSky03_02, Me.fldKyfSky03_03, _
            Me.fldKyfSky03_04, Me.fldKyfSky03_05, Me.fldKyfSky03_06, Me.fldKyfSky04_01, Me.fldKyfSky04_02, Me.fldKyfSky04_03, Me.fldKyfSky04_04, Me.fldKyfSky04_05, Me.fldKyfSky04_06, Me.Line18, _
            Me.Line19, Me.Line20, Me.Line21, Me.Line22, Me.Line23, Me.Label157, Me.Label158, Me.Label159, Me.Label160, Me.Label161, _
            Me.Label162, Me.Label163, Me.fldKyfRyoFtn01_01, Me.fldKyfRyoFtn01_02, Me.fldKyfRyoFtn01_03, Me.fldKyfRyoFtn01_04, Me.fldKyfRyoFtn01_05, Me.fldKyfRyoFtn01_06, Me.fldKyfRyoFtn02_01, Me.fldKyfRyoFtn02_02, _
            Me.fldKyfRyoFtn02_03, Me.fldKyfRyoFtn02_04, Me.fldKyfRyoFtn02_05, Me.fldKyfRyoFtn02_06, Me.fldKyfRyoFtn03_01, Me.fldKyfRyoFtn03_02, Me.fldKyfRyoFtn03_03, Me.fldKyfRyoFtn03_04, Me.fldKyfRyoFtn03_05, Me.fldKyfRyoFtn03_06, _
            Me.fldKyfRyoFtn04_01, Me.fldKyfRyoFtn04_02, Me.fldKyfRyoFtn04_03, Me.fldKyfRyoFtn04_04, Me.fldKyfRyoFtn04_05, Me.fldKyfRyoFtn04_06, Me.Line24, Me.Line25, Me.Line26, Me.Line27, _
            Me.Line28, Me.Label164, Me.Label165, Me.Label166, Me.Label167, Me.Label168, Me.Label169, Me.Line29, Me.Label170, Me.fldJgnCyo01_01, _
            Me.fldJgnCyo01_02, Me.fldJgnCyo01_03, Me.fldJgnCyo01_04, Me.fldJgnCyo01_05, Me.fldJgnCyo01_06, Me.fldJgnCyo02_01, Me.fldJgnCyo02_02, Me.fldJgnCyo02_03, Me.fldJgnCyo02_04, Me.fldJgnCyo02_05, _
            Me.fldJgnCyo02_06, Me.fldJgnCyo03_01, Me.fldJgnCyo03_02, Me.fldJgnCyo03_03, Me.fldJgnCyo03_04, Me.fldJgnCyo03_05, Me.fldJgnCyo03_06, Me.fldJgnCyo04_01, Me.fldJgnCyo04_02, Me.fldJgnCyo04_03, _
            Me.fldJgnCyo04_04, Me.fldJgnCyo04_05, Me.fldJgnCyo04_06, Me.fldJgnCyoSum_01, Me.fldJgnCyoSum_02, Me.fldJgnCyoSum_03, Me.fldJgnCyoSum_04, Me.fldJgnCyoSum_05, Me.fldJgnCyoSum_06, Me.Label173, _
            Me.Label174, Me.Label186, Me.Label189, Me.Label175, Me.Label177, Me.fldCyoRyoFtn01_01, Me.fldCyoRyoFtn01_02, Me.fldCyoRyoFtn01_03, Me.fldCyoRyoFtn01_04, Me.fldCyoRyoFtn01_05, _
            Me.fldCyoRyoFtn01_06, Me.fldCyoRyoFtn02_01, Me.fldCyoRyoFtn02_02, Me.fldCyoRyoFtn02_03, Me.fldCyoRyoFtn02_04, Me.fldCyoRyoFtn02_05, Me.fldCyoRyoFtn02_06, Me.fldCyoRyoFtn03_01, Me.fldCyoRyoFtn03_02, Me.fldCyoRyoFtn03_03, _
            Me.fldCyoRyoFtn03_04, Me.fldCyoRyoFtn03_05, Me.fldCyoRyoFtn03_06, Me.fldCyoRyoFtn04_01, Me.fldCyoRyoFtn04_02, Me.fldCyoRyoFtn04_03, Me.fldCyoRyoFtn04_04, Me.fldCyoRyoFtn04_05, Me.fldCyoRyoFtn04_06, Me.fldCyoRyoFtnSum_01, _
            Me.fldCyoRyoFtnSum_02, Me.fldCyoRyoFtnSum_03, Me.fldCyoRyoFtnSum_04, Me.fldCyoRyoFtnSum_05, Me.fldCyoRyoFtnSum_06, Me.fldJgkRyoFtn01_01, Me.fldJgkRyoFtn01_02, Me.fldJgkRyoFtn01_03, Me.fldJgkRyoFtn01_04, Me.fldJgkRyoFtn01_05, _
            Me.fldJgkRyoFtn01_06, Me.fldJgkRyoFtn02_01, Me.fldJgkRyoFtn02_02, Me.fldJgkRyoFtn02_03, Me.fldJgkRyoFtn02_04, Me.fldJgkRyoFtn02_05, Me.fldJgkRyoFtn02_06, Me.fldJgkRyoFtn03_01, Me.fldJgkRyoFtn03_02, Me.fldJgkRyoFtn03_03, _
            Me.fldJgkRyoFtn03_04, Me.fldJgkRyoFtn03_05, Me.fldJgkRyoFtn03_06, Me.fldJgkRyoFtn04_01, Me.fldJgkRyoFtn04_02, Me.fldJgkRyoFtn04_03, Me.fldJgkRyoFtn04_04, Me.fldJgkRyoFtn04_05, Me.fldJgkRyoFtn04_06, Me.fldJgkRyoFtnSum_01, _
            Me.fldJgkRyoFtnSum_02, Me.fldJgkRyoFtnSum_03, Me.fldJgkRyoFtnSum_04, Me.fldJgkRyoFtnSum_05, Me.fldJgkRyoFtnSum_06, Me.fldDecRyoFtn01_01, Me.fldDecRyoFtn01_02, Me.fldDecRyoFtn01_03, Me.fldDecRyoFtn01_04, Me.fldDecRyoFtn01_05, _
            Me.fldDecRyoFtn01_06, Me.fldDecRyoFtn02_01, Me.fldDecRyoFtn02_02, Me.fldDecRyoFtn02_03, Me.fldDecRyoFtn02_04, Me.fldDecRyoFtn02_05, Me.fldDecRyoFtn02_06, Me.fldDecRyoFtn03_01, Me.fldDecRyoFtn03_02, Me.fldDecRyoFtn03_03, _
            Me.fldDecRyoFtn03_04, Me.fldDecRyoFtn03_05, Me.fldDecRyoFtn03_06, Me.fldDecRyoFtn04_01, Me.fldDecRyoFtn04_02, Me.fldDecRyoFtn04_03, Me.fldDecRyoFtn04_04, Me.fldDecRyoFtn04_05, Me.fldDecRyoFtn04_06, Me.fldDecRyoFtnSum_01, _
            Me.fldDecRyoFtnSum_02, Me.fldDecRyoFtnSum_03, Me.fldDecRyoFtnSum_04, Me.fldDecRyoFtnSum_05, Me.fldDecRyoFtnSum_06, Me.fldRcpKigKyf01_01, Me.fldRcpKigKyf01_02, Me.fldRcpKigKyf01_03, Me.fldRcpKigKyf01_04, Me.fldRcpKigKyf01_05, _
            Me.fldRcpKigKyf01_06, Me.fldRcpKigKyf02_01, Me.fldRcpKigKyf02_02, Me.fldRcpKigKyf02_03, Me.fldRcpKigKyf02_04, Me.fldRcpKigKyf02_05, Me.fldRcpKigKyf02_06, Me.fldRcpKigKyf03_01, Me.fldRcpKigKyf03_02, Me.fldRcpKigKyf03_03, _
            Me.fldRcpKigKyf03_04, Me.fldRcpKigKyf03_05, Me.fldRcpKigKyf03_06, Me.fldRcpKigKyf04_01, Me.fldRcpKigKyf04_02, Me.fldRcpKigKyf04_03, Me.fldRcpKigKyf04_04, Me.fldRcpKigKyf04_05, Me.fldRcpKigKyf04_06, Me.fldRcpKigKyfSum_01, _
            Me.fldRcpKigKyfSum_02, Me.fldRcpKigKyfSum_03, Me.fldRcpKigKyfSum_04, Me.fldRcpKigKyfSum_05, Me.fldRcpKigKyfSum_06, Me.fldJctJosRcp01_01, Me.fldJctJosRcp01_02, Me.fldJctJosRcp01_03, Me.fldJctJosRcp01_04, Me.fldJctJosRcp01_05, _
            Me.fldJctJosRcp01_06, Me.fldJctJosRcp02_01, Me.fldJctJosRcp02_02, Me.fldJctJosRcp02_03, Me.fldJctJosRcp02_04, Me.fldJctJosRcp02_05, Me.fldJctJosRcp02_06, Me.fldJctJosRcp03_01, Me.fldJctJosRcp03_02, Me.fldJctJosRcp03_03, _
            Me.fldJctJosRcp03_04, Me.fldJctJosRcp03_05, Me.fldJctJosRcp03_06, Me.fldJctJosRcp04_01, Me.fldJctJosRcp04_02, Me.fldJctJosRcp04_03, Me.fldJctJosRcp04_04, Me.fldJctJosRcp04_05, Me.fldJctJosRcp04_06, Me.fldJctJosRcpSum_01, _
            Me.fldJctJosRcpSum_02, Me.fldJctJosRcpSum_03, Me.fldJctJosRcpSum_04, Me.fldJctJosRcpSum_05, Me.fldJctJosRcpSum_06, Me.Label190, Me.fldRcpKsfSvc01_01, Me.fldRcpKsfSvc01_02, Me.fldRcpKsfSvc01_03, Me.fldRcpKsfSvc01_04, _
            Me.fldRcpKsfSvc01_05, Me.fldRcpKsfSvc01_06, Me.fldRcpKsfSvc02_01, Me.fldRcpKsfSvc02_02, Me.fldRcpKsfSvc02_03, Me.fldRcpKsfSvc02_04, Me.fldRcpKsfSvc02_05, Me.fldRcpKsfSvc02_06, Me.fldRcpKsfSvc03_01, Me.fldRcpKsfSvc03_02, _
            Me.fldRcpKsfSvc03_03, Me.fldRcpKsfSvc03_04, Me.fldRcpKsfSvc03_05, Me.fldRcpKsfSvc03_06, Me.fldRcpKsfSvc04_01, Me.fldRcpKsfSvc04_02, Me.fldRcpKsfSvc04_03, Me.fldRcpKsfSvc04_04, Me.fldRcpKsfSvc04_05, Me.fldRcpKsfSvc04_06, _
            Me.fldRcpKsfSvcSum_01, Me.fldRcpKsfSvcSum_02, Me.fldRcpKsfSvcSum_03, Me.fldRcpKsfSvcSum_04, Me.fldRcpKsfSvcSum_05, Me.fldRcpKsfSvcSum_06, Me.Label191, Me.Label192, Me.Label194, Me.Label193})
        Me.Detail.Height = 5.9385!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Label79
        '
        Me.Label79.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label79.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label79.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label79.Height = 0.375!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 0.2086615!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label79.Text = "サービス 種別"
        Me.Label79.Top = 0.0629922!
        Me.Label79.Width = 0.4479167!
        '
        'fldSvcSybCD1_01
        '
        Me.fldSvcSybCD1_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSybCD1_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSybCD1_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSybCD1_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSybCD1_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSybCD1_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSybCD1_01.CanGrow = False
        Me.fldSvcSybCD1_01.Height = 0.1875!
        Me.fldSvcSybCD1_01.Left = 0.6565781!
        Me.fldSvcSybCD1_01.MultiLine = False
        Me.fldSvcSybCD1_01.Name = "fldSvcSybCD1_01"
        Me.fldSvcSybCD1_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & ""
        Me.fldSvcSybCD1_01.Text = Nothing
        Me.fldSvcSybCD1_01.Top = 0.0629922!
        Me.fldSvcSybCD1_01.Width = 0.1770833!
        '
        'fldSvcSybCD1_02
        '
        Me.fldSvcSybCD1_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSybCD1_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSybCD1_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSybCD1_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSybCD1_02.CanGrow = false
        Me.fldSvcSybCD1_02.Height = 0.1875!
        Me.fldSvcSybCD1_02.Left = 0.8336608!
        Me.fldSvcSybCD1_02.MultiLine = false
        Me.fldSvcSybCD1_02.Name = "fldSvcSybCD1_02"
        Me.fldSvcSybCD1_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & "et: 1"
        Me.fldSvcSybCD1_02.Text = Nothing
        Me.fldSvcSybCD1_02.Top = 0.06299213!
        Me.fldSvcSybCD1_02.Width = 0.1770833!
        '
        'Label80
        '
        Me.Label80.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label80.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label80.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label80.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label80.Height = 0.1875!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 1.010745!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 4pt; text-align: center; vertical-align: middle"
        Me.Label80.Text = "開始年月日"
        Me.Label80.Top = 0.06299213!
        Me.Label80.Width = 0.3333333!
        '
        'Label81
        '
        Me.Label81.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label81.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label81.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label81.Height = 0.1875!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 1.344078!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label81.Text = "平成"
        Me.Label81.Top = 0.06299213!
        Me.Label81.Width = 0.2604167!
        '
        'fldYearS1_01
        '
        Me.fldYearS1_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearS1_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYearS1_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearS1_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearS1_01.CanGrow = false
        Me.fldYearS1_01.Height = 0.1875!
        Me.fldYearS1_01.Left = 1.604495!
        Me.fldYearS1_01.MultiLine = false
        Me.fldYearS1_01.Name = "fldYearS1_01"
        Me.fldYearS1_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-s" & "et: 1"
        Me.fldYearS1_01.Text = Nothing
        Me.fldYearS1_01.Top = 0.06299213!
        Me.fldYearS1_01.Width = 0.1770833!
        '
        'fldYearS1_02
        '
        Me.fldYearS1_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearS1_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYearS1_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearS1_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldYearS1_02.CanGrow = False
        Me.fldYearS1_02.Height = 0.1875!
        Me.fldYearS1_02.Left = 1.781578!
        Me.fldYearS1_02.MultiLine = False
        Me.fldYearS1_02.Name = "fldYearS1_02"
        Me.fldYearS1_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & " 1"
        Me.fldYearS1_02.Text = Nothing
        Me.fldYearS1_02.Top = 0.06299213!
        Me.fldYearS1_02.Width = 0.1770833!
        '
        'Label82
        '
        Me.Label82.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label82.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label82.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label82.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.Label82.Height = 0.1875!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 1.958661!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label82.Text = "年"
        Me.Label82.Top = 0.06299213!
        Me.Label82.Width = 0.1770833!
        '
        'fldMonthS1_01
        '
        Me.fldMonthS1_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthS1_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonthS1_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthS1_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldMonthS1_01.CanGrow = False
        Me.fldMonthS1_01.Height = 0.1875!
        Me.fldMonthS1_01.Left = 2.135745!
        Me.fldMonthS1_01.MultiLine = False
        Me.fldMonthS1_01.Name = "fldMonthS1_01"
        Me.fldMonthS1_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & " 1"
        Me.fldMonthS1_01.Text = Nothing
        Me.fldMonthS1_01.Top = 0.06299213!
        Me.fldMonthS1_01.Width = 0.1770833!
        '
        'fldMonthS1_02
        '
        Me.fldMonthS1_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthS1_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonthS1_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthS1_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldMonthS1_02.CanGrow = False
        Me.fldMonthS1_02.Height = 0.1875!
        Me.fldMonthS1_02.Left = 2.312828!
        Me.fldMonthS1_02.MultiLine = False
        Me.fldMonthS1_02.Name = "fldMonthS1_02"
        Me.fldMonthS1_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & " 1"
        Me.fldMonthS1_02.Text = Nothing
        Me.fldMonthS1_02.Top = 0.06299213!
        Me.fldMonthS1_02.Width = 0.1770833!
        '
        'Label83
        '
        Me.Label83.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label83.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label83.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.Label83.Height = 0.1875!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 2.489911!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label83.Text = "月"
        Me.Label83.Top = 0.06299213!
        Me.Label83.Width = 0.1770833!
        Me.fldDayS1_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayS1_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    End Sub
End Class
