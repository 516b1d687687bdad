' A partial ActiveReports report class whose constructor only builds the layout defined in the
' designer.
Imports DataDynamics.ActiveReports
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports YJComPreview

Partial Public Class AReportSJ121_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    Public Sub New()
        '设计器支持所必需的
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化

    End Sub
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposal goes straight to the base report, and nothing is released here first.
        MyBase.Dispose(disposing)

    End Sub
End Class
