Option Strict Off
Option Explicit On

Imports DordaVo

Partial Public Class FormJisseki
    Inherits System.Windows.Forms.Form

#Region "入所・日中・居住系　明細集計用"
    ''' <summary>
    ''' These totals are reset and built up by MeisaiRecSet, one day row at a time, and then read by
    ''' KihonRecSet, so KihonRecSet must run after MeisaiRecSet for the same list row.
    ''' </summary>
    Dim MeiNissu As Integer                     '算定日数
    Dim MeiJikan As Decimal                     '実績時間合計
    Dim MeiSogei As Integer                     '送迎回数合計
    Dim MeiSisetuGai As Integer                 '施設外支援日数
    ''' <summary>
    ''' This holds four counters (indexes 0–3) for breakfast, lunch, dinner and the daily amount.
    ''' Index h goes to detail column 48+h and basic column 58+h.
    ''' </summary>
    Dim MeiHkf(3) As Integer                    '補足給付（朝・昼・夕・日額）の日数
#End Region

    ''' <summary>
    ''' サービス種類から実績記録票の様式番号を求める（ZalroFenのSikyuuRyouGetと同じ対応）
    ''' </summary>
    Private Function YoshikiGet(ByVal SvcCD As String) As String
        ' Each service-type code maps to one form number, and several codes share a form. An
        ' unlisted code gives an empty form number, which MeisaiRecSet still writes into column 8
        ' of each record.
        Select Case SvcCD
            Case "14"
                Return "0401"
            Case "22"
                Return "0701"
            Case "23"
                Return "0501"
            Case "24"
                Return "0601"
            Case "31"
                Return "0801"
            Case "32"
                Return "0901"
            Case "33"
                Return "1801"
            Case "34"
                Return "1501"
            Case "41"
                Return "1301"
            Case "42"
                Return "1401"
            Case "43", "44"
                Return "1601"
            Case "45", "46"
                Return "1701"
            Case "81", "83", "85", "91", "93"
                Return "1001"
            Case "95"
                Return "1101"
            Case "82", "84", "86", "92", "94"
                Return "1201"
            Case Else
                Return ""
        End Select
    End Function

#Region "入所・日中・居住系　明細部レコード設定"

    ''' <summary>
    ''' 親サービス（OyaTable）の当月分を１日１行の明細レコード（J611 "02"）にする
    ''' </summary>
    ''' <param name="Row">一覧の行</param>
    ''' <param name="TaisyoBi">退所日（これより後の日は出力しない）</param>
    Private Function MeisaiRecSet(ByVal Row As Integer, ByVal TaisyoBi As Integer) As Boolean

        Dim ComClass As New DordaVo.ClassComProc
        Dim SQL As String
        Dim dr As OleDb.OleDbDataReader = Nothing
        Dim OutItems() As String
        Dim CellJikan As String
        Dim ImeCnt As Integer = 0

        ' strYoshiki is a shared field, and KihonRecSet reuses it for the basic record, so it must
        ' be set here first.
        strYoshiki = YoshikiGet(SvcSyuruiCD)

        MeiNissu = 0
        MeiJikan = 0
        MeiSogei = 0
        MeiSisetuGai = 0
        ' The ReDim replaces the array with four zeros.
        ReDim MeiHkf(3)

        SQL = "SELECT * FROM " & OyaTable
        SQL = SQL & " WHERE ShikyuuKanriID = ? AND JgyNo = ? AND SvcSyuruiCD = ? AND [Month] = ?"
        SQL = SQL & " ORDER BY SvcDay, FromTime"
        ' The OleDb parameters are positional, so this array must follow the order of the ? marks.
        ' The ID and month go in as integers. If the reader cannot open, the method returns False
        ' and adds no lines.
        If ComDB.OpenReader(dr, SQL, New Object() {CInt(strSikyuID), SelJigyoCD, SvcSyuruiCD, CInt(strCurMonth)}) = False Then
            Return False
        End If

        Do While dr.Read()
            '欠席（日付99）と退所日より後の日は出力しない
            If Mid(dr("SvcDay").ToString, 7) = "99" Then
                Continue Do
            End If
            ' A TaisyoBi of 0 means no cut-off. Otherwise the whole SvcDay is compared as a
            ' number, so TaisyoBi must be in the same eight-digit form.
            If TaisyoBi > 0 And CInt(dr("SvcDay")) > TaisyoBi Then
                Continue Do
            End If

            ' At least one day was output. KihonRecSet writes nothing while DataNon is still True.
            DataNon = False
            ' The processing number restarts at 1 on each call and counts only the rows that are
            ' output.
            ImeCnt = ImeCnt + 1
            MeiNissu = MeiNissu + 1

            ' A fresh array of 70 empty columns is made for each day, so columns that this day
            ' does not set stay empty in the CSV.
            ReDim OutItems(69)
            OutItems(2) = "J611"                        '帳票ID（固定）
            OutItems(3) = "02"                          'シートID（固定）
            OutItems(4) = strCurMonth                   '対象年月
            OutItems(5) = FGridList(Row, 3)             '市町村コード
            OutItems(6) = SelJigyoCD                    '事業者番号
            OutItems(7) = FGridList(Row, 4)             '受給者番号
            OutItems(8) = strYoshiki                    '様式番号
            OutItems(9) = ImeCnt                        '処理番号
            OutItems(10) = Mid(dr("SvcDay").ToString, 7) '日（DD）

            '開始・終了時刻と時間数
            If dr("FromTime").ToString <> "" Then
                OutItems(15) = Format(dr("FromTime"), "HHmm")
            End If
            If dr("ToTime").ToString <> "" Then
                OutItems(16) = Format(dr("ToTime"), "HHmm")
            End If
            If dr("Jikansu").ToString <> "" Then
                ' The hours are written as four digits, HHMM-style. For example, 1.5 formats as
                ' "01.50", and taking characters 1–2 and 4–5 gives "0150". The total keeps the
                ' exact decimal.
                CellJikan = Format(CDec(dr("Jikansu")), "00.00")
                OutItems(17) = Mid(CellJikan, 1, 2) & Mid(CellJikan, 4, 2)
                MeiJikan = MeiJikan + CDec(dr("Jikansu"))
            End If

            '送迎（往・復）
            If dr("SougeiIn").ToString <> "" Or dr("SougeiIn2").ToString <> "" Then
                OutItems(22) = "1"
                MeiSogei = MeiSogei + 1
            End If
            If dr("SougeiOut").ToString <> "" Or dr("SougeiOut2").ToString <> "" Then
                OutItems(23) = "1"
                MeiSogei = MeiSogei + 1
            End If

            ' Day-service rows fill the style and outside-support columns. All other kinds fill
            ' the status and supplement columns instead.
            If SvcKubun = SvcType.Niccyu Then
                '提供形態・施設外支援
                If ComClass.DBNullToZero(dr("SvcStyle")) > 0 Then
                    OutItems(35) = ComClass.DBNullToZero(dr("SvcStyle")).ToString
                End If
                If ComClass.DBNullToZero(dr("ShisetsuGai")) = 1 Then
                    OutItems(30) = "1"
                    MeiSisetuGai = MeiSisetuGai + 1
                End If
            Else
                'サービス提供の状況
                If ComClass.DBNullToZero(dr("Joukyou")) > 0 Then
                    OutItems(37) = ComClass.DBNullToZero(dr("Joukyou")).ToString
                End If
                '補足給付（朝食・昼食・夕食・日額）
                Dim HkfName() As String = {"HkfSyhBrf", "HkfSyhLnc", "HkfSyhSpr", "HkfKnsDay"}
                For h As Integer = 0 To 3
                    If ComClass.DBNullToZero(dr(HkfName(h))) > 0 Then
                        OutItems(48 + h) = "1"
                        MeiHkf(h) = MeiHkf(h) + 1
                    End If
                Next
            End If

            OutItems(36) = dr("Bikou").ToString         '備考

            ' DataCount is raised before the slot is added, so the new line lands at index
            ' DataCount. Its record number is the index plus one; for example, index 5 is written
            ' as record 6.
            DataCount = DataCount + 1
            ReDim Preserve CSVLine(DataCount)
            OutItems(0) = "2"                           'レコード区分
            OutItems(1) = DataCount + 1                 'レコード番号
            CSVLine(DataCount) = ComClass.EditCSVLine(OutItems)
        Loop

        ' The reader is closed only on this path, after the loop ends normally.
        dr.Close()
        dr = Nothing

        ComClass = Nothing

        Return True

    End Function

    ''' <summary>
    ''' 基本情報レコード（J611 "01"）を呼出し元が空けた行に設定する
    ''' </summary>
    ''' <param name="Row">一覧の行</param>
    ''' <param name="KihonNo">基本情報レコードの行</param>
    ''' <param name="NyusyoBi">入所日（0:なし）</param>
    ''' <param name="TaisyoBi">退所日（99999999:在所）</param>
    Private Function KihonRecSet(ByVal Row As Integer, ByVal KihonNo As Integer, ByVal NyusyoBi As Integer, ByVal TaisyoBi As Integer) As Boolean

        'データなしの場合は出力しない
        If DataNon = True Then
            ' When no day rows were output, the slot the caller reserved at KihonNo is left
            ' untouched.
            Return True
        End If

        Dim ComClass As New DordaVo.ClassComProc
        Dim CellJikan As String

        KihonRec(2) = "J611"                '帳票ID（固定）
        KihonRec(3) = "01"                  'シートID（固定）
        KihonRec(4) = strCurMonth           '対象年月
        KihonRec(5) = FGridList(Row, 3)     '市町村コード
        KihonRec(6) = SelJigyoCD            '事業者番号
        KihonRec(7) = FGridList(Row, 4)     '受給者番号
        KihonRec(8) = strYoshiki            '様式番号

        '補足給付（2:有、1:無）と日額
        If SvcKubun = SvcType.Kyojyu Then
            ' The flag in grid column 11 equal to 1 gives code "2" (has supplement). Anything else
            ' gives "1". Only a "2" fills the daily amount from column 12, the zero columns and
            ' the meal-day counts from MeisaiRecSet.
            If ComClass.DBNullToZero(FGridList(Row, 11)) = 1 Then
                KihonRec(9) = "2"
                KihonRec(10) = ComClass.DBNullToZero(FGridList(Row, 12)).ToString
                For h As Integer = 11 To 16
                    KihonRec(h) = "0"
                Next
                For h As Integer = 0 To 3
                    KihonRec(58 + h) = MeiHkf(h).ToString
                Next
                For h As Integer = 62 To 64
                    KihonRec(h) = "0"
                Next
            Else
                KihonRec(9) = "1"
            End If
        End If

        '実績時間の合計
        If MeiJikan > 0 Then
            ' The total uses three digits before the point. For example, 12.5 gives "012.50",
            ' which becomes "01250".
            CellJikan = Format(MeiJikan, "000.00")
            KihonRec(20) = Mid(CellJikan, 1, 3) & Mid(CellJikan, 5, 2)
        End If

        '送迎回数・算定日数・施設外支援
        If MeiSogei > 0 Then
            KihonRec(35) = MeiSogei.ToString
        End If
        KihonRec(38) = MeiNissu.ToString
        If MeiSisetuGai > 0 Then
            KihonRec(54) = MeiSisetuGai.ToString
        End If

        '入所日・退所日（当月のとき）
        If NyusyoBi > 0 And NyusyoBi \ 100 = CInt(strCurMonth) Then
            KihonRec(65) = NyusyoBi.ToString
        End If
        ' The value 99999999 means still resident, and it is never printed.
        If TaisyoBi <> 99999999 And TaisyoBi \ 100 = CInt(strCurMonth) Then
            KihonRec(69) = TaisyoBi.ToString
        End If

        KihonRec(0) = "2"
        KihonRec(1) = KihonNo + 1           'レコード番号は配列の行＋１
        ' This fills the slot the caller reserved earlier, so the basic record comes before its
        ' day rows in CSVLine.
        CSVLine(KihonNo) = ComClass.EditCSVLine(KihonRec)

        ComClass = Nothing

        Return True

    End Function

    ''' <summary>
    ''' 重度訪問介護（2009年3月以前）の移動介護分の様式0302：
    ''' 直前に作成した様式0301の記録のうち移動時間のある行を写す
    ''' </summary>
    Private Function KyotakuRecSet0302(ByVal Row As Integer) As Boolean

        Dim ComClass As New DordaVo.ClassComProc
        Dim Items() As String
        Dim KihonIdx As Integer = 0
        Dim Lines As New List(Of String())
        Dim IdouSum As Decimal = 0
        Dim JikanSum As Decimal = 0
        Dim CellJikan As String

        '様式0301の基本情報レコードを探す
        For k As Integer = DataCount To 1 Step -1
            Items = Split(Replace(CSVLine(k), """", ""), ",")
            If Items(3) = "01" Then
                If Items(8) = "0301" Then
                    KihonIdx = k
                End If
                Exit For
            End If
        Next
        ' A KihonIdx of 0 means no 0301 basic record was found, so nothing is added.
        If KihonIdx = 0 Then
            Return True
        End If

        ' Every line after that basic record is treated as one of its detail rows. Only rows with
        ' a value in column 19 are copied.
        For k As Integer = KihonIdx + 1 To DataCount
            Items = Split(Replace(CSVLine(k), """", ""), ",")
            If Items(19) <> "" Then
                Lines.Add(Items)
                IdouSum = IdouSum + CDec(Items(19))
                If Items(17) <> "" Then
                    ' Column 17 is turned back from four digits into hours. For example, "0150"
                    ' becomes "01.50", which is 1.5.
                    JikanSum = JikanSum + CDec(Mid(Items(17), 1, 2) & "." & Mid(Items(17), 3))
                End If
            End If
        Next
        '移動介護がなければ様式0302は出力しない
        If Lines.Count = 0 Then
            Return True
        End If

        Dim KihonNo As Integer
        Dim Kihon0302() As String = Split(Replace(CSVLine(KihonIdx), """", ""), ",")
        ' The slot for the new basic record is reserved before the copied rows, so it comes before
        ' them. It is filled last, once the sums are known.
        DataCount = DataCount + 1
        ReDim Preserve CSVLine(DataCount)
        KihonNo = DataCount

        For Each Items In Lines
            DataCount = DataCount + 1
            ReDim Preserve CSVLine(DataCount)
            Items(1) = DataCount + 1            'レコード番号
            Items(8) = "0302"                   '様式番号
            CSVLine(DataCount) = ComClass.EditCSVLine(Items)
        Next

        ' Kihon0302 starts as a copy of the 0301 basic record, so every column except these keeps
        ' its 0301 value.
        Kihon0302(1) = KihonNo + 1
        Kihon0302(8) = "0302"
        CellJikan = Format(JikanSum, "000.00")
        Kihon0302(20) = Mid(CellJikan, 1, 3) & Mid(CellJikan, 5, 2)
        ' The travel total is written unformatted, unlike the hours total in column 20.
        Kihon0302(34) = IdouSum.ToString
        CSVLine(KihonNo) = ComClass.EditCSVLine(Kihon0302)

        ComClass = Nothing

        Return True

    End Function

#End Region

End Class
