Option Strict Off
Option Explicit On

Imports GrapeCity.Win.Editors
Imports C1.Win.C1FlexGrid

Partial Public Class FormKihon
    Inherits System.Windows.Forms.Form

#Region "FormKihon 変数"
    '' <summary>編集タイプ</summary>

    '' <summary>イベントスルーするか</summary>

    '' <summary>給付マスタ用データセット</summary>

#Region "編集タイプ用列挙子"
    ''' <summary>
    ''' Saves a recipient's basic information from the form to the table T022_JkyBase, then
    ''' refreshes the two grids on screen. KihonSave runs InputCheck first, then resolves the
    ''' recipient ID and the target row, writes the form values into that row of dsJukyu, and runs
    ''' one UPDATE or INSERT inside a transaction. The DataSet changes are accepted or rejected to
    ''' match the outcome. The shared EditMode (TYPE_NEW, TYPE_ADD or TYPE_CORRECT) decides ID
    ''' allocation, row targeting, the SQL statement and which grid rows are added, and it is set to
    ''' TYPE_OFF after a successful save. Column 5 of FGridRireki holds dsJukyu row indexes and
    ''' column 7 of FGridJukyu holds recipient IDs; later lookups rely on both.
    ''' </summary>
    Private Enum EditType
        TYPE_NEW = 0
        TYPE_ADD = 1
        TYPE_CORRECT = 2
        TYPE_OFF = 3
    End Enum
#End Region
#End Region

#Region "基本情報 保存ボタン クリックイベント"
    ''' <summary>
    ''' 保存ボタンクリック処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Function KihonSave() As Boolean

        ' 入力チェック
        If InputCheck() = False Then
            ' 入力に不備がある場合、以下の処理は行わない
            Return False
        End If

        ' Zero is only a placeholder; both branches below overwrite it before it is written to the
        ' row.
        Dim intJkyID As Integer = 0

        ' New mode allocates a fresh ID; add and correct modes reuse the ID in column 7 of the
        ' selected recipient-list row, the same column that is filled further down.
        If EditMode = EditType.TYPE_NEW Then
            ' 新規モードの場合
            Dim com As New IxtaTix.ClassComData
            ' 一意なIDを取得する
            intJkyID = com.GetNewID(IxtaTix.ClassComData.IDType.jkyID)
            com = Nothing
            If intJkyID = -1 Then
                ' A return of -1 from GetNewID means no ID was allocated, so the method stops
                ' before any DataSet row is added.
                Return False
            End If
        Else
            ' 追加or修正モードの場合
            ' 選択している受給者のIDを取得
            intJkyID = CType(FGridJukyu(SelectJukyuRowNo, 7), Integer)
        End If

        Dim intFromDay As Integer = 0
        Dim intTargetIndex As Integer = 0

        ' Correct mode edits an existing dsJukyu row, found through the dataset index stored in
        ' history column 5. Its current FromDay is captured before the edit overwrites it, because
        ' the UPDATE's WHERE clause needs the old key.
        If EditMode = EditType.TYPE_CORRECT Then
            ' 修正モードの場合
            ' 選択している履歴の行を対象とする
            intTargetIndex = CType(FGridRireki(FGridRireki.Row, 5), Integer)
            ' 有効開始日を取得（主キー）
            intFromDay = CType(dsJukyu.Tables(0).Rows(intTargetIndex).Item("FromDay"), Integer)
        Else
            ' 新規or追加モードの場合
            ' 末尾に追加
            dsJukyu.Tables(0).Rows.Add()
            ' The new row is the last one, so with 3 rows before Add its index is 3.
            intTargetIndex = dsJukyu.Tables(0).Rows.Count - 1
        End If

        ' 各要素を取得
        Dim com2 As New DordaVo.ClassComProc

        ' When CheckJidou is unchecked, the child fields are forced to "", 0, DBNull and "00", so
        ' stale child input is never stored. A missing end date is stored as 99999999, which sorts
        ' after any real yyyyMMdd value.
        With dsJukyu.Tables(0).Rows(intTargetIndex)
            .BeginEdit()
            ' 受給者ID
            .Item("JkyID") = intJkyID
            ' 有効開始日
            .Item("FromDay") = Format(GcDateFrom.Value, "yyyyMMdd")
            ' 有効終了日
            .Item("ToDay") = IIf(GcDateTo.Value Is Nothing, 99999999, Format(GcDateTo.Value, "yyyyMMdd"))
            ' 姓
            .Item("JkySei") = com2.RemoveSQLErrString(GcTextSei.Text)
            ' 名
            .Item("JkyNa") = com2.RemoveSQLErrString(GcTextMei.Text)
            ' 姓カナ
            .Item("JkySeiKana") = com2.RemoveSQLErrString(GcTextSeiKana.Text)
            ' 名カナ
            .Item("JkyNaKana") = com2.RemoveSQLErrString(GcTextMeiKana.Text)
            ' 性別
            .Item("JkySex") = IIf(RadioWoman.Checked = True, 1, 0)
            ' 生年月日
            .Item("JkyBirthday") = IIf(GcDateBirth.Value Is Nothing, DBNull.Value, Format(GcDateBirth.Value, "yyyyMMdd"))
            ' 郵便番号
            .Item("JkyPostCD") = com2.RemoveSQLErrString(GcMaskPostCD.Value)
            ' 住所
            .Item("JkyAddress") = com2.RemoveSQLErrString(GcTextAddress.Text)
            ' 電話番号
            .Item("JkyTelephone") = com2.RemoveSQLErrString(GcMaskTel.Text)
            ' FAX
            .Item("JkyFax") = com2.RemoveSQLErrString(GcMaskFax.Text)
            ' 児童フラグ
            .Item("JidouFlg") = CheckJidou.CheckState
            ' 姓（児童）
            .Item("JidouSei") = IIf(CheckJidou.Checked = True, com2.RemoveSQLErrString(GcTextJidouSei.Text), "")
            ' 名（児童）
            .Item("JidouNa") = IIf(CheckJidou.Checked = True, com2.RemoveSQLErrString(GcTextJidouMei.Text), "")
            ' 姓カナ（児童）
            .Item("JidouSeiKana") = IIf(CheckJidou.Checked = True, com2.RemoveSQLErrString(GcTextJidouSeiKana.Text), "")
            ' 名カナ（児童）
            .Item("JidouNaKana") = IIf(CheckJidou.Checked = True, com2.RemoveSQLErrString(GcTextJidouMeiKana.Text), "")
            ' 性別（児童）
            .Item("JidouSex") = IIf(CheckJidou.Checked = True,
                                    IIf(RadioJidouWoman.Checked = True, 1, 0), 0)
            '生年月日(児童)
            .Item("JidouBirthday") = IIf(CheckJidou.Checked = True,
                                         IIf(GcDateJidouBirth.Value Is Nothing, DBNull.Value, Format(GcDateJidouBirth.Value, "yyyyMMdd")), DBNull.Value)
            ' 続柄
            .Item("JidouZokugaraID") = IIf(CheckJidou.Checked = True, dsZokugara.Tables(0).Rows(ComboZokuGara.SelectedIndex).Item("ZokugaraID").ToString, "00")
            .EndEdit()
        End With

        Dim strSQL As String
        Dim ret As Boolean

        ' If the connection fails, RejectChanges undoes the edit just made: an added row is
        ' removed and a corrected row gets its prior values back. It acts on every pending change
        ' in dsJukyu, not only this row.
        If Not ComDB.OpenConnection() Then
            dsJukyu.RejectChanges()
            Return False
        End If

        ComDB.BeginTransaction()

        ' SQL文文字列初期化
        strSQL = ""

        Dim dr As DataRow = dsJukyu.Tables(0).Rows(intTargetIndex)

        ' The UPDATE targets the row by JkyID and the original start date (intFromDay). This lets
        ' the user change FromDay itself, since the new value is in the SET list and the old one
        ' is in WHERE.
        If EditMode = EditType.TYPE_CORRECT Then
            'UPDATE

            strSQL = "UPDATE T022_JkyBase SET"
            'キー項目は更新しない
            strSQL = strSQL & " FromDay = " & dr.Item("FromDay")
            strSQL = strSQL & ",ToDay = " & dr.Item("ToDay")
            strSQL = strSQL & ",JkySei = " & com2.SQLEditBlankToNULL(dr.Item("JkySei").ToString)
            strSQL = strSQL & ",JkyNa = " & com2.SQLEditBlankToNULL(dr.Item("JkyNa").ToString)
            strSQL = strSQL & ",JkySeiKana = " & com2.SQLEditBlankToNULL(dr.Item("JkySeiKana").ToString)
            strSQL = strSQL & ",JkyNaKana = " & com2.SQLEditBlankToNULL(dr.Item("JkyNaKana").ToString)
            strSQL = strSQL & ",JkySex = " & dr.Item("JkySex")
            ' A DBNull birthday becomes the literal Null; otherwise the yyyyMMdd text is appended
            ' without quotes.
            strSQL = strSQL & ",JkyBirthday = " & IIf(dr.Item("JkyBirthday") Is System.DBNull.Value, "Null", dr.Item("JkyBirthday"))
            strSQL = strSQL & ",JkyPostCD = " & com2.SQLEditBlankToNULL(dr.Item("JkyPostCD").ToString)
            strSQL = strSQL & ",JkyAddress = " & com2.SQLEditBlankToNULL(dr.Item("JkyAddress").ToString)
            strSQL = strSQL & ",JkyTelephone = " & com2.SQLEditBlankToNULL(dr.Item("JkyTelephone").ToString)
            strSQL = strSQL & ",JkyFax = " & com2.SQLEditBlankToNULL(dr.Item("JkyFax").ToString)
            strSQL = strSQL & ",JidouFlg = " & dr.Item("JidouFlg")
            strSQL = strSQL & ",JidouSei = " & com2.SQLEditBlankToNULL(dr.Item("JidouSei").ToString)
            strSQL = strSQL & ",JidouNa = " & com2.SQLEditBlankToNULL(dr.Item("JidouNa").ToString)
            strSQL = strSQL & ",JidouSeiKana = " & com2.SQLEditBlankToNULL(dr.Item("JidouSeiKana").ToString)
            strSQL = strSQL & ",JidouNaKana = " & com2.SQLEditBlankToNULL(dr.Item("JidouNaKana").ToString)
            strSQL = strSQL & ",JidouSex = " & dr.Item("JidouSex")
            strSQL = strSQL & ",JidouBirthday = " & IIf(dr.Item("JidouBirthday") Is System.DBNull.Value, "Null", dr.Item("JidouBirthday"))
            strSQL = strSQL & ",JidouZokugaraID = " & com2.SQLEditBlankToNULL(dr.Item("JidouZokugaraID").ToString)

            'WHERE区作成（キー項目指定）
            strSQL = strSQL & " WHERE JkyID = " & intJkyID
            strSQL = strSQL & " AND FromDay = " & intFromDay

        Else
            'INSERT

            strSQL = "INSERT INTO T022_JkyBase ("
            ' ShicyousonCD and FukushiCD are listed but not filled from the form; the VALUES list
            ' below supplies Null for both.
            strSQL = strSQL & "JkyID,FromDay,ToDay,ShicyousonCD,FukushiCD,JkySei,JkyNa,JkySeiKana,JkyNaKana,JkySex,JkyBirthday"
            strSQL = strSQL & ",JkyPostCD,JkyAddress,JkyTelephone,JkyFax,JidouFlg,JidouSei,JidouNa,JidouSeiKana,JidouNaKana,JidouSex"
            strSQL = strSQL & ",JidouBirthday,JidouZokugaraID"
            strSQL = strSQL & ") VALUES ("

            strSQL = strSQL & " " & dr.Item("JkyID")
            strSQL = strSQL & "," & dr.Item("FromDay")
            strSQL = strSQL & "," & dr.Item("ToDay")
            strSQL = strSQL & ",Null"
            strSQL = strSQL & ",Null"
            strSQL = strSQL & "," & com2.SQLEditBlankToNULL(dr.Item("JkySei").ToString)
            strSQL = strSQL & "," & com2.SQLEditBlankToNULL(dr.Item("JkyNa").ToString)
            strSQL = strSQL & "," & com2.SQLEditBlankToNULL(dr.Item("JkySeiKana").ToString)
            strSQL = strSQL & "," & com2.SQLEditBlankToNULL(dr.Item("JkyNaKana").ToString)
            strSQL = strSQL & "," & dr.Item("JkySex")
            strSQL = strSQL & "," & IIf(dr.Item("JkyBirthday") Is System.DBNull.Value, "Null", dr.Item("JkyBirthday"))
            strSQL = strSQL & "," & com2.SQLEditBlankToNULL(dr.Item("JkyPostCD").ToString)
            strSQL = strSQL & "," & com2.SQLEditBlankToNULL(dr.Item("JkyAddress").ToString)
            strSQL = strSQL & "," & com2.SQLEditBlankToNULL(dr.Item("JkyTelephone").ToString)
            strSQL = strSQL & "," & com2.SQLEditBlankToNULL(dr.Item("JkyFax").ToString)
            strSQL = strSQL & "," & dr.Item("JidouFlg")
            strSQL = strSQL & "," & com2.SQLEditBlankToNULL(dr.Item("JidouSei").ToString)
            strSQL = strSQL & "," & com2.SQLEditBlankToNULL(dr.Item("JidouNa").ToString)
            strSQL = strSQL & "," & com2.SQLEditBlankToNULL(dr.Item("JidouSeiKana").ToString)
            strSQL = strSQL & "," & com2.SQLEditBlankToNULL(dr.Item("JidouNaKana").ToString)
            strSQL = strSQL & "," & dr.Item("JidouSex")
            strSQL = strSQL & "," & IIf(dr.Item("JidouBirthday") Is System.DBNull.Value, "Null", dr.Item("JidouBirthday"))
            strSQL = strSQL & "," & com2.SQLEditBlankToNULL(dr.Item("JidouZokugaraID").ToString)
            strSQL = strSQL & ")"

        End If

        dr = Nothing

        ' SQL文実行
        ret = ComDB.ExecuteSQL(strSQL, False)

        com2 = Nothing

        ' Commit and AcceptChanges go together: after AcceptChanges the row counts as unchanged,
        ' so a later RejectChanges will not undo it. On failure, both the database and the DataSet
        ' are rolled back.
        If ret = True Then
            'SQL文の実行に成功した場合
            ComDB.Commit()
            dsJukyu.AcceptChanges()
        Else
            'SQL文の実行に失敗した場合
            ComDB.RollBack()
            dsJukyu.RejectChanges()
        End If

        ' データベースを閉じる
        ComDB.EndTransaction()
        ' The transaction and connection are closed on both the success and failure paths, before
        ' the early return below.
        ComDB.CloseConnection()

        ' 保存処理に失敗した場合
        If ret = False Then Return False

        ' 保存処理に成功した場合
        If EditMode = EditType.TYPE_NEW Or EditMode = EditType.TYPE_ADD Then

            ' 履歴表に行を追加する
            EventFlg = False
            ' EventFlg is held False while grids are changed here and around each sort below; its
            ' declaration describes it as whether events are passed through.
            FGridRireki.Rows.Add()
            EventFlg = True

            ' 編集対象行を設定
            SelKRirekiRowNo = FGridRireki.Rows.Count - 1
        End If

        ' 履歴表に格納
        FGridRireki(SelKRirekiRowNo, 0) = GcDateFrom.Text
        ' A missing end date is shown as 無期限 rather than the 99999999 sentinel kept in the data.
        FGridRireki(SelKRirekiRowNo, 1) = IIf(GcDateTo.Value Is Nothing, "無期限", GcDateTo.Text)
        FGridRireki(SelKRirekiRowNo, 2) = IIf(GcMaskPostCD.Value = "", "", GcMaskPostCD.Text)
        FGridRireki(SelKRirekiRowNo, 3) = GcTextAddress.Text
        FGridRireki(SelKRirekiRowNo, 4) = GcMaskTel.Text
        ' Storing the dsJukyu index in column 5 is what lets later code (the correct-mode lookup,
        ' the overlap check, the recipient-list refresh) go from a history row back to its
        ' DataRow.
        FGridRireki(SelKRirekiRowNo, 5) = intTargetIndex    ' 行を特定するためのキーとなる予定

        ' 編集中だった行について
        ' 履歴表をソート
        EventFlg = False
        ' Selecting the edited row before sorting lets the method read FGridRireki.Row afterwards
        ' to find where that row moved.
        FGridRireki.Row = SelKRirekiRowNo
        ' A descending sort on the start-date column puts the latest period at the top. The
        ' recipient-list refresh below reads row 1 as that top data row.
        FGridRireki.Sort(SortFlags.Descending, 0)
        EventFlg = True

        FGridRireki.AutoSizeCols()

        ' 給付情報および利用者情報の更新
        If EditMode = EditType.TYPE_NEW Then
            ' 新規登録の場合

            ' 給付一覧に行を追加する
            EventFlg = False
            FGridJukyu.Rows.Add()
            EventFlg = True

            ' 編集対象行を設定
            SelectJukyuRowNo = FGridJukyu.Rows.Count - 1
        End If

        ' 給付一覧に格納

        Dim datarow1 As DataRow = dsJukyu.Tables(0).Rows(CType(FGridRireki(1, 5), Integer))
        ' The kanji name columns join the two parts with a full-width space, and the recipient
        ' kana column uses a half-width space.
        FGridJukyu(SelectJukyuRowNo, 0) = datarow1.Item("JkySei").ToString & "　" & datarow1.Item("JkyNa").ToString
        FGridJukyu(SelectJukyuRowNo, 1) = datarow1.Item("JkySeiKana").ToString & " " & datarow1.Item("JkyNaKana").ToString

        ' JidouFlg holds the CheckState value, so 1 means Checked. Indeterminate (2) and Unchecked
        ' (0) both take the blank branch.
        If datarow1.Item("JidouFlg") = 1 Then
            ' 児童がいる場合
            FGridJukyu(SelectJukyuRowNo, 2) = datarow1.Item("JidouSei").ToString & "　" & datarow1.Item("JidouNa").ToString
            FGridJukyu(SelectJukyuRowNo, 3) = datarow1.Item("JidouSeiKana").ToString & "　" & datarow1.Item("JidouNaKana").ToString
        Else
            'いない場合
            FGridJukyu(SelectJukyuRowNo, 2) = ""
            FGridJukyu(SelectJukyuRowNo, 3) = ""
        End If

        If datarow1.Item("JkyPostCD").ToString = "" Then
            ' 郵便番号が入力されていない場合
            FGridJukyu(SelectJukyuRowNo, 4) = ""
        Else

            ' A seven-digit code such as 1234567 is shown as 123-4567; Mid with no length takes
            ' everything from the fourth character on.
            FGridJukyu(SelectJukyuRowNo, 4) = Mid(datarow1.Item("JkyPostCD").ToString, 1, 3) _
                                            & "-" _
                                            & Mid(datarow1.Item("JkyPostCD").ToString, 4)
        End If

        FGridJukyu(SelectJukyuRowNo, 5) = datarow1.Item("JkyAddress").ToString
        FGridJukyu(SelectJukyuRowNo, 6) = datarow1.Item("JkyTelephone").ToString
        ' Column 7 keeps the recipient ID, which add and correct modes and the overlap query read
        ' back from the selected row.
        FGridJukyu(SelectJukyuRowNo, 7) = datarow1.Item("JkyID")

        ' The row style follows the child's sex when a child is recorded, otherwise the
        ' recipient's; 1 gives the "W" style and anything else "M". Both styles must exist in
        ' FGridJukyu.Styles.
        Dim Key As String = ""
        If datarow1.Item("JidouFlg") = 1 Then
            If datarow1.Item("JidouSex") = 1 Then
                Key = "W"
            Else
                Key = "M"
            End If
        Else
            If datarow1.Item("JkySex") = 1 Then
                Key = "W"
            Else
                Key = "M"
            End If
        End If

        FGridJukyu.Rows(SelectJukyuRowNo).Style = FGridJukyu.Styles(Key)

        datarow1 = Nothing

        '戻す
        EventFlg = False
        FGridJukyu.Row = SelectJukyuRowNo
        ' An ascending sort on the kana column reorders the list, so the row index set earlier may
        ' no longer point at the edited recipient until it is read back below.
        FGridJukyu.Sort(SortFlags.Ascending, 1)
        EventFlg = True

        FGridJukyu.AutoSizeCols()

        EditMode = EditType.TYPE_OFF

        ' Both selected-row numbers are refreshed from the grids, whose current rows followed the
        ' edited rows through the sorts.
        SelectJukyuRowNo = FGridJukyu.Row
        SelKRirekiRowNo = FGridRireki.Row

        ' 編集している行が見えるようにスクロールする
        FGridJukyu.ShowCell(SelectJukyuRowNo, 0)
        FGridRireki.ShowCell(SelKRirekiRowNo, 0)

        '　ボタンの有効無効設定
        TButtonEnabled(1)

        ControlEnabled(False)

        MsgBox("基本情報を保存しました。", vbInformation + vbOKOnly, "ゆう！ケア")

        Return True

    End Function

    ''' <summary>
    ''' Validates the form in a fixed order: start date, end date and range, period overlap,
    ''' recipient names, then child names. At the first failure it shows a message, focuses the
    ''' offending control and returns False. A failed overlap query also returns False, but without
    ''' a message here.
    ''' </summary>
    Private Function InputCheck() As Boolean

        If Not (GcDateFrom.Value Is Nothing) Then
            ' 有効開始日に何らかの値が格納されている場合
        Else
            ' 何も格納されていない場合
            MsgBox("有効開始日を入力してください。", vbExclamation + vbOKOnly, "ゆう！ケア")
            GcDateFrom.Focus()
            Return False
        End If

        Dim intFromDay As Integer   ' 有効開始日
        Dim intToDay As Integer     ' 有効終了日

        ' yyyyMMdd digits run from most to least significant, so comparing them as integers
        ' matches calendar order.
        intFromDay = CType(Format(GcDateFrom.Value, "yyyyMMdd"), Integer)
        ' With no end date, 99999999 makes the period open-ended in both the range check and the
        ' overlap query.
        intToDay = CType(IIf(GcDateTo.Value Is Nothing, 99999999, Format(GcDateTo.Value, "yyyyMMdd")), Integer)

        ' The end date is required and ordered only when CheckTo is checked. If it is unchecked,
        ' any value still in GcDateTo is used as intToDay without the order check.
        If CheckTo.Checked = True Then
            ' 有効終了日が無期限にチェックされていない場合
            If Not (GcDateTo.Value Is Nothing) Then
                ' 有効終了日に何らかの値が格納されている場合
            Else
                ' 何も格納されていない場合
                MsgBox("有効終了日を入力してください。", vbExclamation + vbOKOnly, "ゆう！ケア")
                GcDateTo.Focus()
                Return False
            End If

            ' Equal start and end pass, so a one-day period is allowed.
            If intFromDay <= intToDay Then
                ' 有効開始日が有効終了日と等しいか過去の場合
            Else
                ' 有効開始日が有効終了日よりも未来の場合
                MsgBox("有効開始日と有効終了日が逆転しています。", vbExclamation + vbOKOnly, "ゆう！ケア")
                GcDateFrom.Focus()
                Return False
            End If
        End If

        ' 追加または修正の場合
        If EditMode = EditType.TYPE_ADD Or EditMode = EditType.TYPE_CORRECT Then

            ' 有効期間が受給者ごとに重複していないか問い合わせ
            ' SQL文作成
            Dim strSQL As String
            ' Two inclusive periods overlap when the existing FromDay <= new ToDay and the
            ' existing ToDay >= new FromDay. For example, existing 10–20 and new 20–30 overlap on
            ' 20 and are rejected. New mode skips this query because a new recipient has no
            ' history yet.
            strSQL = "SELECT COUNT(*) FROM T022_JkyBase"

            ' 選択している受給者のIDを取得
            strSQL = strSQL & " WHERE JkyID = " & CType(FGridJukyu(SelectJukyuRowNo, 7), Integer)

            ' 有効期間が重複しないことをレコードセレクション条件とする
            ' 既存レコードの有効開始日が入力された有効終了日以前 かつ
            ' 既存レコードの有効終了日が入力された有効開始日以降 であるならNGと判定できる
            strSQL = strSQL & " AND FromDay <= " & intToDay
            strSQL = strSQL & " AND ToDay >= " & intFromDay

            ' 修正処理中の場合
            If EditMode = EditType.TYPE_CORRECT Then
                ' 現在編集中の行について、最初の入力にて設定された有効開始日に等しくないレコードを条件指定する
                strSQL = strSQL & " AND FromDay <> " & dsJukyu.Tables(0).Rows(CType(FGridRireki(FGridRireki.Row, 5), Integer)).Item("FromDay")
            End If

            ' In correct mode the query has also excluded the record being edited, by its original
            ' FromDay from the dataset row behind the selected history row, so a record never
            ' overlaps itself.
            Dim CheckCount As Object = New Object
            If ComDB.GetScalar(strSQL, CheckCount, True) = False Then
                ' SQL実行エラーの 場合

                Return False
            End If

            ' Any matching count above zero means a conflicting period.
            If CType(CheckCount, Integer) <= 0 Then
                ' 重複する期間がない場合
            Else
                ' 重複する期間があれば
                MsgBox("有効期間が登録済みの履歴と重複しています。", vbExclamation + vbOKOnly, "ゆう！ケア")
                GcDateFrom.Focus()
                Return False
            End If
        End If

        ' Trim makes whitespace-only input count as empty. Family and given names are checked
        ' separately but share one message.
        If Trim(GcTextSei.Text) = "" Then
            ' 何も入力されていない場合
            MsgBox("受給者の氏名を入力してください。", vbExclamation + vbOKOnly, "ゆう！ケア")
            GcTextSei.Focus()
            Return False
        End If

        If Trim(GcTextMei.Text) = "" Then
            ' 何も入力されていない場合
            MsgBox("受給者の氏名を入力してください。", vbExclamation + vbOKOnly, "ゆう！ケア")
            GcTextMei.Focus()
            Return False
        End If

        If Trim(GcTextSeiKana.Text) = "" Then
            ' 何も入力されていない場合
            MsgBox("受給者の氏名(カナ)を入力してください。", vbExclamation + vbOKOnly, "ゆう！ケア")
            GcTextSeiKana.Focus()
            Return False
        End If

        If Trim(GcTextMeiKana.Text) = "" Then
            ' 何も入力されていない場合
            MsgBox("受給者の氏名(カナ)を入力してください。", vbExclamation + vbOKOnly, "ゆう！ケア")
            GcTextMeiKana.Focus()
            Return False
        End If

        '/// 児童について
        'CheckJidou がチェック（児童あり）されていない場合は児童の項目をチェックしない
        If CheckJidou.Checked Then
            ' These child checks match the fields KihonSave keeps only when CheckJidou is checked.
            If Trim(GcTextJidouSei.Text) = "" Then
                ' 何も入力されていない場合
                MsgBox("児童の氏名を入力してください。", vbExclamation + vbOKOnly, "ゆう！ケア")
                GcTextJidouSei.Focus()
                Return False
            End If

            If Trim(GcTextJidouMei.Text) = "" Then
                ' 何も入力されていない場合
                MsgBox("児童の氏名を入力してください。", vbExclamation + vbOKOnly, "ゆう！ケア")
                GcTextJidouMei.Focus()
                Return False
            End If

            If Trim(GcTextJidouSeiKana.Text) = "" Then
                ' 何も入力されていない場合
                MsgBox("児童の氏名(カナ)を入力してください。", vbExclamation + vbOKOnly, "ゆう！ケア")
                GcTextJidouSeiKana.Focus()
                Return False
            End If

            If Trim(GcTextJidouMeiKana.Text) = "" Then
                ' 何も入力されていない場合
                MsgBox("児童の氏名(カナ)を入力してください。", vbExclamation + vbOKOnly, "ゆう！ケア")
                GcTextJidouMeiKana.Focus()
                Return False
            End If
        End If

        Return True
    End Function

#End Region

End Class
