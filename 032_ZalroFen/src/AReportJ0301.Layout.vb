' 様式の欄の配置: ModuleJissekiReport が名前で探す欄を、その節（PageHeader / Detail / PageFooter）に並べる
Partial Public Class AReportJ0301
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
        Me.Label11 = ReportLabel("Label11", 3.5!, 0.6!, 0.7!, 0.2!)
        Me.Label13 = ReportLabel("Label13", 4.2!, 0.6!, 0.7!, 0.2!)
        Me.Label14 = ReportLabel("Label14", 4.9!, 0.6!, 0.7!, 0.2!)
        Me.Label15 = ReportLabel("Label15", 5.6!, 0.6!, 0.7!, 0.2!)
        Me.Label16 = ReportLabel("Label16", 6.3!, 0.6!, 0.7!, 0.2!)
        Me.Label17 = ReportLabel("Label17", 0.0!, 0.8!, 0.7!, 0.2!)
        Me.Label18 = ReportLabel("Label18", 0.7!, 0.8!, 0.7!, 0.2!)
        Me.Label19 = ReportLabel("Label19", 1.4!, 0.8!, 0.7!, 0.2!)
        Me.Label20 = ReportLabel("Label20", 2.1!, 0.8!, 0.7!, 0.2!)
        Me.Label21 = ReportLabel("Label21", 2.8!, 0.8!, 0.7!, 0.2!)
        Me.Label22 = ReportLabel("Label22", 3.5!, 0.8!, 0.7!, 0.2!)
        Me.Label23 = ReportLabel("Label23", 4.2!, 0.8!, 0.7!, 0.2!)
        Me.Label24 = ReportLabel("Label24", 4.9!, 0.8!, 0.7!, 0.2!)
        Me.Label25 = ReportLabel("Label25", 5.6!, 0.8!, 0.7!, 0.2!)
        Me.Label26 = ReportLabel("Label26", 6.3!, 0.8!, 0.7!, 0.2!)
        Me.Label27 = ReportLabel("Label27", 0.0!, 1.0!, 0.7!, 0.2!)
        Me.Label28 = ReportLabel("Label28", 0.7!, 1.0!, 0.7!, 0.2!)
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label8, Me.Label6, Me.Label2, Me.fldJkyNo_01, Me.fldJkyNo_02, Me.fldJkyNo_03, Me.fldJkyNo_04, Me.fldJkyNo_05, Me.fldJkyNo_06, Me.fldJkyNo_07, Me.fldJkyNo_08, Me.fldJkyNo_09, Me.fldJkyNo_10, Me.Label3, Me.fldJkyMei, Me.Label4, Me.fldJgyNo_01, Me.fldJgyNo_02, Me.fldJgyNo_03, Me.fldJgyNo_04, Me.fldJgyNo_05, Me.fldJgyNo_06, Me.fldJgyNo_07, Me.fldJgyNo_08, Me.fldJgyNo_09, Me.fldJgyNo_10, Me.Label1, Me.fldKeiyakuRyou, Me.Label5, Me.fldJgyMei, Me.Label7, Me.fldTopMonth, Me.fldTopYear, Me.Label9, Me.Label10, Me.Label11, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.Label27, Me.Label28})
        Me.PageHeader.Height = 1.25!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.fldDay = ReportTextBox("fldDay", 0.0!, 0.0!, 0.467!, 0.25!)
        Me.fldWDay = ReportTextBox("fldWDay", 0.467!, 0.0!, 0.467!, 0.25!)
        Me.fldNo = ReportTextBox("fldNo", 0.933!, 0.0!, 0.467!, 0.25!)
        Me.fldKFrom = ReportTextBox("fldKFrom", 1.4!, 0.0!, 0.467!, 0.25!)
        Me.fldKTo = ReportTextBox("fldKTo", 1.867!, 0.0!, 0.467!, 0.25!)
        Me.fldKTime = ReportTextBox("fldKTime", 2.333!, 0.0!, 0.467!, 0.25!)
        Me.fldKIdou = ReportTextBox("fldKIdou", 2.8!, 0.0!, 0.467!, 0.25!)
        Me.fldJFrom = ReportTextBox("fldJFrom", 3.267!, 0.0!, 0.467!, 0.25!)
        Me.fldJTo = ReportTextBox("fldJTo", 3.733!, 0.0!, 0.467!, 0.25!)
        Me.fldJTime = ReportTextBox("fldJTime", 4.2!, 0.0!, 0.467!, 0.25!)
        Me.fldJIdou = ReportTextBox("fldJIdou", 4.667!, 0.0!, 0.467!, 0.25!)
        Me.fldNinzuu = ReportTextBox("fldNinzuu", 5.133!, 0.0!, 0.467!, 0.25!)
        Me.Label29 = ReportLabel("Label29", 5.6!, 0.0!, 0.467!, 0.25!)
        Me.Label30 = ReportLabel("Label30", 6.067!, 0.0!, 0.467!, 0.25!)
        Me.fldBikou = ReportTextBox("fldBikou", 6.533!, 0.0!, 0.467!, 0.25!)
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.fldDay, Me.fldWDay, Me.fldNo, Me.fldKFrom, Me.fldKTo, Me.fldKTime, Me.fldKIdou, Me.fldJFrom, Me.fldJTo, Me.fldJTime, Me.fldJIdou, Me.fldNinzuu, Me.Label29, Me.Label30, Me.fldBikou})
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
        Me.Label63 = ReportLabel("Label63", 3.5!, 0.0!, 0.7!, 0.2!)
        Me.fldKIdouSum = ReportTextBox("fldKIdouSum", 4.2!, 0.0!, 0.7!, 0.2!)
        Me.Label64 = ReportLabel("Label64", 4.9!, 0.0!, 0.7!, 0.2!)
        Me.Label65 = ReportLabel("Label65", 5.6!, 0.0!, 0.7!, 0.2!)
        Me.Label66 = ReportLabel("Label66", 6.3!, 0.0!, 0.7!, 0.2!)
        Me.fldJIdouSum = ReportTextBox("fldJIdouSum", 0.0!, 0.2!, 0.7!, 0.2!)
        Me.Label67 = ReportLabel("Label67", 0.7!, 0.2!, 0.7!, 0.2!)
        Me.Label68 = ReportLabel("Label68", 1.4!, 0.2!, 0.7!, 0.2!)
        Me.Label69 = ReportLabel("Label69", 2.1!, 0.2!, 0.7!, 0.2!)
        Me.Label70 = ReportLabel("Label70", 2.8!, 0.2!, 0.7!, 0.2!)
        Me.Label71 = ReportLabel("Label71", 3.5!, 0.2!, 0.7!, 0.2!)
        Me.fldKTimeSum1 = ReportTextBox("fldKTimeSum1", 4.2!, 0.2!, 0.7!, 0.2!)
        Me.Label72 = ReportLabel("Label72", 4.9!, 0.2!, 0.7!, 0.2!)
        Me.Label73 = ReportLabel("Label73", 5.6!, 0.2!, 0.7!, 0.2!)
        Me.Label74 = ReportLabel("Label74", 6.3!, 0.2!, 0.7!, 0.2!)
        Me.fldJTimeSum1 = ReportTextBox("fldJTimeSum1", 0.0!, 0.4!, 0.7!, 0.2!)
        Me.Label75 = ReportLabel("Label75", 0.7!, 0.4!, 0.7!, 0.2!)
        Me.Label76 = ReportLabel("Label76", 1.4!, 0.4!, 0.7!, 0.2!)
        Me.Label77 = ReportLabel("Label77", 2.1!, 0.4!, 0.7!, 0.2!)
        Me.Label78 = ReportLabel("Label78", 2.8!, 0.4!, 0.7!, 0.2!)
        Me.Label79 = ReportLabel("Label79", 3.5!, 0.4!, 0.7!, 0.2!)
        Me.Line1 = ReportLine("Line1", 0.0!, 1.04!, 7.0!, 1.04!)
        Me.Line2 = ReportLine("Line2", 0.0!, 1.04!, 7.0!, 1.04!)
        Me.Line3 = ReportLine("Line3", 0.0!, 1.04!, 7.0!, 1.04!)
        Me.Line4 = ReportLine("Line4", 0.0!, 1.04!, 7.0!, 1.04!)
        Me.Line5 = ReportLine("Line5", 0.0!, 1.04!, 7.0!, 1.04!)
        Me.Line6 = ReportLine("Line6", 0.0!, 1.04!, 7.0!, 1.04!)
        Me.Line7 = ReportLine("Line7", 0.0!, 1.04!, 7.0!, 1.04!)
        Me.Line8 = ReportLine("Line8", 0.0!, 1.04!, 7.0!, 1.04!)
        Me.Line9 = ReportLine("Line9", 0.0!, 1.04!, 7.0!, 1.04!)
        Me.Line10 = ReportLine("Line10", 0.0!, 1.04!, 7.0!, 1.04!)
        Me.Line11 = ReportLine("Line11", 0.0!, 1.04!, 7.0!, 1.04!)
        Me.Line12 = ReportLine("Line12", 0.0!, 1.04!, 7.0!, 1.04!)
        Me.Line13 = ReportLine("Line13", 0.0!, 1.04!, 7.0!, 1.04!)
        Me.Line14 = ReportLine("Line14", 0.0!, 1.04!, 7.0!, 1.04!)
        Me.Line15 = ReportLine("Line15", 0.0!, 1.04!, 7.0!, 1.04!)
        Me.Line16 = ReportLine("Line16", 0.0!, 1.04!, 7.0!, 1.04!)
        Me.Label80 = ReportLabel("Label80", 1.4!, 0.8!, 0.7!, 0.2!)
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label32, Me.fldPageCnt, Me.Label61, Me.fldPageNo, Me.Label62, Me.Label63, Me.fldKIdouSum, Me.Label64, Me.Label65, Me.Label66, Me.fldJIdouSum, Me.Label67, Me.Label68, Me.Label69, Me.Label70, Me.Label71, Me.fldKTimeSum1, Me.Label72, Me.Label73, Me.Label74, Me.fldJTimeSum1, Me.Label75, Me.Label76, Me.Label77, Me.Label78, Me.Label79, Me.Line1, Me.Line2, Me.Line3, Me.Line4, Me.Line5, Me.Line6, Me.Line7, Me.Line8, Me.Line9, Me.Line10, Me.Line11, Me.Line12, Me.Line13, Me.Line14, Me.Line15, Me.Line16, Me.Label80})
        Me.PageFooter.Height = 1.05!
        Me.PageFooter.Name = "PageFooter"
        '
        'AReportJ0301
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
