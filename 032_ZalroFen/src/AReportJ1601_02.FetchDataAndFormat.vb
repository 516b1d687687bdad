' Builds a fixed-grid report whose pages are sized to hold exactly MAX_ROWS detail rows.
' ReportStart sets the bottom margin so that the header, MAX_ROWS details and the footer fill the
' printable height, and it resets the PageNo, RowNo and DataNon counters. Each detail pass moves
' RowNo one step around a 1 to MAX_ROWS cycle. FetchData keeps requesting records until DataNon is
' set and RowNo has reached MAX_ROWS, so the data ends only on a full page. The header, detail and
' footer Format events hand the report to PageHeaderFormat, DetailFormat and PageFooterFormat.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports ZalroFen.ModuleZalroFen
Imports ZalroFen.ModuleJissekiReport

Partial Public Class AReportJ1601_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents fldSK30DtY As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label111 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSK30DtM As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label112 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSK30DtD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label113 As DataDynamics.ActiveReports.Label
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
    Private WithEvents Label149 As DataDynamics.ActiveReports.Label
    Private WithEvents Label150 As DataDynamics.ActiveReports.Label
    Private WithEvents Label151 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSisetuGaiR As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSisetuGaiT As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label153 As DataDynamics.ActiveReports.Label
    Private WithEvents Label152 As DataDynamics.ActiveReports.Label

    '2019/10/01 ADD START
    '2019/10/01 ADD END

    '∴∴∴　ﾃﾞｰﾀの読み込み時の処理　∴∴∴
    Private Sub AReportJ1601_02_FetchData(ByVal sender As Object, ByVal eArgs As ActiveReport.FetchEventArgs) Handles Me.FetchData

        '↓2019/10/01 ADD START

        'ファイルの終わりに達した時
        If DataNon = True And RowNo = MAX_ROWS Then
            ' Ending only when RowNo equals MAX_ROWS closes the data after a page's last row. If
            ' DataNon is set mid-page, fetching continues until that page fills.
            eArgs.EOF = True
            Exit Sub
        End If

        ' In every other state another detail row is requested, even after DataNon is set.
        eArgs.EOF = False
        '↑2019/10/01 ADD END


    End Sub

    '∴∴∴　レポートの開始時の処理　∴∴∴
    Private Sub AReportJ1601_02_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim PrnPageHeight As Double
        Dim height As Single

        '↓2019/10/01 ADD START

        height = PageHeader.Height + ((Detail.Height * MAX_ROWS) + PageFooter.Height)
        ' Example: paper height 11.69, top margin 0.5 and band heights summing to 10.0 leave 1.19.
        ' The bottom margin then becomes 1.18, slightly smaller than the leftover space.
        PrnPageHeight = Document.Printer.PaperHeight - PageSettings.Margins.Top - height

        PageSettings.Margins.Bottom = CSng(PrnPageHeight - 0.01)
        '↑2019/10/01 ADD END

        PageNo = 0
        ' These counters are not declared in this class. Resetting them here makes each run start
        ' from page 1 and row 0.
        RowNo = 0
        DataNon = False


    End Sub

    '↓2019/10/01 MOD START

    '∴∴∴　各ページヘッダーの書式設定時の処理　∴∴∴
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        PageNo = PageNo + 1
        ' Only the first page calls PageHeaderFormat; later pages only advance PageNo.
        If PageNo = 1 Then
            Call PageHeaderFormat(Me)
        End If

    End Sub

    '∴∴∴　各明細部の書式設定時の処理　∴∴∴
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' RowNo runs from 1 to MAX_ROWS. With MAX_ROWS 10, the row after 10 becomes 1, so
        ' DetailFormat always sees the row's position within the current page.
        If RowNo = MAX_ROWS Then
            RowNo = 1
            Call DetailFormat(Me)
            Exit Sub
        End If

        RowNo += 1
        Call DetailFormat(Me)

    End Sub
    '∴∴∴　各ページフッターの書式設定時の処理　∴∴∴
    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
        ' This runs on every page, unlike the header routine, which runs only on page 1.
        Call PageFooterFormat(Me)

    End Sub
    '↑2019/10/01 MOD END
End Class
