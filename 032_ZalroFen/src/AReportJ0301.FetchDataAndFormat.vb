' Lays out a report with a fixed number of rows per page. ReportStart sizes the bottom margin and
' resets the counters. Detail_Format then moves RowNo through 1 to MAX_ROWS, and FetchData uses
' RowNo and DataNon to decide when to stop. The work for each band is passed to PageHeaderFormat,
' DetailFormat and PageFooterFormat.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports DordaVo

Partial Public Class AReportJ0301
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "ActiveReports デザイナで生成されたコード "

#End Region

#Region "実績表出力用名称"

    '定数宣言

#End Region

#Region "イベントプロシージャ"

    Private Sub AReportJ0301_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        '何もデータが無の場合(まだ印刷開始していない場合)は強制EOF
        If DataNon = True And RowNo = MAX_ROWS Then
            eArgs.EOF = True
            Exit Sub
        Else
            eArgs.EOF = False
        End If

    End Sub

    Private Sub AReportJ0301_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        '改ページエリア(フッタ)サイズの取得、マージンから引いて設定
        Dim pagebrek As Double

        '改ページエリアのトータルから１行目と最終行を取除いたものを引く
        '改ページ区間 = （用紙高さ - 上マージン) - (ヘッダー + 行×(MaxRows) + フッター)
        pagebrek = ((Document.Printer.PaperHeight - PageSettings.Margins.Top) - (PageHeader.Height + (Detail.Height * MAX_ROWS) + PageFooter.Height))
        ' The bottom margin takes all leftover height so that exactly MAX_ROWS detail rows fit;
        ' e.g. paper 11 minus top 0.5, header 1, 20 rows of 0.3 and footer 1 leaves 2.5, giving a
        ' margin of 2.49.
        PageSettings.Margins.Bottom = CSng(pagebrek - 0.01)

        'ページ番号初期化
        PageNo = 0      'View上のページ位置は１を割増してセットのこと。
        '行番号の初期化
        RowNo = 0
        'データ有無の初期化 EOFを引渡す変数　
        DataNon = False
    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        'ページ番号の設定
        PageNo += 1

        '２２．０４．０１導入対応
        If PageNo = 1 = True Then
            ' On page one, Val turns CSVItem(4) into a number, and 201204 or more changes the
            ' label caption.
            If Val(CSVItem(4)) >= 201204 Then
                Label3.Text = "支給決定障害者氏名"
            End If
        End If

        If PageNo = 1 Then
            PageHeaderFormat(Me)
        End If

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        '行カウントののインクリメント
        If RowNo = MAX_ROWS Then
            ' RowNo returns to 1 after a full page, so it counts rows within the current page.
            RowNo = 1
        Else
            RowNo += 1
        End If

        'データ部設定
        DetailFormat(Me)

    End Sub

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format

        'フッター部設定
        PageFooterFormat(Me)

    End Sub

#End Region
End Class
