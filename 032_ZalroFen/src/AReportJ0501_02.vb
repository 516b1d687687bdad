' Partial ActiveReports report class whose constructor runs InitializeComponent after base
' construction, and whose Dispose only forwards to the base report.
Option Strict Off
Option Explicit On
Imports YJComPreview
Imports IxtaTix
Imports DordaVo
Imports YJComWait
Imports PP
Imports System
Imports System.Data.SqlClient
Imports OleDb
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportJ0501_02

    Inherits DataDynamics.ActiveReports.ActiveReport

    '行制御
    Private Const MAX_ROWS As Long = 25

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' Visual Basic requires the base constructor call to come first.
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Releases nothing itself; the disposing flag passes straight to the base report.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
