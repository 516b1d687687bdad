<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportDairiJuryou
    Inherits DataDynamics.ActiveReports.ActiveReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents lblTitle As DataDynamics.ActiveReports.Label
    Private WithEvents fldNoticeDay As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJigyoMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJigyoAddress As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblBody As DataDynamics.ActiveReports.Label
    Private WithEvents lblSvcMonth As DataDynamics.ActiveReports.Label
    Private WithEvents fldSvcMonth As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblHiyou As DataDynamics.ActiveReports.Label
    Private WithEvents fldHiyou As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblDairi As DataDynamics.ActiveReports.Label
    Private WithEvents fldDairi As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblFutan As DataDynamics.ActiveReports.Label
    Private WithEvents fldFutan As DataDynamics.ActiveReports.TextBox

    Private Sub InitializeComponent()
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.lblTitle = New DataDynamics.ActiveReports.Label
        Me.fldNoticeDay = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyMei = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo = New DataDynamics.ActiveReports.TextBox
        Me.fldJigyoMei = New DataDynamics.ActiveReports.TextBox
        Me.fldJigyoAddress = New DataDynamics.ActiveReports.TextBox
        Me.lblBody = New DataDynamics.ActiveReports.Label
        Me.lblSvcMonth = New DataDynamics.ActiveReports.Label
        Me.fldSvcMonth = New DataDynamics.ActiveReports.TextBox
        Me.lblHiyou = New DataDynamics.ActiveReports.Label
        Me.fldHiyou = New DataDynamics.ActiveReports.TextBox
        Me.lblDairi = New DataDynamics.ActiveReports.Label
        Me.fldDairi = New DataDynamics.ActiveReports.TextBox
        Me.lblFutan = New DataDynamics.ActiveReports.Label
        Me.fldFutan = New DataDynamics.ActiveReports.TextBox
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.lblTitle, Me.fldNoticeDay, Me.fldJkyMei, Me.fldJkyNo, Me.fldJigyoMei, Me.fldJigyoAddress, Me.lblBody, Me.lblSvcMonth, Me.fldSvcMonth, Me.lblHiyou, Me.fldHiyou, Me.lblDairi, Me.fldDairi, Me.lblFutan, Me.fldFutan})
        Me.Detail.Height = 6.0!
        Me.Detail.Name = "Detail"
        Me.Detail.NewPage = DataDynamics.ActiveReports.NewPage.After
        '
        'lblTitle
        '
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Left = 0.5!
        Me.lblTitle.Top = 0.3!
        Me.lblTitle.Width = 6.5!
        Me.lblTitle.Height = 0.5!
        Me.lblTitle.Text = "代理受領額通知書"
        Me.lblTitle.Style = "font-size: 18pt; text-align: center"
        '
        'fldNoticeDay
        '
        Me.fldNoticeDay.Name = "fldNoticeDay"
        Me.fldNoticeDay.Left = 4.5!
        Me.fldNoticeDay.Top = 1.0!
        Me.fldNoticeDay.Width = 2.5!
        Me.fldNoticeDay.Height = 0.3!
        Me.fldNoticeDay.Style = "text-align: right"
        '
        'fldJkyMei
        '
        Me.fldJkyMei.Name = "fldJkyMei"
        Me.fldJkyMei.Left = 0.5!
        Me.fldJkyMei.Top = 1.4!
        Me.fldJkyMei.Width = 3.5!
        Me.fldJkyMei.Height = 0.35!
        Me.fldJkyMei.Style = "font-size: 14pt"
        '
        'fldJkyNo
        '
        Me.fldJkyNo.Name = "fldJkyNo"
        Me.fldJkyNo.Left = 0.5!
        Me.fldJkyNo.Top = 1.8!
        Me.fldJkyNo.Width = 3.5!
        Me.fldJkyNo.Height = 0.3!
        '
        'fldJigyoMei
        '
        Me.fldJigyoMei.Name = "fldJigyoMei"
        Me.fldJigyoMei.Left = 3.5!
        Me.fldJigyoMei.Top = 2.3!
        Me.fldJigyoMei.Width = 3.5!
        Me.fldJigyoMei.Height = 0.3!
        '
        'fldJigyoAddress
        '
        Me.fldJigyoAddress.Name = "fldJigyoAddress"
        Me.fldJigyoAddress.Left = 3.5!
        Me.fldJigyoAddress.Top = 2.6!
        Me.fldJigyoAddress.Width = 3.5!
        Me.fldJigyoAddress.Height = 0.3!
        '
        'lblBody
        '
        Me.lblBody.Name = "lblBody"
        Me.lblBody.Left = 0.5!
        Me.lblBody.Top = 3.1!
        Me.lblBody.Width = 6.5!
        Me.lblBody.Height = 0.6!
        Me.lblBody.Text = "下記のとおり、介護給付費等を市町村から代理受領しましたので通知します。"
        '
        'lblSvcMonth
        '
        Me.lblSvcMonth.Name = "lblSvcMonth"
        Me.lblSvcMonth.Left = 0.8!
        Me.lblSvcMonth.Top = 3.9!
        Me.lblSvcMonth.Width = 2.2!
        Me.lblSvcMonth.Height = 0.3!
        Me.lblSvcMonth.Text = "サービス提供年月"
        '
        'fldSvcMonth
        '
        Me.fldSvcMonth.Name = "fldSvcMonth"
        Me.fldSvcMonth.Left = 3.2!
        Me.fldSvcMonth.Top = 3.9!
        Me.fldSvcMonth.Width = 3.0!
        Me.fldSvcMonth.Height = 0.3!
        '
        'lblHiyou
        '
        Me.lblHiyou.Name = "lblHiyou"
        Me.lblHiyou.Left = 0.8!
        Me.lblHiyou.Top = 4.3!
        Me.lblHiyou.Width = 2.2!
        Me.lblHiyou.Height = 0.3!
        Me.lblHiyou.Text = "総費用額"
        '
        'fldHiyou
        '
        Me.fldHiyou.Name = "fldHiyou"
        Me.fldHiyou.Left = 3.2!
        Me.fldHiyou.Top = 4.3!
        Me.fldHiyou.Width = 2.0!
        Me.fldHiyou.Height = 0.3!
        Me.fldHiyou.Style = "text-align: right"
        '
        'lblDairi
        '
        Me.lblDairi.Name = "lblDairi"
        Me.lblDairi.Left = 0.8!
        Me.lblDairi.Top = 4.7!
        Me.lblDairi.Width = 2.2!
        Me.lblDairi.Height = 0.3!
        Me.lblDairi.Text = "代理受領額"
        '
        'fldDairi
        '
        Me.fldDairi.Name = "fldDairi"
        Me.fldDairi.Left = 3.2!
        Me.fldDairi.Top = 4.7!
        Me.fldDairi.Width = 2.0!
        Me.fldDairi.Height = 0.3!
        Me.fldDairi.Style = "text-align: right"
        '
        'lblFutan
        '
        Me.lblFutan.Name = "lblFutan"
        Me.lblFutan.Left = 0.8!
        Me.lblFutan.Top = 5.1!
        Me.lblFutan.Width = 2.2!
        Me.lblFutan.Height = 0.3!
        Me.lblFutan.Text = "利用者負担額"
        '
        'fldFutan
        '
        Me.fldFutan.Name = "fldFutan"
        Me.fldFutan.Left = 3.2!
        Me.fldFutan.Top = 5.1!
        Me.fldFutan.Width = 2.0!
        Me.fldFutan.Height = 0.3!
        Me.fldFutan.Style = "text-align: right"
        '
        'AReportDairiJuryou
        '
        Me.PageSettings.PaperHeight = 11.69!
        Me.PageSettings.PaperWidth = 8.27!
        Me.PrintWidth = 7.5!
        Me.Sections.Add(Me.Detail)
    End Sub

End Class
