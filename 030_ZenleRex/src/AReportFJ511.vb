' Prints a form of ten detail rows per page from CSV lines chosen by the row numbers in SelectNo.
' ReportStart sizes the bottom margin and resets the counters. For each row, FetchData reads
' forward through the CSV to the next chosen line, and Detail_Format fills the row from CSVItem.
' PageHeader_Format fills the header only while SelectIdx is 1 and sets strCurMonth, which
' Detail_Format later passes to the recipient name lookup. DataNon and RowNo together make the
' report pad the last page with blank rows and end only when a page is full.
Imports DordaVo			'2010/11/18

Partial Public Class AReportFJ511
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region " ActiveReports デザイナで生成されたコード "

  Private WithEvents Label41 As DataDynamics.ActiveReports.Label
  Private WithEvents fldJkyMei As DataDynamics.ActiveReports.TextBox
  Private WithEvents Label42 As DataDynamics.ActiveReports.Label
  Private WithEvents Label194 As DataDynamics.ActiveReports.Label
  Private WithEvents Label195 As DataDynamics.ActiveReports.Label
  Private WithEvents fldSvcGaku_01 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldSvcGaku_02 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldSvcGaku_03 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldSvcGaku_04 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldSvcGaku_05 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldSvcGaku_06 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldRyoFtn_01 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldRyoFtn_02 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldRyoFtn_03 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldRyoFtn_04 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldRyoFtn_05 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldRyoFtn_06 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldSfkKgn_01 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldSfkKgn_02 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldSfkKgn_03 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldSfkKgn_04 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldSfkKgn_05 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldSfkKgn_06 As DataDynamics.ActiveReports.TextBox
  Private WithEvents Label196 As DataDynamics.ActiveReports.Label
  Private WithEvents fldSvcSyuruiCD01_01 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldSvcSyuruiCD01_02 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldSvcSyuruiCD02_01 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldSvcSyuruiCD02_02 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldSvcSyuruiCD03_01 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldSvcSyuruiCD03_02 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldSvcMei01 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldSvcMei02 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldSvcMei03 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldNengou1 As DataDynamics.ActiveReports.TextBox
  Private WithEvents fldNengou2 As DataDynamics.ActiveReports.TextBox
#End Region

  '１ページ内のセル数
  '２００９、１２月吉日現在の仕様である(、と考確定する)。
  Private Const MAX_ROWS As Long = 10

  ''' <summary>
  ''' Count of SelectNo entries used so far; it is raised before each row is formatted, so it is
  ''' also the 1-based running number shown in fldNo and the progress bar value.
  ''' </summary>
  Private SelectIdx As Integer                  'ワーク変数 テーブル Idx
  ''' <summary>
  ''' Number of CSV lines read so far; a chosen row number n is reached when this equals n.
  ''' </summary>
  Private CSVRow As Integer                     'ＣＳＶファイル行
  ''' <summary>
  ''' Position of the last formatted row on its page, cycling 1 to MAX_ROWS; it is 0 before the
  ''' first row.
  ''' </summary>
  Private RowNo As Integer                      'ワーク変数 テーブル No.
  ''' <summary>
  ''' Set once the selection list or the CSV runs out; from then on rows print blank.
  ''' </summary>
  Private DataNon As Boolean

  Private Sub AReportFJ511_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

    '//////////////////////////////////////////////////////////////////////'
    'データソースのカレントレコードがレポートに送られるたびに発生します。
    'データの終了を知らせる場合には、「eArgs.EOF = True」を設定します。
    '              EOF : データの最終レコードに達したかどうかを示す値。
    '//////////////////////////////////////////////////////////////////////'
    '
    If SelectIdx = SelectNo.Length Then
      DataNon = True
      GoTo EndSection
    End If
    '
    '２００９、１２月吉日の仕様を以て確定する。
    While CSVRow < CInt(SelectNo(SelectIdx))
      ' With SelectNo values 3 and 7, the first fetch reads three lines and the second reads four
      ' more; an entry not greater than CSVRow reads nothing, so the current line is printed
      ' again.
      If CSVReadLine() = True Then
        CSVRow = CSVRow + 1
      Else
        ' A failed read leaves the row blank, but SelectIdx below is still advanced.
        DataNon = True
        Exit While
      End If
    End While
    '
    SelectIdx = SelectIdx + 1
    formWait.BarValue = SelectIdx
    '
EndSection:
    ' With 13 chosen rows, page two holds rows 11 to 13 with RowNo 1 to 3, then blank rows; EOF is
    ' set only on the fetch after RowNo reaches 10, so the page is filled to ten rows.
    If DataNon = True And RowNo = MAX_ROWS Then
      eArgs.EOF = True
    Else
      eArgs.EOF = False
    End If

  End Sub

  Private Sub AReportFJ511_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart

    'Detailセクションのプリントレートが一定の値を返さなかった為の処置(2010/06/02)
    Dim l_HeightTotal As Double = _
                      Me.PageHeader.Height + _
                      Me.Detail.Height * MAX_ROWS + _
                      Me.PageFooter.Height
    ' The bottom margin is made to take up all paper height not used by the header, ten details
    ' and the footer, so exactly MAX_ROWS rows fit a page; the 0.01 slack keeps the tenth row from
    ' spilling over.
    Dim l_DetailMargins As Double = Me.Document.Printer.PaperHeight - Me.PageSettings.Margins.Top - l_HeightTotal
    Me.PageSettings.Margins.Bottom = l_DetailMargins - 0.01

    SelectIdx = 0

    '
    CSVRow = 0
    RowNo = 0

    DataNon = False
  End Sub

  Private Sub PageHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageHeader.Format
    Dim cProc As DordaVo.ClassComProc
    Dim cARep As YJComPreview.ClassAReportProc
    Dim w_DateString As String
    Dim wjctControl As Object


    ' Later pages leave the header before the clearing loop, so they keep the text set here on the
    ' first page.
    If SelectIdx <> 1 Then
      Exit Sub
    End If

    '作成日付
    '請求データではなく、明細書データ(CSV)から転記するように変更。(2011b.1.31)

    For Each wjctControl In Me.PageHeader.Controls
      '明細の場合
      If Mid(wjctControl.Name, 1, 3) = "fld" Then
        '項目クリア
        wjctControl.Text = ""
      End If
    Next

    cProc = New ClassComProc
    cARep = New YJComPreview.ClassAReportProc

    ' Detail_Format reads strCurMonth too, so the header must be formatted before the first detail
    ' row.
    Me.strCurMonth = CSVItem(1)
    ' Mid slices the era string as characters 1-2 era, 3-4 year, 6-7 month and 9-10 day; CInt
    ' drops a leading zero before StrConv widens the digits, so "05" prints as one full-width 5.
    w_DateString = cProc.LongDateToString(PrintDate, ClassComProc.DateFormat.WaReki, True, False)

    '作成日付(和暦)
    Me.fldNengou1.Text = Mid(w_DateString, 1, 2)

    '作成日付(年月日)
    Me.fldYearH1.Text = StrConv(CInt(Mid(w_DateString, 3, 2)), VbStrConv.Wide)     'ここを正規化した

    '作成日付(月日)
    Me.fldMonthH1.Text = StrConv(CInt(Mid(w_DateString, 6, 2)), VbStrConv.Wide)    'ここを正規化した

    '作成日付(日)
    Me.fldDayH1.Text = StrConv(CInt(Mid(w_DateString, 9, 2)), VbStrConv.Wide)      'ここを正規化した

    '事業所名_他事業所名
    Me.fldJgyMeiTo.Text = ComReport.OtherJigyoMei(CSVItem(2))

    '事業所番号
    cARep.StringCutSetControl("fldJgyNo_", 10, CSVItem(3), Me.PageHeader.Controls)

    '事業所郵便番号
    '事業所住所
    '事業所電話番号
    Dim sAddress(0) As String
    ' The array is declared with one element, so indexes 1 and 2 exist only if JigyoInfoGet
    ' enlarges it.
    ComReport.JigyoInfoGet(CSVItem(3), strCurMonth, sAddress)
    Me.fldJgyPostCD.Text = sAddress(0)
    Me.fldJgyAddress.Text = sAddress(1)
    Me.fldJgyTelephone.Text = sAddress(2)

    '事業所名
    Me.fldJgyMei.Text = CSVItem(5)

    '空欄日付 (ここには出力年月が入る)
    w_DateString = cProc.LongDateToString(strCurMonth, ClassComProc.DateFormat.WaReki, True, False)

    Me.fldNengou2.Text = Mid(w_DateString, 1, 2)
    ' The prefixes and widths match controls named prefix_01 and prefix_02, one per digit.
    cARep.StringCutSetControl("fldYearH2_", 2, CInt(Mid(w_DateString, 3, 2)), Me.PageHeader.Controls)
    cARep.StringCutSetControl("fldMonthH2_", 2, CInt(Mid(w_DateString, 6, 2)), Me.PageHeader.Controls)
    cARep = Nothing
    cProc = Nothing

  End Sub

  Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
    Dim cProc As DordaVo.ClassComProc
    Dim cARep As YJComPreview.ClassAReportProc
    Dim strNo As String
    Dim wjctControl As Object
    Dim fldTextBox As DataDynamics.ActiveReports.TextBox
    Dim intCt As Integer

    ' Clearing first makes padding rows and unused service slots print empty rather than showing
    ' the previous row's values.
    For Each wjctControl In Me.Detail.Controls
      '明細の場合
      If Mid(wjctControl.Name, 1, 3) = "fld" Then
        '項目クリア
        wjctControl.Text = ""
      End If
    Next

    cProc = New ClassComProc
    cARep = New YJComPreview.ClassAReportProc

    '
    If DataNon <> True Then
      ' SelectIdx was already raised in FetchData, so the first row shows 1.
      Me.fldNo.Text = CStr(SelectIdx)
      '市区町村番号
      cARep.StringCutSetControl("fldCityCD_", 6, CSVItem(7), Me.Detail.Controls)
      '受給者番号
      cARep.StringCutSetControl("fldJkyNo_", 10, CSVItem(6), Me.Detail.Controls)
      '受給者名
      Me.fldJkyMei.Text = ComReport.JyukyusyaMei(CSVItem(7), CSVItem(6), strCurMonth, "")
      'サービスのすべての単位数
      cARep.StringCutSetControl("fldSvcGaku_", 6, CSVItem(10), Me.Detail.Controls)
      '負担上限額管理結果額
      '  項目サイズはデータ長と同じ 6 文字だが、場所によるデータ長とは関係が無かった。(2012.05.14)
      cARep.StringCutSetControl("fldRyoFtn_", 6, CSVItem(11), Me.Detail.Controls)
      '種類ごとに
      '  変則的コントロール配列である。暫定的手法を採る。
      For intCt = 1 To 3
        ' CSVItem 12 to 14 hold up to three service type codes; an empty code leaves its slot
        ' blank.
        If CSVItem(intCt + 11) <> "" Then
          ' Gives "01" to "03", matching the fldSvcSyuruiCD01_ and fldSvcMei01 control names.
          strNo = Format(intCt, "00")
          'サービスの種類のコード
          cARep.StringCutSetControl("fldSvcSyuruiCD" & strNo & "_", 2, CSVItem(intCt + 11), Me.Detail.Controls)
          'サービスの種類の名称（所定疾患施設療養費、食事療養標準負担額及び生活療養標準負担額、特別療養費、特別療養費・食事療養標準負担額及び生活療養標準負担額）
          fldTextBox = CType(Me.Detail.Controls("fldSvcMei" & strNo), DataDynamics.ActiveReports.TextBox)
          fldTextBox.Text = ComReport.ServiceSyuruiMei(CSVItem(intCt + 11), True)
        End If
      Next
    End If

    ' Wrapping from MAX_ROWS back to 1 lets FetchData detect a full page by testing RowNo against
    ' MAX_ROWS.
    If RowNo = MAX_ROWS Then
      RowNo = 1
    Else
      RowNo = RowNo + 1
    End If

    cARep = Nothing
    cProc = Nothing
  End Sub
End Class
