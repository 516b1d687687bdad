''' <summary>
''' Lets the user pick an office and a service month, then lists in a grid the recipients who have
''' payment management records for that office and month, and opens a modal service input form for a
''' chosen row. Load reads the office master into dsJigyo, fills the combo, styles the grid and runs
''' a first ShowList with its message turned off. Changing the office or the month disables
''' ButtonInput, and only a ShowList that returns at least one row enables it again, so double-click
''' and input act only on a list that matches the current selection. ServiceInput copies the
''' selected row into shared variables and the new form's labels, hides this form while the dialog
''' is open, then updates the row's input-time column from the dialog result. ComDB is created in
''' Load and released when the form closes.
''' </summary>
Public Class FormSelect

    ''' <summary>
    ''' Office master rows; the combo items are added in the same row order, so
    ''' ComboJigyoMei.SelectedIndex indexes straight into Tables(0).Rows.
    ''' </summary>
    Dim dsJigyo As New DataSet
    ''' <summary>
    ''' One helper per control bound in Load, kept as fields so they stay referenced as long as the
    ''' form.
    ''' </summary>
    Dim ComEvent(1) As JaldeTro.ClassComEvent

    Private Sub FormSelect_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' The guard keeps close safe whichever way the form ends, including Load's early Close
        ' when the master read fails.
        If dsJigyo IsNot Nothing Then
            dsJigyo.Dispose()
            dsJigyo = Nothing
        End If
        ' Drops the database helper that Load created; it is assigned here but not declared in
        ' this class.
        ComDB = Nothing
        ComEvent(0) = Nothing
        ComEvent(1) = Nothing
    End Sub

    '-----------------------------------------------------------------------------
    '  フォームロード
    '-----------------------------------------------------------------------------
    Private Sub FormSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ComProc As DordaVo.ClassComProc
        Dim ComData As IxtaTix.ClassComData
        Dim CellStyle(1) As C1.Win.C1FlexGrid.CellStyle

        With Me
            .Text = "ゆう！ケア／支援費・請求　" & .Text

            '---コンボボックス色変え
            ComEvent(0) = New JaldeTro.ClassComEvent
            ComEvent(1) = New JaldeTro.ClassComEvent
            ComEvent(0).BindControl(Me.ComboJigyoMei, Color.SandyBrown)
            ComEvent(1).BindControl(Me.GcDateSvcMonth, Color.SandyBrown)


            '-----------------------------------------------------
            ' ComDBインスタンス設定
            '-----------------------------------------------------
            ComDB = New IxtaTix.ClassComDB
            ComDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbMain, "", "", "")

            ' 事業所マスタ読込
            ComData = New IxtaTix.ClassComData
            ' On a failed read the form is closed and Load returns at once, so the combo, the grid
            ' and the list are never set up.
            If ComData.JigyoMasterRead(dsJigyo, "", "", "JgyBase") = False Then
                .Close()
                ComData = Nothing
                Exit Sub
            End If
            ComData = Nothing

            ' コンボボックスに表示
            With dsJigyo.Tables(0)
                For ii As Integer = 0 To .Rows.Count - 1
                    Me.ComboJigyoMei.Items.Add(.Rows(ii)("JgyMei").ToString)
                Next
            End With

            ' コンボボックス表示インデックスセット
            Me.ComboJigyoMei.SelectedIndex = 0

            ' サービス提供年月の初期値
            Me.GcDateSvcMonth.Value = Now

            '-----------------------------
            ' 一覧初期処理
            '-----------------------------
            .FGridList.Rows.Count = 1

            ' スタイル設定
            CellStyle(0) = .FGridList.Styles.Add("M")
            CellStyle(0).ForeColor = Color.Black
            CellStyle(1) = .FGridList.Styles.Add("W")
            CellStyle(1).ForeColor = Color.Red

            ' 高さ設定
            .FGridList.Rows(0).Height = 30

            ' 0列目を非表示
            .FGridList.Cols(0).Visible = False

            ' 利用者の一覧表示
            Call ShowList(False)

            '---フォームサイズの設定
            ComProc = New DordaVo.ClassComProc
            ComProc.FormSizeInitialize(Me)
            ComProc = Nothing

        End With
    End Sub

    Private Sub ComboJigyoMei_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboJigyoMei.SelectedIndexChanged
        ' テーブルから事業者番号を取得し、ラベルにセット
        Dim R As DataRow = dsJigyo.Tables(0).Rows(ComboJigyoMei.SelectedIndex)

        LabelJigyoCD.Text = R("JgyNo")
        R = Nothing

        ' 一覧読込ボタン押下可セット
        Call ButtonEnabled(False)
    End Sub

    Private Sub GcDateSvcMonth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GcDateSvcMonth.ValueChanged
        ' 一覧読込ボタン押下可セット
        Call ButtonEnabled(False)

        ' 2007/04/01 未満日をセットしたら2007/04/01に変換
        Dim GcDate As System.Nullable(Of System.DateTime) = GcDateSvcMonth.Value
        ' A null Nullable gives an empty ToString, so a cleared date skips the check.
        If GcDate.ToString <> "" Then
            ' For example 2007/03/15 gives 20070315, which is below 20070401, so the value is
            ' reset to 2007/04/01; that assignment raises ValueChanged again and then passes the
            ' check.
            If CInt(Format(GcDateSvcMonth.Value, "yyyyMMdd")) < 20070401 Then
                GcDateSvcMonth.Value = CDate("2007/04/01")
            End If
        End If

    End Sub

    Private Sub ButtonShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShow.Click
        ' 事業所名、サービス提供年月より、該当する事業所の該当月の利用者一覧を取得し、
        ' フレックスグリッドに表示する
        Call ShowList()

    End Sub

    Private Sub FGridList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FGridList.DoubleClick
        ' 「入力」ボタンが押下不可の場合は、事業所、年月が変更された状況
        If ButtonInput.Enabled = False Then
            MsgBox("事業者または年月が変更されています。" & vbCrLf & "表示ボタンを押して、もう一度表示してください。", vbInformation + vbOKOnly, "ゆう！ケア")
            Exit Sub
        End If

        ' サービス入力画面へ
        Call ServiceInput()
    End Sub

    Private Sub ButtonInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInput.Click
        ' サービス入力画面へ
        Call ServiceInput()
    End Sub

    Private Sub ButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEnd.Click
        'フォームクロース
        Me.Close()
    End Sub

    ''' <summary>
    ''' 一覧読込ボタン押下可セット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ButtonEnabled(ByVal Status As Boolean)
        Me.ButtonInput.Enabled = Status
    End Sub

    ''' <summary>
    ''' 表示ボタン押下処理 / 一覧処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowList(Optional ByVal MessageShow As Boolean = True)
        Dim RtnInteger As Integer
        Dim strCurMonth As String               ' 対象月
        Dim strCurJigyoCD As String            ' 対象事業所番号
        Dim strSQL As New System.Text.StringBuilder(128) ' SQL文格納文字列
        Dim myReader As OleDb.OleDbDataReader = Nothing       ' データリーダー
        Dim lngBirthday As Integer
        Dim strSex As String                    ' 性別判断変数

        Dim ComProc As DordaVo.ClassComProc

        With Me

            ' サービス提供年月の未設定チェック
            If .GcDateSvcMonth.Value.ToString = "" Then
                MsgBox("サービス提供年月を指定してください。", vbExclamation + vbOKOnly, "ゆう！ケア")
                Exit Sub
            End If

            ' For example April 2007 gives "200704"; below it becomes the numbers 20070431 and
            ' 20070401, so the period filter keeps any FromDay/ToDay range that overlaps the
            ' month, and 31 works as an upper bound for every month because no real day exceeds
            ' it.
            strCurMonth = Format(.GcDateSvcMonth.Value, "yyyyMM")    ' 対象月
            strCurJigyoCD = .LabelJigyoCD.Text         ' 対象事業所番号

            '-----------------------------
            ' 一覧初期処理
            '-----------------------------
            .FGridList.Rows.Count = 1

            Call ButtonEnabled(False)

            '---メインテーブルのデータ取得
            ' 事業所の該当年月内のもっとも新しい支給管理IDから支給管理廃止分をのぞいたchildren_historyレコードを取得
            ' サブクエリー用WHERE文
            Dim strTmp As String = " WHERE FromDay <= " & strCurMonth & "31"
            strTmp &= " AND ToDay >= " & strCurMonth & "01"

            ' The subquery gives the latest NyuuryokuTime per ShikyuuKanriID for this office and
            ' month; single quotes in the office code are doubled for the SQL literal.
            Dim SqlT131 As String = "SELECT ShikyuuKanriID"
            SqlT131 &= ", Max(NyuuryokuTime) AS NyuuryokuTimeMax"
            SqlT131 &= " FROM T131_CksOyaSvc"
            SqlT131 &= " WHERE JgyNo = '" & Replace(strCurJigyoCD, "'", "''") & "'"
            SqlT131 &= " AND Month = " & strCurMonth
            SqlT131 &= " GROUP BY ShikyuuKanriID"
            Dim ComSQL As New IxtaTix.ClassComSQL
            ' Each derived table from ComSQL is joined back to its base table on the ID and
            ' FromDayMax, which keeps only the row whose FromDay equals that maximum.
            strSQL.Append("SELECT T024New.ShikyuuKanriID")
            strSQL.Append(" ,T022.JkySei ,T022.JkyNa")
            strSQL.Append(" ,T022.JkySeiKana ,T022.JkyNaKana ,T022.JkySex ,T022.JkyBirthday")
            strSQL.Append(" ,T022.JidouFlg ,T022.JidouSei ,T022.JidouNa")
            strSQL.Append(" ,T022.JidouSeiKana ,T022.JidouNaKana ,T022.JidouSex ,T022.JidouBirthday")
            strSQL.Append(" ,T024.ShicyousonCD ,T011.SMeiKanji ,T024.JkyNo")
            strSQL.Append(" ,T131.NyuuryokuTimeMax")
            strSQL.Append(" FROM ((((" & ComSQL.T024NewSQL(strTmp) & ") AS T024New")
            strSQL.Append(" INNER JOIN T024_Shikyuu AS T024")
            strSQL.Append(" ON T024New.ShikyuuKanriID = T024.ShikyuuKanriID")
            strSQL.Append(" AND T024New.FromDayMax = T024.FromDay)")
            strSQL.Append(" INNER JOIN ((" & ComSQL.T022NewSQL(strTmp) & ") AS T022New")
            strSQL.Append(" INNER JOIN T022_JkyBase AS T022")
            strSQL.Append(" ON T022New.JkyID = T022.JkyID")
            strSQL.Append(" AND T022New.FromDayMax = T022.FromDay)")
            strSQL.Append(" ON T024.JkyID = T022New.JkyID)")
            ' LEFT JOIN keeps recipients with no input record; their NyuuryokuTimeMax is null and
            ' the column stays empty.
            strSQL.Append(" LEFT JOIN (" & SqlT131 & ") AS T131")
            strSQL.Append(" ON T024New.ShikyuuKanriID = T131.ShikyuuKanriID)")
            strSQL.Append(" LEFT JOIN T011_Shicyouson AS T011")
            strSQL.Append(" ON T024.ShicyousonCD = T011.ShicyousonCD")
            ' Because the filter is on T011, rows with no matching municipality row are dropped as
            ' well.
            strSQL.Append(" WHERE T011.FukushiCD = '0'")
            strSQL.Append(" ORDER BY T022.JkySeiKana ,T022.JkyNaKana")
            strSQL.Append(" ,T022.JidouSeiKana ,T022.JidouNaKana")

            ComSQL = Nothing

            '------------------------------------------------------------------
            ' 「対象月の事業所の支給管理が存在する利用者」一覧を取得
            '------------------------------------------------------------------
            ' DB OPEN
            If ComDB.OpenConnection() = False Then Exit Sub

            myReader = Nothing

            ' On a failed reader the connection opened above is closed before returning.
            If ComDB.OpenReader(myReader, strSQL.ToString) = False Then
                ' DBのクローズ
                ComDB.CloseConnection()

                Exit Sub
            End If

            ComProc = New DordaVo.ClassComProc

            'クラス設定
            RtnInteger = 0

            ' Redraw is suspended while rows are added and resumes at EndUpdate after the loop.
            Me.FGridList.BeginUpdate()
            While myReader.Read

                ' 行追加
                Me.FGridList.Rows.Add()
                ' RtnInteger is both the grid row index, past header row 0, and the count of rows
                ' read.
                RtnInteger += 1

                Me.FGridList.Item(RtnInteger, 0) = False
                ' 支給管理ID
                Me.FGridList.Item(RtnInteger, 1) = myReader.Item("ShikyuuKanriID")

                '　利用者名｢JkySei + JkyNa｣
                Me.FGridList.Item(RtnInteger, 2) = myReader.Item("JkySei") & "　" & myReader.Item("JkyNa")
                '　利用者(カナ)｢JkySeiKana + JkyNaKana｣
                Me.FGridList.Item(RtnInteger, 3) = myReader.Item("JkySeiKana") & " " & myReader.Item("JkyNaKana")
                '　利用者生年月日
                lngBirthday = ComProc.DBNullToZero(myReader.Item("JkyBirthday"))
                ' Sex code 0 maps to "M" and any other value to "W".
                strSex = IIf(myReader.Item("JkySex") = 0, "M", "W")
                '　児童フラグ
                If myReader.Item("JidouFlg") = 1 Then
                    '　児童名｢JidouSei + JidouNa｣
                    Me.FGridList.Item(RtnInteger, 4) = myReader.Item("JidouSei") & "　" & myReader.Item("JidouNa")
                    '　児童(カナ)｢JidouSeiKana + JidouNaKana｣
                    Me.FGridList.Item(RtnInteger, 5) = myReader.Item("JidouSeiKana") & " " & myReader.Item("JidouNaKana")
                    '　児童生年月日
                    lngBirthday = ComProc.DBNullToZero(myReader.Item("JidouBirthday"))
                    strSex = IIf(myReader.Item("JidouSex") = 0, "M", "W")
                End If
                '　性別
                Me.FGridList.Item(RtnInteger, 6) = IIf(strSex = "M", "男", "女")
                '　年齢
                If lngBirthday > 0 Then
                    Me.FGridList.Item(RtnInteger, 7) = ComProc.CalcuAge(CDate(ComProc.LongDateToString(lngBirthday, DordaVo.ClassComProc.DateFormat.Slash, True, False)), Now).ToString
                End If
                '　支給申請書作成市町村CD
                Me.FGridList.Item(RtnInteger, 8) = myReader.Item("ShicyousonCD")
                '　市町村名称
                Me.FGridList.Item(RtnInteger, 9) = myReader.Item("SMeiKanji").ToString
                '　受給者番号
                Me.FGridList.Item(RtnInteger, 10) = myReader.Item("JkyNo")
                '　入力時間
                Me.FGridList.Item(RtnInteger, 11) = myReader.Item("NyuuryokuTimeMax")
                ' スタイル設定
                Me.FGridList.Rows(RtnInteger).Style = Me.FGridList.Styles(strSex)

            End While

            Me.FGridList.EndUpdate()

            'リーダークローズ
            myReader.Close()
            myReader = Nothing

            '------------------------------------------------------------------
            ' DB CLOSE
            '------------------------------------------------------------------
            Call ComDB.CloseConnection()

            ComProc = Nothing

            '対象者の有り無しで処理分岐
            If RtnInteger = 0 Then
                ' Input is enabled only when at least one row was listed.
                If MessageShow = True Then
                    MsgBox("対象となる受給者がいません。", vbExclamation + vbOKOnly, "ゆう！ケア")
                End If
            Else
                ' 一覧読込ボタン押下可セット
                Call ButtonEnabled(True)
            End If

        End With
    End Sub

    ''' <summary>
    ''' サービス入力画面へ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ServiceInput()
        Dim RtnCode As System.Windows.Forms.DialogResult
        Dim strSQL As String

        With Me
            ' 選択行取得
            Dim intSelRow As Integer = .FGridList.Row

            ' グローバル変数に値を設定
            SelJigyoCD = .LabelJigyoCD.Text
            strCurMonth = Format(.GcDateSvcMonth.Value, "yyyyMM")
            strCurShikyuID = .FGridList.Item(intSelRow, 1)

            'フォームロード
            With New FormServiceInput
                .LabelJigyoCD.Text = Me.LabelJigyoCD.Text
                .LabelJigyoMei.Text = Me.ComboJigyoMei.Text
                .LabelCityCD.Text = Me.FGridList.Item(intSelRow, 8)
                .LabelCityMei.Text = Me.FGridList.Item(intSelRow, 9)
                .LabelJyukyusyaNo.Text = Me.FGridList.Item(intSelRow, 10)
                .LabelJyukyusyaMei.Text = Me.FGridList.Item(intSelRow, 2)
                .LabelJidoMei.Text = Me.FGridList.Item(intSelRow, 4)

                ' This form is hidden while the dialog is shown and shown again after it returns.
                Me.Hide()

                '
                ' フォームモーダル表示
                '
                RtnCode = .ShowDialog()

                ' Yes stamps the row with the current time, No clears it, Retry reloads the latest
                ' input time from the database, and any other result leaves the cell unchanged.
                Select Case RtnCode
                    Case Windows.Forms.DialogResult.Yes
                        ' 入力した
                        Me.FGridList.Item(intSelRow, 11) = Now
                    Case Windows.Forms.DialogResult.No
                        ' 入力してない
                        Me.FGridList.Item(intSelRow, 11) = Nothing
                    Case Windows.Forms.DialogResult.Retry
                        ' 一覧の更新が必要な場合
                        strSQL = ("SELECT Max(NyuuryokuTime)")
                        strSQL &= (" FROM T131_CksOyaSvc")
                        strSQL &= (" WHERE JgyNo = '" & Replace(SelJigyoCD, "'", "''") & "'")
                        strSQL &= (" AND ShikyuuKanriID = " & strCurShikyuID)
                        strSQL &= (" AND Month = " & strCurMonth)
                        Dim obj As New Object
                        ' When the query succeeds the cell is cleared, then filled only if a
                        ' non-null maximum came back.
                        If ComDB.GetScalar(strSQL, obj, True) Then
                            Me.FGridList.Item(intSelRow, 11) = Nothing

                            If Not obj Is Nothing AndAlso Not IsDBNull(obj) Then
                                Me.FGridList.Item(intSelRow, 11) = obj
                            End If
                        End If
                End Select
                ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
                ' here.
                .Dispose()
            End With

            Me.Show()

        End With
    End Sub
End Class
