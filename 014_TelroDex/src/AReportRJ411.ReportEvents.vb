' Lays out one page of the upper-limit management result form for one recipient, using the header
' record in KihonRecord and up to nine detail lines that follow it in the shared CSV. ReportStart
' clears DataNon, so the first FetchData yields one detail section. Detail_Format fills that
' section and sets DataNon, so the next FetchData ends the report. Detail lines are read through
' CSVReadLine on the module's reader, and the line that stopped the rows is left in CSVItem for
' the caller's loop.
Option Strict Off
Option Explicit On

Imports DordaVo
Imports YJComPreview

Partial Public Class AReportRJ411
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents Label69 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJidouMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldNengou As DataDynamics.ActiveReports.TextBox

    '************************************************************************************************
    '　機能：フェッチイベント
    '　引数：sender      　：イベントオブジェクト
    '　　　：eArgs         　：イベント引数
    '　戻値：なし
    '************************************************************************************************
    Private Sub AReportRJ411_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

        ' DataNon stays False only until Detail_Format has run once, so each run yields exactly
        ' one detail section.
        If DataNon = True Then
            eArgs.EOF = True
            Exit Sub
        End If

        eArgs.EOF = False

    End Sub

    '************************************************************************************************
    '　機能：レポート開始
    '　引数：sender      　：イベントオブジェクト
    '　　　：e             　：イベント引数
    '　戻値：なし
    '************************************************************************************************
    Private Sub AReportRJ411_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' Reset at start so the first fetch is not taken as end of data.
        DataNon = False

    End Sub

    '************************************************************************************************
    '　機能：詳細展開時
    '　引数：sender      　：イベントオブジェクト
    '　　　：e             　：イベント引数
    '　戻値：なし
    '************************************************************************************************
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim ARObj As ClassAReportProc
        Dim ComProc As DordaVo.ClassComProc
        Dim StrDate As String       '日付文字列
        Dim strBuff As String       '文字列バッファ
        Dim strHaihan As String     '配布
        Dim txtBox As DataDynamics.ActiveReports.TextBox
        Dim SetCol As Object
        Dim i As Integer

        '詳細をクリア
        For Each SetCol In Detail.Controls
            ' SetCol is late-bound under Option Strict Off. Only controls whose names begin with
            ' fld are blanked, so fixed labels keep their text.
            If Mid(SetCol.Name, 1, 3) = "fld" Then
                SetCol.Text = ""
            End If
        Next

        ComProc = New DordaVo.ClassComProc
        ARObj = New YJComPreview.ClassAReportProc

        '作成対象月取得
        strCurMonth = KihonRecord(4)

        '年月部
        StrDate = ComProc.LongDateToString(CInt(strCurMonth), DordaVo.ClassComProc.DateFormat.WaReki, True, False)
        ' The converted string is sliced by position: characters 1-2 go to the era field,
        ' characters 3-4 are the year and characters 6-7 the month.
        fldNengou.Text = Mid(StrDate, 1, 2)

        ' CInt then CStr drops a leading zero, so year 05 becomes 5 before it is passed with the
        ' two-digit width for the year controls.
        ARObj.StringCutSetControl("fldYear_", 2, CStr(CInt(Mid(StrDate, 3, 2))), Detail.Controls)
        ARObj.StringCutSetControl("fldMonth_", 2, CStr(CInt(Mid(StrDate, 6, 2))), Detail.Controls)

        'ヘッダー指定自治体取得
        ARObj.StringCutSetControl("fldCityCD_", 6, KihonRecord(6), Detail.Controls)

        'ヘッダー受給者ID
        ARObj.StringCutSetControl("fldJkyNo_", 10, KihonRecord(8), Detail.Controls)

        '受給者名取得
        strBuff = ""
        ' strBuff is cleared first and read back after the call to fill the second name field.
        fldJkyMei.Text = ComReport.JyukyusyaMei(KihonRecord(6), KihonRecord(8), strCurMonth, strBuff)
        fldJidouMei.Text = strBuff

        'ヘッダー事業所番号
        ARObj.StringCutSetControl("fldJgyNoS_", 10, KihonRecord(7), Detail.Controls)

        '事業者名
        fldJgyMeiS.Text = ComReport.JigyoMei(KihonRecord(7), strCurMonth)

        'ヘッダー利用料負担額
        ARObj.StringCutSetControl("fldRyoFtnJgn_", 5, KihonRecord(11), Detail.Controls)

        '上限額管理結果票　上限管理結果区分
        fldJgkRet.Text = StrConv(KihonRecord(12), VbStrConv.Wide)

        'ヘッダー負担上限額管理対象　－　サービス給付額
        ARObj.StringCutSetControl("fldSvcGakuSum_", 6, KihonRecord(13), Detail.Controls)

        'ヘッダー負担上限額管理対象　－　利用料負担額
        ARObj.StringCutSetControl("fldRyoFtnSum_", 6, KihonRecord(14), Detail.Controls)

        'ヘッダー負担上限額管理対象　－　介護サービス利用額（同一世帯に介護保険料滞納者がいる場合のみ）
        ARObj.StringCutSetControl("fldJgkRyoFtnSum_", 6, KihonRecord(15), Detail.Controls)

        '確認年月
        fldKakuninbi.Text = "平成 　年 　月 　日"

        strHaihan = ""

        '明細部　※追加のレコード（"3"）を読み込み出力 ⇒最大9件
        For i = 1 To 9
            '次の行を読込
            If CSVReadLine() = False Then
                ' End of file also ends the detail rows, and CSVItem then still holds the last
                ' line read.
                Exit For
            End If

            ' A record of type 3, or one with 01 in item 3, ends the rows and stays in CSVItem,
            ' where Main tests it as a possible next header.
            If CSVItem(0) = "3" Then
                Exit For
            End If

            '事業番号がない場合はデータなしとする
            '追加のレコード（"3"）で、事業所番号のない明細データに切り替わったら終了
            If CSVItem(3) = "01" Then
                Exit For
            End If

            ' Controls are found by name with a two-digit row suffix. For example, row 3 uses
            ' fldNo03 and fldJgyNo03 and the prefix fldSvcGaku03_.
            txtBox = Detail.Controls("fldNo" & Format(i, "00"))
            txtBox.Text = CSVItem(8)

            '事業所番号
            txtBox = Detail.Controls("fldJgyNo" & Format(i, "00"))
            txtBox.Text = CSVItem(9)

            strHaihan = ComReport.JigyoMei(CSVItem(9), strCurMonth)

            ' If the month's lookup finds no name for the office number, the other-office lookup
            ' is tried. The result is cut to 40 characters, and a shorter name is kept whole.
            If strHaihan = "" Then
                strHaihan = ComReport.OtherJigyoMei(CSVItem(9))
            End If

            '事業者名
            txtBox = Detail.Controls("fldJgyMei" & Format(i, "00"))
            txtBox.Text = Mid(strHaihan, 1, 40)

            '明細　サービス給付額
            ARObj.StringCutSetControl("fldSvcGaku" & Format(i, "00") & "_", 6, CSVItem(10), Detail.Controls)


            '明細　利用料負担額
            ARObj.StringCutSetControl("fldRyoFtn" & Format(i, "00") & "_", 6, CSVItem(11), Detail.Controls)

            '明細　介護サービス利用額
            ARObj.StringCutSetControl("fldJgkRyoFtn" & Format(i, "00") & "_", 6, CSVItem(12), Detail.Controls)
        Next

        ARObj = Nothing
        ComProc = Nothing

        ' Setting the flag makes the next FetchData report end of data.
        DataNon = True

    End Sub

End Class
