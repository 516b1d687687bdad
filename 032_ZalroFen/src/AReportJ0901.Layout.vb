' 様式の欄の配置: ModuleJissekiReport が名前で探す欄を、その節（PageHeader / Detail / PageFooter）に並べる
Partial Public Class AReportJ0901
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
        Me.fldHkfUmu = ReportTextBox("fldHkfUmu", 4.9!, 0.4!, 0.7!, 0.2!)
        Me.Label7 = ReportLabel("Label7", 5.6!, 0.4!, 0.7!, 0.2!)
        Me.fldTopMonth = ReportTextBox("fldTopMonth", 6.3!, 0.4!, 0.7!, 0.2!)
        Me.fldTopYear = ReportTextBox("fldTopYear", 0.0!, 0.6!, 0.7!, 0.2!)
        Me.Label63 = ReportLabel("Label63", 0.7!, 0.6!, 0.7!, 0.2!)
        Me.fldHkfDayTnk = ReportTextBox("fldHkfDayTnk", 1.4!, 0.6!, 0.7!, 0.2!)
        Me.Label64 = ReportLabel("Label64", 2.1!, 0.6!, 0.7!, 0.2!)
        Me.Label65 = ReportLabel("Label65", 2.8!, 0.6!, 0.7!, 0.2!)
        Me.Label5 = ReportLabel("Label5", 3.5!, 0.6!, 0.7!, 0.2!)
        Me.fldJgyMei = ReportTextBox("fldJgyMei", 4.2!, 0.6!, 0.7!, 0.2!)
        Me.Label66 = ReportLabel("Label66", 4.9!, 0.6!, 0.7!, 0.2!)
        Me.Label9 = ReportLabel("Label9", 5.6!, 0.6!, 0.7!, 0.2!)
        Me.Label10 = ReportLabel("Label10", 6.3!, 0.6!, 0.7!, 0.2!)
        Me.Label13 = ReportLabel("Label13", 0.0!, 0.8!, 0.7!, 0.2!)
        Me.Label12 = ReportLabel("Label12", 0.7!, 0.8!, 0.7!, 0.2!)
        Me.Label67 = ReportLabel("Label67", 1.4!, 0.8!, 0.7!, 0.2!)
        Me.Label68 = ReportLabel("Label68", 2.1!, 0.8!, 0.7!, 0.2!)
        Me.Label70 = ReportLabel("Label70", 2.8!, 0.8!, 0.7!, 0.2!)
        Me.Label71 = ReportLabel("Label71", 3.5!, 0.8!, 0.7!, 0.2!)
        Me.Label72 = ReportLabel("Label72", 4.2!, 0.8!, 0.7!, 0.2!)
        Me.Label73 = ReportLabel("Label73", 4.9!, 0.8!, 0.7!, 0.2!)
        Me.Label74 = ReportLabel("Label74", 5.6!, 0.8!, 0.7!, 0.2!)
        Me.Label75 = ReportLabel("Label75", 6.3!, 0.8!, 0.7!, 0.2!)
        Me.fldSyhBrfTnk = ReportTextBox("fldSyhBrfTnk", 0.0!, 1.0!, 0.7!, 0.2!)
        Me.fldSyhLncTnk = ReportTextBox("fldSyhLncTnk", 0.7!, 1.0!, 0.7!, 0.2!)
        Me.fldSyhSprTnk = ReportTextBox("fldSyhSprTnk", 1.4!, 1.0!, 0.7!, 0.2!)
        Me.fldSyhDayTnk = ReportTextBox("fldSyhDayTnk", 2.1!, 1.0!, 0.7!, 0.2!)
        Me.Label76 = ReportLabel("Label76", 2.8!, 1.0!, 0.7!, 0.2!)
        Me.Label77 = ReportLabel("Label77", 3.5!, 1.0!, 0.7!, 0.2!)
        Me.Label78 = ReportLabel("Label78", 4.2!, 1.0!, 0.7!, 0.2!)
        Me.Label79 = ReportLabel("Label79", 4.9!, 1.0!, 0.7!, 0.2!)
        Me.Label80 = ReportLabel("Label80", 5.6!, 1.0!, 0.7!, 0.2!)
        Me.Label81 = ReportLabel("Label81", 6.3!, 1.0!, 0.7!, 0.2!)
        Me.Label82 = ReportLabel("Label82", 0.0!, 1.2!, 0.7!, 0.2!)
        Me.fldKnsDayTnk = ReportTextBox("fldKnsDayTnk", 0.7!, 1.2!, 0.7!, 0.2!)
        Me.fldKnsMonTnk = ReportTextBox("fldKnsMonTnk", 1.4!, 1.2!, 0.7!, 0.2!)
        Me.Label83 = ReportLabel("Label83", 2.1!, 1.2!, 0.7!, 0.2!)
        Me.Label84 = ReportLabel("Label84", 2.8!, 1.2!, 0.7!, 0.2!)
        Me.Label85 = ReportLabel("Label85", 3.5!, 1.2!, 0.7!, 0.2!)
        Me.Label86 = ReportLabel("Label86", 4.2!, 1.2!, 0.7!, 0.2!)
        Me.Label87 = ReportLabel("Label87", 4.9!, 1.2!, 0.7!, 0.2!)
        Me.Label88 = ReportLabel("Label88", 5.6!, 1.2!, 0.7!, 0.2!)
        Me.Label89 = ReportLabel("Label89", 6.3!, 1.2!, 0.7!, 0.2!)
        Me.Label90 = ReportLabel("Label90", 0.0!, 1.4!, 0.7!, 0.2!)
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label8, Me.Label6, Me.Label2, Me.fldJkyNo_01, Me.fldJkyNo_02, Me.fldJkyNo_03, Me.fldJkyNo_04, Me.fldJkyNo_05, Me.fldJkyNo_06, Me.fldJkyNo_07, Me.fldJkyNo_08, Me.fldJkyNo_09, Me.fldJkyNo_10, Me.Label3, Me.fldJkyMei, Me.Label4, Me.fldJgyNo_01, Me.fldJgyNo_02, Me.fldJgyNo_03, Me.fldJgyNo_04, Me.fldJgyNo_05, Me.fldJgyNo_06, Me.fldJgyNo_07, Me.fldJgyNo_08, Me.fldJgyNo_09, Me.fldJgyNo_10, Me.Label1, Me.fldHkfUmu, Me.Label7, Me.fldTopMonth, Me.fldTopYear, Me.Label63, Me.fldHkfDayTnk, Me.Label64, Me.Label65, Me.Label5, Me.fldJgyMei, Me.Label66, Me.Label9, Me.Label10, Me.Label13, Me.Label12, Me.Label67, Me.Label68, Me.Label70, Me.Label71, Me.Label72, Me.Label73, Me.Label74, Me.Label75, Me.fldSyhBrfTnk, Me.fldSyhLncTnk, Me.fldSyhSprTnk, Me.fldSyhDayTnk, Me.Label76, Me.Label77, Me.Label78, Me.Label79, Me.Label80, Me.Label81, Me.Label82, Me.fldKnsDayTnk, Me.fldKnsMonTnk, Me.Label83, Me.Label84, Me.Label85, Me.Label86, Me.Label87, Me.Label88, Me.Label89, Me.Label90})
        Me.PageHeader.Height = 1.65!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.fldDay = ReportTextBox("fldDay", 0.0!, 0.0!, 0.636!, 0.241!)
        Me.fldWDay = ReportTextBox("fldWDay", 0.636!, 0.0!, 0.636!, 0.241!)
        Me.fldSrvJyokyo = ReportTextBox("fldSrvJyokyo", 1.273!, 0.0!, 0.636!, 0.241!)
        Me.fldNyuinGh = ReportTextBox("fldNyuinGh", 1.909!, 0.0!, 0.636!, 0.241!)
        Me.fldNyuinSien = ReportTextBox("fldNyuinSien", 2.545!, 0.0!, 0.636!, 0.241!)
        Me.fldSyhBrf = ReportTextBox("fldSyhBrf", 3.182!, 0.0!, 0.636!, 0.241!)
        Me.fldSyhLnc = ReportTextBox("fldSyhLnc", 3.818!, 0.0!, 0.636!, 0.241!)
        Me.fldSyhSpr = ReportTextBox("fldSyhSpr", 4.455!, 0.0!, 0.636!, 0.241!)
        Me.fldKnsDay = ReportTextBox("fldKnsDay", 5.091!, 0.0!, 0.636!, 0.241!)
        Me.lblConfSeal = ReportLabel("lblConfSeal", 5.727!, 0.0!, 0.636!, 0.241!)
        Me.fldBikou = ReportTextBox("fldBikou", 6.364!, 0.0!, 0.636!, 0.241!)
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.fldDay, Me.fldWDay, Me.fldSrvJyokyo, Me.fldNyuinGh, Me.fldNyuinSien, Me.fldSyhBrf, Me.fldSyhLnc, Me.fldSyhSpr, Me.fldKnsDay, Me.lblConfSeal, Me.fldBikou})
        Me.Detail.Height = 0.241!
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.Label32 = ReportLabel("Label32", 0.0!, 0.0!, 0.7!, 0.2!)
        Me.fldNyuinGhSum = ReportTextBox("fldNyuinGhSum", 0.7!, 0.0!, 0.7!, 0.2!)
        Me.Label91 = ReportLabel("Label91", 1.4!, 0.0!, 0.7!, 0.2!)
        Me.fldNyuinSienSum = ReportTextBox("fldNyuinSienSum", 2.1!, 0.0!, 0.7!, 0.2!)
        Me.Label92 = ReportLabel("Label92", 2.8!, 0.0!, 0.7!, 0.2!)
        Me.fldSyhBrfSum = ReportTextBox("fldSyhBrfSum", 3.5!, 0.0!, 0.7!, 0.2!)
        Me.Label94 = ReportLabel("Label94", 4.2!, 0.0!, 0.7!, 0.2!)
        Me.fldSyhLncSum = ReportTextBox("fldSyhLncSum", 4.9!, 0.0!, 0.7!, 0.2!)
        Me.Label95 = ReportLabel("Label95", 5.6!, 0.0!, 0.7!, 0.2!)
        Me.fldSyhSprSum = ReportTextBox("fldSyhSprSum", 6.3!, 0.0!, 0.7!, 0.2!)
        Me.Label96 = ReportLabel("Label96", 0.0!, 0.2!, 0.7!, 0.2!)
        Me.fldKnsDaySum = ReportTextBox("fldKnsDaySum", 0.7!, 0.2!, 0.7!, 0.2!)
        Me.Label97 = ReportLabel("Label97", 1.4!, 0.2!, 0.7!, 0.2!)
        Me.Label98 = ReportLabel("Label98", 2.1!, 0.2!, 0.7!, 0.2!)
        Me.Label99 = ReportLabel("Label99", 2.8!, 0.2!, 0.7!, 0.2!)
        Me.fldSyhGak = ReportTextBox("fldSyhGak", 3.5!, 0.2!, 0.7!, 0.2!)
        Me.Label100 = ReportLabel("Label100", 4.2!, 0.2!, 0.7!, 0.2!)
        Me.fldKnsGak = ReportTextBox("fldKnsGak", 4.9!, 0.2!, 0.7!, 0.2!)
        Me.Label101 = ReportLabel("Label101", 5.6!, 0.2!, 0.7!, 0.2!)
        Me.fldJipGak = ReportTextBox("fldJipGak", 6.3!, 0.2!, 0.7!, 0.2!)
        Me.Label102 = ReportLabel("Label102", 0.0!, 0.4!, 0.7!, 0.2!)
        Me.Label103 = ReportLabel("Label103", 0.7!, 0.4!, 0.7!, 0.2!)
        Me.Line14 = ReportLine("Line14", 0.0!, 1.24!, 7.0!, 1.24!)
        Me.Label122 = ReportLabel("Label122", 2.1!, 0.4!, 0.7!, 0.2!)
        Me.Label123 = ReportLabel("Label123", 2.8!, 0.4!, 0.7!, 0.2!)
        Me.fldTINyuSanY = ReportTextBox("fldTINyuSanY", 3.5!, 0.4!, 0.7!, 0.2!)
        Me.Label124 = ReportLabel("Label124", 4.2!, 0.4!, 0.7!, 0.2!)
        Me.fldTINyuSanM = ReportTextBox("fldTINyuSanM", 4.9!, 0.4!, 0.7!, 0.2!)
        Me.Label125 = ReportLabel("Label125", 5.6!, 0.4!, 0.7!, 0.2!)
        Me.fldTINyuSanD = ReportTextBox("fldTINyuSanD", 6.3!, 0.4!, 0.7!, 0.2!)
        Me.Label126 = ReportLabel("Label126", 0.0!, 0.6!, 0.7!, 0.2!)
        Me.Label127 = ReportLabel("Label127", 0.7!, 0.6!, 0.7!, 0.2!)
        Me.Label128 = ReportLabel("Label128", 1.4!, 0.6!, 0.7!, 0.2!)
        Me.Label129 = ReportLabel("Label129", 2.1!, 0.6!, 0.7!, 0.2!)
        Me.fldTITaiY = ReportTextBox("fldTITaiY", 2.8!, 0.6!, 0.7!, 0.2!)
        Me.Label130 = ReportLabel("Label130", 3.5!, 0.6!, 0.7!, 0.2!)
        Me.fldTITaiM = ReportTextBox("fldTITaiM", 4.2!, 0.6!, 0.7!, 0.2!)
        Me.Label131 = ReportLabel("Label131", 4.9!, 0.6!, 0.7!, 0.2!)
        Me.fldTITaiD = ReportTextBox("fldTITaiD", 5.6!, 0.6!, 0.7!, 0.2!)
        Me.Label132 = ReportLabel("Label132", 6.3!, 0.6!, 0.7!, 0.2!)
        Me.Label133 = ReportLabel("Label133", 0.0!, 0.8!, 0.7!, 0.2!)
        Me.Label134 = ReportLabel("Label134", 0.7!, 0.8!, 0.7!, 0.2!)
        Me.Label135 = ReportLabel("Label135", 1.4!, 0.8!, 0.7!, 0.2!)
        Me.fldTITaiSanY = ReportTextBox("fldTITaiSanY", 2.1!, 0.8!, 0.7!, 0.2!)
        Me.Label136 = ReportLabel("Label136", 2.8!, 0.8!, 0.7!, 0.2!)
        Me.Label137 = ReportLabel("Label137", 3.5!, 0.8!, 0.7!, 0.2!)
        Me.Label138 = ReportLabel("Label138", 4.2!, 0.8!, 0.7!, 0.2!)
        Me.fldTITaiSanM = ReportTextBox("fldTITaiSanM", 4.9!, 0.8!, 0.7!, 0.2!)
        Me.Label139 = ReportLabel("Label139", 5.6!, 0.8!, 0.7!, 0.2!)
        Me.fldTITaiSanD = ReportTextBox("fldTITaiSanD", 6.3!, 0.8!, 0.7!, 0.2!)
        Me.Label140 = ReportLabel("Label140", 0.0!, 1.0!, 0.7!, 0.2!)
        Me.Label141 = ReportLabel("Label141", 0.7!, 1.0!, 0.7!, 0.2!)
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label32, Me.fldNyuinGhSum, Me.Label91, Me.fldNyuinSienSum, Me.Label92, Me.fldSyhBrfSum, Me.Label94, Me.fldSyhLncSum, Me.Label95, Me.fldSyhSprSum, Me.Label96, Me.fldKnsDaySum, Me.Label97, Me.Label98, Me.Label99, Me.fldSyhGak, Me.Label100, Me.fldKnsGak, Me.Label101, Me.fldJipGak, Me.Label102, Me.Label103, Me.Line14, Me.Label122, Me.Label123, Me.fldTINyuSanY, Me.Label124, Me.fldTINyuSanM, Me.Label125, Me.fldTINyuSanD, Me.Label126, Me.Label127, Me.Label128, Me.Label129, Me.fldTITaiY, Me.Label130, Me.fldTITaiM, Me.Label131, Me.fldTITaiD, Me.Label132, Me.Label133, Me.Label134, Me.Label135, Me.fldTITaiSanY, Me.Label136, Me.Label137, Me.Label138, Me.fldTITaiSanM, Me.Label139, Me.fldTITaiSanD, Me.Label140, Me.Label141})
        Me.PageFooter.Height = 1.25!
        Me.PageFooter.Name = "PageFooter"
        '
        'AReportJ0901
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
