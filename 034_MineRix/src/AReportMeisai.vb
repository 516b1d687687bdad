' Holds page and row counters, a no-data flag, six integer totals and two Gothic fonts for an
' ActiveReports report, whose constructor builds the designer layout.
Imports DordaVo.cPublic
Imports YJComWait.cWait

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AReportMeisai
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private PageNo As Integer
    Private RowNo As Integer
    Private DataNon As Boolean = False
    Private SyokuhiSum As Integer
    Private KounetuSum As Integer
    Private HosokuSum As Integer
    Private TokuteiHiyoSum As Integer
    Private TokuteiZeiSum As Integer
    Private TokuteiAllSum As Integer

    Private Const MAX_ROWS As Long = 31

    Private FontGosic65 As New Font("ＭＳ ゴシック", 6.5)
    Private FontGosic75 As New Font("ＭＳ ゴシック", 7.5)

    ''' <summary>
    ''' InitializeComponent runs here so the designer-declared sections and controls exist before
    ''' the report is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
