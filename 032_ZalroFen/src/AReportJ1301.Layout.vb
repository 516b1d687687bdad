' 様式の欄の配置: ModuleJissekiReport が名前で探す欄を、その節（PageHeader / Detail / PageFooter）に並べる
Partial Public Class AReportJ1301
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
        Me.Label1 = ReportLabel("Label1", 4.2!, 0.4!, 0.7!, 0.2!)
        Me.fldKeiyakuRyou = ReportTextBox("fldKeiyakuRyou", 4.9!, 0.4!, 0.7!, 0.2!)
        Me.Label7 = ReportLabel("Label7", 5.6!, 0.4!, 0.7!, 0.2!)
        Me.fldTopMonth = ReportTextBox("fldTopMonth", 6.3!, 0.4!, 0.7!, 0.2!)
        Me.fldTopYear = ReportTextBox("fldTopYear", 0.0!, 0.6!, 0.7!, 0.2!)
        Me.Label5 = ReportLabel("Label5", 0.7!, 0.6!, 0.7!, 0.2!)
        Me.fldJgyMei = ReportTextBox("fldJgyMei", 1.4!, 0.6!, 0.7!, 0.2!)
        Me.Label9 = ReportLabel("Label9", 2.1!, 0.6!, 0.7!, 0.2!)
        Me.Label10 = ReportLabel("Label10", 2.8!, 0.6!, 0.7!, 0.2!)
        Me.Label13 = ReportLabel("Label13", 3.5!, 0.6!, 0.7!, 0.2!)
        Me.Label12 = ReportLabel("Label12", 4.2!, 0.6!, 0.7!, 0.2!)
        Me.Label67 = ReportLabel("Label67", 4.9!, 0.6!, 0.7!, 0.2!)
        Me.Label69 = ReportLabel("Label69", 5.6!, 0.6!, 0.7!, 0.2!)
        Me.Label89 = ReportLabel("Label89", 6.3!, 0.6!, 0.7!, 0.2!)
        Me.Label90 = ReportLabel("Label90", 0.0!, 0.8!, 0.7!, 0.2!)
        Me.Label142 = ReportLabel("Label142", 0.7!, 0.8!, 0.7!, 0.2!)
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label8, Me.Label6, Me.Label2, Me.fldJkyNo_01, Me.fldJkyNo_02, Me.fldJkyNo_03, Me.fldJkyNo_04, Me.fldJkyNo_05, Me.fldJkyNo_06, Me.fldJkyNo_07, Me.fldJkyNo_08, Me.fldJkyNo_09, Me.fldJkyNo_10, Me.Label3, Me.fldJkyMei, Me.Label4, Me.fldJgyNo_01, Me.fldJgyNo_02, Me.fldJgyNo_03, Me.fldJgyNo_04, Me.fldJgyNo_05, Me.fldJgyNo_06, Me.fldJgyNo_07, Me.fldJgyNo_08, Me.fldJgyNo_09, Me.fldJgyNo_10, Me.Label1, Me.fldKeiyakuRyou, Me.Label7, Me.fldTopMonth, Me.fldTopYear, Me.Label5, Me.fldJgyMei, Me.Label9, Me.Label10, Me.Label13, Me.Label12, Me.Label67, Me.Label69, Me.Label89, Me.Label90, Me.Label142})
        Me.PageHeader.Height = 1.05!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.fldDay = ReportTextBox("fldDay", 0.0!, 0.0!, 0.875!, 0.25!)
        Me.fldWDay = ReportTextBox("fldWDay", 0.875!, 0.0!, 0.875!, 0.25!)
        Me.fldTeikyoKt = ReportTextBox("fldTeikyoKt", 1.75!, 0.0!, 0.875!, 0.25!)
        Me.fldJFrom = ReportTextBox("fldJFrom", 2.625!, 0.0!, 0.875!, 0.25!)
        Me.fldJTo = ReportTextBox("fldJTo", 3.5!, 0.0!, 0.875!, 0.25!)
        Me.fldSyokuTk = ReportTextBox("fldSyokuTk", 4.375!, 0.0!, 0.875!, 0.25!)
        Me.fldBikou = ReportTextBox("fldBikou", 5.25!, 0.0!, 0.875!, 0.25!)
        Me.lblConfSeal = ReportLabel("lblConfSeal", 6.125!, 0.0!, 0.875!, 0.25!)
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.fldDay, Me.fldWDay, Me.fldTeikyoKt, Me.fldJFrom, Me.fldJTo, Me.fldSyokuTk, Me.fldBikou, Me.lblConfSeal})
        Me.Detail.Height = 0.25!
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.Label103 = ReportLabel("Label103", 0.0!, 0.0!, 0.7!, 0.2!)
        Me.Label32 = ReportLabel("Label32", 0.7!, 0.0!, 0.7!, 0.2!)
        Me.Label44 = ReportLabel("Label44", 1.4!, 0.0!, 0.7!, 0.2!)
        Me.fldHomon1DSum = ReportTextBox("fldHomon1DSum", 2.1!, 0.0!, 0.7!, 0.2!)
        Me.Label93 = ReportLabel("Label93", 2.8!, 0.0!, 0.7!, 0.2!)
        Me.Line14 = ReportLine("Line14", 0.0!, 1.04!, 7.0!, 1.04!)
        Me.Label104 = ReportLabel("Label104", 4.2!, 0.0!, 0.7!, 0.2!)
        Me.fldSKKaisiY = ReportTextBox("fldSKKaisiY", 4.9!, 0.0!, 0.7!, 0.2!)
        Me.Label105 = ReportLabel("Label105", 5.6!, 0.0!, 0.7!, 0.2!)
        Me.fldSKKaisiM = ReportTextBox("fldSKKaisiM", 6.3!, 0.0!, 0.7!, 0.2!)
        Me.Label106 = ReportLabel("Label106", 0.0!, 0.2!, 0.7!, 0.2!)
        Me.fldSKKaisiD = ReportTextBox("fldSKKaisiD", 0.7!, 0.2!, 0.7!, 0.2!)
        Me.Label107 = ReportLabel("Label107", 1.4!, 0.2!, 0.7!, 0.2!)
        Me.Label108 = ReportLabel("Label108", 2.1!, 0.2!, 0.7!, 0.2!)
        Me.Label109 = ReportLabel("Label109", 2.8!, 0.2!, 0.7!, 0.2!)
        Me.Label110 = ReportLabel("Label110", 3.5!, 0.2!, 0.7!, 0.2!)
        Me.fldSK30DtY = ReportTextBox("fldSK30DtY", 4.2!, 0.2!, 0.7!, 0.2!)
        Me.Label111 = ReportLabel("Label111", 4.9!, 0.2!, 0.7!, 0.2!)
        Me.fldSK30DtM = ReportTextBox("fldSK30DtM", 5.6!, 0.2!, 0.7!, 0.2!)
        Me.Label112 = ReportLabel("Label112", 6.3!, 0.2!, 0.7!, 0.2!)
        Me.fldSK30DtD = ReportTextBox("fldSK30DtD", 0.0!, 0.4!, 0.7!, 0.2!)
        Me.Label113 = ReportLabel("Label113", 0.7!, 0.4!, 0.7!, 0.2!)
        Me.Label114 = ReportLabel("Label114", 1.4!, 0.4!, 0.7!, 0.2!)
        Me.Label115 = ReportLabel("Label115", 2.1!, 0.4!, 0.7!, 0.2!)
        Me.Label116 = ReportLabel("Label116", 2.8!, 0.4!, 0.7!, 0.2!)
        Me.fldSKSanNissu = ReportTextBox("fldSKSanNissu", 3.5!, 0.4!, 0.7!, 0.2!)
        Me.Label119 = ReportLabel("Label119", 4.2!, 0.4!, 0.7!, 0.2!)
        Me.Label121 = ReportLabel("Label121", 4.9!, 0.4!, 0.7!, 0.2!)
        Me.fldSyokuTkSum = ReportTextBox("fldSyokuTkSum", 5.6!, 0.4!, 0.7!, 0.2!)
        Me.Label141 = ReportLabel("Label141", 6.3!, 0.4!, 0.7!, 0.2!)
        Me.fldPageCnt = ReportTextBox("fldPageCnt", 0.0!, 0.6!, 0.7!, 0.2!)
        Me.Label61 = ReportLabel("Label61", 0.7!, 0.6!, 0.7!, 0.2!)
        Me.fldPageNo = ReportTextBox("fldPageNo", 1.4!, 0.6!, 0.7!, 0.2!)
        Me.Label62 = ReportLabel("Label62", 2.1!, 0.6!, 0.7!, 0.2!)
        Me.Label143 = ReportLabel("Label143", 2.8!, 0.6!, 0.7!, 0.2!)
        Me.fldTusyoSum = ReportTextBox("fldTusyoSum", 3.5!, 0.6!, 0.7!, 0.2!)
        Me.Label144 = ReportLabel("Label144", 4.2!, 0.6!, 0.7!, 0.2!)
        Me.Label145 = ReportLabel("Label145", 4.9!, 0.6!, 0.7!, 0.2!)
        Me.Label146 = ReportLabel("Label146", 5.6!, 0.6!, 0.7!, 0.2!)
        Me.Label92 = ReportLabel("Label92", 6.3!, 0.6!, 0.7!, 0.2!)
        Me.fldHomon1USum = ReportTextBox("fldHomon1USum", 0.0!, 0.8!, 0.7!, 0.2!)
        Me.Label147 = ReportLabel("Label147", 0.7!, 0.8!, 0.7!, 0.2!)
        Me.Label148 = ReportLabel("Label148", 1.4!, 0.8!, 0.7!, 0.2!)
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label103, Me.Label32, Me.Label44, Me.fldHomon1DSum, Me.Label93, Me.Line14, Me.Label104, Me.fldSKKaisiY, Me.Label105, Me.fldSKKaisiM, Me.Label106, Me.fldSKKaisiD, Me.Label107, Me.Label108, Me.Label109, Me.Label110, Me.fldSK30DtY, Me.Label111, Me.fldSK30DtM, Me.Label112, Me.fldSK30DtD, Me.Label113, Me.Label114, Me.Label115, Me.Label116, Me.fldSKSanNissu, Me.Label119, Me.Label121, Me.fldSyokuTkSum, Me.Label141, Me.fldPageCnt, Me.Label61, Me.fldPageNo, Me.Label62, Me.Label143, Me.fldTusyoSum, Me.Label144, Me.Label145, Me.Label146, Me.Label92, Me.fldHomon1USum, Me.Label147, Me.Label148})
        Me.PageFooter.Height = 1.05!
        Me.PageFooter.Name = "PageFooter"
        '
        'AReportJ1301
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
