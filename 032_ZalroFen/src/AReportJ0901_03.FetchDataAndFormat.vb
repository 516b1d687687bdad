' Prints a fixed number of detail rows per page with ActiveReports. ReportStart resets the shared
' counters PageNo, RowNo and DataNon, then sets the bottom margin so exactly MAX_ROWS detail bands
' fit on a page. FetchData keeps supplying rows until DataNon is True and RowNo equals MAX_ROWS.
' Each Detail format advances RowNo, wrapping after MAX_ROWS, before DetailFormat fills the band.
Partial Public Class AReportJ0901_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents fldNS30DtD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label155 As DataDynamics.ActiveReports.Label
    Private WithEvents Label156 As DataDynamics.ActiveReports.Label
    Private WithEvents Label157 As DataDynamics.ActiveReports.Label
    Private WithEvents Label158 As DataDynamics.ActiveReports.Label
    Private WithEvents Label161 As DataDynamics.ActiveReports.Label
    Private WithEvents Label162 As DataDynamics.ActiveReports.Label
    Private WithEvents fldNSSanNissu As DataDynamics.ActiveReports.TextBox

    Private Sub AReportJ0901_03_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        ' Requiring RowNo to equal MAX_ROWS keeps bands coming after DataNon is set, so the last
        ' page is filled out to MAX_ROWS detail bands.
        If DataNon = True And RowNo = MAX_ROWS Then
            eArgs.EOF = True
            Exit Sub
        End If
        eArgs.EOF = False
    End Sub

    Private Sub AReportJ0901_03_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        Dim Hane As Double

        Dim PHHght As Single
        Dim DLHght As Single
        Dim PFHght As Single

        '改ページの計算基準
        '　改ページ＝PRTを行なう場合、次にPRTを行なう行の高さ分だけMarginBottom開けておく。
        'ただし、PageFooter分を開けているので、計算に使う時は当然その分は使えます。
        '  今度のPRTが罫線のみの場合も含めて、ここは全行の高さは固定であるとし、
        '  最後の罫線の高さは0とせず、ちゃんと行の高さ分を取ることに注意。
        '  でないと、テストプリントでは印刷出来たのに、運用になると、
        '  大量の件数の為、ちゃんと印刷されていれば目立たないが、間違えてちゃんとしている所を
        '  最後の行の罫線分ずれた所に印刷された為とても目立ってしまう。
        '  まとめ「大量データのテストは必須！」

        PHHght = PageHeader.Height
        DLHght = Detail.Height
        PFHght = PageFooter.Height

        'A4判白紙　　　　　　白紙で印刷可能な高さ
        'PaperHeight296.53 - Printer.Margins.Top0.42 = 296.11


        Hane = Document.Printer.PaperHeight - PageSettings.Margins.Top - (PHHght + (DLHght * MAX_ROWS) + PFHght)


        ' 1ページ MAX_ROWS行なので、PFHght分も含めて、どちらにしても 切りのよい所になるので
        'これをMarginBottomにセットすれば、その位置でページ行きになる
        PageSettings.Margins.Bottom = Hane - 0.01


        ' ReportStart runs before any band is formatted, so resetting here makes every run count
        ' pages and rows from zero.
        PageNo = 0
        RowNo = 0
        DataNon = False

    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        PageNo = PageNo + 1

        ' PageNo is incremented first, so PageHeaderFormat runs only while the first page's header
        ' is being formatted.
        If PageNo = 1 Then
            PageHeaderFormat(Me)
        End If

    End Sub


    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' With MAX_ROWS 20, the 21st band gets RowNo 1, matching the first row of the new page.
        If RowNo = MAX_ROWS Then
            RowNo = 1
        Else
            RowNo = RowNo + 1
        End If

        DetailFormat(Me)

    End Sub

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format

        PageFooterFormat(Me)

    End Sub

End Class
