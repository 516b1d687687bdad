<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AReportChiikiSeikyu
    Inherits DataDynamics.ActiveReports.ActiveReport

    Public Sub New()
        MyBase.New()
        '
        'Windows フォーム デザイナで必要です。
        '
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
