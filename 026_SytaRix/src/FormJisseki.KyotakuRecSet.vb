' Builds the CSV lines for one client row of the grid, for the home-care family of service types.
' It reads that client's service sub-records for the month, plus the previous month's last day
' where units were carried over. Each record is turned into one detail line, but a line is only
' appended to CSVLine when the next record arrives, so the next record can still amend it. Hours
' and travel are totalled per parent service into a row/column matrix, and those totals then fill
' KihonRec, which is stored at index KihonNo. It depends on form state: strCurMonth, SvcSyuruiCD,
' SelJigyoCD, strSikyuID, DataCount, DataNon, CSVLine, KihonRec, HelperMeiOn and ComDB.
Imports DordaVo.ClassComProc
Imports C1.Win.C1FlexGrid

Partial Public Class FormJisseki
    Inherits System.Windows.Forms.Form

#Region "メンバー宣言"

#End Region

#Region "居宅介護・行動援護・同行援護・重度訪問介護用　明細部レコード設定"

    ''' <summary>
    ''' Returns False only when the service-record reader cannot be opened, and True otherwise, even
    ''' when no record was found. Row picks the FGridList row that gives the helper (column 3) and
    ''' the user (column 4). KihonNo is the CSVLine index that receives the base record.
    ''' </summary>
    Private Function KyotakuRecSet(ByVal Row As Integer, ByVal KihonNo As Integer) As Boolean

        Dim ComClass As New DordaVo.ClassComProc


        Dim wHelperCD As String
        wHelperCD = FGridList(Row, 3)

        Dim OLDR As OleDb.OleDbDataReader

        Dim MeiDate() As Date     '処理日時配列（開始、按分後）
        Dim Jikan() As Date       '時間配列（終了、按分後）
        Dim HoJisseki(,) As Decimal '保険対象実績時間配列（行、列）
        Dim mRowIdx As Integer
        Dim wRiyouCD As String = FGridList(Row, 4)     '利用者番号
        mRowIdx = FGridList(Row, 11)

        '*********** 様式番号の設定 ***********
        Select Case SvcSyuruiCD
            Case "11"   '訪問介護
                strYoshiki = "0101"
            Case "12"   '重度訪問介護
                strYoshiki = "0301"
            Case "13"   '同行援護
                strYoshiki = "0201"
            Case "15"   '行動援護
                strYoshiki = "1901"
            ' Any other service-type code leaves the form number empty on the base record and on
            ' every detail line.
            Case Else
                strYoshiki = ""
        End Select

        '*********** 前月末日付の設定 **********
        Dim strDate As String
        ' Previous month's last day as yyyyMMdd: for strCurMonth 202403, the 1st minus one day
        ' gives 20240229. It is compared as text with SvcDay and also placed unquoted into the
        ' SQL.
        strDate = Format(DateAdd(DateInterval.Day, -1, CDate(ComClass.LongDateToString(CInt(strCurMonth & "01"), DordaVo.ClassComProc.DateFormat.Seireki, True, False))), "yyyyMMdd")

        '*********** 当月末日付の算出 **********
        Dim EndDate As String
        ' The last day is padded to two digits, so 202404 gives 20240430, matching
        ' SvcDay.ToString.
        EndDate = strCurMonth & Format(ComClass.MonthLastDay(strCurMonth), "00")


        '*********** 基本情報１レコードの設定 *********
        KihonRec(2) = "J611"                '帳票ID（固定）
        ' Fields 2 to 8 are the header of the base record. Every detail line repeats the same
        ' values with sheet ID 02 instead of 01.
        KihonRec(3) = "01"                  'シートID（固定）
        KihonRec(4) = strCurMonth           '対象年月
        KihonRec(5) = wHelperCD             'ヘルパーID
        KihonRec(6) = SelJigyoCD            '事業者番号
        KihonRec(7) = wRiyouCD              '利用者番号
        KihonRec(8) = strYoshiki            '様式番号


        Dim Sql As String

        '*********** サービス記録呼出 ***********

        Sql = "SELECT OyaSvcID, MIN(StartTime) AS MinStartTime"
        ' Gives each parent service its earliest sub-record start. It is used only for ordering,
        ' so all sub-records of one parent stay adjacent and parents on the same day follow their
        ' first start.
        Sql = Sql & " FROM T036_OyaSvcHojo"
        Sql = Sql & " GROUP BY OyaSvcID"

        Dim Sql036 As String
        Sql036 = "SELECT T036.RcdType"
        Sql036 = Sql036 & ", T031.OyaSvcID"
        Sql036 = Sql036 & ", T031.SvcDay"
        Sql036 = Sql036 & ", T031.SvcNx1ACD"
        Sql036 = Sql036 & ", T031.JoukouKaijo"
        Sql036 = Sql036 & ", T031.HlpType"
        Sql036 = Sql036 & ", T031.KhTanisuu_Nd"
        Sql036 = Sql036 & ", T031.IdouKaigo AS T031IdouFlg"
        Sql036 = Sql036 & ", T031.Idou AS T031IdouJikan"
        Sql036 = Sql036 & ", T031.JisshiJikan AS T031JisshiJikan"
        Sql036 = Sql036 & ", T036.StartTime"
        Sql036 = Sql036 & ", T036.EndTime"
        Sql036 = Sql036 & ", T036.Ninzuu"
        Sql036 = Sql036 & ", T036.Bikou"
        Sql036 = Sql036 & ", T036.HelperID"
        Sql036 = Sql036 & ", T036.FutariFlg"
        Sql036 = Sql036 & ", T006.SeiKanji"
        Sql036 = Sql036 & ", T006.NaKanji"

        Sql036 = Sql036 & " FROM ((T031_OyaSvc AS T031"
        Sql036 = Sql036 & " INNER JOIN T036_OyaSvcHojo AS T036"
        Sql036 = Sql036 & " ON T031.OyaSvcID = T036.OyaSvcID"
        ' Matching on FutariFlg as well pairs each parent only with sub-records carrying the same
        ' two-person flag.
        Sql036 = Sql036 & " AND T031.FutariFlg = T036.FutariFlg)"
        Sql036 = Sql036 & " INNER JOIN (" & Sql & ") AS T036Grp"
        Sql036 = Sql036 & " ON T031.OyaSvcID = T036Grp.OyaSvcID)"

        Sql036 = Sql036 & " LEFT JOIN T006_Helper AS T006"
        Sql036 = Sql036 & " ON T036.HelperID = T006.HelperID"
        ' Keeps current-month records plus previous-month-last-day records that still have carried
        ' units (KhTanisuu_Nd > 0), and drops content code '0'. Values are concatenated directly
        ' into the SQL text.
        Sql036 = Sql036 & " WHERE T031.ShikyuuKanriID = " & strSikyuID
        Sql036 = Sql036 & " AND T031.JgyNo = '" & SelJigyoCD & "'"
        Sql036 = Sql036 & " AND T031.SvcSyuruiCD = '" & SvcSyuruiCD & "'"
        Sql036 = Sql036 & " AND (T031.Month = " & strCurMonth
        Sql036 = Sql036 & " OR (T031.SvcDay = " & strDate & " AND T031.KhTanisuu_Nd > 0))"
        Sql036 = Sql036 & " AND T031.SvcNx1ACD <> '0'"
        ' The loop depends on this order: the overlap test, the processing number and the
        ' same-parent clearing all compare only with the adjacent previous row.
        Sql036 = Sql036 & " ORDER BY T031.SvcDay"
        Sql036 = Sql036 & ", T036Grp.MinStartTime"
        Sql036 = Sql036 & ", T036.FutariFlg"
        Sql036 = Sql036 & ", T036.StartTime"

        OLDR = Nothing
        If Not ComDB.OpenReader(OLDR, Sql036) Then         'サービス記録をOLDRにセット
            Return False
        End If

        Dim OutItems() As String
        ' Holds one detail line (indices 0 to 69). It survives across iterations because a line is
        ' written only when the next row is read or after the loop.
        ReDim OutItems(69)  '出力項目内容（69+1個）

        ' Running total of travel hours over parent services, written to KihonRec(34) at the end.
        Dim OutJikan As Decimal     '移動時間の累計

        Dim JikanWork1 As String    'サービス開始終了時刻の編集用ワーク:yyyyMMddHHmmss
        Dim JikanWork2 As String    'サービス開始終了時刻の編集用ワーク:yyyyMMddHHmmss
        Dim wNext1 As String
        Dim wNext2 As String
        Dim wNext7 As Integer
        Dim wNext8 As Integer
        ' LoyaSvcID and LsvcDay hold the previous row's parent ID and service day, and are 0
        ' before the first row.
        Dim LoyaSvcID As Integer
        Dim LsvcDay As Integer
        Dim ImeCnt As Integer
        Dim CellJikan As String     'セル出力用ワーク

        ImeCnt = 0
        LoyaSvcID = 0
        LsvcDay = 0
        ' Empty previous keys make the overlap test false on the first row, since "" > any start
        ' key is false.
        wNext1 = ""
        wNext2 = ""
        JikanWork1 = ""
        JikanWork2 = ""

        ReDim MeiDate(1)
        ReDim Jikan(1)
        ' Upper bounds 4 and 2 give rows 0 to 4 and columns 0 to 2. The row comes from the service
        ' type and content code, the column from the business category.
        ReDim HoJisseki(4, 2)
        Dim BefFlg As Boolean = False
        Dim ShomeCnt As Object = New Object

        Do While OLDR.Read()

            '***** データが１件でも存在するときのフラグを立てる *****
            DataNon = False


            '*** 開始時刻と終了時刻の設定（終了時刻が開始時刻以前なら翌日扱い）
            JikanWork1 = CStr(OLDR("SvcDay")) & Format(OLDR("StartTime"), "HHmmss")
            ' Keys are SvcDay followed by HHmmss, all fixed-width digits, so plain string
            ' comparison orders them by time.
            JikanWork2 = CStr(OLDR("SvcDay")) & Format(OLDR("EndTime"), "HHmmss")

            If JikanWork1 >= JikanWork2 Then
                ' An end that is not after the start counts as crossing midnight. SvcDay + 1 is
                ' numeric addition, so day 20240110 with 22:00 to 02:00 gives end key
                ' 20240111020000, which sorts after the start.
                JikanWork2 = CStr(OLDR("SvcDay") + 1) & Format(OLDR("EndTime"), "HHmmss")
            End If


            '*********** 前明細行の出力 ***********
            If LoyaSvcID > 0 Then

                '親ＩＤが一致したら時間をクリア
                If LoyaSvcID = OLDR("OyaSvcID") Then
                    ' The previous line is written now. If it belongs to the same parent as the
                    ' current row, its hours (17) and travel (19) are cleared, so for a
                    ' multi-record parent only its last line shows them.
                    OutItems(17) = ""    '実績時間クリア
                    OutItems(19) = ""    '時間数クリア
                End If

                '補足訪問の設定
                '（前行の開始終了時間と重なっている時）
                If wNext1 < JikanWork2 And wNext2 > JikanWork1 Then
                    ' The previous interval intersects the current one, for example 10:00 to 12:00
                    ' then 11:00 to 13:00. The earlier line gets "1" and the current one gets "2"
                    ' further down.
                    OutItems(11) = "1"   '補足訪問
                End If

                ' Each written line grows CSVLine by one and carries record number DataCount + 1,
                ' one more than its array index.
                DataCount = DataCount + 1

                ReDim Preserve CSVLine(DataCount)
                OutItems(0) = "2"                   'レコード区分
                OutItems(1) = DataCount + 1         'レコード番号
                '項目リストの編集
                CSVLine(DataCount) = ComClass.EditCSVLine(OutItems)

            End If

            Erase OutItems
            ' Clearing the buffer after the write keeps fields of the previous record from leaking
            ' into the new line.
            ReDim OutItems(69)          '出力項目内容（69+1個の内容をクリア）

            OutItems(2) = "J611"            '帳票ID（固定）
            OutItems(3) = "02"              'シートID（固定）
            OutItems(4) = strCurMonth       '対象年月
            OutItems(5) = wHelperCD         'ヘルパーID
            OutItems(6) = SelJigyoCD        '事業者番号
            OutItems(7) = wRiyouCD          '利用者番号
            OutItems(8) = strYoshiki        '様式番号

            '*************** 処理番号設定 **************
            If LoyaSvcID <> OLDR("OyaSvcID") Then
                ' Increases only when the parent ID changes, so all sub-records of one parent
                ' share a processing number, and the first row gets 1.
                ImeCnt = ImeCnt + 1
            End If
            OutItems(9) = ImeCnt    '処理番号

            '*************** サービス日から日の設定 *************
            OutItems(10) = Mid(OLDR("SvcDay").ToString, 7)    '日（DD）

            '*********** 補足訪問の設定 ***********
            If wNext1 < JikanWork2 And wNext2 > JikanWork1 Then
                ' Overlap takes precedence. The two-person checks below run only when there is no
                ' overlap.
                OutItems(11) = "2"  '補足訪問
            ElseIf LsvcDay <> OLDR("SvcDay") Then
                '二人介護で同日に複数レコードがある場合の設定
                BefFlg = False
                ' On the first row of a new day, a FutariFlg 6 row counts same-day parents with
                ' FutariFlg 7 under the same filters. If any exist, this line gets "1" and BefFlg
                ' is set. BefFlg is reset only when the day changes.
                If OLDR("FutariFlg") = 6 Then
                    Dim SblSql As String

                    SblSql = "SELECT COUNT(T031.OyaSvcID) FROM T031_OyaSvc AS T031"
                    SblSql = SblSql & " WHERE T031.ShikyuuKanriID = " & strSikyuID
                    SblSql = SblSql & " AND T031.JgyNo = '" & SelJigyoCD & "'"
                    SblSql = SblSql & " AND T031.SvcSyuruiCD = '" & SvcSyuruiCD & "'"
                    SblSql = SblSql & " AND (T031.Month = " & strCurMonth
                    SblSql = SblSql & " OR (T031.SvcDay = " & strDate & " AND T031.KhTanisuu_Nd > 0))"
                    SblSql = SblSql & " AND T031.SvcNx1ACD <> '0'"
                    SblSql = SblSql & " AND T031.SvcDay = " & OLDR("SvcDay")
                    SblSql = SblSql & " AND T031.FutariFlg = 7"
                    ' If GetScalar fails, the line stays unflagged and BefFlg stays False.
                    If ComDB.GetScalar(SblSql, ShomeCnt, False) Then
                        If CInt(ShomeCnt) > 0 Then
                            OutItems(11) = "1"  '複数ヘルパー複数日時記録
                            BefFlg = True
                        End If
                    End If
                End If
            ElseIf BefFlg = True Then
                ' Later rows of a flagged day are marked by their own flag: 6 gives "1" and 7
                ' gives "2".
                Select Case OLDR("FutariFlg")
                    Case "6"
                        OutItems(11) = "1"  '複数ヘルパー複数日時記録
                    Case "7"
                        OutItems(11) = "2"  '複数ヘルパー複数日時記録
                End Select
            End If

            '*********** サービスコードの設定 ***********
            If SvcSyuruiCD = "11" OrElse SvcSyuruiCD = "15" Then '居介or行動援護
                ' Service type, then content code, then "000": type 11 with code 2 gives "112000".
                ' Other types leave the field empty.
                OutItems(12) = SvcSyuruiCD & OLDR("SvcNx1ACD") & "000"
            End If

            '*********** 事業区分設定 ***********
            Select Case SvcSyuruiCD
                Case "11", "15"     '「11」訪問介護、「15」行動援護
                    ' + binds tighter than &, so HlpType 0, 1 and 2 give "11", "12" and "13". Type
                    ' 13 maps HlpType 0 to "21" and anything else to "22". Type 12 leaves the
                    ' field empty.
                    OutItems(13) = "1" & OLDR("HlpType") + 1
                Case "13"
                    OutItems(13) = IIf(OLDR("HlpType") = 0, "21", "22")
            End Select

            '*********** 記録種類設定（「1」:手入力、それ以外:NULL）***********
            OutItems(14) = IIf(OLDR("RcdType") = 1, "1", "")     '1=手入力

            OutItems(15) = Format(OLDR("StartTime"), "HHmm")        '開始時刻の設定（HHmm）
            OutItems(16) = Format(OLDR("EndTime"), "HHmm")          '終了時刻の設定（HHmm）


            '*********** 実績時間の配列への設定 ***********
            MeiDate(0) = OLDR("StartTime")
            ' These are seeded with this row's times before DivideMonthJikan. Afterwards, index 0
            ' is printed as the part on the record's own day and index 1 as the part shown on day
            ' 01.
            Jikan(0) = OLDR("EndTime")

            '***** 実績時間（Decimal）の計算 *****
            Dim Jisseki As Decimal      'サービス時間

            ' Boarding-assist records count zero hours and skip all rounding and caps.
            If OLDR("JoukouKaijo") Then      '乗降介助の時
                Jisseki = 0
            Else
                If OLDR("SvcDay").ToString = strDate Or (OLDR("SvcDay").ToString = EndDate And OLDR("KhTanisuu_Nd") > 0) Then
                    ' For the previous month's last day, or this month's last day with carried
                    ' units, hours come from DivideMonthJikan instead of T031.JisshiJikan. On this
                    ' month's last day only the printed end time changes.
                    Jisseki = DivideMonthJikan(OLDR("OyaSvcID"), MeiDate, Jikan)        '前月末付、または当月最終日に按分があった時…按分を呼び出す
                    If OLDR("SvcDay").ToString = EndDate Then
                        OutItems(16) = Format(Jikan(0), "HHmm")         '終了時刻の設定（HHmm）…あくまで印字用
                    End If
                Else
                    Jisseki = OLDR("T031JisshiJikan")       '計算にはT031.JisshiJikanを使用
                End If

                ' yyyyMM is compared as an integer. Before 200904, type 12 rounds up to whole
                ' hours, and so does type 11 category 13 under 3 hours. From 201204, type 11
                ' content 2 rounds up to 15 minutes: 1.1 h becomes 66/15 = 4.4, then 5, then 1.25
                ' h. Everything else rounds up to 30 minutes, so 1.1 h becomes 1.5 h.
                If SvcSyuruiCD = "12" And CInt(strCurMonth) < 200904 Then
                    Jisseki = Math.Ceiling(Jisseki)            '１時間単位の切上
                ElseIf SvcSyuruiCD = "11" And OutItems(13) = "13" And Jisseki < 3 And CInt(strCurMonth) < 200904 Then
                    Jisseki = Math.Ceiling(Jisseki)            '１時間単位の切上
                ElseIf SvcSyuruiCD = "11" And OLDR("SvcNx1ACD") = "2" And CInt(strCurMonth) >= 201204 Then
                    Jisseki = Math.Ceiling(Jisseki * 60 / 15) * 15 / 60         '時間数15分単位の切上
                Else
                    Jisseki = Math.Ceiling(Jisseki * 60 / 30) * 30 / 60         '時間数30分単位の切上
                End If
                ' Type 13 is capped after rounding: 5 h before 200904, 8 h from then on.
                If SvcSyuruiCD = "13" Then
                    If CInt(strCurMonth) < 200904 Then
                        Jisseki = IIf(Jisseki > 5, 5, Jisseki)                 ''同行援護は5時間上限
                    Else
                        Jisseki = IIf(Jisseki > 8, 8, Jisseki)                 ''同行援護は8時間上限
                    End If
                End If
            End If

            '実績時間をセル出力用に変更
            CellJikan = Format(Jisseki, "00.00")
            ' The dot is dropped from "00.00", so 1.5 becomes "01.50" and then "0150".
            OutItems(17) = Mid(CellJikan, 1, 2) & Mid(CellJikan, 4, 2)

            '乗降介助を出力項目用変数に設定
            OutItems(18) = IIf(OLDR("JoukouKaijo") = True, "1", "")    '乗降介助（Null:乗降介助無し、1=あり） 

            '*********** 移動時間の設定 ***********
            Dim IdouWork As Decimal = 0

            ' Before 200904, travel rounds up to whole hours and prints as two digits. The cap at
            ' 4 is applied after printing, so it affects only the total. Later months round up to
            ' half hours, turn anything over 3 into 4, and print in tenths: 1.2 gives "15" and 3.5
            ' gives "40".
            If OLDR("T031IdouFlg") Then  '移動介護ありの場合
                If CInt(strCurMonth) < 200904 Then
                    IdouWork = Math.Ceiling(OLDR("T031IdouJikan"))
                    OutItems(19) = Format(IdouWork, "00")
                    IdouWork = IIf(IdouWork > 4, 4, IdouWork)          '移動時間は4時間上限
                Else
                    IdouWork = (Math.Ceiling(OLDR("T031IdouJikan") * 60 / 30) * 30) / 60
                    IdouWork = IIf(IdouWork > 3, 4, IdouWork)          '移動時間は3時間超で4時間
                    OutItems(19) = Format(IdouWork * 10, "00")
                End If
            End If

            OutItems(20) = OLDR("Ninzuu").ToString     '利用者数

            OutItems(36) = OLDR("Bikou").ToString
            'ヘルパー名表示ONだったら備考欄にヘルパー名追加
            If HelperMeiOn = True Then
                ' The "／" separator is added only when both the remark and the helper name are
                ' non-empty. The name is surname and given name joined by a full-width space.
                If OutItems(36) <> "" Then
                    If Trim(OLDR("SeiKanji").ToString & OLDR("NaKanji").ToString) <> "" Then
                        OutItems(36) = OutItems(36) & "／"
                    End If
                End If
                OutItems(36) = OutItems(36) & Trim(OLDR("SeiKanji") & "　" & OLDR("NaKanji"))
            End If

            '*********** 前月末日のデータは按分前と按分後の２行を出力 ******************
            If OLDR("SvcDay").ToString = strDate Then
                ' A previous-month-last-day record becomes two lines. The first is flagged 21 =
                ' "1", keeps its own day, shows MeiDate(0) to Jikan(0) without hours, and is
                ' written at once. The buffer then becomes day 01 with MeiDate(1) to Jikan(1) and
                ' the hours, and is written later like any other line.
                OutItems(21) = "1"      '按分されたデータフラグ（NULL,1=按分あり）

                OutItems(15) = Format(MeiDate(0), "HHmm")         '開始時刻の設定（HHmm）
                OutItems(16) = Format(Jikan(0), "HHmm")           '終了時刻の設定（HHmm）
                OutItems(17) = ""                                 '実績時間クリア

                DataCount = DataCount + 1
                ReDim Preserve CSVLine(DataCount)
                OutItems(0) = "2"                   'レコード区分
                OutItems(1) = DataCount + 1         'レコード番号
                '項目リストの編集
                CSVLine(DataCount) = ComClass.EditCSVLine(OutItems)

                '按分されたデータの印字
                OutItems(10) = "01"
                OutItems(15) = Format(MeiDate(1), "HHmm")       '開始時刻の設定（HHmm）
                OutItems(16) = Format(Jikan(1), "HHmm")         '終了時刻の設定（HHmm）
                CellJikan = Format(Jisseki, "00.00")
                OutItems(17) = Mid(CellJikan, 1, 2) & Mid(CellJikan, 4, 2)
                OutItems(21) = ""               '按分されたデータフラグ（NULL,1=按分あり）

            End If


            '*********** 保険対象実績時間の集計 ***********
            If LoyaSvcID <> OLDR("OyaSvcID") Then

                'サービス種類ごとに行の決定
                If Not (SvcSyuruiCD = "15") AndAlso (Not (SvcSyuruiCD = "11") Or OLDR("SvcNx1ACD") = "1") Then   '行動援護に非該当の時
                    wNext7 = 1
                ElseIf SvcSyuruiCD = "15" Then
                    If OLDR("SvcNx1ACD") = "1" Then
                        wNext7 = 2
                    Else
                        wNext7 = 4
                    End If
                Else
                    Select Case OLDR("SvcNx1ACD")
                        Case "2"
                            wNext7 = 3       '3行目
                        Case "3"
                            wNext7 = 2
                        Case "4"
                            wNext7 = 4       '4行目
                        Case Else
                            wNext7 = 5       '5行目
                            ' Row 5 counts services rather than hours: each parent adds 1 × user
                            ' count.
                            Jisseki = 1
                    End Select
                End If

                '事業区分による列の決定
                Select Case OutItems(13)
                    ' Categories 11 and 21 go to column 0, and 12 and 22 to column 1. Category 13
                    ' goes to column 1 for content 2, 4 or 5, and to column 2 otherwise. Anything
                    ' else, including an empty category, goes to column 2.
                    Case "11", "21"
                        wNext8 = 0
                    Case "12", "22"
                        wNext8 = 1
                    Case "13"
                        Select Case OLDR("SvcNx1ACD")
                            Case "2", "4", "5"
                                wNext8 = 1
                            Case Else
                                wNext8 = 2
                        End Select
                    Case Else
                        wNext8 = 2
                End Select

                '実績時間×利用者数を集計
                HoJisseki(wNext7 - 1, wNext8) = (HoJisseki(wNext7 - 1, wNext8) + (Jisseki * OLDR("Ninzuu")))
                '移動時間の計算

                If CInt(strCurMonth) < 200904 Then
                    ' Before 200904 the capped travel hours are added once per parent. Later
                    ' months multiply them by the user count.
                    OutJikan = OutJikan + IdouWork       '移動時間の計算
                Else
                    OutJikan = OutJikan + (IdouWork * OLDR("Ninzuu"))       '移動時間の計算
                End If
            End If

            '前行の親ＩＤとサービス日
            LoyaSvcID = OLDR("OyaSvcID")
            ' Saved only after every comparison above, because those comparisons need the previous
            ' row's values.
            LsvcDay = OLDR("SvcDay")

            '*********** 次行の処理のための設定 ***********
            wNext1 = JikanWork1
            ' The current keys become the previous interval for the next overlap test.
            wNext2 = JikanWork2

        Loop

        ' Reader is closed only after a normal loop end; the reader is not closed on an exception
        ' raised inside the loop.
        OLDR.Close()

        OLDR = Nothing
        '*********** サービス呼出ループEND ***********

        'データなしの場合は出力しない
        If DataNon = True Then
            ' DataNon is only ever cleared inside the loop, so this check depends on the caller
            ' setting it True beforehand. When it stays True, KihonRec and CSVLine(KihonNo) are
            ' left untouched.
            Return True
        End If

        ' Flushes the last buffered line, which has no following row to amend it.
        DataCount = DataCount + 1
        ReDim Preserve CSVLine(DataCount)
        OutItems(0) = "2"                   'レコード区分
        OutItems(1) = DataCount + 1           'レコード番号
        '項目リストの編集
        CSVLine(DataCount) = ComClass.EditCSVLine(OutItems)

        '*********** 本体レコード用の集計 ***********

        Dim KiHono As Integer

        ' KiHono picks HoJisseki rows 0 and 1. Type 15 skips row 0, and every type except 11 exits
        ' after its first executed pass. As a result, types 12 and 13 fill row 0 only, type 15
        ' fills row 1 only, and type 11 fills both.
        For KiHono = 0 To 1

            If KiHono = 1 OrElse SvcSyuruiCD <> "15" Then

                Dim KiSum As Decimal

                KiSum = 0
                For wcol = 0 To 2
                    ' And binds tighter than Or, so type 12 writes no column and types 13 and 15
                    ' skip column 2. The sum still includes every column.
                    If SvcSyuruiCD = "12" Or (SvcSyuruiCD = "13" Or SvcSyuruiCD = "15") And wcol = 2 Then

                    Else
                        '保険による時間数（利用者の基本情報の設定）
                        CellJikan = Format(HoJisseki(KiHono, wcol), "000.00")
                        ' Row k's columns go to 17+4k through 19+4k, and its sum to 20+4k.
                        ' Formatting 12.5 as "000.00" and dropping the dot gives "01250".
                        KihonRec(17 + (KiHono * 4) + wcol) = Mid(CellJikan, 1, 3) & Mid(CellJikan, 5, 2)
                    End If
                    KiSum = KiSum + HoJisseki(KiHono, wcol)
                Next
                '保険による時間数（利用者の基本情報の設定）
                CellJikan = Format(KiSum, "000.00")
                KihonRec(20 + (KiHono * 4)) = Mid(CellJikan, 1, 3) & Mid(CellJikan, 5, 2)
                '訪問介護以外は１回のみ
                If SvcSyuruiCD <> "11" Then
                    Exit For
                End If
            End If

        Next

        If SvcSyuruiCD = "11" Then

            ' For type 11, HoJisseki rows 2 and 3 (content 2 and 4) use columns 0 and 1. They go
            ' to 25 and 26 with sum 27, and to 28 and 29 with sum 30.
            For Kiho2 = 2 To 3
                Dim KiSum2 As Decimal

                KiSum2 = 0
                For wcol = 0 To 1
                    '保険による時間数（利用者の基本情報の設定）
                    CellJikan = Format(HoJisseki(Kiho2, wcol), "000.00")
                    KihonRec(25 + ((Kiho2 - 2) * 3) + wcol) = Mid(CellJikan, 1, 3) & Mid(CellJikan, 5, 2)
                    KiSum2 = KiSum2 + HoJisseki(Kiho2, wcol)
                Next

                '保険による時間数（利用者の基本情報の設定）
                CellJikan = Format(KiSum2, "000.00")
                KihonRec(27 + ((Kiho2 - 2) * 3)) = Mid(CellJikan, 1, 3) & Mid(CellJikan, 5, 2)
            Next

            '５行目の集計設定
            KihonRec(31) = HoJisseki(4, 0)    '１列目
            KihonRec(32) = HoJisseki(4, 1)    '２列目
            KihonRec(33) = HoJisseki(4, 0) + HoJisseki(4, 1)   '合計

        ElseIf SvcSyuruiCD = "15" Then     '行動援護の時の設定

            Dim KiSum3 As Decimal
            KiSum3 = 0
            ' Type 15's row 4 (content other than 1) goes to 28 and 29 with sum 30, the same slots
            ' type 11 uses for content 4.
            For wcol = 0 To 1
                '保険による時間数（利用者の基本情報の設定）
                CellJikan = Format(HoJisseki(3, wcol), "000.00")
                KihonRec(28 + wcol) = Mid(CellJikan, 1, 3) & Mid(CellJikan, 5, 2)
                KiSum3 = KiSum3 + HoJisseki(3, wcol)
            Next
            CellJikan = Format(KiSum3, "000.00")
            KihonRec(30) = Mid(CellJikan, 1, 3) & Mid(CellJikan, 5, 2)
        End If


        '移動時間の値設定
        If OutJikan > 0 Then
            ' Before 200904 the raw total is written. Later months write tenths as three digits,
            ' so 12.5 gives "125", and 100 or more gives 999.
            If strCurMonth < 200904 Then
                '旧報酬適用（2009年3月以前）
                KihonRec(34) = OutJikan
            Else
                '新報酬適用（2009年4月以降）
                If OutJikan >= 100 Then
                    KihonRec(34) = 999
                Else
                    KihonRec(34) = Format(OutJikan * 10, "000")
                End If
            End If
        End If

        '*********** 本体レコード行数設定 *********
        KihonRec(0) = "2"
        ' The base record is written into slot KihonNo rather than appended, after every detail
        ' total is known. Its record number is KihonNo + 1, following the same rule as the detail
        ' lines.
        KihonRec(1) = KihonNo + 1
        CSVLine(KihonNo) = ComClass.EditCSVLine(KihonRec)

        '*************** 処理終了 *********************

        ComClass = Nothing

        Return True

    End Function

#End Region

End Class
