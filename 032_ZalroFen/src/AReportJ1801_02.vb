''' <summary>
''' Prints a fixed grid of 31 detail rows per page, with the footer pushed to the paper's bottom.
''' ReportStart sets the margin and resets the shared counters, FetchData keeps requesting rows
''' until DataNon is True on a full page, and Detail_Format counts each row before DetailFormat
''' prints it.
''' </summary>
Public Class AReportJ1801_02

    '最大行数
    Const MAX_ROWS As Long = 31

    Private Sub AReportJ1801_02_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim curHt As Double

        Dim PaperHeight As Double = Me.Document.Printer.PaperHeight
        Dim MarginTop As Double = Me.PageSettings.Margins.Top

        ' Height of one full page (header, 31 detail rows and footer); the bottom margin then
        ' takes the remaining paper, less 0.01.
        curHt = PageHeader.Height + (Detail.Height * MAX_ROWS) + PageFooter.Height

        'フッター部分を一番下へ
        Me.PageSettings.Margins.Bottom = CSng(PaperHeight - MarginTop - curHt - 0.01)

        PageNo = 0
        RowNo = 0
        DataNon = False

    End Sub

    'データフェッチ時に発生
    Private Sub AReportJ1801_02_FetchData(ByVal sender As Object, _
                                    ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

        '最終行判定（行が最大でデータ無し）
        If DataNon = True And RowNo = MAX_ROWS Then
            ' Ending only at row 31 fills out the last page with rows after the data runs out.
            eArgs.EOF = True
            Exit Sub
        End If
        eArgs.EOF = False
    End Sub

    'ページヘッダー－フォーマット時
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        PageNo = PageNo + 1
        If PageNo = 1 Then
            Call PageHeaderFormat(Me)
        End If
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        '行カウント
        If RowNo = MAX_ROWS Then
            ' Wraps 31 back to 1, so RowNo is the row's position on the current page.
            RowNo = 1
        Else
            RowNo = RowNo + 1
        End If
        '記録票印刷
        Call DetailFormat(Me)
    End Sub

    'ページフッター－フォーマット時
    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
        Call PageFooterFormat(Me)
    End Sub
End Class
