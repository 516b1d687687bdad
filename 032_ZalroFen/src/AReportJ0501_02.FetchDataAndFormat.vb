' Lays out an ActiveReports page so that every page holds exactly MAX_ROWS detail rows.
' ReportStart resets the shared counters PageNo, RowNo and DataNon and sizes the bottom margin.
' Each Detail.Format advances RowNo. FetchData keeps supplying rows until DataNon is set and RowNo
' has reached MAX_ROWS, so the last page is also filled to MAX_ROWS rows. The header, detail and
' footer contents come from PageHeaderFormat, DetailFormat and PageFooterFormat, which each
' receive this report.
Imports DataDynamics.ActiveReports
Imports System.Drawing.Printing

Partial Public Class AReportJ0501_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents Label102 As DataDynamics.ActiveReports.Label
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents Line14 As DataDynamics.ActiveReports.Line
    Private WithEvents fldPageCnt As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label61 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPageNo As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label62 As DataDynamics.ActiveReports.Label
    Private WithEvents Label63 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKSogeiSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label94 As DataDynamics.ActiveReports.Label
    Private WithEvents Label32 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKHomeRkSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label95 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKHomonSienSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label96 As DataDynamics.ActiveReports.Label
    Private WithEvents Line15 As DataDynamics.ActiveReports.Line
    Private WithEvents Label97 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJSogeiSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label98 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJHomeRkSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label99 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJHomonSienSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label100 As DataDynamics.ActiveReports.Label
    Private WithEvents Label101 As DataDynamics.ActiveReports.Label

    Private Sub AReportJ0501_02_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData
        ' EOF needs both conditions, so once DataNon is True, rows keep coming until the page is
        ' full. For example, with MAX_ROWS 20 and RowNo 13, seven more detail rows are formatted
        ' before the report ends.
        If DataNon And RowNo = MAX_ROWS Then                        'データが無いか？
            eArgs.EOF = True                                        'Falseの時にデータを表示します。
        Else
            eArgs.EOF = False                                       'Falseの時にデータを表示します。
        End If

    End Sub

    ''' <summary>
    ''' Whatever paper height is left after the top margin, header, MAX_ROWS detail rows and footer
    ''' becomes the bottom margin. For example, 11.69 - 0.5 - (1.5 + 0.3*20 + 1.0) gives 2.69, which
    ''' is set as 2.68, so the margin is slightly smaller than the exact remainder.
    ''' </summary>
    Private Sub AReportJ0501_02_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        '*****************************************************************************************
        '　処理概要：初期処理（帳票出力開始時に呼ばれる処理）
        '　引数　　：なし
        '　戻る　　：なし
        '*****************************************************************************************

        Dim BTMRETU As Double                                                   'ページ下部スキマサイズ(INC)

        '■ページ下部スキマサイズ(INC)を取得します■
        BTMRETU = Document.Printer.PaperHeight - PageSettings.Margins.Top - (PageHeader.Height + Detail.Height * MAX_ROWS + PageFooter.Height)
        '■ページ下部スキマサイズを設定します■ (2018/06/23)
        PageSettings.Margins.Bottom = CType(BTMRETU - 0.01, Single)

        ' The counters are shared with the other handlers and the format routines, so they start
        ' from zero on each run.
        PageNo = 0                                                              'ページの番号をセットする
        RowNo = 0                                                               '行の番号をセットする
        DataNon = False

    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        '*****************************************************************************************
        '　処理概要：ページヘッダーの編集
        '　引数　　：なし
        '　戻る　　：なし
        '*****************************************************************************************

        PageNo = PageNo + 1                                                     'ページの番号をセットする
        ' PageNo counts every page, but PageHeaderFormat is called only while the first page
        ' header is formatted.
        If PageNo = 1 Then
            PageHeaderFormat(Me)
        End If

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        '*****************************************************************************************
        '　処理概要：明細の編集
        '　引数　　：なし
        '　戻る　　：なし
        '*****************************************************************************************

        '■１ページの最大行を超えていないかチェックする■ 
        If RowNo = MAX_ROWS Then
            ' RowNo wraps from MAX_ROWS back to 1, keeping it the 1-based position on the current
            ' page; for example, with MAX_ROWS 20, 20 becomes 1.
            RowNo = 1
        Else
            RowNo = RowNo + 1
        End If

        ' DetailFormat runs after RowNo is updated, so it sees the row's position on its page.
        DetailFormat(Me)

    End Sub

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
        ' The footer is filled in for each page by the shared routine.
        PageFooterFormat(Me)
    End Sub

End Class
