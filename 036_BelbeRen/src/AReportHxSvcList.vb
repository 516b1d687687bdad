' Holds the state of a report based on ActiveReport: a data reader, a dataset, integer totals and
' row counters, with the layout built in the constructor.
Imports OleDb

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportHxSvcList
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private drOya As OleDbDataReader
    Private dsKo As DataSet
    ''' <summary>
    ''' Upper bound 3 gives four totals, indexes 0 to 3.
    ''' </summary>
    Private HosokuSum(3) As Integer
    ''' <summary>
    ''' Upper bound MAX_ADDCNT - 1 gives 14 totals, indexes 0 to 13.
    ''' </summary>
    Private AddSum(MAX_ADDCNT - 1) As Integer
    Private KonetuMonthUmu As Integer = 0
    Private LastDay As Integer = 0
    Private RowNo As Integer
    Private DataRead As Boolean
    Private Const MAX_ROWS As Integer = 31
    Private Const MAX_ADDCNT As Integer = 14

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
