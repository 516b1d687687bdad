''' <summary>
''' 代理受領通知書：受給者一人に一枚。FormSelect が事業所、サービス提供年月、通知日と、受給者ごとの
''' {氏名, 受給者番号, 総費用額, 代理受領額, 利用者負担額} を渡してから Run する。
''' </summary>
Public Class AReportDairiJuryou

    ''' <summary>
    ''' Read by position: 0 name, 1 certificate number, 2 total cost, 3 proxy-received amount, 4
    ''' user burden. Fill it before Run, because that is when FetchData walks the list.
    ''' </summary>
    Public ReadOnly Notices As New List(Of Object())
    Public JigyoMei As String = ""
    Public JigyoAddress As String = ""
    Public SvcMonth As String = ""
    Public NoticeDay As String = ""

    Private Index As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub AReportDairiJuryou_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        ' Resets the cursor so each run starts again at the first entry.
        Index = 0
    End Sub

    Private Sub AReportDairiJuryou_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        ' FetchData makes one detail pass per entry. EOF is set once Index passes the end, so an
        ' empty list ends the report at once.
        If Index >= Notices.Count Then
            eArgs.EOF = True
            Exit Sub
        End If
        Dim Notice() As Object = Notices(Index)
        fldNoticeDay.Text = NoticeDay
        fldJkyMei.Text = Notice(0) & "　様"
        fldJkyNo.Text = "受給者証番号　" & Notice(1)
        fldJigyoMei.Text = JigyoMei
        fldJigyoAddress.Text = JigyoAddress
        fldSvcMonth.Text = SvcMonth & "分"
        fldHiyou.Text = Format(Notice(2), "#,##0") & "円"
        fldDairi.Text = Format(Notice(3), "#,##0") & "円"
        fldFutan.Text = Format(Notice(4), "#,##0") & "円"
        Index += 1
        eArgs.EOF = False
    End Sub

End Class
