' Defines an ActiveReports report class; the constructor builds the report through
' InitializeComponent, disposal is handed straight to the base report, and a 25-row constant is
' declared.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports DordaVo
Imports YJComWait
Imports YJComPreview

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportJ0501
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' The base ActiveReport is constructed first, so InitializeComponent runs on an
        ' initialized report.
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private Const MAX_ROWS As Long = 25

End Class
