' Constructs the report by running designer initialization, and hands disposal straight to the
' ActiveReports base class.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient

Partial Public Class AReportRJ411
    Inherits DataDynamics.ActiveReports.ActiveReport

    Dim strCurMonth As String = ""

    Public Sub New()
        ' VB requires the base constructor call first, so base report state exists before
        ' InitializeComponent runs.
        MyBase.New()
        InitializeComponent()
    End Sub

	'FormパーツをオーバーライドしてコンポーネントDPTを消去する。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub
End Class
