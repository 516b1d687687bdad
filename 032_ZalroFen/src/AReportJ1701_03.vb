' ActiveReports report class: the constructor runs InitializeComponent, and Dispose hands straight
' to the base report.
Imports System.Drawing.Printing

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportJ1701_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    Public Sub New()
        Me.InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is passed on unchanged, so the base report does all the cleanup.
        MyBase.Dispose(disposing)
    End Sub

    '最大行数
    Private Const MAX_ROWS As Long = 25
End Class
