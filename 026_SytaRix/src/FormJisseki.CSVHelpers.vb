' Builds the lines of the service-record CSV export and keeps the related database records up to
' date. Each query is assembled from form-level state: strCurMonth as yyyyMM, SelJigyoCD,
' SvcSyuruiCD and strSikyuID. These fields must therefore be set before any of these routines
' runs, and every read goes through ComDB.OpenReader. KyotakuRecSet1802 appends to the shared
' CSVLine array indexed by DataCount, and it reserves the slot for a basic record before writing
' that record's detail lines. UpdateCSVMakeDate works separately: it visits the checked grid rows
' inside one transaction and stamps the time the CSV was made.
Option Strict Off
Option Explicit On

Imports IxtaTix
Imports DordaVo

Partial Public Class FormJisseki
    Inherits System.Windows.Forms.Form

    Private Enum SvcType
        Kyotaku = 0
        Niccyu = 1
        Kyojyu = 2
    End Enum

    ''' <summary>
    ''' 1日が分割されているサービスの時間合計を求める
    ''' </summary>
    ''' <param name="OyaID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function DivideMonthJikan(ByVal OyaID As Integer, _
        ByRef StartTime() As Date, _
        ByRef EndTime() As Date) As Decimal

        Dim SumJikan As Decimal

        SumJikan = 0

        '対象の親と日付のサービス実績を検索
        Dim SQL As String
        Dim dr As OleDb.OleDbDataReader

        ' Sums JisshiJikan per SvcDay for one parent service, ordered by day, so the first row
        ' read is the earlier day of a service split across two days.
        SQL = "SELECT SvcDay, SUM(JisshiJikan) AS JisshiJikanSum"
        SQL = SQL & " FROM T032_KoSvc"
        SQL = SQL & " WHERE RecordKbn = 0"
        SQL = SQL & " AND OyaSvcID = " & OyaID
        SQL = SQL & " GROUP BY SvcDay"
        SQL = SQL & " ORDER BY SvcDay"
        dr = Nothing
        ' If the reader cannot be opened, 0 is returned and StartTime/EndTime are left exactly as
        ' passed.
        If ComDB.OpenReader(dr, SQL) = False Then
            Return SumJikan
        End If

        Dim SaveStartTime As Date
        Dim SaveEndTime As Date

        ' Both arrays need at least two elements: element 0 comes in holding the whole span and
        ' leaves as the first day's part, and element 1 receives the second day's part.
        SaveStartTime = StartTime(0)
        SaveEndTime = EndTime(0)

        If (dr.Read()) Then
            StartTime(0) = SaveStartTime
            ' JisshiJikanSum is in hours, so it is turned into minutes and added to the start: a
            ' 22:00 start with 2.0 hours gives EndTime(0) = 00:00, then StartTime(1) = 00:00 while
            ' EndTime(1) keeps the original end.
            EndTime(0) = DateAdd(DateInterval.Minute, dr("JisshiJikanSum") * 60, SaveStartTime)
            ' Only days whose yyyyMM prefix equals strCurMonth count toward the result, so a first
            ' day in the previous month still splits the times but adds nothing.
            If Mid(dr("SvcDay"), 1, 6) = strCurMonth Then
                SumJikan = dr("JisshiJikanSum")
            End If
        End If

        ' Also runs when no row was read; EndTime(0) is then unchanged, so element 1 starts and
        ' ends at the original end time.
        StartTime(1) = EndTime(0)
        EndTime(1) = SaveEndTime

        ' When both days fall in the current month, the second day's sum is added to the first.
        If (dr.Read()) Then
            If Mid(dr("SvcDay"), 1, 6) = strCurMonth Then
                SumJikan = SumJikan + dr("JisshiJikanSum")
            End If
        End If

        ' At most two day rows are consumed; any later rows are left unread when the reader is
        ' closed.
        dr.Close()
        dr = Nothing

        Return SumJikan
    End Function

    ''' <summary>
    ''' 入所対象日の取得
    ''' </summary>
    ''' <param name="Row"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetNyusyoTaisyoDay(ByVal Row As Integer, _
                                                ByRef NyusyoBi As Integer, _
                                                ByRef TaisyoBi As Integer) As Boolean
        '　入所日の取得

        Dim SQL As String
        Dim dr As OleDb.OleDbDataReader
        Dim clsComFnc As New ClassComProc

        ' Both outputs are yyyyMMdd integers; they start at 0, so a failed first query returns
        ' False with zeros.
        NyusyoBi = 0
        TaisyoBi = 0

        ' 契約テーブルより最小の入所年月日を取得
        SQL = "SELECT MIN(Nyusyobi) AS NyusyoMin"
        SQL = SQL & ", MAX(Taisyobi) AS TaisyoMax"
        SQL = SQL & ", MAX(ToDay) AS ToDayMax"
        SQL = SQL & " FROM T026_Keiyaku"
        SQL = SQL & " WHERE ShikyuuKanriID = " & strSikyuID
        SQL = SQL & " AND SvcSyuruiCD = '" & SvcSyuruiCD & "'"
        SQL = SQL & " AND JgyNo = '" & SelJigyoCD & "'"
        ' FromDay and ToDay are compared as yyyyMMdd numbers, so day 31 and day 01 of strCurMonth
        ' select every contract overlapping the month, even in shorter months.
        SQL = SQL & " AND FromDay <= " & strCurMonth & "31"
        SQL = SQL & " AND ToDay >= " & strCurMonth & "01"
        dr = Nothing
        If ComDB.OpenReader(dr, SQL) = False Then
            Return False
        End If
        If (dr.Read() = True) Then
            NyusyoBi = clsComFnc.DBNullToZero(dr("NyusyoMin"))
            TaisyoBi = clsComFnc.DBNullToZero(dr("TaisyoMax"))
            ' 99999999 marks an open-ended leave date; in that case, or when none is set, the
            ' latest contract end (ToDay) is used instead.
            If TaisyoBi = 0 Or TaisyoBi = 99999999 Then
                TaisyoBi = clsComFnc.DBNullToZero(dr("ToDayMax"))
            End If
        End If
        dr.Close()
        dr = Nothing

        '退所日
        If TaisyoBi = 0 Then
            TaisyoBi = 99999999             '在所
        End If

        '入所日
        If NyusyoBi = 0 Or NyusyoBi = 99999999 Then
            'サービス実績より最小のサービス提供日を取得
            SQL = "SELECT MIN(SvcDay) AS SvcDayMin FROM " & KoTable
            SQL = SQL & " WHERE ShikyuuKanriID = " & strSikyuID
            SQL = SQL & " AND JgyNo = '" & SelJigyoCD & "'"
            SQL = SQL & " AND SvcSyuruiCD = '" & SvcSyuruiCD & "'"
            ' 2017/08/14 マイナス表示の欠席が日の場合に除外できない不具合を修正 ------------------------------------------------------------- START
            SQL = SQL & " AND RIGHT(STR(SvcDay), 2) <> '99'"
            ' 2017/08/14 マイナス表示の欠席が日の場合に除外できない不具合を修正 ------------------------------------------------------------- END
            If ComDB.OpenReader(dr, SQL) = False Then
                Return False
            End If
            If (dr.Read() = True) Then
                NyusyoBi = clsComFnc.DBNullToZero(dr("SvcDayMin"))
            End If
            dr.Close()
            dr = Nothing
        End If

        ' An open-ended entry value is reported as 0, so callers see no entry date rather than a
        ' far-future one.
        If NyusyoBi = 99999999 Then
            NyusyoBi = 0
        End If

        clsComFnc = Nothing

        ' True is returned even when no contract or service row matched; only a query that fails
        ' to open gives False.
        Return True

    End Function

    ''' <summary>
    ''' Collects the JgySvcKanriID values of the office's service settings valid in strCurMonth into
    ''' strJgSvcIDList as a comma-joined string, e.g. IDs 12 and 15 give "12,15"; False means the
    ''' query failed or nothing matched, so True guarantees a non-empty list.
    ''' </summary>
    Private Function GetJigyoSvcID() As Boolean
        Dim SQL As String
        Dim dr As OleDb.OleDbDataReader

        strJgSvcIDList = ""
        SQL = "SELECT JgySvcKanriID FROM T003_JgySvc"
        SQL = SQL & " WHERE JgyNo = '" & SelJigyoCD & "'"
        SQL = SQL & " AND SvcSyuruiCD = '" & SvcSyuruiCD & "'"
        SQL = SQL & " AND FromDay <= " & strCurMonth & "31"
        SQL = SQL & " AND ToDay >= " & strCurMonth & "01"
        dr = Nothing
        If ComDB.OpenReader(dr, SQL) = False Then
            Return False
        End If

        While dr.Read()
            If strJgSvcIDList <> "" Then
                strJgSvcIDList = strJgSvcIDList & ","
            End If

            strJgSvcIDList = strJgSvcIDList & dr("JgySvcKanriID").ToString
        End While

        dr.Close()
        dr = Nothing

        If strJgSvcIDList = "" Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' 連絡表作成年月日の更新
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function UpdateCSVMakeDate() As Boolean
        Dim bRet As Boolean = True
        Dim SQL As String
        Dim SvcSyuruiCD As String
        Dim MakeDate As String

        ' One timestamp is taken before the loop so every stamped row gets the same value,
        ' formatted for the #-delimited date literal below.
        MakeDate = Now.ToString("yyyy/MM/dd HH:mm:ss")

        'DB接続
        If ComDB.OpenConnection() = False Then
            Return False
        End If

        'トランザクションBegin
        ComDB.BeginTransaction()

        ' Rows from 1 upward are visited, and only those whose column 0 is True are stamped.
        For i As Integer = 1 To (FGridList.Rows.Count - 1)
            If FGridList(i, 0) = True Then
                ' This local SvcSyuruiCD shadows the form field of the same name, so the other
                ' routines here are unaffected; it is taken from the first two characters of
                ' column 9.
                SvcSyuruiCD = Mid(FGridList(i, 9), 1, 2)
                Select Case (SvcSyuruiCD)
                    ' Case ranges compare strings, so "11" To "13" matches "11", "12" and "13",
                    ' while "14" falls to Else; OyaTable is a form field and keeps the last table
                    ' chosen.
                    Case "11" To "13", "15"  '訪問介護 or 短期入所生活介護
                        OyaTable = "T031_OyaSvc"

                    Case "31" To "34", "81", "83", "85", "91", "93", "95"    '短期入所療養介護 or 共同生活援助(81,83,85) or 共同生活介護
                        OyaTable = "T101_KyjOyaSvc"
                    Case Else               '施設（障害入所支援・自立訓練（宿泊型）
                        OyaTable = "T111_NckOyaSvc"
                End Select

                SQL = "UPDATE " & OyaTable
                SQL = SQL & " SET JskCSVMadeTime = #" & MakeDate & "#"
                SQL = SQL & " WHERE ShikyuuKanriID = " & FGridList(i, 1).ToString
                ' Column 2 must hold a year-month label that becomes a parsable date once "01日" is
                ' appended; it is reduced to the yyyyMM Month key.
                SQL = SQL & " AND Month = " & Format(CType(FGridList(i, 2) & "01日", Date), "yyyyMM")
                SQL = SQL & " AND JgyNo = '" & SelJigyoCD & "'"
                SQL = SQL & " AND SvcSyuruiCD = '" & SvcSyuruiCD & "'"
                ' The first failed update stops the loop, and the rollback below undoes the stamps
                ' already made in this run.
                bRet = ComDB.ExecuteSQL(SQL, False)
                If bRet = False Then
                    Exit For
                End If
            End If
        Next

        ' With no checked rows, bRet stays True and an empty transaction is committed.
        If bRet = True Then
            ComDB.Commit()
        Else
            ComDB.RollBack()
        End If

        'トランザクションEnd
        ComDB.EndTransaction()

        'DB切断
        ComDB.CloseConnection()

        Return bRet

    End Function

    ''' <summary>
    ''' Appends one form-1802 basic record and its detail records to CSVLine; the basic slot is
    ''' reserved first because its total hours are known only after the details are read.
    ''' </summary>
    Private Function KyotakuRecSet1802(ByVal Row As Integer) As Boolean
        Dim strShikyuuID As String
        Dim clsComFnc As New ClassComProc
        Dim strHihokenjyaNO As String

        strShikyuuID = CType(FGridList(Row, 3), String)
        strHihokenjyaNO = CType(FGridList(Row, 4), String)
        Dim first As Boolean

        strYoshiki = "1802"
        KihonRec = Nothing
        ReDim KihonRec(112)
        DataCount = DataCount + 1
        ReDim Preserve CSVLine(DataCount)

        '親に関する情報をセットする
        Dim i As Integer
        ' i keeps the reserved index of the basic record while DataCount advances with each detail
        ' line.
        i = DataCount
        KihonRec(2) = "J611"                ' 保険者番号
        KihonRec(3) = "01"                  ' レコード番号
        KihonRec(4) = strCurMonth   ' 提供年月
        KihonRec(5) = strShikyuuID  ' 利用者番号
        KihonRec(6) = SelJigyoCD    ' 事業所番号
        KihonRec(7) = strHihokenjyaNO   '被保険者番号
        KihonRec(8) = strYoshiki   ' 様式ID
        Dim SvcTime(,) As Decimal
        Dim lngOldOyaSvcID As Integer
        Dim jikan As String
        Dim obj As Object
        Dim strSQL As String
        Dim strOyaSQL As String
        Dim drSelect As OleDb.OleDbDataReader

        ' Gives each parent service its earliest helper start, used only to order parents within a
        ' day.
        strOyaSQL = "SELECT OyaSvcID, MIN(StartTime) AS MinStartTime"
        strOyaSQL = strOyaSQL & " FROM T036_OyaSvcHojo"
        strOyaSQL = strOyaSQL & " GROUP BY OyaSvcID"

        strSQL = "SELECT T036.RcdType"
        strSQL = strSQL & ", T031.OyaSvcID"
        strSQL = strSQL & ", T031.SvcDay"
        strSQL = strSQL & ", T031.SvcNx1ACD"
        strSQL = strSQL & ", T031.JoukouKaijo"
        strSQL = strSQL & ", T031.HlpType"
        strSQL = strSQL & ", T031.KhTanisuu_Nd"
        strSQL = strSQL & ", T031.IdouKaigo AS T031IdouFlg"
        strSQL = strSQL & ", T031.Idou AS T031IdouJikan"
        strSQL = strSQL & ", T031.JisshiJikan AS T031JisshiJikan"
        strSQL = strSQL & ", T036.StartTime"
        strSQL = strSQL & ", T036.EndTime"
        strSQL = strSQL & ", T036.Ninzuu"
        strSQL = strSQL & ", T036.Bikou"
        strSQL = strSQL & ", T036.HelperID"
        strSQL = strSQL & ", T036.FutariFlg"
        strSQL = strSQL & ", T006.SeiKanji"
        strSQL = strSQL & ", T006.NaKanji"

        strSQL = strSQL & " FROM ((T031_OyaSvc AS T031"
        strSQL = strSQL & " INNER JOIN T036_OyaSvcHojo AS T036"
        strSQL = strSQL & " ON T031.OyaSvcID = T036.OyaSvcID"
        ' Helper rows must match on FutariFlg as well as OyaSvcID; the helper-name join is a LEFT
        ' JOIN, so rows without a helper still appear.
        strSQL = strSQL & " AND T031.FutariFlg = T036.FutariFlg)"
        strSQL = strSQL & " INNER JOIN (" & strOyaSQL & ") AS T036Grp"
        strSQL = strSQL & " ON T031.OyaSvcID = T036Grp.OyaSvcID)"
        strSQL = strSQL & " LEFT JOIN T006_Helper AS T006"
        strSQL = strSQL & " ON T036.HelperID = T006.HelperID"
        strSQL = strSQL & " WHERE T031.ShikyuuKanriID = " & strSikyuID
        strSQL = strSQL & " AND T031.JgyNo = '" & SelJigyoCD & "'"
        strSQL = strSQL & " AND T031.SvcSyuruiCD = '" & SvcSyuruiCD & "'"
        strSQL = strSQL & " AND T031.Month = " & strCurMonth
        strSQL = strSQL & " AND T031.SvcNx1ACD <> '0'"
        strSQL = strSQL & " ORDER BY T031.SvcDay"
        strSQL = strSQL & ", T036Grp.MinStartTime"
        strSQL = strSQL & ", T036.FutariFlg"
        strSQL = strSQL & ", T036.StartTime"

        drSelect = Nothing
        If ComDB.OpenReader(drSelect, strSQL) = False Then
            Return False
        End If

        Dim desTimeString(69) As String
        Dim dSvcTime As Decimal
        Dim iRowCnt As Integer

        iRowCnt = 0
        lngOldOyaSvcID = 0
        ReDim SvcTime(4, 2)
        obj = New Object()
        first = True
        Do While drSelect.Read()
            first = False
            ' Each row is written one pass late: the array built on the previous pass is emitted
            ' when the next row arrives, so the first pass writes nothing and the last row is
            ' written after the loop.
            If lngOldOyaSvcID > 0 Then
                ' When the next row has the same parent, the pending row's fields 17 and 19 are
                ' blanked, so only the last helper row of each parent carries the hours.
                If lngOldOyaSvcID = drSelect("OyaSvcID") Then
                    desTimeString(17) = ""
                    desTimeString(19) = ""
                End If
                'サービス実績レコードの行を追加する
                DataCount = DataCount + 1
                ReDim Preserve CSVLine(DataCount)

                '対象親サービス配下にて、サービス実績が存在する場合
                '対象親サービス配下のサービス実績をCSVデータに書き込んでいく
                desTimeString(0) = "2"
                ' Field 1 holds the line's CSVLine index plus one, the same numbering the basic
                ' record uses.
                desTimeString(1) = DataCount + 1
                CSVLine(DataCount) = clsComFnc.EditCSVLine(desTimeString)

            End If
            'サービス種類毎に行う
            desTimeString = Nothing
            ' A fresh 70-field array is built for every row, so no field from the previous row
            ' carries over.
            ReDim desTimeString(69)
            desTimeString(2) = "J611"                ' 保険者番号
            desTimeString(3) = "02"              ' レコード番号
            desTimeString(4) = strCurMonth         ' 請求年月
            desTimeString(5) = strShikyuuID       ' 利用者番号
            desTimeString(6) = SelJigyoCD         ' 事業所番号
            desTimeString(7) = strHihokenjyaNO       ' 被保険者番号
            desTimeString(8) = strYoshiki         ' 様式ID

            ' iRowCnt numbers parent services, so all rows of one parent share field 9: parents P,
            ' P, Q give 1, 1, 2.
            If lngOldOyaSvcID <> drSelect("OyaSvcID") Then
                iRowCnt = iRowCnt + 1
            End If
            desTimeString(9) = CType(iRowCnt, String)
            ' SvcDay is yyyyMMdd, so the characters from the seventh onward give the day, e.g.
            ' "05".
            desTimeString(10) = Mid(drSelect("SvcDay").ToString, 7)    'サービス実績日(01 - 末日)
            desTimeString(15) = Format(drSelect("StartTime"), "HHmm")
            desTimeString(16) = Format(drSelect("EndTime"), "HHmm")
            ' Hours are rounded up to a quarter hour: 1.1 h is 66 minutes, 66/15 = 4.4 rounds up
            ' to 5, giving 1.25 h, which formats as "01.25" and is packed as "0125" (hundredths of
            ' an hour, not minutes).
            dSvcTime = Math.Ceiling(drSelect("T031JisshiJikan") * 60 / 15) * 15 / 60
            jikan = Format(dSvcTime, "00.00")
            desTimeString(17) = Mid(jikan, 1, 2) & Mid(jikan, 4, 2)
            desTimeString(36) = drSelect("Bikou").ToString
            ' With HelperMeiOn, the family and given names, joined by a full-width space, are
            ' appended to the remarks, with "／" between them only when both remarks and a name are
            ' present.
            If HelperMeiOn = True Then
                If desTimeString(36) <> ("") Then
                    If Trim(drSelect("SeiKanji").ToString & drSelect("NaKanji").ToString) <> ("") Then
                        desTimeString(36) = desTimeString(36) & "／"
                    End If
                End If
                desTimeString(36) = desTimeString(36) & Trim(drSelect("SeiKanji") & "　" & drSelect("NaKanji"))
            End If
            ' Hours are added once per parent, from its first row, so split helper rows are not
            ' counted twice.
            If lngOldOyaSvcID <> drSelect("OyaSvcID") Then
                SvcTime(0, 2) += dSvcTime   '実働時間(時:分＝時間数(小数点))
            End If
            lngOldOyaSvcID = drSelect("OyaSvcID")
        Loop
        drSelect.Close()
        drSelect = Nothing

        ' With no rows, the slot reserved for the basic record is released and nothing is written,
        ' yet True is returned.
        If first = True Then
            DataCount = DataCount - 1
            ReDim Preserve CSVLine(DataCount)
            Return True
        Else
            'サービス実績レコードの行を追加する
            DataCount = DataCount + 1
            ReDim Preserve CSVLine(DataCount)

            '対象親サービス配下にて、サービス実績が存在する場合
            '対象親サービス配下のサービス実績をCSVデータに書き込んでいく
            desTimeString(0) = "2"
            desTimeString(1) = DataCount + 1
            CSVLine(DataCount) = clsComFnc.EditCSVLine(desTimeString)
        End If

        dSvcTime = 0

        ' Only SvcTime(0, 2) is filled in this method, so the total equals the hours collected in
        ' the loop.
        For x As Integer = 0 To 2
            jikan = Format(SvcTime(0, x), "000.00")
            dSvcTime += SvcTime(0, x)
        Next

        jikan = Format(dSvcTime, "000.00")
        ' The total is packed as three plus two digits: 12.5 h formats as "012.50" and becomes
        ' "01250".
        KihonRec(20) = Mid(jikan, 1, 3) & Mid(jikan, 5, 2)

        KihonRec(0) = "2"       ' 基本レコードのレコード区分　と
        KihonRec(1) = i + 1     ' レコード番号
        ' The basic record is written last, into the reserved index i, so it still precedes its
        ' details in CSVLine.
        CSVLine(i) = clsComFnc.EditCSVLine(KihonRec)

        clsComFnc = Nothing

        Return True
    End Function

End Class
