Imports System.Runtime.InteropServices.Marshal
Imports System.Data.SqlClient
Imports DordaVo
Imports System.io
Imports YJComPreview
Imports YJComwait

Partial Public Class AReportSJ121_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        ' Base report construction runs before InitializeComponent, so the report object already
        ' exists when component setup starts.
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The override only passes the disposing flag on to the base report's Dispose.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
