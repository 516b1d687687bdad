' Drives an ActiveReports report through its lifecycle events. ReportStart first shrinks the
' bottom margin so a page holds exactly one header, one detail band and one footer, then loads
' data through SeikyuKagamiDataRead. FetchData then runs once per record and stops only when all
' four index/record-array pairs (Kaigo, Kunren, Kogaku, Syogu) match, counting a page on every
' other call. FetchData only compares the indices and never changes them. Page-header and detail
' formatting are handed to shared routines that receive this report instance.
Partial Public Class AReportSJ211_02
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "ActiveReports Designer generated code"
    Private WithEvents Label92 As DataDynamics.ActiveReports.Label
    Private WithEvents Label63 As DataDynamics.ActiveReports.Label
    Private WithEvents Label70 As DataDynamics.ActiveReports.Label
    Private WithEvents fldCntTkf As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label64 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKyfRecTkf As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label68 As DataDynamics.ActiveReports.Label
    Private WithEvents Label71 As DataDynamics.ActiveReports.Label
    Private WithEvents Label69 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The fields ending _01 to _04 form four parallel rows of the same controls, so any change to
    ''' one row's layout should be repeated in the others.
    ''' </summary>
    Private WithEvents fldSvcMeiSk_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntSk_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label94 As DataDynamics.ActiveReports.Label
    Private WithEvents fldHiyouSk_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSkKyfRec_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label98 As DataDynamics.ActiveReports.Label
    Private WithEvents Label102 As DataDynamics.ActiveReports.Label
    Private WithEvents Label106 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSvcMeiSk_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntSk_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label95 As DataDynamics.ActiveReports.Label
    Private WithEvents fldHiyouSk_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSkKyfRec_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label99 As DataDynamics.ActiveReports.Label
    Private WithEvents Label103 As DataDynamics.ActiveReports.Label
    Private WithEvents Label107 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSvcMeiSk_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntSk_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label96 As DataDynamics.ActiveReports.Label
    Private WithEvents fldHiyouSk_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSkKyfRec_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label100 As DataDynamics.ActiveReports.Label
    Private WithEvents Label104 As DataDynamics.ActiveReports.Label
    Private WithEvents Label108 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSvcMeiSk_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCntSk_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label97 As DataDynamics.ActiveReports.Label
    Private WithEvents fldHiyouSk_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSkKyfRec_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label101 As DataDynamics.ActiveReports.Label
    Private WithEvents Label105 As DataDynamics.ActiveReports.Label
    Private WithEvents Label109 As DataDynamics.ActiveReports.Label
    Private WithEvents Label65 As DataDynamics.ActiveReports.Label
    Private WithEvents fldCntSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanisuSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHiyouSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRecSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkbTshSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnSumG As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJseSumG As DataDynamics.ActiveReports.TextBox
#End Region

    ''' <summary>
    ''' Because ReportStart leaves room for only one detail band per page, each fetched record fills
    ''' one page, and PageNo counts records and pages alike.
    ''' </summary>
    Private Sub AReportSJ211_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

        ' 全てのレコードを読みこんだ場合、読込みを終了する
        If KaigoIdx = KaigoRecord.Length And KunrenIdx = KunrenRecord.Length And KogakuIdx = KogakuRecord.Length And SyoguIdx = SyoguRecord.Length Then
            eArgs.EOF = True
            Exit Sub
        Else
            eArgs.EOF = False
        End If

        ' ページカウントアップ
        PageNo = PageNo + 1

    End Sub

    Private Sub AReportSJ211_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' XX is the height left under the top margin once the header, detail and footer heights
        ' are subtracted from the paper height.
        Dim XX As Double

        ' 基本情報：明細部の高さを補正する
        XX = Document.Printer.PaperHeight - PageSettings.Margins.Top - (PageHeader.Height + Detail.Height + PageFooter.Height)
        ' With paper 11.69, top 0.5, header 2, detail 8 and footer 1, XX is 0.19 and the bottom
        ' margin becomes 0.18. That leaves 11.01 of usable height, just enough for one set of
        ' bands plus the 0.01 slack.
        PageSettings.Margins.Bottom = XX - 0.01

        ' 給付管理データ読込み
        Call SeikyuKagamiDataRead(6, 3, 4, 4, 0)

    End Sub

    Private Sub PageHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        ' フォーマット処理
        Call SeikyuPageHeaderFormat(Me)

    End Sub

    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' 帳票タイトル等設定処理
        Call SeikyuDetailFormat(Me)

    End Sub

End Class
