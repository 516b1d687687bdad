' Partial ActiveReports report class: the constructor builds the report layout through
' InitializeComponent, and disposal is handed straight to the ActiveReport base class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportJ0302
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "定数定義"

    ''' <summary>
    ''' 最大列数:31日
    ''' </summary>
    ''' <remarks></remarks>
    Const MAX_ROWS As Long = 31

#End Region

#Region "変数定義"


#End Region

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Frees only what the base report holds; this override releases nothing of its own.
        MyBase.Dispose(disposing)
    End Sub

End Class
