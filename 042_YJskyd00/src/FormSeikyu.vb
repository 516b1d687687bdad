Option Explicit On

Imports C1.Win.C1FlexGrid

Public Class FormSeikyu
    '   ゆう・ケア
    '       給付費請求書作成
    '           (請求情報入力で保存した請求 T041～T044 から伝送用CSVファイルを作成)
    '
    '   ファイルの種類（T201_CSVInfo.FileType）と交換情報
    '       S : J11 給付費請求書     J111 請求書 ＋ J121 明細書(様式２)・J131 明細書(様式３)
    '       T : J21 特例給付費請求書 J211 請求書 ＋ J221 明細書(様式６)
    '       C : L11 地域支援請求書   L111 請求書 ＋ L121 明細書
    '   各ファイルは コントロールレコード(1)・データレコード(2)・エンドレコード(3) からなり、
    '   項目の並びは CydeVio（帳票）と YJcsvp00（出力選択）が読む位置に合わせる。

    'ゆう・介護DB
    Private ComDB As New IxtaTix.ClassComDB
    ''' <summary>
    ''' Read from the registry in Load; the output folder is this value followed by the office
    ''' number and a backslash.
    ''' </summary>
    Private CSVPath As String = ""                      'CSVファイル格納Dirpath

    '一覧の列
    Private Const ColSelect As Integer = 0              '選択
    Private Const ColYoshiki As Integer = 1             '様式
    Private Const ColCity As Integer = 2                '市町村番号
    Private Const ColJkyNo As Integer = 3               '受給者番号
    Private Const ColJkyMei As Integer = 4              '受給者名
    Private Const ColHiyou As Integer = 5               '総費用額
    Private Const ColSeikyu As Integer = 6              '請求額
    Private Const ColMadeTime As Integer = 7            '入力日時
    ''' <summary>
    ''' Columns 8 to 10 hold the keys that the CSV button and MakeSeikyuCSV read back: the ID and
    ''' form number for rereading the claim, and the file kind for grouping.
    ''' </summary>
    Private Const ColShikyuID As Integer = 8            '支給管理ID
    Private Const ColRMType As Integer = 9              '様式番号(RMType)
    Private Const ColFileType As Integer = 10           'ファイル種類(S/T/C)

    Private Sub FormSeikyu_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'DBｸﾗｽの開放
        ComDB = Nothing
    End Sub

    Private Sub FormSeikyu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '画面タイトル
        Me.Text = "ゆう！ケア／支援費・請求　" & Me.Text

        '   ○ゆう・介護ＤＢ
        ComDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbMain)

        ' The path is used as a prefix with no separator added, so the stored value ends with one.
        Dim ClsReg As New DordaVo.ClassComReg
        CSVPath = ClsReg.ReadRegValue("COMMON", "CsvPath")
        ClsReg = Nothing

        '請求事業者の選択
        Dim ClsSel As New DordaVo.ClassComSelJgInfo
        ' If the user cancels, the form closes and no list is read.
        If ClsSel.InputJgInfo() = False Then
            Me.Close()
            Exit Sub
        End If
        LabelJigyoCD.Text = ClsSel.JgyNo
        LabelJigyoMei.Text = ClsSel.JgyMei
        ClsSel = Nothing

        'サービス年月（前月）、請求年月日（当日）
        GcDateSvcMonth.Value = DateAdd(DateInterval.Month, -1, Now)
        ' The billing date supplies both the yyMM in the file name and the yyyyMM processing month
        ' of the control record.
        GcDateSeikyuBi.Value = Now

        FGridList.Rows.Count = 1

        'フォームサイズ初期化
        Dim ClsProc As New DordaVo.ClassComProc
        ClsProc.FormSizeInitialize(Me)
        ClsProc = Nothing

        ' False suppresses the no-data message on this first, automatic listing.
        ShowList(False)
    End Sub

    Private Sub ButtonShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShow.Click
        ShowList()
    End Sub

    Private Sub TButtonAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonAllSelect.Click, TButtonAllCancel.Click
        For i As Integer = 1 To FGridList.Rows.Count - 1
            ' One handler serves both buttons. The comparison is True only for the select-all
            ' button, so the other button clears every tick.
            FGridList(i, ColSelect) = (sender Is TButtonAllSelect)
        Next
    End Sub

    Private Sub TButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonEnd.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Lists the claims saved for the office and service month (T041, InpType 2), one row per
    ''' recipient and form, all ticked.
    ''' </summary>
    Private Function ShowList(Optional ByVal MessageShow As Boolean = True) As Boolean
        ' The grid is cleared before any check, so a failed or rejected listing leaves no rows for
        ' the CSV button to pick up.
        FGridList.Rows.Count = 1
        If GcDateSvcMonth.Value.ToString() = "" Then
            MsgBox("サービス提供年月を指定してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If
        Dim strMonth As String = Format(GcDateSvcMonth.Value, "yyyyMM")

        '受給者（月末時点で有効な最新の支給情報・基本情報）
        Dim ClsSQL As New IxtaTix.ClassComSQL
        ' Both subqueries take a period that overlaps the service month: it starts on or before
        ' day 31 and ends on or after day 1, compared as yyyyMMdd numbers.
        Dim strWhere As String = " WHERE FromDay <= ? AND ToDay >= ?"
        Dim SQL As String
        SQL = "SELECT T041.ShikyuuKanriID, T041.RMType, T041.MadeTime, T041.Sm_HiyouSum, T041.Sm_SCSeikyuuGaku"
        SQL &= ", T024.ShicyousonCD, T024.JkyNo, T022.JkySei, T022.JkyNa"
        SQL &= " FROM ((((T041_RM_Header AS T041"
        SQL &= " INNER JOIN (" & ClsSQL.T024NewSQL(strWhere) & ") AS T024New"
        SQL &= " ON T041.ShikyuuKanriID = T024New.ShikyuuKanriID)"
        SQL &= " INNER JOIN T024_Shikyuu AS T024"
        SQL &= " ON T024New.ShikyuuKanriID = T024.ShikyuuKanriID AND T024New.FromDayMax = T024.FromDay)"
        SQL &= " INNER JOIN (" & ClsSQL.T022NewSQL(strWhere) & ") AS T022New"
        SQL &= " ON T024.JkyID = T022New.JkyID)"
        SQL &= " INNER JOIN T022_JkyBase AS T022"
        SQL &= " ON T022New.JkyID = T022.JkyID AND T022New.FromDayMax = T022.FromDay)"
        ' Only claims with InpType 2 are listed. MakeSeikyuCSV rereads with the same condition, so
        ' a claim whose type changed after listing is skipped there.
        SQL &= " WHERE T041.JgyNo = ? AND T041.[Month] = ? AND T041.InpType = 2"
        SQL &= " ORDER BY T024.ShicyousonCD, T024.JkyNo, T041.RMType"
        ClsSQL = Nothing

        Dim Rows As List(Of Dictionary(Of String, Object)) = Nothing
        If ComDB.OpenConnection() = False Then Return False
        ' Values in the order of the ?s: the two periods (T024, T022), the office and the month.
        Dim Ret As Boolean = ReadRows(SQL, New Object() {CInt(strMonth & "31"), CInt(strMonth & "01"), CInt(strMonth & "31"), CInt(strMonth & "01"), LabelJigyoCD.Text, CInt(strMonth)}, Rows)
        ' ReadRows has already copied every row into dictionaries, so the connection can close
        ' before the grid is filled.
        ComDB.CloseConnection()
        If Ret = False Then Return False

        Dim ClsProc As New DordaVo.ClassComProc
        FGridList.BeginUpdate()
        For Each r As Dictionary(Of String, Object) In Rows
            Dim RMType As Integer = CInt(ClsProc.DBNullToZero(r("RMType")))
            ' Claims whose form has no file kind are left out, so every grid row carries S, T or C
            ' in ColFileType.
            If FileKind(RMType) = "" Then Continue For
            FGridList.Rows.Add()
            Dim i As Integer = FGridList.Rows.Count - 1
            FGridList(i, ColSelect) = True
            ' Example: RMType 3 shows as 様式 followed by a full-width 3, and 99 shows as 地域.
            FGridList(i, ColYoshiki) = IIf(RMType = 99, "地域", "様式" & StrConv(CStr(RMType), VbStrConv.Wide))
            FGridList(i, ColCity) = r("ShicyousonCD").ToString
            FGridList(i, ColJkyNo) = r("JkyNo").ToString
            FGridList(i, ColJkyMei) = r("JkySei").ToString & "　" & r("JkyNa").ToString
            ' These formatted totals are for display only; the CSV figures are reread from T041.
            FGridList(i, ColHiyou) = Format(ClsProc.DBNullToZero(r("Sm_HiyouSum")), "#,##0")
            FGridList(i, ColSeikyu) = Format(ClsProc.DBNullToZero(r("Sm_SCSeikyuuGaku")), "#,##0")
            FGridList(i, ColMadeTime) = r("MadeTime").ToString
            FGridList(i, ColShikyuID) = CInt(ClsProc.DBNullToZero(r("ShikyuuKanriID")))
            FGridList(i, ColRMType) = RMType
            FGridList(i, ColFileType) = FileKind(RMType)
        Next
        FGridList.EndUpdate()
        ClsProc = Nothing

        If FGridList.Rows.Count = 1 AndAlso MessageShow Then
            MsgBox("対象となる請求データがありません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
        End If
        Return True
    End Function

    '様式からファイル種類
    Private Function FileKind(ByVal RMType As Integer) As String
        ' An empty result means the form has no file. Both ShowList and the CSV button rely on
        ' these three kinds only.
        Select Case RMType
            Case 2, 3
                Return "S"
            Case 6
                Return "T"
            Case 99
                Return "C"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Writes one file per kind (S, T, C) that has ticked claims, into CsvPath\office\, named
    ''' kind + yyMM of the billing date + "_00", and registers each in T201_CSVInfo.
    ''' </summary>
    Private Sub TButtonCSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonCSV.Click
        If GcDateSeikyuBi.Value.ToString = "" Then
            MsgBox("請求年月日を指定してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If
        Dim strSvcMonth As String = Format(GcDateSvcMonth.Value, "yyyyMM")
        Dim strSeikyuYm As String = Format(GcDateSeikyuBi.Value, "yyyyMM")

        '種類ごとの対象請求
        Dim Kinds() As String = {"S", "T", "C"}
        ' Each kind maps to the grid rows ticked for it. The lookup by ColFileType below cannot
        ' miss, because ShowList only adds rows with S, T or C.
        Dim Targets As New Dictionary(Of String, List(Of Integer))
        For Each k As String In Kinds
            Targets(k) = New List(Of Integer)
        Next
        For i As Integer = 1 To FGridList.Rows.Count - 1
            If CBool(FGridList(i, ColSelect)) Then Targets(CStr(FGridList(i, ColFileType))).Add(i)
        Next
        If Targets("S").Count + Targets("T").Count + Targets("C").Count = 0 Then
            MsgBox("作成する請求データがありません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        Dim ComProc As New DordaVo.ClassComProc
        Dim strDir As String = CSVPath & LabelJigyoCD.Text & "\"
        ' If the folder cannot be created, nothing is written.
        If ComProc.CreateDirectory(strDir) = False Then Exit Sub

        Dim Made As New List(Of String)
        For Each k As String In Kinds
            If Targets(k).Count = 0 Then Continue For
            ' The name is the kind letter, the billing date's yyMM and "_00". A second run for the
            ' same kind and billing month targets the same file.
            Dim strTitle As String = k & Format(GcDateSeikyuBi.Value, "yyMM") & "_00"
            Dim strFile As String = strDir & strTitle & ".csv"
            If My.Computer.FileSystem.FileExists(strFile) = True Then
                ' Cancelling skips only this kind; the remaining kinds are still written.
                If MsgBox("同名のファイルが存在します。（" & strTitle & "）" & vbCrLf & "上書きしますか？", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "ゆう！ケア") = MsgBoxResult.Cancel Then
                    Continue For
                End If
            End If

            Dim Lines As List(Of String) = Nothing
            ' A failure here or in the next two steps ends the whole run. Files already written
            ' and registered for earlier kinds stay, and the completion message is not shown.
            If MakeSeikyuCSV(k, Targets(k), strSvcMonth, Lines) = False Then Exit Sub
            If WriteCSV(strFile, k, strSeikyuYm, Lines) = False Then Exit Sub

            Dim FileType As IxtaTix.ClassComData.CSVType
            Select Case k
                Case "S" : FileType = IxtaTix.ClassComData.CSVType.KyufuSeikyu
                Case "T" : FileType = IxtaTix.ClassComData.CSVType.TokureiSeikyu
                Case Else : FileType = IxtaTix.ClassComData.CSVType.ChiikiSeikyu
            End Select
            Dim ClsData As New IxtaTix.ClassComData
            ' Registers the file in T201_CSVInfo, with the service month passed in two places and
            ' the billing month last.
            If ClsData.CSVInfoSet(LabelJigyoCD.Text, "000000", strTitle, FileType, strSvcMonth, strSvcMonth, strSeikyuYm) = False Then Exit Sub
            ClsData = Nothing
            Made.Add(strTitle)
        Next
        ComProc = Nothing

        If Made.Count > 0 Then
            ' Lists only the files written in this run.
            MsgBox("伝送用ファイルの作成が完了しました。" & vbCrLf & String.Join(vbCrLf, Made.ToArray()), MsgBoxStyle.Information, "ゆう！ケア")
        End If
    End Sub

    ''' <summary>コントロールレコード、データレコード、エンドレコードを書く。</summary>
    Private Function WriteCSV(ByVal FilePath As String, ByVal Kind As String, ByVal ReceptMonth As String, ByVal Lines As List(Of String)) As Boolean
        Dim ClsProc As New DordaVo.ClassComProc
        Dim DrER As System.IO.TextWriter
        Try
            ' False overwrites any existing file; Encoding.Default writes in the system's ANSI
            ' code page.
            DrER = My.Computer.FileSystem.OpenTextFileWriter(FilePath, False, System.Text.Encoding.Default)
        Catch ex As Exception
            ClsProc.SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            My.Application.Log.WriteException(ex)
            Return False
        End Try
        Try
            ' Eleven items, indexes 0 to 10, in the order given by the trailing comments.
            Dim strEditLine(10) As String
            strEditLine(0) = "1"                    'レコード区分
            strEditLine(1) = "1"                    'レコード番号
            strEditLine(2) = "0"                    'ボリューム通番
            ' Counts data records only; the control and end records are not included.
            strEditLine(3) = Lines.Count.ToString   'レコード件数
            Select Case Kind                        '交換情報識別番号
                Case "S" : strEditLine(4) = "J11"
                Case "T" : strEditLine(4) = "J21"
                Case Else : strEditLine(4) = "L11"
            End Select
            strEditLine(5) = "0"                    '媒体区分
            strEditLine(6) = LabelJigyoCD.Text      '事業所番号
            strEditLine(7) = "0"                    '都道府県番号
            strEditLine(8) = "1"                    '媒体区分
            strEditLine(9) = ReceptMonth            '処理対象年月
            strEditLine(10) = ""                    'ファイル管理番号
            DrER.WriteLine(ClsProc.EditCSVLine(strEditLine))
            For Each s As String In Lines
                DrER.WriteLine(s)
            Next
            ' ReDim without Preserve gives a new two-item array for the end record.
            ReDim strEditLine(1)
            strEditLine(0) = "3"                    'レコード区分
            ' The control record is 1 and data records are 2 to n + 1, so the end record is n + 2;
            ' with 5 data lines it is 7. This matches MakeSeikyuCSV, whose first data line gets 2.
            strEditLine(1) = (Lines.Count + 2).ToString
            DrER.WriteLine(ClsProc.EditCSVLine(strEditLine))
        Catch ex As Exception
            ClsProc.SystemErrMsgShow("ファイル書き込みエラー", ex.Message)
            My.Application.Log.WriteException(ex)
            ' The writer is closed before returning; the partly written file stays on disk.
            DrER.Close()
            Return False
        End Try
        DrER.Close()
        Return True
    End Function

    ''' <summary>
    ''' Builds the data records of one file: for each city the invoice record ("01") with one line per
    ''' service type ("02"), then for each claim its statement: basic ("01"), days ("02"), details
    ''' ("03") and totals ("04"). Record numbers count the file's lines, the control record being 1.
    ''' </summary>
    Private Function MakeSeikyuCSV(ByVal Kind As String, ByVal GridRows As List(Of Integer), ByVal SvcMonth As String, ByRef Lines As List(Of String)) As Boolean
        Dim ClsProc As New DordaVo.ClassComProc
        Dim SeikyuCD As String
        ' The invoice code depends only on the file kind; statement codes are chosen per claim
        ' further down.
        Select Case Kind
            Case "S" : SeikyuCD = "J111"
            Case "T" : SeikyuCD = "J211"
            Case Else : SeikyuCD = "L111"
        End Select

        '請求の読込み
        Dim Claims As New List(Of SeikyuData)
        ' One connection serves the four reads of every claim; it is closed on any failure and
        ' after the loop.
        If ComDB.OpenConnection() = False Then Return False
        Dim strKey As String = " WHERE JgyNo = ? AND [Month] = ? AND ShikyuuKanriID = ? AND RMType = ? AND InpType = 2"
        Dim strChiiki As String = ""
        For Each gr As Integer In GridRows
            Dim c As New SeikyuData
            c.City = CStr(FGridList(gr, ColCity))
            c.JkyNo = CStr(FGridList(gr, ColJkyNo))
            c.RMType = CInt(FGridList(gr, ColRMType))
            ' The order matches strKey: office, month, ShikyuuKanriID, RMType, so each query reads
            ' exactly one claim's rows.
            Dim Keys() As Object = {LabelJigyoCD.Text, CInt(SvcMonth), CInt(FGridList(gr, ColShikyuID)), c.RMType}
            Dim Head As List(Of Dictionary(Of String, Object)) = Nothing
            ' OrElse stops at the first failed read, and any failure abandons the whole file, not
            ' just this claim.
            If Not ReadRows("SELECT * FROM T041_RM_Header" & strKey, Keys, Head) _
                OrElse Not ReadRows("SELECT * FROM T042_RM_SvcSyurui" & strKey & " ORDER BY PageNo, GyouNo", Keys, c.Nissu) _
                OrElse Not ReadRows("SELECT * FROM T043_RM_SvcMeisai" & strKey & " ORDER BY PageNo, GyouNo", Keys, c.Meisai) _
                OrElse Not ReadRows("SELECT * FROM T044_RM_Syukei" & strKey & " ORDER BY PageNo, ColNo", Keys, c.Syukei) Then
                ComDB.CloseConnection()
                Return False
            End If
            ' A claim whose header no longer matches, for instance because its InpType changed, is
            ' dropped without a message.
            If Head.Count = 0 Then Continue For
            c.Head = Head(0)
            Claims.Add(c)
        Next
        ComDB.CloseConnection()

        Lines = New List(Of String)
        ' Starts at 1 for the control record, so the first data record is numbered 2.
        Dim RecNo As Integer = 1

        '請求書：市町村ごと
        Dim Cities As New List(Of String)
        For Each c As SeikyuData In Claims
            If Not Cities.Contains(c.City) Then Cities.Add(c.City)
        Next
        ' Cities are sorted so the invoice records come out in city order; the statements below
        ' use their own sort.
        Cities.Sort()
        For Each City As String In Cities
            ' The indexes mirror positions in Kihon: 8 to 14 copy straight across. Index 16 holds
            ' the 特定障害者 実費 amount, 17 its claim, and 19 the 高額 amount; 17 and 19 enter the totals.
            Dim Sum(24) As Long             '基本情報の集計（添字は項目位置）
            ' A SortedDictionary, so each city's 02 records come out in service code order. Array
            ' items follow the comment: 0 count, 1 units, 2 cost, 3 claim, 4 special measures, 5
            ' burden, 6 subsidy, 7 高額 count, 8 高額 amount.
            Dim SvcSum As New SortedDictionary(Of String, Long())      'サービス種類別（件数、単位数、費用、請求、特別対策、負担、助成、高額件数、高額）
            Dim TkCount As Integer = 0
            For Each c As SeikyuData In Claims
                If c.City <> City Then Continue For
                Sum(8) += 1
                Sum(9) += Num(c.Head, "Sm_Tanisuu")
                Sum(10) += Num(c.Head, "Sm_HiyouSum")
                Sum(11) += Num(c.Head, "Sm_SCSeikyuuGaku")
                Sum(12) += Num(c.Head, "Sm_RcpTkbTsh")
                Sum(13) += Num(c.Head, "Sm_DecRyoFtn")
                Sum(14) += Num(c.Head, "Sm_JoseiSeikyuuGaku")
                Sum(19) += Num(c.Head, "Sm_KougakuSvcHi")
                If Txt(c.Head, "TK_SvcSyuruiCD") <> "" Then
                    TkCount += 1
                    Sum(16) += Num(c.Head, "TK_JippiGaku")
                    Sum(17) += Num(c.Head, "TK_SCSeikyuuGaku")
                End If
                ' Seen is per claim: a claim counts once per service type even when several T044
                ' rows share that code, while every row's amounts are added. Example: two rows of
                ' one code with 100 and 50 units add 1 to the count and 150 to the units.
                Dim Seen As New List(Of String)
                For Each s As Dictionary(Of String, Object) In c.Syukei
                    Dim Svc As String = Txt(s, "SvcSyuruiCD")
                    If Svc = "" Then Continue For
                    If Not SvcSum.ContainsKey(Svc) Then SvcSum(Svc) = New Long(8) {}
                    Dim a() As Long = SvcSum(Svc)
                    If Not Seen.Contains(Svc) Then
                        a(0) += 1
                        ' The 高額 count looks only at the first row seen for the code in this
                        ' claim.
                        If Num(s, "KougakuSvcHi") > 0 Then a(7) += 1
                        Seen.Add(Svc)
                    End If
                    a(1) += Num(s, "Tanisuu")
                    a(2) += Num(s, "HiyouSum")
                    a(3) += Num(s, "SCSeikyuuGaku")
                    a(4) += Num(s, "RcpTkbTsh")
                    a(5) += Num(s, "DecRyoFtn")
                    a(6) += Num(s, "JoseiSeikyuuGaku")
                    a(8) += Num(s, "KougakuSvcHi")
                Next
            Next

            Dim Kihon(24) As String
            ' Positions 0 to 3 are left for DataLine to fill.
            Kihon(4) = SvcMonth                             'サービス提供年月
            Kihon(5) = City                                 '市町村番号
            Kihon(6) = LabelJigyoCD.Text                    '事業所番号
            For i As Integer = 8 To 14                      '小計（件数・単位数・費用合計・給付費請求額・特別対策費・利用者負担額・自治体助成額）
                Kihon(i) = Sum(i).ToString
            Next
            If TkCount > 0 Then                             '特定障害者特別給付費
                Kihon(15) = TkCount.ToString
                ' The 実費 total is written only in S files; T and C files leave that item blank.
                If Kind = "S" Then Kihon(16) = Sum(16).ToString
                Kihon(17) = Sum(17).ToString
            End If
            Kihon(18) = Sum(8).ToString                     '合計
            Kihon(19) = Sum(9).ToString
            Kihon(20) = Sum(10).ToString
            ' Total claim = benefit claims + 特定障害者 claims + 高額 amounts, and Kihon(7) below also
            ' adds special measures and subsidy. Example: 100000 + 5000 + 2000 gives 107000 here;
            ' with 300 and 700 more, item 7 is 108000.
            Kihon(21) = (Sum(11) + Sum(17) + Sum(19)).ToString
            Kihon(22) = Sum(12).ToString
            Kihon(23) = Sum(13).ToString
            Kihon(24) = Sum(14).ToString
            Kihon(7) = (Sum(11) + Sum(17) + Sum(19) + Sum(12) + Sum(14)).ToString     '請求金額
            RecNo += 1
            Lines.Add(DataLine(Kihon, RecNo, SeikyuCD, "01"))

            For Each kv As KeyValuePair(Of String, Long()) In SvcSum
                Dim Dtl(15) As String
                Dtl(4) = SvcMonth : Dtl(5) = City : Dtl(6) = LabelJigyoCD.Text
                Dtl(7) = "1"                                '給付費（介護給付費・訓練等給付費等）
                Dtl(8) = kv.Key                             'サービス種類コード
                For i As Integer = 0 To 6                   '件数・単位数・費用額・給付費請求額・特別対策費・利用者負担額・自治体助成額
                    Dtl(9 + i) = kv.Value(i).ToString
                Next
                RecNo += 1
                Lines.Add(DataLine(Dtl, RecNo, SeikyuCD, "02"))
                ' A second 02 record with category 2 follows whenever the type has a 高額 amount. It
                ' carries only that count and amount, with the other figures at 0.
                If kv.Value(8) > 0 Then
                    Dim Kgk(15) As String                   '高額障害福祉サービス費
                    Kgk(4) = SvcMonth : Kgk(5) = City : Kgk(6) = LabelJigyoCD.Text
                    Kgk(7) = "2" : Kgk(8) = kv.Key
                    Kgk(9) = kv.Value(7).ToString : Kgk(10) = "0" : Kgk(11) = "0"
                    Kgk(12) = kv.Value(8).ToString : Kgk(13) = "0" : Kgk(14) = "0" : Kgk(15) = "0"
                    RecNo += 1
                    Lines.Add(DataLine(Kgk, RecNo, SeikyuCD, "02"))
                End If
            Next
        Next

        '明細書：市町村・受給者番号順
        Claims.Sort(Function(x, y) String.CompareOrdinal(x.City & x.JkyNo & x.RMType.ToString("00"), y.City & y.JkyNo & y.RMType.ToString("00")))
        For Each c As SeikyuData In Claims
            Dim Code As String
            ' RMType 2, 3 and 6 pick their statement codes; 99, the only other form ShowList
            ' admits, falls through to L121.
            Select Case c.RMType
                Case 2 : Code = "J121"
                Case 3 : Code = "J131"
                Case 6 : Code = "J221"
                Case Else : Code = "L121"
            End Select
            ' A型減免 is printed only on form 2, and only when both the office and the recipient have it.
            Dim AGen As Boolean = (Code = "J121" AndAlso Num(c.Head, "Jgy_AtpGen") = 2 AndAlso Num(c.Head, "Jky_AtpGen") = 2)
            Dim H As Dictionary(Of String, Object) = c.Head

            Dim Kihon(36) As String
            Kihon(4) = SvcMonth
            Kihon(5) = c.City
            Kihon(6) = LabelJigyoCD.Text
            Kihon(7) = c.JkyNo
            Kihon(8) = Txt(H, "JoseiCD")                                '助成自治体番号
            Kihon(11) = ChiikiCode(Txt(H, "KyuuchiKbn"))               '地域区分
            Kihon(13) = Num(H, "JougenGaku").ToString                   '利用者負担上限月額
            If Code = "J121" Then
                Kihon(12) = Num(H, "Jgy_AtpGen").ToString               '事業者Ａ型減免
                Kihon(14) = Num(H, "Jky_AtpGen").ToString               '利用者Ａ型減免
            End If
            If Code = "J131" Then
                ' Example: SyougaiKbn "3" becomes "03", and blank or 0 becomes "99".
                Kihon(15) = IIf(Val(Txt(H, "SyougaiKbn")) > 0, Format(Val(Txt(H, "SyougaiKbn")), "00"), "99")     '障害支援区分
                If Txt(H, "NK_JgyNo") <> "" Then
                    Kihon(19) = Txt(H, "NK_JgyNo")                      '日中活動事業所
                    Kihon(20) = Num(H, "NK_Nissuu").ToString
                End If
            End If
            ' The three management items are written only when a management office is recorded on
            ' the header.
            If Txt(H, "JK_JgyNo") <> "" Then                            '上限額管理事業所・管理結果
                Kihon(16) = Txt(H, "JK_JgyNo")
                Kihon(17) = Num(H, "JK_Kekka").ToString
                Kihon(18) = Num(H, "JK_KekkaGaku").ToString
            End If
            Kihon(21) = Num(H, "Sm_Tanisuu").ToString
            Kihon(22) = Num(H, "Sm_HiyouSum").ToString
            Kihon(23) = Num(H, "Sm_JougenGaku").ToString
            If AGen Then
                Kihon(24) = Num(H, "Sm_AtpJgyGen").ToString
                Kihon(25) = Num(H, "Sm_AtpRyoFtn").ToString
            End If
            Kihon(26) = Num(H, "Sm_CyoRiyouFtnCom").ToString
            Kihon(27) = Num(H, "Sm_RiyouFtnGaku").ToString
            Kihon(28) = Num(H, "Sm_DecRyoFtn").ToString
            Kihon(29) = Num(H, "Sm_SCSeikyuuGaku").ToString
            ' The 高額 amount is an item only in J221 statements; the other codes leave position 30
            ' blank.
            If Code = "J221" Then Kihon(30) = Num(H, "Sm_KougakuSvcHi").ToString
            Kihon(31) = Num(H, "Sm_RcpTkbTsh").ToString
            Kihon(32) = Num(H, "Sm_JoseiSeikyuuGaku").ToString
            If Txt(H, "TK_SvcSyuruiCD") <> "" Then                      '特定障害者特別給付費
                Kihon(33) = Num(H, "TK_NichiGaku").ToString
                Kihon(34) = Num(H, "TK_Nissuu").ToString
                Kihon(35) = Num(H, "TK_SCSeikyuuGaku").ToString
                Kihon(36) = Num(H, "TK_JippiGaku").ToString
            End If
            RecNo += 1
            Lines.Add(DataLine(Kihon, RecNo, Code, "01"))

            '日数情報
            For Each r As Dictionary(Of String, Object) In c.Nissu
                ' Rows with a blank service type code are skipped; details and totals below follow
                ' the same rule with their own code column.
                If Txt(r, "SvcSyuruiCD") = "" Then Continue For
                Dim Nis(13) As String
                Nis(4) = SvcMonth : Nis(5) = c.City : Nis(6) = LabelJigyoCD.Text : Nis(7) = c.JkyNo
                Nis(8) = Txt(r, "SvcSyuruiCD")
                Nis(9) = DayText(Num(r, "FromDay"))                     '開始年月日
                Nis(10) = DayText(Num(r, "ToDay"))                      '終了年月日
                Nis(11) = Num(r, "RiyouNissuu").ToString                '利用日数
                Nis(12) = Num(r, "NyuuinCnt").ToString                  '入院日数
                Nis(13) = Num(r, "GaihakuCnt").ToString                 '外泊日数
                RecNo += 1
                Lines.Add(DataLine(Nis, RecNo, Code, "02"))
            Next
            '明細情報
            For Each r As Dictionary(Of String, Object) In c.Meisai
                If Txt(r, "SvcCD") = "" Then Continue For
                Dim Mei(12) As String
                Mei(4) = SvcMonth : Mei(5) = c.City : Mei(6) = LabelJigyoCD.Text : Mei(7) = c.JkyNo
                Mei(8) = Txt(r, "SvcCD")                                'サービスコード
                Mei(9) = Num(r, "Tanisuu").ToString                     '単位数
                Mei(10) = Num(r, "SvcCnt").ToString                     '回数
                Mei(11) = Num(r, "TanisuuSum").ToString                 'サービス単位数
                ' Commas are replaced by "､" so the text cannot split the CSV line;
                ' RemoveSQLErrString is then applied to the result.
                Mei(12) = ClsProc.RemoveSQLErrString(Replace(Txt(r, "Tekiyou"), ",", "､"))     '摘要
                RecNo += 1
                Lines.Add(DataLine(Mei, RecNo, Code, "03"))
            Next
            '集計情報
            For Each r As Dictionary(Of String, Object) In c.Syukei
                If Txt(r, "SvcSyuruiCD") = "" Then Continue For
                Dim Syu(26) As String
                Syu(4) = SvcMonth : Syu(5) = c.City : Syu(6) = LabelJigyoCD.Text : Syu(7) = c.JkyNo
                Syu(8) = Txt(r, "SvcSyuruiCD")                          'サービス種類コード
                Syu(10) = Num(r, "Nissuu").ToString                     'サービス利用日数
                Syu(11) = Num(r, "Tanisuu").ToString                    '給付単位数
                ' 単位数単価 in hundredths of a yen, four digits: 10.72 gives "1072".
                Syu(12) = Format(Math.Round(CDec(ClsProc.DBNullToZero(r("Tanka"))) * 100), "0000")
                ' A zero rate leaves the item blank instead of writing 0.
                If Num(r, "KyufuRitsu") > 0 Then Syu(13) = Num(r, "KyufuRitsu").ToString     '給付率
                Syu(14) = Num(r, "HiyouSum").ToString                   '総費用額
                Syu(15) = Num(r, "KF_SeikyuuGaku").ToString             '１割相当額
                Syu(16) = Num(r, "KF_RiyouFtnGaku").ToString            '利用者負担額
                Syu(17) = Num(r, "JougenGaku").ToString                 '上限月額調整
                If AGen Then
                    Syu(18) = Num(r, "AtpJgyGen").ToString              'Ａ型減免　事業者減免額
                    Syu(19) = Num(r, "AtpRyoFtn").ToString              'Ａ型減免　減免後利用者負担額
                End If
                Syu(20) = Num(r, "CyoRiyouFtnCom").ToString             '調整後利用者負担額
                Syu(21) = Num(r, "RiyouFtnGaku").ToString               '上限額管理後利用者負担額
                Syu(22) = Num(r, "DecRyoFtn").ToString                  '決定利用者負担額
                Syu(23) = Num(r, "SCSeikyuuGaku").ToString              '請求額　給付費
                If Code = "J221" Then Syu(24) = Num(r, "KougakuSvcHi").ToString      '高額障害福祉サービス費
                Syu(25) = Num(r, "RcpTkbTsh").ToString                  '特別対策費
                Syu(26) = Num(r, "JoseiSeikyuuGaku").ToString           '自治体助成分請求額
                RecNo += 1
                Lines.Add(DataLine(Syu, RecNo, Code, "04"))
            Next
        Next
        ClsProc = Nothing
        Return True
    End Function

    'データレコード（レコード区分・番号・交換情報識別番号・レコード種別を付けて１行に）
    Private Function DataLine(ByVal Item() As String, ByVal RecNo As Integer, ByVal Code As String, ByVal RecType As String) As String
        ' Fills positions 0 to 3 of the caller's array in place, which is why every caller leaves
        ' those positions unset.
        Item(0) = "2"
        Item(1) = RecNo.ToString
        Item(2) = Code
        Item(3) = RecType
        Return New DordaVo.ClassComProc().EditCSVLine(Item)
    End Function

    '地域区分（旧区分の記号は番号に）
    Private Function ChiikiCode(ByVal Kbn As String) As String
        ' Only these five letter codes are converted. Anything else, including a code already in
        ' number form or a blank, is returned unchanged.
        Select Case Kbn
            Case "TB" : Return "01"
            Case "TK" : Return "02"
            Case "XK" : Return "03"
            Case "XO" : Return "04"
            Case "XH" : Return "05"
        End Select
        Return Kbn
    End Function

    '年月日（未設定・無期限は空欄）
    Private Function DayText(ByVal Day As Long) As String
        ' Example: 0 and 99999999 give a blank; any other yyyyMMdd value is written as it is.
        If Day = 0 OrElse Day = 99999999 Then Return ""
        Return Day.ToString
    End Function

    Private Function Num(ByVal r As Dictionary(Of String, Object), ByVal Name As String) As Long
        Dim v As Object = Nothing
        ' A missing column, Nothing, DBNull or empty text counts as 0. Other values go through
        ' CDec and Fix, which cut toward zero: 12.7 gives 12 and -12.7 gives -12.
        If Not r.TryGetValue(Name, v) OrElse v Is Nothing OrElse IsDBNull(v) OrElse v.ToString = "" Then Return 0
        Return CLng(Fix(CDec(v)))
    End Function

    Private Function Txt(ByVal r As Dictionary(Of String, Object), ByVal Name As String) As String
        Dim v As Object = Nothing
        If Not r.TryGetValue(Name, v) OrElse v Is Nothing OrElse IsDBNull(v) Then Return ""
        ' Missing or null gives a blank. Other values are trimmed, so a value made only of spaces
        ' also tests as blank.
        Return Trim(v.ToString)
    End Function

    ''' <summary>Reads every row of the query (values as parameters) as name/value pairs.</summary>
    Private Function ReadRows(ByVal SQL As String, ByVal Values() As Object, ByRef Rows As List(Of Dictionary(Of String, Object))) As Boolean
        Dim Dr As OleDb.OleDbDataReader = Nothing
        ' The list is replaced before the query runs, so on failure the caller gets an empty list
        ' rather than its old one.
        Rows = New List(Of Dictionary(Of String, Object))
        If ComDB.OpenReader(Dr, SQL, Values) = False Then Return False
        Do While Dr.Read
            ' The keys are case-insensitive, so Num and Txt find columns whatever case the
            ' provider reports.
            Dim r As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            For i As Integer = 0 To Dr.FieldCount - 1
                ' With SELECT * on one table each name is unique; a repeated name would keep the
                ' last value.
                r(Dr.GetName(i)) = Dr.GetValue(i)
            Next
            Rows.Add(r)
        Loop
        Dr.Close()
        Return True
    End Function

    '請求１件（ヘッダ・日数・明細・集計）
    Private Class SeikyuData
        Public City As String
        Public JkyNo As String
        Public RMType As Integer
        Public Head As Dictionary(Of String, Object)
        Public Nissu As List(Of Dictionary(Of String, Object))
        Public Meisai As List(Of Dictionary(Of String, Object))
        Public Syukei As List(Of Dictionary(Of String, Object))
    End Class

End Class
