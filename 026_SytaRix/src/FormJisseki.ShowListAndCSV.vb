' Builds the service-record CSV for the benefit recipients ticked in the list, then hands it to a
' separate report process for preview or printing. ShowList fills the grid from the database for
' the chosen month range. ToolButtonEnabled keeps the output buttons off until that list has rows.
' The print handler calls MakeJissekiCSV, which reads the ticked grid rows and fills
' CSVLine(1..DataCount) through the form's record-building routines before writing the file. The
' handler then writes a name file and a control file into TempPath and starts the report program.
' Every step shares DataCount, CSVLine and the grid's column layout.
Option Strict Off
Option Explicit On

Imports GrapeCity.Win.Editors
Imports DordaVo.ClassComProc

Partial Public Class FormJisseki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One handler serves both buttons. The sender only decides the preview flag written to the
    ''' control file.
    ''' </summary>
    Private Sub TButtonPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonPreview.Click, TButtonPrint.Click
        Dim cProcess As New DordaVo.ClassComProc

        ' Nothing happens when the check on hPrintProc fails. hPrintProc holds the process handle
        ' stored at the end of this handler.
        If cProcess.ReportProcCheck(hPrintProc) = False Then
            Return
        End If

        ' From here on, every exit path goes through CallPrintExit, so the form is always
        ' re-enabled after the work or after an error.
        Me.Enabled = False

        '出力先ファイル名が重複しないように作成日時をファイル名にしています
        Dim SetPath As String = Me.TempPath & Now.ToString("yyyyMMddHHmmss") & ".tmp"

        ' The current month, not the listed service month, goes into the CSV header as
        ' ReceptMonth.
        Dim strUketoriDay As String = Now.ToString("yyyyMM")
        Dim CSVReadLine() As String
        Dim j As Integer

        Me.HelperMeiOn = Me.CheckHelper.Checked

        ' On success the CSV file sits at SetPath and CSVLine(1..DataCount) still holds the data
        ' lines, which the loop below reuses.
        If MakeJissekiCSV(strUketoriDay, SetPath) = False Then
            GoTo CallPrintExit
        End If

        ' DataCount can be zero even after a successful build, when no ticked row produced data.
        ' The CSV then holds only its header and trailer lines.
        If Me.DataCount = 0 Then
            MsgBox("サービス明細がありません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
        Else
            Dim strData As String = ""

            '選択する　ヘルパー名のみ出力
            For j = 1 To Me.DataCount

                ' Quotes are removed before splitting on commas. A line whose field 3 is "01"
                ' contributes its field 1 as one line of the name file.
                CSVReadLine = Split(Replace(Me.CSVLine(j), """", ""), ",")

                '備考　"01" = ヘルパー名
                If CSVReadLine(3) = "01" Then
                    strData = strData & CSVReadLine(1) & vbNewLine
                End If
            Next j

            Dim selectFilePath As String = Me.TempPath & "YJJkySel.txt"

            'ファイル書き込み
            Try
                My.Computer.FileSystem.WriteAllText(selectFilePath, strData, False, System.Text.Encoding.Default)
            Catch ex As Exception
                cProcess.SystemErrMsgShow("ファイル書き込みエラー", ex.Message)
                My.Application.Log.WriteException(ex)
                GoTo CallPrintExit
            End Try

            '帳票制御ファイル出力（作成日時）
            Dim strCHDispFile As String = ""

            ' The control file has four lines: the CSV path, the preview flag, a fixed
            ' "False,1,True" line, and "True," followed by the state of RadioJisseki.
            strCHDispFile = SetPath & vbNewLine
            'プレビュー指定
            If sender Is TButtonPreview Then
                strCHDispFile = strCHDispFile & "True" & vbNewLine
            Else
                strCHDispFile = strCHDispFile & "False" & vbNewLine
            End If
            'プレビューの倍率	（▲倍率(Int型)）	(1 :::: 100%) 表示画面のみ有効
            strCHDispFile = strCHDispFile & "False" & ",1" & ",True" & vbNewLine
            '印刷部数	（▲印刷部数(Int型)）【指定は１のみ】	紙出力：事前に設定されているプリンタ
            strCHDispFile = strCHDispFile & "True" & "," & RadioJisseki.Checked.ToString & vbNewLine

            Dim strCHDispPath As String = Me.TempPath & "YJPrtInfo.txt"

            'ファイル書き込み
            Try
                My.Computer.FileSystem.WriteAllText(strCHDispPath, strCHDispFile, False, System.Text.Encoding.Default)
            Catch ex As Exception
                cProcess.SystemErrMsgShow("ファイル書き込みエラー", ex.Message)
                My.Application.Log.WriteException(ex)
                GoTo CallPrintExit
            End Try

            'イベント用帳票呼出し
            hPrintProc = cProcess.ProcessStart("ZalroFen", My.Application.Info.AssemblyName)
            cProcess = Nothing
        End If
CallPrintExit:
        Me.Enabled = True
    End Sub

    Private Sub TButtonAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonAllSelect.Click, TButtonAllCancel.Click
        ' The range covers column 0 from row 1 to the last row, so the header row 0 is never
        ' ticked or cleared.
        Dim headerRange As C1.Win.C1FlexGrid.CellRange = Me.FGridList.GetCellRange(1, 0, Me.FGridList.Rows.Count - 1, 0)

        If sender Is TButtonAllSelect Then
            headerRange.Data = True
        Else
            headerRange.Data = False
        End If

    End Sub

    Private Sub TButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonEnd.Click
        Me.Close()

    End Sub

    ' ToolBoxのボタンの制御（抽出後）
    Private Sub ToolButtonEnabled(ByVal Status As Boolean)

        ' ShowList switches these off before querying and on again only when at least one row was
        ' loaded, so output cannot run against an empty or half-built list.
        Me.TButtonCSV.Enabled = Status
        Me.TButtonPreview.Enabled = Status
        Me.TButtonPrint.Enabled = Status
        Me.TButtonAllSelect.Enabled = Status
        Me.TButtonAllCancel.Enabled = Status

    End Sub

    '-----------------------------------------------------------------------
    '   抽出日時に該当するサービス実績を画面に表示する
    '
    '   返り値：True=成功、False=失敗
    '-----------------------------------------------------------------------
    Private Function ShowList() As Boolean

        Dim sqlGroup As String
        Dim sqlHeader As String
        Dim sqlMadeGroup As String
        Dim sqlOya As String
        Dim sqlFushi As String
        Dim strCityCD As String
        Dim strFromMonth As String
        Dim strToMonth As String
        Dim sd As Nullable(Of Date)

        ' Both ends of the range are required. A missing value gives an empty string, which stops
        ' the listing with a message.
        sd = Me.GcDateSvcFrom.Value
        If sd.ToString = "" Or Me.GcDateSvcTo.Value.ToString = "" Then
            MsgBox("サービス提供年月を指定してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If
        strFromMonth = Format(Me.GcDateSvcFrom.Value, "yyyyMM")
        strToMonth = Format(Me.GcDateSvcTo.Value, "yyyyMM")

        strCityCD = Me.LabelCityCD.Text

        ' Cutting the row count to 1 keeps only the header row, so each listing starts empty.
        Me.FGridList.Rows.Count = 1

        ToolButtonEnabled(False)

        sqlHeader = "SELECT ShikyuuKanriID, SvcSyuruiCD, Month, JskCSVMadeTime"
        ' The office code has its single quotes doubled. The month bounds are appended unquoted
        ' and compared as numbers of the form yyyyMM.
        sqlFushi = " WHERE JgyNo = '" & Replace(Me.SelJigyoCD, "'", "''") & "'"
        sqlFushi = sqlFushi & " AND Month >= " & strFromMonth
        sqlFushi = sqlFushi & " AND Month <= " & strToMonth

        sqlMadeGroup = "SELECT T031.ShikyuuKanriID, T031.SvcSyuruiCD"
        ' SvcDay is compared as an 8-digit yyyyMMdd number. Integer division by 100 gives its
        ' month, so 20240315 \ 100 = 202403.
        sqlMadeGroup = sqlMadeGroup & ", (T032.SvcDay \ 100) AS [Month]"
        sqlMadeGroup = sqlMadeGroup & ", T031.JskCSVMadeTime"
        sqlMadeGroup = sqlMadeGroup & " FROM T032_KoSvc AS T032"
        sqlMadeGroup = sqlMadeGroup & " INNER JOIN T031_OyaSvc AS T031"
        sqlMadeGroup = sqlMadeGroup & " ON T032.OyaSvcID = T031.OyaSvcID"
        sqlMadeGroup = sqlMadeGroup & " WHERE T031.JgyNo = '" & Replace(Me.SelJigyoCD, "'", "''") & "'"
        ' Appending "01" and "31" turns the month bounds into day bounds, such as 20240301 to
        ' 20240331 for a single month.
        sqlMadeGroup = sqlMadeGroup & " AND T032.SvcDay >= " & strFromMonth & "01"
        sqlMadeGroup = sqlMadeGroup & " AND T032.SvcDay <= " & strToMonth & "31"
        ' UNION removes duplicates, so the many child-service days of one record in one month
        ' collapse to one row per ID, type, month and CSV time.
        sqlMadeGroup = sqlMadeGroup & " UNION "
        sqlMadeGroup = sqlMadeGroup & sqlHeader & " FROM T111_NckOyaSvc" & sqlFushi
        ' Type '21' rows are dropped from the T111 part only.
        sqlMadeGroup = sqlMadeGroup & " AND SvcSyuruiCD <> '21'"
        sqlMadeGroup = sqlMadeGroup & " UNION "
        sqlMadeGroup = sqlMadeGroup & sqlHeader & " FROM T101_KyjOyaSvc" & sqlFushi

        ' The overlap test keeps T024 and T022 periods that cover any day of the month. For Month
        ' 202403, FromDay must be at most 20240331 and ToDay at least 20240301. Max(FromDay) then
        ' picks the latest such period for each ID, type and month.
        sqlGroup = "SELECT QOyaSvc.ShikyuuKanriID"
        sqlGroup = sqlGroup & ", SvcSyuruiCD"
        sqlGroup = sqlGroup & ", Month"
        sqlGroup = sqlGroup & ", Max(JskCSVMadeTime) AS CSVMadeMax"
        sqlGroup = sqlGroup & ", Max(T024New.FromDay) AS T024FromDayMax"
        sqlGroup = sqlGroup & ", Max(T022New.FromDay) AS T022FromDayMax"
        sqlGroup = sqlGroup & " FROM ((" & sqlMadeGroup & ") AS QOyaSvc"
        sqlGroup = sqlGroup & " INNER JOIN T024_Shikyuu AS T024New"
        sqlGroup = sqlGroup & " ON QOyaSvc.ShikyuuKanriID = T024New.ShikyuuKanriID)"
        sqlGroup = sqlGroup & " INNER JOIN T022_JkyBase AS T022New"
        sqlGroup = sqlGroup & " ON T024New.JkyID = T022New.JkyID"
        sqlGroup = sqlGroup & " WHERE (T024New.FromDay <= QOyaSvc.Month * 100 + 31"
        sqlGroup = sqlGroup & " AND T024New.ToDay >= QOyaSvc.Month * 100 + 1)"
        sqlGroup = sqlGroup & " AND (T022New.FromDay <= QOyaSvc.Month * 100 + 31"
        sqlGroup = sqlGroup & " AND T022New.ToDay >= QOyaSvc.Month * 100 + 1)"
        sqlGroup = sqlGroup & " GROUP BY QOyaSvc.ShikyuuKanriID, SvcSyuruiCD, Month"

        ' The outer query joins T024 and T022 again on the chosen maximum FromDay, so each group
        ' takes its recipient and child details from one period row. T902 supplies the short
        ' service-type name.
        sqlOya = "SELECT OyaGrp.ShikyuuKanriID"
        sqlOya = sqlOya & ", OyaGrp.Month"
        sqlOya = sqlOya & ", T024.ShicyousonCD"
        sqlOya = sqlOya & ", T024.JkyNo"
        sqlOya = sqlOya & ", T022.JkySei"
        sqlOya = sqlOya & ", T022.JkyNa"
        sqlOya = sqlOya & ", T022.JkySeiKana"
        sqlOya = sqlOya & ", T022.JkyNaKana"
        sqlOya = sqlOya & ", T022.JkySex"
        sqlOya = sqlOya & ", T022.JidouFlg"
        sqlOya = sqlOya & ", T022.JidouSei"
        sqlOya = sqlOya & ", T022.JidouNa"
        sqlOya = sqlOya & ", T022.JidouSeiKana"
        sqlOya = sqlOya & ", T022.JidouNaKana"
        sqlOya = sqlOya & ", T022.JidouSex"
        sqlOya = sqlOya & ", OyaGrp.SvcSyuruiCD"
        sqlOya = sqlOya & ", T902.SvcSyuruiRyakusyou"
        sqlOya = sqlOya & ", OyaGrp.CSVMadeMax"
        sqlOya = sqlOya & " FROM ((((" & sqlGroup & ") AS OyaGrp"
        sqlOya = sqlOya & " INNER JOIN T024_Shikyuu AS T024"
        sqlOya = sqlOya & " ON OyaGrp.ShikyuuKanriID = T024.ShikyuuKanriID"
        sqlOya = sqlOya & " AND OyaGrp.T024FromDayMax = T024.FromDay)"
        sqlOya = sqlOya & " INNER JOIN T022_JkyBase AS T022"
        sqlOya = sqlOya & " ON T024.JkyID = T022.JkyID"
        sqlOya = sqlOya & " AND OyaGrp.T022FromDayMax = T022.FromDay)"
        sqlOya = sqlOya & " INNER JOIN T902_SvcSyuruiList AS T902"
        sqlOya = sqlOya & " ON OyaGrp.SvcSyuruiCD = T902.SvcSyuruiCD)"

        ' The city filter applies only when LabelCityCD holds a code.
        If Not strCityCD = "" Then
            sqlOya = sqlOya & " WHERE T024.ShicyousonCD = '" & Replace(strCityCD, "'", "''") & "'"
        End If

        ' Newest month comes first, then city, then recipient and child kana, then service type.
        sqlOya = sqlOya & " ORDER BY OyaGrp.Month DESC, T024.ShicyousonCD"
        sqlOya = sqlOya & ", T022.JkySeiKana, T022.JkyNaKana"
        sqlOya = sqlOya & ", T022.JidouSeiKana, T022.JidouNaKana"
        sqlOya = sqlOya & ", OyaGrp.SvcSyuruiCD"

        If ComDB.OpenConnection() = False Then
            Return False
        End If

        Dim OyaReader As OleDb.OleDbDataReader = Nothing
        If ComDB.OpenReader(OyaReader, sqlOya) = False Then
            ComDB.CloseConnection()
            Return False
        End If

        Dim cProcess As New DordaVo.ClassComProc
        ' This variable is reused only as the result holder for the per-row T040 query below.
        Dim CSVMadeMax As Object = New Object
        Dim i As Integer = 0

        Dim bgcolor As String
        ' BeginUpdate holds back grid redraws until EndUpdate after the loop.
        Me.FGridList.BeginUpdate()
        While OyaReader.Read()

            Me.FGridList.Rows.Add()
            i = i + 1

            '帳票制御フラグ
            Me.FGridList(i, 0) = False
            '支給管理ID
            Me.FGridList(i, 1) = OyaReader("ShikyuuKanriID")
            '作成年月
            Me.FGridList(i, 2) = cProcess.LongDateToString(CInt(OyaReader("Month")), DordaVo.ClassComProc.DateFormat.SeiReki, True, False)
            '市町村コード
            Me.FGridList(i, 3) = OyaReader("ShicyousonCD")
            '受給者番号
            Me.FGridList(i, 4) = OyaReader("JkyNo")
            '氏名[受給者]
            Me.FGridList(i, 5) = OyaReader("JkySei") & "　" & OyaReader("JkyNa")
            'かな[受給者]
            Me.FGridList(i, 6) = OyaReader("JkySeiKana") & " " & OyaReader("JkyNaKana")
            ' The row style is named "M" when the sex value is 0 and "W" otherwise. When JidouFlg
            ' is 1, the child's sex decides it instead.
            bgcolor = IIf(OyaReader("JkySex") = 0, "M", "W")

            '氏名[児童]
            If OyaReader("JidouFlg") = 1 Then
                Me.FGridList(i, 7) = OyaReader("JidouSei") & "　" & OyaReader("JidouNa")
                'かな[児童]
                Me.FGridList(i, 8) = OyaReader("JidouSeiKana") & " " & OyaReader("JidouNaKana")
                bgcolor = IIf(OyaReader("JidouSex") = 0, "M", "W")
            End If

            'サービス種類
            Me.FGridList(i, 9) = OyaReader("SvcSyuruiCD") & ":" & OyaReader("SvcSyuruiRyakusyou")

            'CSV作成日時
            If OyaReader("CSVMadeMax").ToString = "" Then
                ' Rows with no CSV creation time leave the column blank.
                Me.FGridList(i, 10) = ""
            Else
                Me.FGridList(i, 10) = cProcess.LongDateToString(CInt(Format(OyaReader("CSVMadeMax"), "yyyyMMdd")), DordaVo.ClassComProc.DateFormat.WaReki, True, False)
            End If

            '補足の給付額を表示する
            Dim sqlJoin As String
            ' For the row's ID, this picks the T040 row with the latest FromDay whose period
            ' overlaps the row's month, and reads its HskKyfGak.
            sqlJoin = "SELECT ShikyuuKanriID, MAX(FromDay) AS FromDayMax"
            sqlJoin = sqlJoin & " FROM T040_HskKyfGaku"
            sqlJoin = sqlJoin & " WHERE FromDay <= " & OyaReader("Month").ToString & "31"
            sqlJoin = sqlJoin & " AND ToDay >= " & OyaReader("Month").ToString & "01"
            sqlJoin = sqlJoin & " GROUP BY ShikyuuKanriID"
            sqlOya = "SELECT HskKyfGak"
            sqlOya = sqlOya & " FROM (" & sqlJoin & ") AS T040New"
            sqlOya = sqlOya & " INNER JOIN T040_HskKyfGaku AS T040"
            sqlOya = sqlOya & " ON T040New.ShikyuuKanriID = T040.ShikyuuKanriID"
            sqlOya = sqlOya & " AND T040New.FromDayMax = T040.FromDay"
            sqlOya = sqlOya & " WHERE T040.ShikyuuKanriID = " & OyaReader("ShikyuuKanriID").ToString
            ' Columns 11 and 12 are set only when the query succeeds and returns a value.
            ' Otherwise they keep the grid's defaults.
            If ComDB.GetScalar(sqlOya, CSVMadeMax, False) = True Then
                If Not CSVMadeMax Is Nothing Then
                    Me.FGridList(i, 11) = 1  '補足給付額の有りのとき、フラグを立てる
                    Me.FGridList(i, 12) = cProcess.DBNullToZero(CSVMadeMax)
                End If
            End If

            '取得レコードの背景色を変える
            Me.FGridList.Rows(i).Style = Me.FGridList.Styles(bgcolor)

        End While
        ' The reader and connection are closed only after the loop. The per-row scalar queries run
        ' while the reader is still open.
        Me.FGridList.EndUpdate()

        OyaReader.Close()
        OyaReader = Nothing

        ComDB.CloseConnection()

        cProcess = Nothing

        ' When no rows were read, the method returns False with the output buttons still disabled.
        If i = 0 Then
            MsgBox("対象となる受給者がいません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If

        ToolButtonEnabled(True)

        Return True

    End Function

    '-----------------------------------------------------------------------
    '   CSVファイルの作成
    '
    '   返り値：True=成功、False=失敗
    '-----------------------------------------------------------------------
    Private Function MakeJissekiCSV(ByVal ReceptMonth As String, ByVal CSVPath As String) As Boolean

        Dim cProcess As DordaVo.ClassComProc
        Dim CSVReader As System.IO.TextWriter
        Dim CheckFlag As Boolean = False

        Dim CheckRecNo As Integer = 0
        ' The scan stops at the first ticked row. With none ticked, nothing is opened or written.
        For j As Integer = 1 To Me.FGridList.Rows.Count - 1
            If Me.FGridList(j, 0) = True Then
                CheckRecNo = j
                Exit For
            End If
        Next j

        If CheckRecNo = 0 Then
            MsgBox("出力する受給者を選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If

        If ComDB.OpenConnection() = False Then
            Return False
        End If

        ' Index 0 of CSVLine stays unused. Data lines live at 1..DataCount.
        ReDim CSVLine(0)

        DataCount = 0
        For i As Integer = CheckRecNo To FGridList.Rows.Count - 1
            If Me.FGridList(i, 0) = True Then

                Erase KihonRec
                ' Each ticked row starts with a fresh KihonRec of 113 elements, indices 0 to 112.
                ReDim KihonRec(112)
                Dim Seq1 As Integer
                DataCount = DataCount + 1
                ' A slot is reserved before the data is known. Seq1 is this row's sequence number
                ' and CSVLine index, passed to the record routines.
                ReDim Preserve CSVLine(DataCount)
                Seq1 = DataCount

                Me.strSikyuID = Me.FGridList(i, 1).ToString
                ' Column 2 text plus "01日" must parse with CDate. Column 9 must begin with the
                ' two-character type code, as ShowList writes it ("code:name").
                Me.strCurMonth = Format(CDate(Me.FGridList(i, 2) & "01日"), "yyyyMM")
                Me.SvcSyuruiCD = Mid(Me.FGridList(i, 9), 1, 2)

                ' Any routine returning False jumps to CalcExit with CheckFlag still False, so the
                ' connection is closed and no file is written.
                If GetJigyoSvcID() = False Then
                    GoTo CalcExit
                End If

                '居宅／狭義の居宅／入所系
                Select Case Me.SvcSyuruiCD
                    ' These are string ranges, compared as text. "12" falls in the first case,
                    ' "32" in the second, and codes such as "14" or "21" go to Case Else.
                    Case "11" To "13", "15" '居宅介護
                        SvcKubun = SvcType.Kyotaku
                        OyaTable = "T031_OyaSvc"
                        KoTable = "T032_KoSvc"

                    Case "31" To "34", "81", "83", "85", "91", "93", "95" '狭義の居宅介護
                        SvcKubun = SvcType.Kyojyu
                        OyaTable = "T101_KyjOyaSvc"
                        KoTable = "T102_KyjKoSvc"

                    Case Else '入所系
                        SvcKubun = SvcType.Niccyu
                        OyaTable = "T111_NckOyaSvc"
                        KoTable = "T112_NckKoSvc"

                End Select

                '該当データなしフラグ
                Me.DataNon = True

                '入所系のとき
                If Me.SvcKubun <> SvcType.Kyotaku Then

                    Dim NyusyoTaisyoBi As Integer
                    Dim NyusyoTaisyoEDBN As Integer
                    ' For the non-Kyotaku tables, the two target-day values from
                    ' GetNyusyoTaisyoDay feed both the detail records and the basic record.
                    If GetNyusyoTaisyoDay(i, NyusyoTaisyoBi, NyusyoTaisyoEDBN) = False Then
                        GoTo CalcExit
                    End If

                    '各サービスコード記録のセット
                    If MeisaiRecSet(i, NyusyoTaisyoEDBN) = False Then
                        GoTo CalcExit
                    End If

                    '基本的情報のセット
                    If KihonRecSet(i, Seq1, NyusyoTaisyoBi, NyusyoTaisyoEDBN) = False Then
                        GoTo CalcExit
                    End If

                    ' When DataNon is still True, the reserved slot is given back. The next ticked
                    ' row then gets the same Seq1 and overwrites that CSVLine entry.
                    If Me.DataNon = True Then
                        Me.DataCount = Me.DataCount - 1
                    Else
                        ' CInt turns the month into a number, so type "33" from 201404 onward gets
                        ' the extra record. 201403 does not.
                        If Me.SvcSyuruiCD = "33" And CInt(Me.strCurMonth) >= 201404 Then
                            If KyotakuRecSet1802(i) = False Then
                                GoTo CalcExit
                            End If
                        End If
                    End If

                Else '在宅系の時
                    ' For Kyotaku types, type "12" before 200904 gets one more record.
                    If KyotakuRecSet(i, Seq1) = False Then
                        GoTo CalcExit
                    End If
                    If Me.DataNon = True Then
                        Me.DataCount = Me.DataCount - 1
                    Else
                        If Me.SvcSyuruiCD = "12" And CInt(Me.strCurMonth) < 200904 Then
                            If KyotakuRecSet0302(i) = False Then
                                GoTo CalcExit
                            End If
                        End If
                    End If
                End If

            End If

        Next i

        CheckFlag = True

' The label is reached both after a normal finish, with CheckFlag True, and by a GoTo on failure.
CalcExit:

        ComDB.CloseConnection()

        If CheckFlag = False Then
            Return False
        End If

        cProcess = New DordaVo.ClassComProc

        Try
            ' The writer overwrites any existing file at CSVPath in the system default encoding.
            CSVReader = My.Computer.FileSystem.OpenTextFileWriter(CSVPath, False, System.Text.Encoding.Default)
        Catch ex As Exception
            cProcess.SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            My.Application.Log.WriteException(ex)
            Return False
        End Try

        Try
            ' The header is the first line, with 11 fields. Its fourth field is the data-line
            ' count and its tenth is ReceptMonth.
            Dim arrWork(10) As String

            arrWork(0) = "1"
            arrWork(1) = "1"
            arrWork(2) = "0"
            arrWork(3) = Me.DataCount
            arrWork(4) = "J61"
            arrWork(5) = "0"
            arrWork(6) = Me.SelJigyoCD
            arrWork(7) = "0"
            arrWork(8) = "1"
            arrWork(9) = ReceptMonth
            arrWork(10) = ""
            CSVReader.WriteLine(cProcess.EditCSVLine(arrWork))

            For i As Integer = 1 To DataCount
                CSVReader.WriteLine(Me.CSVLine(i))
            Next

            ReDim arrWork(1)
            arrWork(0) = "3"
            ' The trailer count is DataCount + 2, the header and trailer included. Five data lines
            ' give 7.
            arrWork(1) = Me.DataCount + 2
            CSVReader.WriteLine(cProcess.EditCSVLine(arrWork))

        Catch ex As Exception
            cProcess.SystemErrMsgShow("ファイル書き込みエラー", ex.Message)
            My.Application.Log.WriteException(ex)
            CSVReader.Close()
            Return False
        End Try

        CSVReader.Close()

        cProcess = Nothing

        Return True

    End Function

End Class
