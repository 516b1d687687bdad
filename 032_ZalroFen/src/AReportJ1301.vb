' Lays out an ActiveReports page as a fixed grid of MAX_ROWS detail rows between a page header and
' a page footer. ReportStart sizes the bottom margin to fit that grid and resets the shared
' PageNo, RowNo and DataNon counters. The Format handlers advance those counters and pass the
' report to PageHeaderFormat, DetailFormat and PageFooterFormat, which fill the controls.
' FetchData ends the run only when DataNon is True and the current page's rows are full.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportJ1301
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents Label114 As DataDynamics.ActiveReports.Label
    Private WithEvents Label115 As DataDynamics.ActiveReports.Label
    Private WithEvents Label116 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSKSanNissu As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label119 As DataDynamics.ActiveReports.Label
    Private WithEvents Label121 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSyokuTkSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label141 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPageCnt As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label61 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPageNo As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label62 As DataDynamics.ActiveReports.Label
    Private WithEvents Label143 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTusyoSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label144 As DataDynamics.ActiveReports.Label
    Private WithEvents Label145 As DataDynamics.ActiveReports.Label
    Private WithEvents Label146 As DataDynamics.ActiveReports.Label
    Private WithEvents Label92 As DataDynamics.ActiveReports.Label
    Private WithEvents fldHomon1USum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label147 As DataDynamics.ActiveReports.Label
    Private WithEvents Label148 As DataDynamics.ActiveReports.Label

#Region "宣言"

    '明細(1行)

#End Region

    ''' <summary>
    ''' EOF needs both conditions. While DataNon stays False the report keeps fetching rows. Once
    ''' DataNon is True, rows keep coming until RowNo reaches MAX_ROWS, so the last page is filled
    ''' out to its full row count.
    ''' </summary>
    Private Sub AReportJ1301_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

        'データがある時は最大行数でEOF
        If DataNon = True And RowNo = MAX_ROWS Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If

    End Sub

    Private Sub AReportJ1301_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        'pagefooterの余白位置計算
        Dim iBtm As Double = Document.Printer.PaperHeight - PageSettings.Margins.Top - (PageHeader.Height + Detail.Height * MAX_ROWS + PageFooter.Height)
        ' The bottom margin is the paper height left after the top margin, the header, MAX_ROWS
        ' detail rows and the footer. Taking off a further 0.01 keeps the footer from being pushed
        ' onto another page.
        PageSettings.Margins.Bottom = CType(iBtm - 0.01, Single)

        PageNo = 0                  'レポートのﾍﾟｰｼﾞ数
        RowNo = 0                   'レポートの行No
        DataNon = False             'データ有無

    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        '-- 2014 02.27 カウントアップを1行目に移動しました --
        PageNo = PageNo + 1          'レポートのページNoカウント

        '１ページ目だけフォームヘッダ
        If PageNo = 1 Then

            PageHeaderFormat(Me)  'レポートヘッダー、フォームヘッダー部の設定

        End If

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        '行数カウント
        If RowNo = MAX_ROWS Then
            ' RowNo cycles from 1 to MAX_ROWS on each page. With MAX_ROWS of 5, the sixth detail
            ' resets it to 1, which becomes the first row of the next page.
            RowNo = 1
        Else
            RowNo = RowNo + 1
        End If

        '明細印字
        DetailFormat(Me)

    End Sub

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format

        PageFooterFormat(Me)  'レポートフッター、フォームフッター部の設定

    End Sub

End Class
