' Defines an ActiveReports report whose constructor builds its layout through InitializeComponent.
Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportJ1701_02
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "変数定義"
    Const MAX_ROWS As Long = 25


#End Region

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Adds no cleanup of its own and passes disposal straight to the ActiveReports base class.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
