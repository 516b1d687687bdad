' Defines an ActiveReports report with page header, detail and page footer sections; the
' constructor runs the component initializer, and disposal passes straight to the base class.
Option Strict Off
Option Explicit On
Imports System.Data.SqlClient
Partial Public Class AReportSJ221
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Dispose为重写Windows窗体处理程序生成的部分，清理该处理程序。Dispose方法必须调用基类的Dispose。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' The sections are declared WithEvents so their events can be bound with Handles clauses.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

End Class
