' Drives a page-based ActiveReports report through its events. ReportStart sizes the bottom margin
' and resets the counters PageNo, RowNo and DataNon. Each detail pass advances RowNo through a
' cycle that runs up to MAX_ROWS and then hands the report to DetailFormat. FetchData keeps asking
' for rows until DataNon is True and the current row is the last of a cycle. PageNo limits the
' header fill to the first page, while the footer is filled on every page. The counters must be
' reset in ReportStart, before any section formats.
Imports ZalroFen.ModuleZalroFen
Imports ZalroFen.ModuleJissekiReport

Partial Public Class AReportJ1501_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' Label and text box controls of the report layout, declared WithEvents so that their events
    ''' can be handled.
    ''' </summary>
    Private WithEvents Label113 As DataDynamics.ActiveReports.Label
    Private WithEvents Label114 As DataDynamics.ActiveReports.Label
    Private WithEvents Label115 As DataDynamics.ActiveReports.Label
    Private WithEvents Label116 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSKSanNissu As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label119 As DataDynamics.ActiveReports.Label
    Private WithEvents Label121 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSyokuTkSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label141 As DataDynamics.ActiveReports.Label
    Private WithEvents fldNyuinSienSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKitakuSienSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldNtKaigoSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label146 As DataDynamics.ActiveReports.Label
    Private WithEvents Label147 As DataDynamics.ActiveReports.Label
    Private WithEvents Label148 As DataDynamics.ActiveReports.Label
    Private WithEvents Label149 As DataDynamics.ActiveReports.Label
    Private WithEvents Label150 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTINyuSanY As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label151 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTINyuSanM As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label152 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTINyuSanD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label153 As DataDynamics.ActiveReports.Label
    Private WithEvents Label154 As DataDynamics.ActiveReports.Label
    Private WithEvents Label155 As DataDynamics.ActiveReports.Label
    Private WithEvents Label156 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTITaiY As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label157 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTITaiM As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label158 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTITaiD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label159 As DataDynamics.ActiveReports.Label
    Private WithEvents Label160 As DataDynamics.ActiveReports.Label
    Private WithEvents Label161 As DataDynamics.ActiveReports.Label
    Private WithEvents Label162 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTITaiSanD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label163 As DataDynamics.ActiveReports.Label
    Private WithEvents Label164 As DataDynamics.ActiveReports.Label
    Private WithEvents Label165 As DataDynamics.ActiveReports.Label
    Private WithEvents Label166 As DataDynamics.ActiveReports.Label
    Private WithEvents Label167 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTITaiSanY As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTITaiSanM As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldBousai As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label11 As DataDynamics.ActiveReports.Label
    Private WithEvents Label14 As DataDynamics.ActiveReports.Label
    Private WithEvents fldBousaiSum As DataDynamics.ActiveReports.TextBox

    ' フェース処理
    Private Sub AReportJ1501_03_FetchData(ByVal sender As System.Object, ByVal eArgs As FetchEventArgs) _
    Handles Me.FetchData
        ' The report ends only when RowNo equals MAX_ROWS. After DataNon becomes True, detail rows
        ' keep being produced until the current cycle is full. While DataNon is False, the report
        ' never ends here.
        If (DataNon = True) And (RowNo = MAX_ROWS) Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If
    End Sub

    ' レポート開始時
    Private Sub AReportJ1501_03_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Me.ReportStart

        ' The bottom margin is what is left of the paper after the top margin, the header, 31
        ' detail rows and the footer, so 31 rows fit on each page. For example, paper 11.69, top
        ' 0.5, header 1.0, detail 0.25 and footer 0.5 give 11.69 - 0.5 - (1.0 + 7.75 + 0.5) =
        ' 1.94.
        Dim BottomMargin As Double
        ' 改ページ調整 01/03/23 -->
        ' 下印字位置
        BottomMargin = Document.Printer.PaperHeight - PageSettings.Margins.Top - ( _
                        (PageHeader.Height + (Detail.Height * 31) + _
                         PageFooter.Height))

        ' Taking off another 0.01 leaves a small allowance so the 31st row still fits on the page;
        ' in the example, 1.94 becomes 1.93.
        PageSettings.Margins.Bottom = CSng(BottomMargin - 0.01)
        ' 改ページ調整 01/03/23 <--    
        ' 帳票制御ヘッダー
        PageNo = 0
        ' RowNo starts at 0 so that the first detail pass moves it to 1. DataNon starts False so
        ' that FetchData does not end the report before any rows are formatted.
        RowNo = 0
        DataNon = False
    End Sub

    ' ページヘッダー
    Private Sub PageHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles PageHeader.Format
        ' PageNo is incremented before the check, so the first header format sees 1 and
        ' PageHeaderFormat runs only for the first page.
        PageNo = PageNo + 1
        If PageNo = 1 Then
            Call PageHeaderFormat(Me)
        End If
    End Sub

    ' 詳細部
    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Detail.Format

        ' 2012/10/12 帳票改善の対応 -------------------------------------->>>>>
        If RowNo = MAX_ROWS Then
            ' After the last row of a cycle the counter wraps to 1 instead of growing. Once
            ' formatting starts, RowNo stays between 1 and MAX_ROWS, which is the range FetchData
            ' compares against.
            RowNo = 1
        Else
            RowNo = RowNo + 1
        End If
        ' 2012/10/12 ----------------------------------------------------<<<<<

        Call DetailFormat(Me)
    End Sub

    ' ページフッター
    Private Sub PageFooter_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles PageFooter.Format
        ' Runs on every page, unlike the header fill, which happens only on the first page.
        Call PageFooterFormat(Me)
    End Sub

End Class
