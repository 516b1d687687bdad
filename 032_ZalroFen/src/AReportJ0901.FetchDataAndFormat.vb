' Drives an ActiveReports landscape printout, one without a billing-total row, by answering the
' engine's events. ReportStart resets the shared counters PageNo, RowNo and DataNon and sizes the
' bottom margin. FetchData then keeps asking for rows until DataNon is True at the moment RowNo
' equals MAX_ROWS. Each Detail format moves RowNo on, wrapping it back to 1 after MAX_ROWS, and
' passes the report to DetailFormat. The page header calls PageHeaderFormat only on page 1, while
' the footer is formatted through PageFooterFormat. All three counters must be reset in
' ReportStart before any format event runs.
Partial Public Class AReportJ0901
    Inherits DataDynamics.ActiveReports.ActiveReport

    '請求合計行ナシで印刷(A4横印刷)

    '印刷データを取得するイベント
    Private Sub AReportJ0901_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        '印刷データを取得するコードを記述します。行がないとき eArgs.EOF=True とします。

        if DataNon = True And RowNo = MAX_ROWS then
          ' Ending needs both conditions at once. Even after DataNon becomes True, rows keep
          ' coming until RowNo reaches MAX_ROWS, so output stops only when the current block of
          ' MAX_ROWS rows is full.
          eArgs.EOF = True
          exit sub
        end if
        ' Any other state asks the engine for one more row. This event reads no data itself; it
        ' only decides how many detail rows are produced.
        eArgs.EOF = False
    End Sub


    '出力が開始する直前に実行するイベント
    Private Sub AReportJ0901_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        '	出力が開始する直前に行う処理を記述します
        '用紙サイズの下端
        Dim bottom As Double
        ' The space left below the top margin is reduced by the header, 31 detail rows and the
        ' footer, and the rest becomes the bottom margin. For example, with bottom 8.0, a header
        ' of 1.0, Detail 0.15 and a footer of 1.0, the margin is 8.0 - (1.0 + 4.65 + 1.0) - 0.01 =
        ' 1.34. The extra 0.01 keeps the 31st row from spilling onto a new page.
        bottom = Document.Printer.PaperHeight - PageSettings.Margins.Top
        'ページヘッダ、明細最大31行目まで、ページフッタ
        PageSettings.Margins.Bottom = (bottom - (PageHeader.Height + (Detail.Height * 31) + PageFooter.Height) - 0.01)
        'ページカウント
        PageNo = 0
        ' RowNo starts at 0 so that the first Detail_Format sets it to 1. Resetting here also
        ' keeps a second run of the same report from carrying over old counts.
        RowNo = 0
        DataNon = False
    End Sub


    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        'ページヘッダフォーマットイベント(ヘッダーデータのセット)
        PageNo += 1 'ページカウント
        ' PageNo goes up on every header format, but only the first page calls PageHeaderFormat.
        If PageNo = 1 Then
            'ヘッダー項目
            PageHeaderFormat(Me)
        End If
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        '明細行フォーマット(明細行のセット)
        If RowNo = MAX_ROWS Then
            ' With RowNo at MAX_ROWS, the next detail row is numbered 1, so RowNo runs 1, 2, …,
            ' MAX_ROWS, 1. FetchData tests this value before the next row is formatted, which is
            ' why output ends exactly on a MAX_ROWS boundary.
            RowNo = 1
        Else
            RowNo += 1
        End If
        '明細項目
        Call DetailFormat(Me)
    End Sub

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
        ' Runs on each footer format event, unlike the header, whose data is set only on page 1.
        Call PageFooterFormat(Me) 'ページフッタフォーマット
    End Sub

#Region " ActiveReports Designer で生成されたコード "

    Private WithEvents fldKnsMonTnk As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label83 As DataDynamics.ActiveReports.Label
    Private WithEvents Label84 As DataDynamics.ActiveReports.Label
    Private WithEvents Label85 As DataDynamics.ActiveReports.Label
    Private WithEvents Label86 As DataDynamics.ActiveReports.Label
    Private WithEvents Label87 As DataDynamics.ActiveReports.Label
    Private WithEvents Label88 As DataDynamics.ActiveReports.Label
    Private WithEvents Label89 As DataDynamics.ActiveReports.Label
    Private WithEvents Label90 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Declared WithEvents so that the Handles PageFooter.Format clause can bind PageFooter_Format
    ''' to this section.
    ''' </summary>
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents Label32 As DataDynamics.ActiveReports.Label
    Private WithEvents fldNyuinGhSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label91 As DataDynamics.ActiveReports.Label
    Private WithEvents fldNyuinSienSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label92 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSyhBrfSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label94 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSyhLncSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label95 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSyhSprSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label96 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKnsDaySum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label97 As DataDynamics.ActiveReports.Label
    Private WithEvents Label98 As DataDynamics.ActiveReports.Label
    Private WithEvents Label99 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSyhGak As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label100 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKnsGak As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label101 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJipGak As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label102 As DataDynamics.ActiveReports.Label
    Private WithEvents Label103 As DataDynamics.ActiveReports.Label
    Private WithEvents Line14 As DataDynamics.ActiveReports.Line
    Private WithEvents Label122 As DataDynamics.ActiveReports.Label
    Private WithEvents Label123 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTINyuSanY As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label124 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTINyuSanM As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label125 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTINyuSanD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label126 As DataDynamics.ActiveReports.Label
    Private WithEvents Label127 As DataDynamics.ActiveReports.Label
    Private WithEvents Label128 As DataDynamics.ActiveReports.Label
    Private WithEvents Label129 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTITaiY As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label130 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTITaiM As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label131 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTITaiD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label132 As DataDynamics.ActiveReports.Label
    Private WithEvents Label133 As DataDynamics.ActiveReports.Label
    Private WithEvents Label134 As DataDynamics.ActiveReports.Label
    Private WithEvents Label135 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTITaiSanY As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label136 As DataDynamics.ActiveReports.Label
    Private WithEvents Label137 As DataDynamics.ActiveReports.Label
    Private WithEvents Label138 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTITaiSanM As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label139 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTITaiSanD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label140 As DataDynamics.ActiveReports.Label
    Private WithEvents Label141 As DataDynamics.ActiveReports.Label

#End Region

End Class
