Imports JaldeTro
Imports IxtaTix
Imports DordaVo

''' <summary>
''' 居宅介護系サービス入力の利用者選択画面。事業所サービス（種類 11・12・13・15・33）と年月で
''' 契約のある受給者を一覧し、選んだ受給者のサービス入力画面を開く。
''' </summary>
Public Class FormSelect
    '--------------------------------------------------------------------------------
    '   クラス変数定義
    '--------------------------------------------------------------------------------
    Dim dsSvcJigyo As New DataSet       'サービス内容一覧データセット

    ''' <summary>
    ''' One ClassComEvent per bound control. Index 0 serves ComboSvcJigyoMei and index 1 serves
    ''' GcDateSvcMonth. Both are created in Load and released in FormClosed.
    ''' </summary>
    Dim ComEvent(1) As ClassComEvent

    '--------------------------------------------------------------------------------
    '   フォームがクローズされた
    '--------------------------------------------------------------------------------
    Private Sub FormSelect_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        'データセットが生成されていれば破棄
        If dsSvcJigyo IsNot Nothing Then
            dsSvcJigyo.Dispose()
            dsSvcJigyo = Nothing
        End If

        'データベースクローズ
        ComDB = Nothing
        ' Only this form's references are dropped here. ShowList and ServiceInput each close any
        ' connection they open themselves.
        ComSvcDB = Nothing

        'イベント定義破棄
        ComEvent(0) = Nothing
        ComEvent(1) = Nothing
    End Sub

    '--------------------------------------------------------------------------------
    '   フォームロード時処理
    '--------------------------------------------------------------------------------
    Private Sub FormSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim SQLText As String

        Me.Text = "ゆう！ケア／支援費・請求　居宅介護系　" & Me.Text

        'イベント定義
        ComEvent(0) = New ClassComEvent
        ComEvent(1) = New ClassComEvent

        'コントロールの使用色定義
        ComEvent(0).BindControl(ComboSvcJigyoMei, Color.SandyBrown)
        ComEvent(1).BindControl(GcDateSvcMonth, Color.SandyBrown)

        'データベースオープン処理（実績はYJMain、サービスコードはYJSvcCD）
        ComDB = New ClassComDB
        ComDB.DBInitSet(ClassComDB.YJDBName.dbMain, "", "", "")

        ComSvcDB = New ClassComDB
        ComSvcDB.DBInitSet(ClassComDB.YJDBName.dbSvcCD, "", "", "")

        Dim ComSQL As New ClassComSQL

        '居宅介護系サービス一覧読込み（最新の事業所サービス情報）
        SQLText = "SELECT T003.JgySvcKanriID, T003.JgyNo, T003.SvcJgyMei"
        SQLText = SQLText & ", T003.SvcSyuruiCD, T003.SvcSyuruiMei"
        SQLText = SQLText & " FROM T003_JgySvc AS T003"
        ' The T003NewSQL subquery is joined on FromDay = FromDayMax. This keeps one row per
        ' JgySvcKanriID: the row whose FromDay equals the subquery's maximum.
        SQLText = SQLText & " INNER JOIN (" & ComSQL.T003NewSQL("") & ") AS T003New"
        SQLText = SQLText & " ON T003.JgySvcKanriID = T003New.JgySvcKanriID"
        SQLText = SQLText & " AND T003.FromDay = T003New.FromDayMax"
        ' The combo text is built from these two-digit codes. ServiceInput later reads the first
        ' two characters back as SelSvcSyuruiCD.
        SQLText = SQLText & " WHERE T003.SvcSyuruiCD IN ('11', '12', '13', '15', '33')"
        ' Combo items are added in this row order. SelectedIndexChanged therefore uses the combo
        ' index directly as a row index into Tables(0).
        SQLText = SQLText & " ORDER BY T003.JgyNo, T003.SvcSyuruiCD, T003.JgySvcKanriID"
        ComSQL = Nothing

        ' When DataFill fails the form closes, and Return stops the rest of Load from running
        ' against an empty DataSet.
        If ComDB.DataFill(dsSvcJigyo, SQLText, "SvcJigyo", False) = False Then
            Me.Close()
            Return
        End If

        '該当するデータが取得できなかった場合
        With dsSvcJigyo.Tables(0)
            ' This check must come before SelectedIndex = 0 is set below, because that assignment
            ' would fail on an empty combo.
            If .Rows.Count = 0 Then
                MsgBox("事業者に居宅介護系のサービスが登録されていません。" & vbCrLf &
                        "先に事業者のサービス情報を登録してください。", vbExclamation + vbOKOnly,
                        "ゆう！ケア")
                Me.Close()
                Return
            End If
        End With

        '事業者選択コンボボックス編集（"種類コード:事業所サービス名"）
        For i As Integer = 0 To dsSvcJigyo.Tables(0).Rows.Count - 1
            With dsSvcJigyo.Tables(0).Rows(i)
                ComboSvcJigyoMei.Items.Add(.Item("SvcSyuruiCD") & ":" & .Item("SvcJgyMei"))
            End With
        Next

        '第１項目に初期設定
        ComboSvcJigyoMei.SelectedIndex = 0

        'サービス提供年月に現在の年月を初期設定
        GcDateSvcMonth.Value = Now

        '一覧クリア
        FGridList.Rows.Count = 1

        '行スタイルセットアップ
        Dim rsM As C1.Win.C1FlexGrid.CellStyle = FGridList.Styles.Add("M")
        ' ShowList looks up styles M and W by name, so both must exist before ShowList(False) runs
        ' below.
        rsM.ForeColor = Color.Black
        Dim rsW As C1.Win.C1FlexGrid.CellStyle = FGridList.Styles.Add("W")
        rsW.ForeColor = Color.Red

        '固定行の高さセット
        FGridList.Rows(0).Height = 30

        ' Setting SelectedIndex and Value above fires their change handlers, which disable the
        ' Input button. Running ShowList after them means its own enabling is not undone.
        ' MessageShow False suppresses the no-recipients message on first load.
        Call ShowList(False)

        Dim ComProc As New ClassComProc

        ComProc.FormSizeInitialize(Me)

        ComProc = Nothing

    End Sub

    '--------------------------------------------------------------------------------
    '   事業者選択コンボボックスの項目が選択された
    '--------------------------------------------------------------------------------
    Private Sub ComboSvcJigyoMei_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboSvcJigyoMei.SelectedIndexChanged

        ' This relies on combo items matching Tables(0) rows one to one.
        With dsSvcJigyo.Tables(0).Rows(ComboSvcJigyoMei.SelectedIndex)
            LabelJigyoCD.Text = .Item("JgyNo")
            LabelSvcSyuruiMei.Text = .Item("SvcSyuruiMei").ToString
            '事業者サービスIDをTagにセット
            LabelJigyoCD.Tag = .Item("JgySvcKanriID")
        End With

        'ボタンの再活性判定
        Call ButtonEnabled(False)

    End Sub

    '--------------------------------------------------------------------------------
    '   サービス年月が変更された
    '--------------------------------------------------------------------------------
    Private Sub GcDateSvcMonth_ValueChanged(sender As Object, e As EventArgs) Handles GcDateSvcMonth.ValueChanged

        'ボタンの再活性判定
        Call ButtonEnabled(False)

        '2007年4月より前は選択できない
        If GcDateSvcMonth.Value.ToString <> "" Then
            ' The date is compared as a yyyyMMdd number. For 2006/12/15 the value 20061215 is
            ' below 20070401, so it is reset. Setting Value raises ValueChanged again, and the
            ' second pass sees 20070401, which is not below the limit, so it does not repeat.
            If CInt(Format(GcDateSvcMonth.Value, "yyyyMMdd")) < 20070401 Then
                ' The VB runtime converts the string to a date using the current culture.
                GcDateSvcMonth.Value = "2007/04/01"
            End If
        End If

    End Sub

    '--------------------------------------------------------------------------------
    '   [表示]ボタンクリック時処理
    '--------------------------------------------------------------------------------
    Private Sub ButtonShow_Click(sender As Object, e As EventArgs) Handles ButtonShow.Click

        ' MessageShow takes its default of True, so an empty result shows a message here.
        Call ShowList()

    End Sub

    '--------------------------------------------------------------------------------
    '   一覧表ダブルクリック時
    '--------------------------------------------------------------------------------
    Private Sub FGridList_DoubleClick(sender As Object, e As EventArgs) Handles FGridList.DoubleClick
        'サービス入力画面を表示する
        If ButtonInput.Enabled = False Then
            ' ButtonInput is disabled whenever the combo or month has changed since the last
            ' ShowList, or when that list came back empty. In those cases the grid rows may not
            ' belong to the current selection, so input is refused.
            MsgBox("事業者または年月が変更されています。" & vbCrLf &
                    "表示ボタンを押して、もう一度表示してください。",
                    vbOKOnly + vbInformation, "ゆう！ケア")
            Return
        End If

        Call ServiceInput()

    End Sub

    '--------------------------------------------------------------------------------
    '   [入力]ボタンクリック時処理
    '--------------------------------------------------------------------------------
    Private Sub ButtonInput_Click(sender As Object, e As EventArgs) Handles ButtonInput.Click

        ' The button can only be clicked while it is enabled, so the selection check done in the
        ' double-click handler is not needed here.
        Call ServiceInput()

    End Sub

    '--------------------------------------------------------------------------------
    '   [戻る]ボタンクリック時処理
    '--------------------------------------------------------------------------------
    Private Sub ButtonEnd_Click(sender As Object, e As EventArgs) Handles ButtonEnd.Click

        Me.Close()

    End Sub

    '--------------------------------------------------------------------------------
    '   [入力]ボタンの有効・無効をセットする
    '--------------------------------------------------------------------------------
    Private Sub ButtonEnabled(ByVal Status As Boolean)

        ' ButtonInput is the only control toggled here. Every selection change and the start of
        ' ShowList pass False; only a ShowList that loads at least one row passes True.
        ButtonInput.Enabled = Status

    End Sub

    '--------------------------------------------------------------------------------
    '   受給者一覧取得処理
    '
    '   [引数]  MessageShow - True：メッセージを表示(省略可デフォルト値=True)
    '--------------------------------------------------------------------------------
    Private Sub ShowList(Optional ByVal MessageShow As Boolean = True)
        Dim ComProc As ClassComProc
        Dim ComSQL As ClassComSQL
        Dim MyReader As OleDb.OleDbDataReader

        Dim BirthInteger As Integer
        Dim JkySex As String
        Dim WorkJigyoID As String       '事業者サービスID

        Dim strMonth As String          'サービス年月(選択項目)

        Dim SQLStrK As String
        Dim SQLStrS As String
        Dim SQLText As String
        Dim SQLWhere As String

        'サービス年月の選択がない場合
        If GcDateSvcMonth.Value.ToString = "" Then
            MsgBox("サービス提供年月を指定してください。", vbExclamation + vbOKOnly,
                    "ゆう！ケア")
            Return
        End If

        ' strMonth builds numeric day bounds. For April 2024 they are 20240431 as the upper bound
        ' and 20240401 as the lower. Day 31 works for every month because the comparison is
        ' numeric.
        strMonth = Format(GcDateSvcMonth.Value, "yyyyMM")

        '事業者サービスIDセット(Tagから、数値のみ)
        WorkJigyoID = CInt(LabelJigyoCD.Tag).ToString

        '一覧クリア
        FGridList.Rows.Count = 1

        'ボタンの再活性判定
        Call ButtonEnabled(False)

        ComSQL = New ClassComSQL

        'サービス年月の契約情報があるか判定する為の条件
        ' 値はパラメータ（?）で渡す：SQLWhere を使う３か所とも 月末日, 月初日 の順
        SQLWhere = " WHERE FromDay <= ?"
        ' SQLWhere is reused three times: in the T026 subquery, in T024NewSQL and in T022NewSQL.
        ' Each use adds two placeholders.
        SQLWhere = SQLWhere & " AND ToDay >= ?"

        'サービスにおける契約がある支給管理IDを抽出
        SQLStrK = "SELECT ShikyuuKanriID"
        SQLStrK = SQLStrK & " FROM T026_Keiyaku"
        SQLStrK = SQLStrK & SQLWhere
        SQLStrK = SQLStrK & " AND JgySvcKanriID = ?"
        ' Grouping gives one row per ID even when several contracts overlap the month, so each
        ' recipient appears once.
        SQLStrK = SQLStrK & " GROUP BY ShikyuuKanriID"

        'サービス年月のサービスがある支給管理IDを抽出
        SQLStrS = "SELECT ShikyuuKanriID"
        ' This is the latest input time per ID for this service and month. It is shown in column
        ' 11.
        SQLStrS = SQLStrS & ", Max(NyuuryokuTime) AS NyuuryokuTimeMax"
        SQLStrS = SQLStrS & " FROM T031_OyaSvc"
        SQLStrS = SQLStrS & " WHERE JgySvcKanriID = ?"
        SQLStrS = SQLStrS & " AND Month = ?"
        SQLStrS = SQLStrS & " GROUP BY ShikyuuKanriID"

        '該当する契約内容がある人のSQL文を作成
        SQLText = "SELECT T026.ShikyuuKanriID"
        SQLText = SQLText & " ,T022.JkySei ,T022.JkyNa"
        SQLText = SQLText & " ,T022.JkySeiKana ,T022.JkyNaKana ,T022.JkySex ,T022.JkyBirthday"
        SQLText = SQLText & " ,T022.JidouFlg ,T022.JidouSei ,T022.JidouNa"
        SQLText = SQLText & " ,T022.JidouSeiKana ,T022.JidouNaKana ,T022.JidouSex ,T022.JidouBirthday"
        SQLText = SQLText & " ,T024.ShicyousonCD ,T011.SMeiKanji ,T024.JkyNo"
        SQLText = SQLText & " ,T031.NyuuryokuTimeMax"
        ' OLE DB binds ? placeholders by position in the final SQL text. The order is T026 (3),
        ' T024New (2), T022New (2), then T031 (2), nine in all, and it must match the array passed
        ' to OpenReader. Reordering these joins requires reordering that array.
        SQLText = SQLText & " FROM ((((" & SQLStrK & ") AS T026"
        SQLText = SQLText & " INNER JOIN ((" & ComSQL.T024NewSQL(SQLWhere) & ") AS T024New"
        SQLText = SQLText & " INNER JOIN T024_Shikyuu AS T024"
        SQLText = SQLText & " ON T024New.ShikyuuKanriID = T024.ShikyuuKanriID"
        ' The join keeps only the T024 row whose FromDay equals the subquery's FromDayMax for that
        ' ID. The T022 join below works the same way.
        SQLText = SQLText & " AND T024New.FromDayMax = T024.FromDay)"
        SQLText = SQLText & " ON T026.ShikyuuKanriID = T024New.ShikyuuKanriID)"
        SQLText = SQLText & " INNER JOIN ((" & ComSQL.T022NewSQL(SQLWhere) & ") AS T022New"
        SQLText = SQLText & " INNER JOIN T022_JkyBase AS T022"
        SQLText = SQLText & " ON T022New.JkyID = T022.JkyID"
        SQLText = SQLText & " AND T022New.FromDayMax = T022.FromDay)"
        SQLText = SQLText & " ON T024.JkyID = T022New.JkyID)"
        ' LEFT JOIN keeps recipients who have a contract but no service records. For them
        ' NyuuryokuTimeMax is null.
        SQLText = SQLText & " LEFT JOIN (" & SQLStrS & ") AS T031"
        SQLText = SQLText & " ON T026.ShikyuuKanriID = T031.ShikyuuKanriID)"
        SQLText = SQLText & " LEFT JOIN T011_Shicyouson AS T011"
        SQLText = SQLText & " ON T024.ShicyousonCD = T011.ShicyousonCD"
        ' Only rows whose city has FukushiCD '0' are kept. A city code with no T011 row gives null
        ' here and is excluded.
        SQLText = SQLText & " WHERE T011.FukushiCD = '0'"
        SQLText = SQLText & " ORDER BY T022.JkySeiKana ,T022.JkyNaKana"
        SQLText = SQLText & " ,T022.JidouSeiKana ,T022.JidouNaKana"

        ComSQL = Nothing

        ' The connection is opened only after the SQL is built. Each exit below closes it.
        If ComDB.OpenConnection() = False Then
            Return
        End If

        MyReader = Nothing

        '? の順：T026（月末日, 月初日, 事業者サービスID）、T024New・T022New（月末日, 月初日）、T031（事業者サービスID, 年月）
        If ComDB.OpenReader(MyReader, SQLText, New Object() {CInt(strMonth & "31"), CInt(strMonth & "01"), CInt(WorkJigyoID),
                                                             CInt(strMonth & "31"), CInt(strMonth & "01"),
                                                             CInt(strMonth & "31"), CInt(strMonth & "01"),
                                                             CInt(WorkJigyoID), CInt(strMonth)}) = False Then
            ' OpenConnection succeeded, so the connection is closed before returning.
            ComDB.CloseConnection()
            Return
        End If

        ComProc = New ClassComProc

        ' i counts added rows and also serves as the grid row index, because row 0 is the fixed
        ' header.
        Dim i As Integer = 0

        FGridList.BeginUpdate()

        Do Until MyReader.Read = False

            FGridList.Rows.Add()

            i = i + 1           '行インクリメント

            'データのバインド
            FGridList(i, 0) = False     ' 選択チェック
            FGridList(i, 1) = MyReader("ShikyuuKanriID")    ' 支給管理ID

            '本人情報編集
            FGridList(i, 2) = MyReader("JkySei") & "　" & MyReader("JkyNa")
            FGridList(i, 3) = MyReader("JkySeiKana") & " " & MyReader("JkyNaKana")

            ' DBNullToZero turns a null birthday into 0, which skips the age column below.
            BirthInteger = ComProc.DBNullToZero(MyReader("JkyBirthday"))

            ' 0 maps to M (black) and anything else to W (red), using the styles added in Load. A
            ' null value counts as 0.
            JkySex = IIf(ComProc.DBNullToZero(MyReader("JkySex")) = 0, "M", "W")

            '児童情報が設定されている場合は、年齢・性別は児童のもの
            If ComProc.DBNullToZero(MyReader("JidouFlg")) = 1 Then
                ' When JidouFlg is 1, the child's name fills columns 4 and 5, and age and sex come
                ' from the child too.
                FGridList(i, 4) = MyReader("JidouSei") & "　" & MyReader("JidouNa")
                FGridList(i, 5) = MyReader("JidouSeiKana") & " " & MyReader("JidouNaKana")

                BirthInteger = ComProc.DBNullToZero(MyReader("JidouBirthday"))

                JkySex = IIf(ComProc.DBNullToZero(MyReader("JidouSex")) = 0, "M", "W")
            End If

            ' Column 6 is derived from JkySex, so it follows the child override.
            FGridList(i, 6) = IIf(JkySex = "M", "男", "女")

            If BirthInteger > 0 Then
                ' BirthInteger is a yyyyMMdd number such as 20100315. It is formatted with slashes
                ' for CDate, and the age is computed against today, not against the service month.
                FGridList(i, 7) = ComProc.CalcuAge(CDate(ComProc.LongDateToString(BirthInteger, ClassComProc.DateFormat.Slash, True, False)), Now).ToString
            End If

            FGridList(i, 8) = MyReader("ShicyousonCD")      '支給市町村コード
            FGridList(i, 9) = MyReader("SMeiKanji").ToString      '支給市町村名称
            FGridList(i, 10) = MyReader("JkyNo")          '受給者番号
            ' The cell stays empty when the recipient has no service records in this month.
            If IsDBNull(MyReader("NyuuryokuTimeMax")) = False Then
                FGridList(i, 11) = MyReader("NyuuryokuTimeMax")    '登録年月日時分秒
            End If

            '行スタイルセットアップ
            FGridList.Rows(i).Style = FGridList.Styles(JkySex)
        Loop
        ' EndUpdate resumes the redraw suspended by BeginUpdate.
        FGridList.EndUpdate()       '再描画

        MyReader.Close()            'データリーダークローズ
        MyReader = Nothing
        ComDB.CloseConnection()     'データベースクローズ

        ComProc = Nothing

        ' With no rows, the Input button stays disabled from the start of this method. When
        ' MessageShow is False nothing is shown.
        If i = 0 Then
            If MessageShow = True Then
                MsgBox("対象となる受給者がいません。", vbExclamation + vbOKOnly,
                        "ゆう！ケア")
                Return
            End If
        Else
            'ボタンの再活性判定
            Call ButtonEnabled(True)
        End If

    End Sub

    '--------------------------------------------------------------------------------
    '   サービス入力処理
    '--------------------------------------------------------------------------------
    Private Sub ServiceInput()

        Dim DResult As DialogResult
        Dim FormInput As FormServiceInput
        Dim RowCurrent As Integer
        Dim SQLText As String
        Dim UpdTime As Object

        ' FGridList.Row is the current row. A value below Rows.Fixed means the header or no row is
        ' selected.
        RowCurrent = FGridList.Row
        If RowCurrent < FGridList.Rows.Fixed Or RowCurrent > FGridList.Rows.Count - 1 Then
            MsgBox("受給者を選択してください。", vbExclamation + vbOKOnly, "ゆう！ケア")
            Return
        End If

        '選択項目をグローバル項目にセット（IDは数値のみ）
        strSelJgSvcID = CInt(LabelJigyoCD.Tag).ToString
        ' The Retry branch below reuses strSelJgSvcID, strCurMonth and strCurShikyuID as its query
        ' parameters.
        SelJigyoCD = LabelJigyoCD.Text
        ' The combo text has the form "code:name". For "12:名前", Mid 1,2 gives "12", and Mid from 4
        ' (at 978) gives "名前".
        SelSvcSyuruiCD = Mid(ComboSvcJigyoMei.Text, 1, 2)
        strCurMonth = Format(GcDateSvcMonth.Value, "yyyyMM")
        strCurShikyuID = CInt(FGridList(RowCurrent, 1)).ToString

        FormInput = New FormServiceInput

        With FormInput
            .LabelJigyoCD.Text = LabelJigyoCD.Text                              '事業所番号
            .LabelJigyoMei.Text = Mid(ComboSvcJigyoMei.Text, 4)                 '事業所名称
            .LabelServiceMei.Text = LabelSvcSyuruiMei.Text                      'サービス名
            ' These are the grid columns written by ShowList. Column 4 is empty when the recipient
            ' has no child.
            .LabelCityCD.Text = FGridList(RowCurrent, 8)                        '市町コード
            .LabelCityMei.Text = FGridList(RowCurrent, 9)                       '市町名
            .LabelJyukyusyaNo.Text = FGridList(RowCurrent, 10)                  '受給者番号
            .LabelJyukyusyaMei.Text = FGridList(RowCurrent, 2)                  '受給者氏名
            .LabelJidoMei.Text = FGridList(RowCurrent, 4)                       '児童氏名
        End With

        'サービス入力画面を表示
        Me.Hide()
        ' ShowDialog blocks until the input form closes. This form stays hidden until Me.Show at
        ' the end, whatever the result is.
        DResult = FormInput.ShowDialog()

        ' Yes：入力あり、No：全削除、Retry：削除があったので最終入力日時を読み直す
        Select Case DResult
            ' Yes stores the current time rather than re-reading the database. Results not listed
            ' here leave column 11 unchanged.
            Case Windows.Forms.DialogResult.Yes
                FGridList(RowCurrent, 11) = Now
            Case Windows.Forms.DialogResult.No
                FGridList(RowCurrent, 11) = Nothing
            Case Windows.Forms.DialogResult.Retry
                ' The query re-reads Max(NyuuryokuTime) for this ID, service and month only. The
                ' parameters are passed in the same order as the placeholders.
                SQLText = "SELECT Max(NyuuryokuTime)"
                SQLText = SQLText & " FROM T031_OyaSvc"
                SQLText = SQLText & " WHERE JgySvcKanriID = ?"
                SQLText = SQLText & " AND Month = ?"
                SQLText = SQLText & " AND ShikyuuKanriID = ?"

                UpdTime = New Object

                ' If the connection fails, the cell keeps its previous value.
                If ComDB.OpenConnection() = True Then
                    If ComDB.GetScalar(SQLText, UpdTime, New Object() {CInt(strSelJgSvcID), CInt(strCurMonth), CInt(strCurShikyuID)}) = True Then
                        ' The cell is cleared first, so a null maximum (no records left) leaves it
                        ' empty. It keeps its old value only if the query itself fails.
                        FGridList(RowCurrent, 11) = Nothing
                        If UpdTime IsNot Nothing AndAlso IsDBNull(UpdTime) = False Then
                            FGridList(RowCurrent, 11) = UpdTime
                        End If
                    End If
                    ComDB.CloseConnection()
                End If
        End Select

        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
        ' explicitly here.
        FormInput.Dispose()
        FormInput = Nothing

        Me.Show()

    End Sub

End Class
