' 様式の欄の配置: ModuleJissekiReport が名前で探す欄を、その節（PageHeader / Detail / PageFooter）に並べる
Partial Public Class AReportJ0501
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
        Me.Label5 = ReportLabel("Label5", 5.6!, 0.4!, 0.7!, 0.2!)
        Me.fldJgyMei = ReportTextBox("fldJgyMei", 6.3!, 0.4!, 0.7!, 0.2!)
        Me.Label7 = ReportLabel("Label7", 0.0!, 0.6!, 0.7!, 0.2!)
        Me.fldTopMonth = ReportTextBox("fldTopMonth", 0.7!, 0.6!, 0.7!, 0.2!)
        Me.fldTopYear = ReportTextBox("fldTopYear", 1.4!, 0.6!, 0.7!, 0.2!)
        Me.Label9 = ReportLabel("Label9", 2.1!, 0.6!, 0.7!, 0.2!)
        Me.Label10 = ReportLabel("Label10", 2.8!, 0.6!, 0.7!, 0.2!)
        Me.Label13 = ReportLabel("Label13", 3.5!, 0.6!, 0.7!, 0.2!)
        Me.Label14 = ReportLabel("Label14", 4.2!, 0.6!, 0.7!, 0.2!)
        Me.Label15 = ReportLabel("Label15", 4.9!, 0.6!, 0.7!, 0.2!)
        Me.Label19 = ReportLabel("Label19", 5.6!, 0.6!, 0.7!, 0.2!)
        Me.Label66 = ReportLabel("Label66", 6.3!, 0.6!, 0.7!, 0.2!)
        Me.Label68 = ReportLabel("Label68", 0.0!, 0.8!, 0.7!, 0.2!)
        Me.Label64 = ReportLabel("Label64", 0.7!, 0.8!, 0.7!, 0.2!)
        Me.Label65 = ReportLabel("Label65", 1.4!, 0.8!, 0.7!, 0.2!)
        Me.Label16 = ReportLabel("Label16", 2.1!, 0.8!, 0.7!, 0.2!)
        Me.Label69 = ReportLabel("Label69", 2.8!, 0.8!, 0.7!, 0.2!)
        Me.Label74 = ReportLabel("Label74", 3.5!, 0.8!, 0.7!, 0.2!)
        Me.Label75 = ReportLabel("Label75", 4.2!, 0.8!, 0.7!, 0.2!)
        Me.Label76 = ReportLabel("Label76", 4.9!, 0.8!, 0.7!, 0.2!)
        Me.Label27 = ReportLabel("Label27", 5.6!, 0.8!, 0.7!, 0.2!)
        Me.Label28 = ReportLabel("Label28", 6.3!, 0.8!, 0.7!, 0.2!)
        Me.Label67 = ReportLabel("Label67", 0.0!, 1.0!, 0.7!, 0.2!)
        Me.Label20 = ReportLabel("Label20", 0.7!, 1.0!, 0.7!, 0.2!)
        Me.Label21 = ReportLabel("Label21", 1.4!, 1.0!, 0.7!, 0.2!)
        Me.Label70 = ReportLabel("Label70", 2.1!, 1.0!, 0.7!, 0.2!)
        Me.Label71 = ReportLabel("Label71", 2.8!, 1.0!, 0.7!, 0.2!)
        Me.Label72 = ReportLabel("Label72", 3.5!, 1.0!, 0.7!, 0.2!)
        Me.Label73 = ReportLabel("Label73", 4.2!, 1.0!, 0.7!, 0.2!)
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label8, Me.Label6, Me.Label2, Me.fldJkyNo_01, Me.fldJkyNo_02, Me.fldJkyNo_03, Me.fldJkyNo_04, Me.fldJkyNo_05, Me.fldJkyNo_06, Me.fldJkyNo_07, Me.fldJkyNo_08, Me.fldJkyNo_09, Me.fldJkyNo_10, Me.Label3, Me.fldJkyMei, Me.Label4, Me.fldJgyNo_01, Me.fldJgyNo_02, Me.fldJgyNo_03, Me.fldJgyNo_04, Me.fldJgyNo_05, Me.fldJgyNo_06, Me.fldJgyNo_07, Me.fldJgyNo_08, Me.fldJgyNo_09, Me.fldJgyNo_10, Me.Label1, Me.fldKeiyakuRyou, Me.Label5, Me.fldJgyMei, Me.Label7, Me.fldTopMonth, Me.fldTopYear, Me.Label9, Me.Label10, Me.Label13, Me.Label14, Me.Label15, Me.Label19, Me.Label66, Me.Label68, Me.Label64, Me.Label65, Me.Label16, Me.Label69, Me.Label74, Me.Label75, Me.Label76, Me.Label27, Me.Label28, Me.Label67, Me.Label20, Me.Label21, Me.Label70, Me.Label71, Me.Label72, Me.Label73})
        Me.PageHeader.Height = 1.25!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.fldDay = ReportTextBox("fldDay", 0.0!, 0.0!, 0.438!, 0.25!)
        Me.fldWDay = ReportTextBox("fldWDay", 0.438!, 0.0!, 0.438!, 0.25!)
        Me.fldKFrom = ReportTextBox("fldKFrom", 0.875!, 0.0!, 0.438!, 0.25!)
        Me.fldKTo = ReportTextBox("fldKTo", 1.312!, 0.0!, 0.438!, 0.25!)
        Me.fldKSogeiO = ReportTextBox("fldKSogeiO", 1.75!, 0.0!, 0.438!, 0.25!)
        Me.Label30 = ReportLabel("Label30", 2.188!, 0.0!, 0.438!, 0.25!)
        Me.fldBikou = ReportTextBox("fldBikou", 2.625!, 0.0!, 0.438!, 0.25!)
        Me.fldKSogeiH = ReportTextBox("fldKSogeiH", 3.062!, 0.0!, 0.438!, 0.25!)
        Me.fldKHomeRk = ReportTextBox("fldKHomeRk", 3.5!, 0.0!, 0.438!, 0.25!)
        Me.fldKHomonSien = ReportTextBox("fldKHomonSien", 3.938!, 0.0!, 0.438!, 0.25!)
        Me.fldJFrom = ReportTextBox("fldJFrom", 4.375!, 0.0!, 0.438!, 0.25!)
        Me.fldJSogeiO = ReportTextBox("fldJSogeiO", 4.812!, 0.0!, 0.438!, 0.25!)
        Me.fldJSogeiH = ReportTextBox("fldJSogeiH", 5.25!, 0.0!, 0.438!, 0.25!)
        Me.fldJHomonSien = ReportTextBox("fldJHomonSien", 5.688!, 0.0!, 0.438!, 0.25!)
        Me.fldJHomeRk = ReportTextBox("fldJHomeRk", 6.125!, 0.0!, 0.438!, 0.25!)
        Me.fldJTo = ReportTextBox("fldJTo", 6.562!, 0.0!, 0.438!, 0.25!)
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.fldDay, Me.fldWDay, Me.fldKFrom, Me.fldKTo, Me.fldKSogeiO, Me.Label30, Me.fldBikou, Me.fldKSogeiH, Me.fldKHomeRk, Me.fldKHomonSien, Me.fldJFrom, Me.fldJSogeiO, Me.fldJSogeiH, Me.fldJHomonSien, Me.fldJHomeRk, Me.fldJTo})
        Me.Detail.Height = 0.25!
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.Line14 = ReportLine("Line14", 0.0!, 0.64!, 7.0!, 0.64!)
        Me.fldPageCnt = ReportTextBox("fldPageCnt", 0.7!, 0.0!, 0.7!, 0.2!)
        Me.Label61 = ReportLabel("Label61", 1.4!, 0.0!, 0.7!, 0.2!)
        Me.fldPageNo = ReportTextBox("fldPageNo", 2.1!, 0.0!, 0.7!, 0.2!)
        Me.Label62 = ReportLabel("Label62", 2.8!, 0.0!, 0.7!, 0.2!)
        Me.Label63 = ReportLabel("Label63", 3.5!, 0.0!, 0.7!, 0.2!)
        Me.fldKSogeiSum = ReportTextBox("fldKSogeiSum", 4.2!, 0.0!, 0.7!, 0.2!)
        Me.Label94 = ReportLabel("Label94", 4.9!, 0.0!, 0.7!, 0.2!)
        Me.Label32 = ReportLabel("Label32", 5.6!, 0.0!, 0.7!, 0.2!)
        Me.fldKHomeRkSum = ReportTextBox("fldKHomeRkSum", 6.3!, 0.0!, 0.7!, 0.2!)
        Me.Label95 = ReportLabel("Label95", 0.0!, 0.2!, 0.7!, 0.2!)
        Me.fldKHomonSienSum = ReportTextBox("fldKHomonSienSum", 0.7!, 0.2!, 0.7!, 0.2!)
        Me.Label96 = ReportLabel("Label96", 1.4!, 0.2!, 0.7!, 0.2!)
        Me.Label97 = ReportLabel("Label97", 2.1!, 0.2!, 0.7!, 0.2!)
        Me.fldJSogeiSum = ReportTextBox("fldJSogeiSum", 2.8!, 0.2!, 0.7!, 0.2!)
        Me.Label98 = ReportLabel("Label98", 3.5!, 0.2!, 0.7!, 0.2!)
        Me.fldJHomeRkSum = ReportTextBox("fldJHomeRkSum", 4.2!, 0.2!, 0.7!, 0.2!)
        Me.Label99 = ReportLabel("Label99", 4.9!, 0.2!, 0.7!, 0.2!)
        Me.fldJHomonSienSum = ReportTextBox("fldJHomonSienSum", 5.6!, 0.2!, 0.7!, 0.2!)
        Me.Label100 = ReportLabel("Label100", 6.3!, 0.2!, 0.7!, 0.2!)
        Me.Label101 = ReportLabel("Label101", 0.0!, 0.4!, 0.7!, 0.2!)
        Me.Line15 = ReportLine("Line15", 0.0!, 0.64!, 7.0!, 0.64!)
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line14, Me.fldPageCnt, Me.Label61, Me.fldPageNo, Me.Label62, Me.Label63, Me.fldKSogeiSum, Me.Label94, Me.Label32, Me.fldKHomeRkSum, Me.Label95, Me.fldKHomonSienSum, Me.Label96, Me.Label97, Me.fldJSogeiSum, Me.Label98, Me.fldJHomeRkSum, Me.Label99, Me.fldJHomonSienSum, Me.Label100, Me.Label101, Me.Line15})
        Me.PageFooter.Height = 0.65!
        Me.PageFooter.Name = "PageFooter"
        '
        'AReportJ0501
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
