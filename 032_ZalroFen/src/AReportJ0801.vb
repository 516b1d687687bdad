' Report event handlers that lay out a fixed number of detail rows per page. ReportStart sizes the
' bottom margin so exactly MAX_ROWS rows fit and resets the shared PageNo, RowNo and DataNon
' counters. Detail_Format cycles RowNo and delegates to DetailFormat, while FetchData reads RowNo
' and DataNon to decide when the report ends. Header text depends on CSVItem(4).
Partial Public Class AReportJ0801
    Inherits DataDynamics.ActiveReports.ActiveReport

    '2011/12/３0 生活 
    '-------------------------------------------------------------------------------
    ' 　機能：データ取得イベント（ FetchData イベント )
    '　引数：eArgs.EOF ：データが最後にきている場合 True を返す
    '　戻値：なし
    '-------------------------------------------------------------------------------

    Private Sub AReportJ0801_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

        ' Ending needs both DataNon and a full page, so rows keep being requested until the last
        ' page reaches MAX_ROWS.
        If DataNon = True And RowNo = MAX_ROWS Then
            eArgs.EOF = True
            Exit Sub
        End If 'DataNon = True And RowNo = MAX_ROWS Then
        eArgs.EOF = False

    End Sub

    ' *********************************************************
    '処理概要     :帳票の前処理を行う
    '             :下余白を明細行数に合わせて設定し、ページ番号と行番号を初期化する
    ' パラメータ     :なし
    '返り値         :なし
    '備考           :
    '
    ' *********************************************************
    Private Sub AReportJ0801_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        Dim PageHeight As Double

        ' Example: paper 11.69, top 0.5, header 2, detail 0.3 with 10 rows, footer 1 leaves 5.19,
        ' so the bottom margin becomes 5.18.
        PageHeight = Document.Printer.PaperHeight - PageSettings.Margins.Top - (PageHeader.Height + (Detail.Height * MAX_ROWS) + PageFooter.Height)
        PageSettings.Margins.Bottom = PageHeight - 0.01

        PageNo = 0
        RowNo = 0
        DataNon = False
    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        PageNo += 1

        ' Val gives 0 for non-numeric text, which selects the first label.
        If Val(CSVItem(4)) < 200904 Then
            Label24.Text = "日中介護等" & vbCrLf & "支援加算"
        Else
            Label24.Text = "日中支援" & vbCrLf & "加算"
        End If

        '支給決定障害者等氏名
        If Val(CSVItem(4)) >= 201204 Then
            Label3.Text = "支給決定障害者氏名"
        End If

        If PageNo = 1 Then
            Call PageHeaderFormat(Me)
        End If 'PageNo = 1 Then

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' With MAX_ROWS 10, RowNo goes 9→10, then wraps 10→1.
        If RowNo = MAX_ROWS Then
            RowNo = 1
        Else
            RowNo = RowNo + 1
        End If

        Call DetailFormat(Me)
    End Sub

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format

        Call PageFooterFormat(Me)

    End Sub 'PageFooter_Format

End Class
