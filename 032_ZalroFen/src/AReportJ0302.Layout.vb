' 様式の欄の配置: ModuleJissekiReport が名前で探す欄を、その節（PageHeader / Detail / PageFooter）に並べる
Partial Public Class AReportJ0302
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        '
        'PageHeader
        '
        Me.Label8 = ReportLabel("Label8", 0.0!, 0.0!, 0.7!, 0.2!)
        Me.Label6 = ReportLabel("Label6", 0.7!, 0.0!, 0.7!, 0.2!)
        Me.Label2 = ReportLabel("Label2", 1.4!, 0.0!, 0.7!, 0.2!)
        Me.fldJkyNo_01 = ReportTextBox("fldJkyNo_01", 2.1!, 0.0!, 0.7!, 0.2!)
        Me.fldJkyNo_02 = ReportTextBox("fldJkyNo_02", 2.8!, 0.0!, 0.7!, 0.2!)
        Me.fldJkyNo_03 = ReportTextBox("fldJkyNo_03", 3.5!, 0.0!, 0.7!, 0.2!)
        Me.fldJkyNo_04 = ReportTextBox("fldJkyNo_04", 4.2!, 0.0!, 0.7!, 0.2!)
        Me.fldJkyNo_05 = ReportTextBox("fldJkyNo_05", 4.9!, 0.0!, 0.7!, 0.2!)
        Me.fldJkyNo_06 = ReportTextBox("fldJkyNo_06", 5.6!, 0.0!, 0.7!, 0.2!)
        Me.fldJkyNo_07 = ReportTextBox("fldJkyNo_07", 6.3!, 0.0!, 0.7!, 0.2!)
        Me.fldJkyNo_08 = ReportTextBox("fldJkyNo_08", 0.0!, 0.2!, 0.7!, 0.2!)
        Me.fldJkyNo_09 = ReportTextBox("fldJkyNo_09", 0.7!, 0.2!, 0.7!, 0.2!)
        Me.fldJkyNo_10 = ReportTextBox("fldJkyNo_10", 1.4!, 0.2!, 0.7!, 0.2!)
        Me.Label3 = ReportLabel("Label3", 2.1!, 0.2!, 0.7!, 0.2!)
        Me.fldJkyMei = ReportTextBox("fldJkyMei", 2.8!, 0.2!, 0.7!, 0.2!)
        Me.Label4 = ReportLabel("Label4", 3.5!, 0.2!, 0.7!, 0.2!)
        Me.fldJgyNo_01 = ReportTextBox("fldJgyNo_01", 4.2!, 0.2!, 0.7!, 0.2!)
        Me.fldJgyNo_02 = ReportTextBox("fldJgyNo_02", 4.9!, 0.2!, 0.7!, 0.2!)
        Me.fldJgyNo_03 = ReportTextBox("fldJgyNo_03", 5.6!, 0.2!, 0.7!, 0.2!)
        Me.fldJgyNo_04 = ReportTextBox("fldJgyNo_04", 6.3!, 0.2!, 0.7!, 0.2!)
        Me.fldJgyNo_05 = ReportTextBox("fldJgyNo_05", 0.0!, 0.4!, 0.7!, 0.2!)
        Me.fldJgyNo_06 = ReportTextBox("fldJgyNo_06", 0.7!, 0.4!, 0.7!, 0.2!)
        Me.fldJgyNo_07 = ReportTextBox("fldJgyNo_07", 1.4!, 0.4!, 0.7!, 0.2!)
        Me.fldJgyNo_08 = ReportTextBox("fldJgyNo_08", 2.1!, 0.4!, 0.7!, 0.2!)
        Me.fldJgyNo_09 = ReportTextBox("fldJgyNo_09", 2.8!, 0.4!, 0.7!, 0.2!)
        Me.fldJgyNo_10 = ReportTextBox("fldJgyNo_10", 3.5!, 0.4!, 0.7!, 0.2!)
        Me.Label7 = ReportLabel("Label7", 4.2!, 0.4!, 0.7!, 0.2!)
        Me.fldTopMonth = ReportTextBox("fldTopMonth", 4.9!, 0.4!, 0.7!, 0.2!)
        Me.fldTopYear = ReportTextBox("fldTopYear", 5.6!, 0.4!, 0.7!, 0.2!)
        Me.Label9 = ReportLabel("Label9", 6.3!, 0.4!, 0.7!, 0.2!)
        Me.Label10 = ReportLabel("Label10", 0.0!, 0.6!, 0.7!, 0.2!)
        Me.Label11 = ReportLabel("Label11", 0.7!, 0.6!, 0.7!, 0.2!)
        Me.Label13 = ReportLabel("Label13", 1.4!, 0.6!, 0.7!, 0.2!)
        Me.Label19 = ReportLabel("Label19", 2.1!, 0.6!, 0.7!, 0.2!)
        Me.Label22 = ReportLabel("Label22", 2.8!, 0.6!, 0.7!, 0.2!)
        Me.Label14 = ReportLabel("Label14", 3.5!, 0.6!, 0.7!, 0.2!)
        Me.Label80 = ReportLabel("Label80", 4.2!, 0.6!, 0.7!, 0.2!)
        Me.Label81 = ReportLabel("Label81", 4.9!, 0.6!, 0.7!, 0.2!)
        Me.Label82 = ReportLabel("Label82", 5.6!, 0.6!, 0.7!, 0.2!)
        Me.Label83 = ReportLabel("Label83", 6.3!, 0.6!, 0.7!, 0.2!)
        Me.Label84 = ReportLabel("Label84", 0.0!, 0.8!, 0.7!, 0.2!)
        Me.Label85 = ReportLabel("Label85", 0.7!, 0.8!, 0.7!, 0.2!)
        Me.Label86 = ReportLabel("Label86", 1.4!, 0.8!, 0.7!, 0.2!)
        Me.Label87 = ReportLabel("Label87", 2.1!, 0.8!, 0.7!, 0.2!)
        Me.Label88 = ReportLabel("Label88", 2.8!, 0.8!, 0.7!, 0.2!)
        Me.Label89 = ReportLabel("Label89", 3.5!, 0.8!, 0.7!, 0.2!)
        Me.Label90 = ReportLabel("Label90", 4.2!, 0.8!, 0.7!, 0.2!)
        Me.Label91 = ReportLabel("Label91", 4.9!, 0.8!, 0.7!, 0.2!)
        Me.Label92 = ReportLabel("Label92", 5.6!, 0.8!, 0.7!, 0.2!)
        Me.Label93 = ReportLabel("Label93", 6.3!, 0.8!, 0.7!, 0.2!)
        Me.Label94 = ReportLabel("Label94", 0.0!, 1.0!, 0.7!, 0.2!)
        Me.Label95 = ReportLabel("Label95", 0.7!, 1.0!, 0.7!, 0.2!)
        Me.Label96 = ReportLabel("Label96", 1.4!, 1.0!, 0.7!, 0.2!)
        Me.Label97 = ReportLabel("Label97", 2.1!, 1.0!, 0.7!, 0.2!)
        Me.Label98 = ReportLabel("Label98", 2.8!, 1.0!, 0.7!, 0.2!)
        Me.Label99 = ReportLabel("Label99", 3.5!, 1.0!, 0.7!, 0.2!)
        Me.Label100 = ReportLabel("Label100", 4.2!, 1.0!, 0.7!, 0.2!)
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label8, Me.Label6, Me.Label2, Me.fldJkyNo_01, Me.fldJkyNo_02, Me.fldJkyNo_03, Me.fldJkyNo_04, Me.fldJkyNo_05, Me.fldJkyNo_06, Me.fldJkyNo_07, Me.fldJkyNo_08, Me.fldJkyNo_09, Me.fldJkyNo_10, Me.Label3, Me.fldJkyMei, Me.Label4, Me.fldJgyNo_01, Me.fldJgyNo_02, Me.fldJgyNo_03, Me.fldJgyNo_04, Me.fldJgyNo_05, Me.fldJgyNo_06, Me.fldJgyNo_07, Me.fldJgyNo_08, Me.fldJgyNo_09, Me.fldJgyNo_10, Me.Label7, Me.fldTopMonth, Me.fldTopYear, Me.Label9, Me.Label10, Me.Label11, Me.Label13, Me.Label19, Me.Label22, Me.Label14, Me.Label80, Me.Label81, Me.Label82, Me.Label83, Me.Label84, Me.Label85, Me.Label86, Me.Label87, Me.Label88, Me.Label89, Me.Label90, Me.Label91, Me.Label92, Me.Label93, Me.Label94, Me.Label95, Me.Label96, Me.Label97, Me.Label98, Me.Label99, Me.Label100})
        Me.PageHeader.Height = 1.25!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Label101 = ReportLabel("Label101", 0.0!, 0.0!, 0.259!, 0.25!)
        Me.Label102 = ReportLabel("Label102", 0.259!, 0.0!, 0.259!, 0.25!)
        Me.Label103 = ReportLabel("Label103", 0.519!, 0.0!, 0.259!, 0.25!)
        Me.Label104 = ReportLabel("Label104", 0.778!, 0.0!, 0.259!, 0.25!)
        Me.Label105 = ReportLabel("Label105", 1.037!, 0.0!, 0.259!, 0.25!)
        Me.Label106 = ReportLabel("Label106", 1.296!, 0.0!, 0.259!, 0.25!)
        Me.Label26 = ReportLabel("Label26", 1.556!, 0.0!, 0.259!, 0.25!)
        Me.Label27 = ReportLabel("Label27", 1.815!, 0.0!, 0.259!, 0.25!)
        Me.Label28 = ReportLabel("Label28", 2.074!, 0.0!, 0.259!, 0.25!)
        Me.fldDay = ReportTextBox("fldDay", 2.333!, 0.0!, 0.259!, 0.25!)
        Me.fldWDay = ReportTextBox("fldWDay", 2.593!, 0.0!, 0.259!, 0.25!)
        Me.fldNo = ReportTextBox("fldNo", 2.852!, 0.0!, 0.259!, 0.25!)
        Me.fld01H = ReportTextBox("fld01H", 3.111!, 0.0!, 0.259!, 0.25!)
        Me.fld02H = ReportTextBox("fld02H", 3.37!, 0.0!, 0.259!, 0.25!)
        Me.fld03H = ReportTextBox("fld03H", 3.63!, 0.0!, 0.259!, 0.25!)
        Me.fld04H = ReportTextBox("fld04H", 3.889!, 0.0!, 0.259!, 0.25!)
        Me.fld05H = ReportTextBox("fld05H", 4.148!, 0.0!, 0.259!, 0.25!)
        Me.fld06H = ReportTextBox("fld06H", 4.407!, 0.0!, 0.259!, 0.25!)
        Me.fld07H = ReportTextBox("fld07H", 4.667!, 0.0!, 0.259!, 0.25!)
        Me.fld08H = ReportTextBox("fld08H", 4.926!, 0.0!, 0.259!, 0.25!)
        Me.fld09H = ReportTextBox("fld09H", 5.185!, 0.0!, 0.259!, 0.25!)
        Me.fld10H = ReportTextBox("fld10H", 5.444!, 0.0!, 0.259!, 0.25!)
        Me.fld11H = ReportTextBox("fld11H", 5.704!, 0.0!, 0.259!, 0.25!)
        Me.fld12H = ReportTextBox("fld12H", 5.963!, 0.0!, 0.259!, 0.25!)
        Me.fldJTime = ReportTextBox("fldJTime", 6.222!, 0.0!, 0.259!, 0.25!)
        Me.fldJIdou = ReportTextBox("fldJIdou", 6.481!, 0.0!, 0.259!, 0.25!)
        Me.fldBikou = ReportTextBox("fldBikou", 6.741!, 0.0!, 0.259!, 0.25!)
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label101, Me.Label102, Me.Label103, Me.Label104, Me.Label105, Me.Label106, Me.Label26, Me.Label27, Me.Label28, Me.fldDay, Me.fldWDay, Me.fldNo, Me.fld01H, Me.fld02H, Me.fld03H, Me.fld04H, Me.fld05H, Me.fld06H, Me.fld07H, Me.fld08H, Me.fld09H, Me.fld10H, Me.fld11H, Me.fld12H, Me.fldJTime, Me.fldJIdou, Me.fldBikou})
        Me.Detail.Height = 0.25!
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.Label32 = ReportLabel("Label32", 0.0!, 0.0!, 0.7!, 0.2!)
        Me.fldPageCnt = ReportTextBox("fldPageCnt", 0.7!, 0.0!, 0.7!, 0.2!)
        Me.Label61 = ReportLabel("Label61", 1.4!, 0.0!, 0.7!, 0.2!)
        Me.fldPageNo = ReportTextBox("fldPageNo", 2.1!, 0.0!, 0.7!, 0.2!)
        Me.Label62 = ReportLabel("Label62", 2.8!, 0.0!, 0.7!, 0.2!)
        Me.Label71 = ReportLabel("Label71", 3.5!, 0.0!, 0.7!, 0.2!)
        Me.Line15 = ReportLine("Line15", 0.0!, 1.24!, 7.0!, 1.24!)
        Me.Label107 = ReportLabel("Label107", 4.9!, 0.0!, 0.7!, 0.2!)
        Me.Label63 = ReportLabel("Label63", 5.6!, 0.0!, 0.7!, 0.2!)
        Me.Label108 = ReportLabel("Label108", 6.3!, 0.0!, 0.7!, 0.2!)
        Me.Label109 = ReportLabel("Label109", 0.0!, 0.2!, 0.7!, 0.2!)
        Me.Label110 = ReportLabel("Label110", 0.7!, 0.2!, 0.7!, 0.2!)
        Me.fld1Nc = ReportTextBox("fld1Nc", 1.4!, 0.2!, 0.7!, 0.2!)
        Me.fld1Sc = ReportTextBox("fld1Sc", 2.1!, 0.2!, 0.7!, 0.2!)
        Me.fld4Nc = ReportTextBox("fld4Nc", 2.8!, 0.2!, 0.7!, 0.2!)
        Me.fld4Sc = ReportTextBox("fld4Sc", 3.5!, 0.2!, 0.7!, 0.2!)
        Me.Label111 = ReportLabel("Label111", 4.2!, 0.2!, 0.7!, 0.2!)
        Me.Label112 = ReportLabel("Label112", 4.9!, 0.2!, 0.7!, 0.2!)
        Me.Label113 = ReportLabel("Label113", 5.6!, 0.2!, 0.7!, 0.2!)
        Me.Label114 = ReportLabel("Label114", 6.3!, 0.2!, 0.7!, 0.2!)
        Me.fld1Yk = ReportTextBox("fld1Yk", 0.0!, 0.4!, 0.7!, 0.2!)
        Me.fld1Sy = ReportTextBox("fld1Sy", 0.7!, 0.4!, 0.7!, 0.2!)
        Me.fld4Yk = ReportTextBox("fld4Yk", 1.4!, 0.4!, 0.7!, 0.2!)
        Me.fld4Sy = ReportTextBox("fld4Sy", 2.1!, 0.4!, 0.7!, 0.2!)
        Me.Label115 = ReportLabel("Label115", 2.8!, 0.4!, 0.7!, 0.2!)
        Me.Label116 = ReportLabel("Label116", 3.5!, 0.4!, 0.7!, 0.2!)
        Me.Label117 = ReportLabel("Label117", 4.2!, 0.4!, 0.7!, 0.2!)
        Me.Label118 = ReportLabel("Label118", 4.9!, 0.4!, 0.7!, 0.2!)
        Me.fld2Nc = ReportTextBox("fld2Nc", 5.6!, 0.4!, 0.7!, 0.2!)
        Me.fld2Sc = ReportTextBox("fld2Sc", 6.3!, 0.4!, 0.7!, 0.2!)
        Me.fld5Nc = ReportTextBox("fld5Nc", 0.0!, 0.6!, 0.7!, 0.2!)
        Me.fld5Sc = ReportTextBox("fld5Sc", 0.7!, 0.6!, 0.7!, 0.2!)
        Me.Label119 = ReportLabel("Label119", 1.4!, 0.6!, 0.7!, 0.2!)
        Me.Label120 = ReportLabel("Label120", 2.1!, 0.6!, 0.7!, 0.2!)
        Me.Label121 = ReportLabel("Label121", 2.8!, 0.6!, 0.7!, 0.2!)
        Me.Label122 = ReportLabel("Label122", 3.5!, 0.6!, 0.7!, 0.2!)
        Me.fld2Yk = ReportTextBox("fld2Yk", 4.2!, 0.6!, 0.7!, 0.2!)
        Me.fld2Sy = ReportTextBox("fld2Sy", 4.9!, 0.6!, 0.7!, 0.2!)
        Me.fld5Yk = ReportTextBox("fld5Yk", 5.6!, 0.6!, 0.7!, 0.2!)
        Me.fld5Sy = ReportTextBox("fld5Sy", 6.3!, 0.6!, 0.7!, 0.2!)
        Me.Label123 = ReportLabel("Label123", 0.0!, 0.8!, 0.7!, 0.2!)
        Me.Label124 = ReportLabel("Label124", 0.7!, 0.8!, 0.7!, 0.2!)
        Me.Label125 = ReportLabel("Label125", 1.4!, 0.8!, 0.7!, 0.2!)
        Me.Label126 = ReportLabel("Label126", 2.1!, 0.8!, 0.7!, 0.2!)
        Me.fld3Nc = ReportTextBox("fld3Nc", 2.8!, 0.8!, 0.7!, 0.2!)
        Me.fld3Sc = ReportTextBox("fld3Sc", 3.5!, 0.8!, 0.7!, 0.2!)
        Me.fld6Nc = ReportTextBox("fld6Nc", 4.2!, 0.8!, 0.7!, 0.2!)
        Me.fld6Sc = ReportTextBox("fld6Sc", 4.9!, 0.8!, 0.7!, 0.2!)
        Me.Label127 = ReportLabel("Label127", 5.6!, 0.8!, 0.7!, 0.2!)
        Me.Label128 = ReportLabel("Label128", 6.3!, 0.8!, 0.7!, 0.2!)
        Me.Label129 = ReportLabel("Label129", 0.0!, 1.0!, 0.7!, 0.2!)
        Me.Label130 = ReportLabel("Label130", 0.7!, 1.0!, 0.7!, 0.2!)
        Me.fld3Yk = ReportTextBox("fld3Yk", 1.4!, 1.0!, 0.7!, 0.2!)
        Me.fld3Sy = ReportTextBox("fld3Sy", 2.1!, 1.0!, 0.7!, 0.2!)
        Me.fld6Yk = ReportTextBox("fld6Yk", 2.8!, 1.0!, 0.7!, 0.2!)
        Me.fld6Sy = ReportTextBox("fld6Sy", 3.5!, 1.0!, 0.7!, 0.2!)
        Me.fldJTimeSum1 = ReportTextBox("fldJTimeSum1", 4.2!, 1.0!, 0.7!, 0.2!)
        Me.fldJIdouSum = ReportTextBox("fldJIdouSum", 4.9!, 1.0!, 0.7!, 0.2!)
        Me.Label70 = ReportLabel("Label70", 5.6!, 1.0!, 0.7!, 0.2!)
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label32, Me.fldPageCnt, Me.Label61, Me.fldPageNo, Me.Label62, Me.Label71, Me.Line15, Me.Label107, Me.Label63, Me.Label108, Me.Label109, Me.Label110, Me.fld1Nc, Me.fld1Sc, Me.fld4Nc, Me.fld4Sc, Me.Label111, Me.Label112, Me.Label113, Me.Label114, Me.fld1Yk, Me.fld1Sy, Me.fld4Yk, Me.fld4Sy, Me.Label115, Me.Label116, Me.Label117, Me.Label118, Me.fld2Nc, Me.fld2Sc, Me.fld5Nc, Me.fld5Sc, Me.Label119, Me.Label120, Me.Label121, Me.Label122, Me.fld2Yk, Me.fld2Sy, Me.fld5Yk, Me.fld5Sy, Me.Label123, Me.Label124, Me.Label125, Me.Label126, Me.fld3Nc, Me.fld3Sc, Me.fld6Nc, Me.fld6Sc, Me.Label127, Me.Label128, Me.Label129, Me.Label130, Me.fld3Yk, Me.fld3Sy, Me.fld6Yk, Me.fld6Sy, Me.fldJTimeSum1, Me.fldJIdouSum, Me.Label70})
        Me.PageFooter.Height = 1.25!
        Me.PageFooter.Name = "PageFooter"
        '
        'AReportJ0302
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.75!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.0!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
    End Sub

End Class
