''' <summary>
''' Prints exactly MAX_ROWS detail rows: ReportStart sizes the bottom margin and resets RowNo,
''' FetchData stops once RowNo reaches MAX_ROWS, and Detail_Format hands each row to DetailFormat.
''' </summary>
Public Class AReportSeikyu3Ren

    '2018.12.02 高額対応での変更
    Private Const MAX_ROWS As Long = 3

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    '行数を規定値にするメソッド(Yousiki1でのみ使用)
    Private Sub AReportSeikyu3_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

        If RowNo = MAX_ROWS Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If

    End Sub

    Private Sub AReportSeikyu3_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        '2018.12.02 高額対応　明細３行固定のため、下余白も計算して調整する
        Dim MarginBtm As Double
        ' The page body fits exactly MAX_ROWS detail bands; for example, height 11, top margin 1
        ' and detail height 2 give 11-1-6=4, and the 0.01 taken off keeps the third row on the
        ' page.
        MarginBtm = Document.Printer.PaperHeight - PageSettings.Margins.Top - (Detail.Height * MAX_ROWS)
        Me.PageSettings.Margins.Bottom = CSng(MarginBtm - 0.01)

        '行番号の初期化
        RowNo = 0
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        '明細書きモジュールを呼び印字
        Call DetailFormat(Me)

        '3行目なら罫線を消す
        If RowNo = MAX_ROWS Then
            linCutLine.Visible = False
        End If


    End Sub
End Class
