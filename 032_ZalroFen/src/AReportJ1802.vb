Option Strict Off
Option Explicit On

Public Class AReportJ1802

    Const MAX_ROWS As Long = 31
    '   明細行終端

    '------------------------------------------------------
    '   フェッチイベント 
    '------------------------------------------------------
    Private Sub AReportJ1802_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        ' Ending only when DataNon is set and RowNo has reached 31 keeps rows coming past the end
        ' of the data, so the last page is padded out to a full 31 detail rows.
        If (DataNon = True) And (RowNo = MAX_ROWS) Then
            eArgs.EOF = True
            '   次レコードなし（データの終わり）
        Else
            eArgs.EOF = False
        End If
    End Sub

    '------------------------------------------------------
    '   レポート開始イベント 
    '------------------------------------------------------
    Private Sub AReportJ1802_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim vFooterFromTop As Double
        '   フッター上部余白

        '   フッター上部余白算出　0.01は、微調整値
        vFooterFromTop = Document.Printer.PaperHeight _
                            - PageSettings.Margins.Top _
                            - _
                               (PageHeader.Height _
                                + Detail.Height * MAX_ROWS _
                                + PageFooter.Height)
        PageSettings.Margins.Bottom = CType(vFooterFromTop - 0.01, Single)
        ' Counters are reset at report start so a rerun begins from page 1, row 0.
        PageNo = 0
        RowNo = 0
        DataNon = False
    End Sub
    '------------------------------------------------------
    '   ヘッダーの書式設定イベント 
    '------------------------------------------------------
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        PageNo += 1
        ' PageNo counts every page, but PageHeaderFormat runs only for the first one.
        If PageNo = 1 Then
            Call PageHeaderFormat(Me)
        End If
    End Sub


    '------------------------------------------------------
    '   明細の書式設定イベント 
    '------------------------------------------------------
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' RowNo is the row's position on its page, cycling 1 to 31; after 31 the next row starts
        ' again at 1.
        If RowNo = MAX_ROWS Then
            RowNo = 1
        Else
            RowNo += 1
        End If
        Call DetailFormat(Me)
        '   明細の書式設定
    End Sub

    '------------------------------------------------------
    '   フッターの書式設定イベント 
    '------------------------------------------------------
    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
        Call PageFooterFormat(Me)
        '   フッター書式設定
    End Sub

End Class
