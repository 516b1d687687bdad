' Lays out the detail rows of a results report on ActiveReports pages so that every page holds the
' same number of rows and the footer keeps a fixed position. When the report starts, the bottom
' margin is sized to fit exactly the header, MAX_ROWS detail rows and the footer, and the PageNo,
' RowNo and DataNon counters are reset. Each header, detail and footer event then advances these
' counters and passes the report to PageHeaderFormat, DetailFormat or PageFooterFormat to fill its
' controls. FetchData ends the report only once DataNon is True and the current page's rows are
' filled.
Option Strict Off
Option Explicit On

Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

'************************************************************************************************
'　クラス名　　　：AReportJ1401
'　ファイル名　　：AReportJ1401.vb
'　処理概要　　　：実績報告書（明細行）
'**********************************************
'　作　成　日　　：2013/08/14
'　変　更　日　　：
'************************************************************************************************
Partial Public Class AReportJ1401
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' Footer and summary controls that the shared format routines fill in, such as totals and page
    ''' numbers.
    ''' </summary>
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
    Private WithEvents Label143 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTusyoSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label144 As DataDynamics.ActiveReports.Label
    Private WithEvents Label145 As DataDynamics.ActiveReports.Label
    Private WithEvents Label146 As DataDynamics.ActiveReports.Label
    Private WithEvents Label92 As DataDynamics.ActiveReports.Label
    Private WithEvents fldHomon1USum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label147 As DataDynamics.ActiveReports.Label
    Private WithEvents Label148 As DataDynamics.ActiveReports.Label
    Private WithEvents Label150 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTnkStaySum As DataDynamics.ActiveReports.TextBox

    '明細行を定義する定数

    Private Sub AReportJ1401_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) _
                                            Handles Me.FetchData
        'データ終了の場合
        If DataNon = True And RowNo = MAX_ROWS Then
            ' Stop only on a full page, so the last page gets padding rows up to MAX_ROWS and its
            ' footer lands where it does on the other pages.
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If

    End Sub

    Private Sub AReportJ1401_ReportStart(ByVal sender As Object, ByVal eArgs As System.EventArgs) Handles Me.ReportStart
        ' ''**********　フッター位置を固定するため、明細行の追加による余白を計算し、マージンを設定　**********
        Dim HMargin As Double
        ' Paper height 11.69, top margin 0.5, header 2, detail 0.25 × 20 rows and footer 1 leave
        ' 11.69 − 0.5 − 8 = 3.19 for the bottom margin.
        HMargin = Me.Document.Printer.PaperHeight _
                    - Me.PageSettings.Margins.Top _
                    - (Me.PageHeader.Height + Me.Detail.Height * MAX_ROWS + Me.PageFooter.Height)
        ' Small slack so the fixed block fits within the remaining height.
        Me.PageSettings.Margins.Bottom = HMargin - 0.01
        PageNo = 0
        RowNo = 0
        DataNon = False

    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal eArgs As System.EventArgs) Handles PageHeader.Format
        ' Counts every page, but only the first page's header is filled.
        PageNo += 1
        'ヘッダー書き込み
        If PageNo = 1 Then
            PageHeaderFormat(Me)
        End If
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal eArgs As System.EventArgs) Handles Detail.Format

        ' RowNo counts 1 to MAX_ROWS on each page and then starts again at 1, which is what
        ' FetchData checks.
        If RowNo = MAX_ROWS Then RowNo = 1 Else RowNo += 1

        DetailFormat(Me)

    End Sub

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal eArgs As System.EventArgs) Handles PageFooter.Format

        PageFooterFormat(Me)

    End Sub
End Class
