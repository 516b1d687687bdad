' Prints an A5 landscape invoice or receipt as an ActiveReports report, taking detail rows from
' the shared reader ModuleMineRix.drMeisai and header and footer values from ModuleMineRix.CSVItem
' and the selected office. ReportStart sets the paper and bottom margin and resets the counters.
' After that, FetchData reads one record per detail section, and Detail_Format fills that row and
' advances RowNo. The header and footer fill their totals and office data on page 1 only. RowNo
' and DataNon are shared so the last page is padded with blank rows to 20. ReportEnd runs after
' all pages exist and circles each service day on every page.
Option Strict Off
Option Explicit On

Public Class AReportSeikyuA5

    Inherits DataDynamics.ActiveReports.ActiveReport


    ' *********************************************************************************
    '　機能：請求書・領収書　帳票モジュール（Ａ５ヨコ）
    '　引数：なし
    '　戻値：なし
    '
    '　備考：
    '
    ' *********************************************************************************

    Private PageNo As Integer
    ''' <summary>
    ''' Position of the row just formatted within its page, from 1 to MAX_ROWS; 0 only before the
    ''' first detail.
    ''' </summary>
    Private RowNo As Integer
    ''' <summary>
    ''' Latches True once drMeisai.Read returns False, so the reader is not read again and later
    ''' rows print blank.
    ''' </summary>
    Private DataNon As Boolean = False

    Private Const MAX_ROWS As Long = 20 '１ページあたりの最大行数
    ''' <summary>
    ''' Fonts are created once and reused by Detail_Format to shrink long service names.
    ''' </summary>
    Private FontMincho5 As New System.Drawing.Font("ＭＳ 明朝", 5)
    Private FontMincho6 As New System.Drawing.Font("ＭＳ 明朝", 6)
    Private FontMincho7 As New System.Drawing.Font("ＭＳ 明朝", 7)
    Private FontMincho8 As New System.Drawing.Font("ＭＳ 明朝", 8)

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub AReportMeisaiA5_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        '_______________________________________________________________
        ' 機能: レポートデータのフェッチ処理
        '
        ' 引数: sender : 呼び出し元オブジェクト
        '       eArgs  : イベント発生時の状態を格納しているオブジェクト
        '
        ' 機能説明:
        '       イベント発生時に印字すべきデータがなくなるまでフェッチ
        '       を繰り返します。
        '
        '⇒フェッチすべきデータがなくなり、かつレポート印刷の最大行数分
        ' 　の処理が完了した場合に、Eof プロパティをセットしてデータの
        ' 　フェッチ処理を終わります。
        '_______________________________________________________________

        ' レコードの終わりに達していれば
        If DataNon = False Then
            ' Each fetch advances the shared reader by one record, and Detail_Format reads that
            ' current record.
            If ModuleMineRix.drMeisai.Read = False Then
                DataNon = True
            End If
        End If

        ' Fetching continues past the data until the page is full, so the last page is padded with
        ' blank rows. For example, with 23 records page 2 holds rows 1–3 with data and rows 4–20
        ' blank. With exactly 20 records, EOF comes straight after row 20 and no blank page is
        ' made. With no records, one page of 20 blank rows prints.
        If DataNon And RowNo = MAX_ROWS Then
            'レコードの終わりに達し、かつ最終行に達していればフェッチを終了する
            eArgs.EOF = True
        Else
            'レコードの終わりに達していない場合
            eArgs.EOF = False
        End If

    End Sub

    Private Sub AReportMeisaiA5_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportEnd
        '_______________________________________________________________
        ' 機能: レポート終了イベント処理
        '
        ' 引数: sender : 呼び出し元オブジェクト
        '       e      : イベント発生時の状態を格納しているオブジェクト
        '
        ' 機能説明:
        '  　 レポートの終了時に発生します。
        '_______________________________________________________________

        Dim drW As OleDb.OleDbDataReader
        Dim drwDay As DataDynamics.ActiveReports.Label
        Dim sglTop As Single
        Dim sglLeft As Single
        Dim strSQL As String

        ' Label coordinates are relative to their section, so the page margins are added to place
        ' ellipses on the rendered page.
        sglTop = PageSettings.Margins.Top

        sglLeft = PageSettings.Margins.Left
        ' Selects the distinct service days (1–31) for the current recipient and report type; each
        ' day maps to one header label.
        strSQL = "SELECT DISTINCT SvcDay"
        strSQL = strSQL & " FROM WK101_RYM"
        strSQL = strSQL & " WHERE ShikyuuKanriID = " & Val(ModuleMineRix.CSVItem(0))
        strSQL = strSQL & " AND HiyoKbn = 0"
        strSQL = strSQL & " AND RMType = " & Val(ModuleMineRix.CSVItem(19))
        strSQL = strSQL & " AND JogenKanri = FALSE"
        strSQL = strSQL & " AND (LEFT(SvcSyuruiCD,1) <> '1' OR SvcNx1ACD <> '0')"
        strSQL = strSQL & " AND SvcDay <= 31"
        drW = Nothing
        ' Day 5 gives the label name "lblSvcDay05". The ellipse is drawn on every page already
        ' rendered, which is why this runs at ReportEnd rather than during formatting.
        If ModuleMineRix.ComDB.OpenReader(drW, strSQL) = True Then
            While drW.Read
                'lblSvcDay の設定
                drwDay = CType(Me.PageHeader.Controls.Item("lblSvcDay" & Format(drW(0), "00")), DataDynamics.ActiveReports.Label)

                'サービスを提供した日に丸を付ける
                For intCount As Integer = 0 To Me.Document.Pages.Count - 1

                    With Me.Document.Pages(intCount)
                        .BackColor = System.Drawing.Color.Transparent
                        .DrawEllipse(sglLeft + drwDay.Left, _
                                     sglTop + drwDay.Top, _
                                     drwDay.Width, _
                                     drwDay.Height)
                    End With
                Next intCount
            End While
            drW.Close()
            drW = Nothing
        End If

    End Sub

    Private Sub AReportMeisaiA5_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        '_______________________________________________________________
        ' 機能: レポート開始イベント処理
        '
        ' 引数: sender : 呼び出し元オブジェクト
        '       e      : イベント発生時の状態を格納しているオブジェクト
        '
        ' 機能説明:
        '  　 レポートの開始時に発生します。
        '_______________________________________________________________

        Document.Printer.PaperKind = Printing.PaperKind.A5
        Document.Printer.Landscape = True

        'フッターの行数からBottomMarginを求める（行数には余裕をもたせる）
        '　　　　　　　　　　用紙サイズ　　　　上マージン　　フッダー+ヘッダー＋明細*行数/2 + 下マージン
        Dim dblPrintHeight As Double
        ' The page is landscape, so PaperWidth serves as the page height. The bottom margin takes
        ' whatever remains after the top margin, the header, the footer and the height of 10
        ' detail sections (20/2). For example, width 8.27, top 0.2, header 2, detail 0.2 and
        ' footer 1 give 8.27 − 0.2 − 5 = 3.07, so the bottom margin is 3.06.
        dblPrintHeight = Document.Printer.PaperWidth - _
                          PageSettings.Margins.Top - _
                         (PageHeader.Height + Detail.Height * 20! / 2! + PageFooter.Height)

        PageSettings.Margins.Bottom = dblPrintHeight - 0.01

        ' The counters must start at zero, because FetchData and the Format handlers depend on
        ' them for every run.
        RowNo = 0
        PageNo = 0
    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        '_______________________________________________________________
        ' 機能: ページヘッダのフォーマット前イベント処理
        '
        ' 引数: sender : 呼び出し元オブジェクト
        '       e      : イベント発生時の状態を格納しているオブジェクト
        '
        ' 機能説明:
        '       明細データの印刷に先がけて実行する処理は、Sub PageHeader_Format を
        '       使います。明細データがフォーマットされる前に、最初に発生します。
        '_______________________________________________________________

        PageNo = PageNo + 1

        Dim comProc As DordaVo.ClassComProc
        Dim strDate As String
        Dim lngKgk As Integer
        Dim obj As Object

        ' Only page 1 shows the recipient, dates and amounts; later pages blank the amount fields
        ' instead.
        If PageNo = 1 Then
            'ヘッダーデータを印字する
            For Each obj In Me.PageHeader.Controls
                '2009.11.08 ValueではなくTextプロパティを使うよう修正
                If Mid(obj.Name, 1, 3) = "fld" Then obj.Text = ""
            Next

            comProc = New DordaVo.ClassComProc()

            lblTitle.Text = ModuleMineRix.ReportTitle
            lblSyoukan.Visible = IIf(ModuleMineRix.CSVItem(18) = 0, True, False)

            lblSkyKgk.Text = IIf(ModuleMineRix.intReportType = 1, "請求金額", "領収金額") '2004.06.17

            '受給者名設定

            fldJkyMei.Text = ModuleMineRix.CSVItem(2)

            '　請求年月日
            strDate = comProc.LongDateToString(ModuleMineRix.PrintDate, _
                                               DordaVo.ClassComProc.DateFormat.WaReki, True, False)

            ' Relies on the Wareki string layout: characters 1–2 are the era, 3–4 the year, 6–7
            ' the month and 9–10 the day. CInt drops leading zeros, so year "05" prints as "5".
            fldSkyYear.Text = Mid(strDate, 1, 2) & " " & CInt(Mid(strDate, 3, 2))
            fldSkyMonth.Text = CInt(Mid(strDate, 6, 2))
            fldSkyDay.Text = CInt(Mid(strDate, 9, 2))

            '　提供月
            strDate = comProc.LongDateToString(ModuleMineRix.SvcMonth, _
                                               DordaVo.ClassComProc.DateFormat.WaReki, True, False)
            fldSvcYear.Text = Mid(strDate, 1, 2) & " " & CInt(Mid(strDate, 3, 2))
            fldSvcMonth.Text = CInt(Mid(strDate, 6, 2))
            '利用者負担額
            fldRyoFtn.Value = ModuleMineRix.CSVItem(10)
            '食費等負担額　2006.03.16
            fldHskFtn.Value = ModuleMineRix.CSVItem(13)
            'クオース合計
            '２０１２．０４．１２　Ａ０２２７
            'ただし、帳票種類がＱの場合
            '請求区分（償還払）及び立替分の場合のみ
            'Ｑの場合、クオース合計が東京都の立替分であるため
            'クオース合計を基本報酬の立替分に加算する。
            lngKgk = 0
            ' When CSVItem(18) is 0, the combined total is items 6, 9 and 12. Item 7 is added as
            ' well when CSVItem(19) is 6. Otherwise the total is 0 and hidden.
            If ModuleMineRix.CSVItem(18) = 0 Then
                lblAllFtn.Visible = True
                fldAllFtn.Visible = True
                If ModuleMineRix.CSVItem(19) = 6 Then
                    ' Val turns blank or non-numeric CSV items into 0, so missing items do not
                    ' stop the sum.
                    lngKgk = Val(ModuleMineRix.CSVItem(6)) + Val(ModuleMineRix.CSVItem(7)) + Val(ModuleMineRix.CSVItem(9)) + Val(ModuleMineRix.CSVItem(12))
                Else
                    lngKgk = Val(ModuleMineRix.CSVItem(6)) + Val(ModuleMineRix.CSVItem(9)) + Val(ModuleMineRix.CSVItem(12))
                End If
                fldAllFtn.Value = lngKgk
            Else
                lblAllFtn.Visible = False
                fldAllFtn.Visible = False
            End If

            '請求金額　２０１２．０４．１２　Ａ０２２７　クオース合計制追加
            fldSkyKgk.Value = Val(ModuleMineRix.CSVItem(10)) + Val(ModuleMineRix.CSVItem(13)) + Val(ModuleMineRix.CSVItem(16)) + lngKgk

            fldJihSum.Value = ModuleMineRix.CSVItem(14)
            fldZeiSum.Value = ModuleMineRix.CSVItem(15)

            comProc = Nothing
        Else
            ' Later pages clear these fields so the totals appear only once.
            Me.fldSkyKgk.Text = ""
            Me.fldRyoFtn.Text = ""
            Me.fldHskFtn.Text = ""
            Me.fldAllFtn.Text = ""
            Me.fldJihSum.Text = ""
            Me.fldZeiSum.Text = ""
        End If

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        '_______________________________________________________________
        ' 機能: 明細ヘッダのフォーマット前イベント処理
        '
        ' 引数: sender : 呼び出し元オブジェクト
        '       e      : イベント発生時の状態を格納しているオブジェクト
        '
        ' 機能説明:
        '  　 明細データの印刷に先がけて実行する処理は、Sub Detail_Format() を
        '  使います。明細データがフォーマットされる前に、毎回発生します。
        '_______________________________________________________________

        Dim comProc As DordaVo.ClassComProc
        Dim obj As Object
        Dim lngKei As Integer

        ' Every "fld" control is cleared first, so blank padding rows do not repeat the previous
        ' record's values.
        For Each obj In Me.Detail.Controls
            '2009.11.08 ValueではなくTextプロパティを使うよう修正
            If Mid(obj.Name, 1, 3) = "fld" Then obj.Text = ""
        Next

        ' Wraps 20 back to 1 so that RowNo = MAX_ROWS in FetchData means the page just filled.
        If RowNo = MAX_ROWS Then
            RowNo = 1
        Else
            RowNo = RowNo + 1
        End If

        ' Once data has run out, only the row counter advances and the row stays empty.
        If DataNon = True Then
            'レコードがない場合は、中止
            Exit Sub
        End If

        comProc = New DordaVo.ClassComProc()

        With ModuleMineRix.drMeisai
            'サービス名を設定
            '「（送り）」「（迎え）」の文字列を除去する　２００６．０３．３１
            fldSvcName.Text = .Item(3)
            ' The pickup and drop-off markers are removed before measuring length, so the font
            ' choice uses the shortened text.
            fldSvcName.Text = Replace(fldSvcName.Text, "（送り）", "")
            fldSvcName.Text = Replace(fldSvcName.Text, "（迎え）", "")
            ' Font size falls with length: over 20 characters gives 5pt, 18–20 gives 6pt, 15–17
            ' gives 7pt, and up to 14 gives 8pt.
            If Len(fldSvcName.Text) > 20 Then
                fldSvcName.Font = FontMincho5
            Else
                If Len(fldSvcName.Text) > 17 Then
                    fldSvcName.Font = FontMincho6
                Else
                    If Len(fldSvcName.Text) > 14 Then
                        fldSvcName.Font = FontMincho7
                    Else
                        fldSvcName.Font = FontMincho8
                    End If
                End If
            End If
            ' Names longer than 24 characters are top-aligned so their extra text stays in the
            ' box.
            If Len(fldSvcName.Text) > 24 Then
                fldSvcName.VerticalAlignment = DataDynamics.ActiveReports.VerticalTextAlignment.Top
            Else
                fldSvcName.VerticalAlignment = DataDynamics.ActiveReports.VerticalTextAlignment.Middle
            End If

            fldTanka.Value = comProc.DBNullToZero(.Item(4))
            fldKaisuu.Value = comProc.DBNullToZero(.Item(5))

            ' The tax amount is shown only for records whose column 0 is 2. Even so, column 6 is
            ' always included in the row total below.
            If .Item(0) = 2 Then
                fldZeikgk.Value = comProc.DBNullToZero(.Item(6))
            End If

            ' Row total = unit price × count + column 6, with nulls treated as 0. For example,
            ' 1000 × 3 + 240 = 3240.
            lngKei = comProc.DBNullToZero(.Item(4)) _
                   * comProc.DBNullToZero(.Item(5)) _
                   + comProc.DBNullToZero(.Item(6)) '自費計
            fldKgkSum.Value = lngKei
        End With

        comProc = Nothing
    End Sub

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
        '_______________________________________________________________
        ' 機能: ページフッタのフォーマット前イベント処理
        '
        ' 引数: sender : 呼び出し元オブジェクト
        '       e      : イベント発生時の状態を格納しているオブジェクト
        '
        ' 機能説明:
        '       処理の流れとしては、明細データの印刷後に以下の処理を実行しています
        '　　　
        '       Function PageFooter_Format()
        '
        '_______________________________________________________________
        Dim obj As Object

        ' The office details and stamp print on page 1 only. The page number and count fields are
        ' kept out of the clearing loop.
        If PageNo = 1 Then
            'フッターデータを印字する
            For Each obj In Me.PageFooter.Controls
                If Mid(obj.Name, 1, 3) = "fld" _
                    And obj.Name <> "fldPageCnt" _
                    And obj.Name <> "fldPageNo" Then
                    obj.Text = ""
                End If
            Next

            '事業所名及び所在地の設定
            If ModuleMineRix.ComSelJg.PostCD <> "" Then
                ' Inserts a hyphen after the third character, so "1234567" becomes "123-4567".
                Me.fldJgyPostCD.Text = Mid(ModuleMineRix.ComSelJg.PostCD, 1, 3) & "-" & Mid(ModuleMineRix.ComSelJg.PostCD, 4)
            End If
            Me.fldJgyAddress.Text = ModuleMineRix.ComSelJg.Address
            Me.fldJgyName.Text = ModuleMineRix.ComSelJg.JgyMei

            '印影ファイル名が設定済みであれば画像を表示する
            If ModuleMineRix.StampFile <> "" Then
                ' Read through the file system (the path is built with "\"), not by the image library itself.
                Me.imgStamp.Image = System.Drawing.Image.FromStream(New IO.MemoryStream(My.Computer.FileSystem.ReadAllBytes(ModuleMineRix.StampFile)))
            End If
        End If
    End Sub

End Class
