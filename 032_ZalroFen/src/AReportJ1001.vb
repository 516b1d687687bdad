' ActiveReports report class whose constructor builds its layout and whose disposal is handled by
' the base report.
Imports YJLib.rpt
Imports YJLib.db
Imports YJLib.var
Imports System.Math
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportJ1001
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private Const MAX_ROWS As Long = 31   'レポートの最大行数(日数)  

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        ' Runs after the base constructor, so the report's components exist before the report is
        ' used.
        Me.InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
