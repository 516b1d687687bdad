' Defines a report class on the ActiveReports base, whose constructor only runs
' InitializeComponent and whose disposal passes straight to the base class.
Option Strict On
Option Explicit On

Imports System
Imports System.Windows.Forms
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports OleDb


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AReportK26

    Inherits DataDynamics.ActiveReports.ActiveReport

    Private StartRead As Boolean
    Private EndRead As Boolean
    Private drStart As OleDbDataReader = Nothing
    Private drEnd As OleDbDataReader = Nothing

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Adds no cleanup of its own; the disposing flag goes unchanged to the ActiveReport base.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail

End Class
