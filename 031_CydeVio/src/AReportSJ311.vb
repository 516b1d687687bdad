' Partial ActiveReports report class that holds per-page row numbering state, a data-presence flag
' and a ten-row group limit, and builds its layout through InitializeComponent when constructed.
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportSJ311
    Inherits DataDynamics.ActiveReports.ActiveReport

    '行番号列（ページ単位）
    Private RowNo As Integer
    Private KoBan As Integer

    'データの有無
    Private DataNon As Boolean

    'グループ行数
    Const MAX_ROWS As Integer = 10

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Adds no cleanup of its own and leaves disposal to the ActiveReport base class.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
