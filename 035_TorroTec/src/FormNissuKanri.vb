' Lists service-type rows from the Syukei table of dsSeikyu in a two-row-header grid and lets the
' user edit one row's target period and two day counts. Load builds the headers, ShowSvcList fills
' the grid and stores defaults as cell user data, and ShowRowData copies the selected row into the
' editors. Edit unlocks the editors and fills any blank ones from that user data. Save writes them
' back to the data view and the grid, and Cancel reloads them from the grid. EventOff mutes grid
' selection sync during loading, and EditOn decides the dialog result returned to the caller.
Imports C1.Win.C1FlexGrid
Imports DordaVo.ClassComProc
Imports JaldeTro.ClassComEvent
Imports OleDb

Public Class FormNissuKanri

    ''' <summary>
    ''' Set only by a successful save. The close button reads it to return OK so the caller knows
    ''' data changed.
    ''' </summary>
    Private EditOn As Boolean = False                               '編集が行われた時にTrueとなる
    ''' <summary>
    ''' True while Load builds and fills the grid, so AfterSelChange does not call ShowRowData on
    ''' half-built rows.
    ''' </summary>
    Private EventOff As Boolean = False                             '各種イベント処理が行われないようにする

    ''' <summary>
    ''' Filtered, sorted view of Syukei. Each grid row's UserData holds an index into this view, so
    ''' the view must keep its filter and sort between ShowSvcList and Save, or the index would
    ''' point at another record.
    ''' </summary>
    Private dvSyukei As DataView
    ''' <summary>
    ''' Upper bound 3 gives four elements, one per input control bound in Load.
    ''' </summary>
    Private ComEvent(3) As JaldeTro.ClassComEvent                 'Enterイベントクラス

    ''' <summary>
    ''' Only two states: browsing (editors locked) or editing (grid locked).
    ''' </summary>
    Private Enum EditType As Integer
        modeOff = 0
        modeEdit
    End Enum

    '============================================================================
    'フォームクローズ時
    Private Sub FormNissuKanri_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        '各種リソースの開放

        If dvSyukei IsNot Nothing Then
            ' The view is rebuilt on every load, so it is released here.
            dvSyukei.Dispose()
            dvSyukei = Nothing
        End If

        ' The handlers are dropped here but never unbound from their controls.
        For i As Integer = 0 To ComEvent.Length - 1
            ComEvent(i) = Nothing
        Next i

    End Sub

    '============================================================================
    'フォームロード時
    Private Sub FormNissuKanri_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim i, ii As Integer

        '========================================================
        '初期処理

        Me.Text = "ゆう！ケア／支援費・請求　" & Me.Text


        ' Each instance must exist before BindControl is called on it just below.
        For i = 0 To ComEvent.Length - 1
            ComEvent(i) = New JaldeTro.ClassComEvent
        Next i

        '各種イベント用にバインド
        '背景色の設定も行っている
        ComEvent(0).BindControl(GcDateMonthFrom, Color.SandyBrown)
        ComEvent(1).BindControl(GcDateMonthTo, Color.SandyBrown)
        ComEvent(2).BindControl(GcNumberMonNissu, Color.SandyBrown)
        ComEvent(3).BindControl(GcNumberSumNissu, Color.SandyBrown)

        ' Set before the grid is touched, because header setup, row clearing and row adds can
        ' raise selection events.
        EventOff = True

        With FGridSvcList
            '追加行：２行目のヘッダ部分を設定
            .Item(0, 4) = "当月の" & vbCrLf & "利用日数"
            ' Row 0 gets the final titles for columns 4 and 5 first, so the copy into row 1 gives
            ' both header rows the same text there.
            .Item(0, 5) = "原則日数" & vbCrLf & "の総和"

            '１行目の内容を２行目へコピーしたのち
            For ii = 0 To .Cols.Count - 1
                ' After this copy both fixed rows match. Row 0 columns 0–3 are then overwritten
                ' with group titles, leaving row 1 with the individual column titles.
                .Item(1, ii) = .Item(0, ii)
            Next

            '結合する列を設定する
            .Item(0, 0) = "サービス種類"
            .Item(0, 1) = "サービス種類"
            .Item(0, 2) = "対象期間"
            .Item(0, 3) = "対象期間"

            '設定した背景になっている結合を行う
            .AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.FixedOnly
            ' Row 0 merges horizontally, so columns 0–1 and 2–3 each become one group cell because
            ' they hold equal text.
            .Rows(0).AllowMerging = True
            ' Columns 4 and 5 merge vertically because rows 0 and 1 hold the same text there,
            ' giving one cell that spans both header rows.
            .Cols(4).AllowMerging = True
            .Cols(5).AllowMerging = True

            '行数を戻しておく
            .Rows.Count = .Rows.Fixed
        End With


        ' Editors start empty or zero so nothing from the designer shows before the first row is
        ' displayed.
        GcDateMonthFrom.Clear()
        GcDateMonthTo.Clear()
        GcNumberMonNissu.Value = 0
        GcNumberSumNissu.Value = 0

        'サービス種類名読込み
        If ShowSvcList() = False Then
            ' ShowSvcList fails only when the reader cannot be opened, and the form closes without
            ' showing the grid.
            Me.Close()
            Exit Sub
        End If

        ' No Syukei row matched the service-code filter, so there is nothing to edit.
        If FGridSvcList.Rows.Count = FGridSvcList.Rows.Fixed Then
            MsgBox("対象となるサービスがありません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Me.Close()
            Exit Sub
        End If

        ' Re-enabled only after the grid is filled. From here on, row changes refresh the editors.
        EventOff = False

        '先頭行表示
        ShowRowData(FGridSvcList.Rows.Fixed)
        '入力項目制御
        ChangeEditMode(EditType.modeOff)

    End Sub

    '============================================================================
    '選択セル変更後：表示内容を同期
    Private Sub FGridSvcList_AfterSelChange(ByVal sender As System.Object, ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridSvcList.AfterSelChange
        If EventOff Then Exit Sub

        ' A selection change within the same row, such as a column move, does not reload the
        ' editors.
        If e.NewRange.r1 = e.OldRange.r1 Then Exit Sub

        ShowRowData(e.NewRange.r1)
    End Sub

    '年月(From)のVALUECHANGED:期間判定を行う
    Private Sub GcDateMonthFrom_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GcDateMonthFrom.ValueChanged

        ' Keeps From <= To by pulling To up. Setting To raises To's handler, whose test is then
        ' false, so the handlers do not loop. Example: From moved to month 5 while To is month 3
        ' sets To to month 5.
        If GcDateMonthFrom.Value.ToString <> "" And GcDateMonthTo.Value.ToString <> "" Then
            If GcDateMonthFrom.Value > GcDateMonthTo.Value Then
                GcDateMonthTo.Value = GcDateMonthFrom.Value
            End If
        End If

    End Sub

    '年月(To)のVALUECHANGED:期間判定を行う
    Private Sub GcDateMonthTo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GcDateMonthTo.ValueChanged

        ' Mirror of the From handler: a To earlier than From pulls From down to match.
        If GcDateMonthFrom.Value.ToString <> "" And GcDateMonthTo.Value.ToString <> "" Then
            If GcDateMonthTo.Value < GcDateMonthFrom.Value Then
                GcDateMonthFrom.Value = GcDateMonthTo.Value
            End If
        End If
    End Sub

    '============================================================================
    '編集ボタン押下時
    Private Sub TButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonEdit.Click

        Dim CurRow As Integer
        Dim WK_String As String

        '====================================================
        '初期処理
        '編集モード設定
        ChangeEditMode(EditType.modeEdit)

        ' Each editor is filled only when blank or zero, so values the user already sees are kept.
        ' Defaults come from user data that ShowSvcList stored.
        Dim Com As New DordaVo.ClassComProc

        '====================================================
        '現在行を取得
        CurRow = FGridSvcList.Row

        'From年月について
        With FGridSvcList
            If GcDateMonthFrom.Value.ToString = "" Then
                ' Column 2/3 user data is the period from the most recent earlier month. Without
                ' it strCurMonth is used. The value goes through CInt, so it must be numeric.
                WK_String = Com.NothingToBlank(.GetUserData(CurRow, 2))
                If WK_String = "" Then WK_String = strCurMonth
                GcDateMonthFrom.Value = CDate(Com.LongDateToString(CInt(WK_String), DordaVo.ClassComProc.DateFormat.Seireki, True, False))
            End If

            If GcDateMonthTo.Value.ToString = "" Then
                WK_String = Com.NothingToBlank(.GetUserData(CurRow, 3))
                If WK_String = "" Then WK_String = strCurMonth
                GcDateMonthTo.Value = CDate(Com.LongDateToString(CInt(WK_String), DordaVo.ClassComProc.DateFormat.Seireki, True, False))
            End If

            '当月の利用日数
            If GcNumberMonNissu.Value = 0 Then
                ' Column 4 user data holds the Nissuu value stored in ShowSvcList.
                If Com.NothingToBlank(.GetUserData(CurRow, 4)) <> "" Then
                    GcNumberMonNissu.Value = CInt(.GetUserData(CurRow, 4))
                End If
            End If

            '原則日数の総和
            If GcNumberSumNissu.Value = 0 Then
                ' Column 5 user data is NK_TkrGskCnt from the earlier-month query, if one matched.
                If Com.NothingToBlank(.GetUserData(CurRow, 5)) <> "" Then
                    GcNumberSumNissu.Value = CInt(.GetUserData(CurRow, 5))
                End If
            End If

        End With

        Com = Nothing

    End Sub
    '============================================================================
    '確定ボタン押下時
    Private Sub TButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonSave.Click

        ' Index comes from the row's UserData, set in ShowSvcList to the row's position in
        ' dvSyukei.
        Dim Index As Integer
        Dim DView As DataRowView = Nothing
        Dim Row As Integer = FGridSvcList.Row

        '============================================================
        '初期処理

        Index = CInt(FGridSvcList.Rows(Row).UserData)
        DView = Nothing

        'データセットビューより更新対象のデータを取得する

        DView = dvSyukei.Item(Index)
        ' BeginEdit/EndEdit write the four fields as one change to the underlying row.
        DView.BeginEdit()
        'データの書き換え
        'TkrFrom
        If GcDateMonthFrom.Value.ToString = "" Then
            ' Zero marks an unset month. ShowSvcList leaves the grid cell empty when it reads 0.
            DView("NK_TkrFrom") = 0
        Else
            ' The month becomes a six-digit yyyyMM integer, such as 202405 for the fifth month of
            ' that year.
            DView("NK_TkrFrom") = CInt(Format(GcDateMonthFrom.Value, "yyyyMM"))
        End If
        'TkrTo
        If GcDateMonthTo.Value.ToString = "" Then
            DView("NK_TkrTo") = 0
        Else
            DView("NK_TkrTo") = CInt(Format(GcDateMonthTo.Value, "yyyyMM"))
        End If
        '当月の利用日数
        DView("NK_TkrMonCnt") = GcNumberMonNissu.Value
        '原則日数の総和
        DView("NK_TkrGskCnt") = GcNumberSumNissu.Value
        ' AcceptChanges on dsSeikyu follows, so this edit no longer shows as a pending row change.
        DView.EndEdit()

        'dsSeikyu.Acceptのタイミングでdsにデータを反映するためAcceptする
        dsSeikyu.AcceptChanges()

        'グリッドの表示を更新する

        With FGridSvcList
            '利用開始日
            If GcDateMonthFrom.Value.ToString = "" Then
                ' Grid cells hold either Nothing or a date, matching the nullable cast in
                ' ShowRowData.
                .Item(Row, 2) = Nothing
            Else
                .Item(Row, 2) = GcDateMonthFrom.Value
            End If
            '対象終了日
            If GcDateMonthTo.Value.ToString = "" Then
                .Item(Row, 3) = Nothing
            Else
                .Item(Row, 3) = GcDateMonthTo.Value
            End If
            '当月の利用日数
            .Item(Row, 4) = GcNumberMonNissu.Value
            '原則日数の総和
            .Item(Row, 5) = GcNumberSumNissu.Value
        End With

        '編集モード解除旨設定
        ChangeEditMode(EditType.modeOff)

        ' Marks the session as changed so closing returns OK.
        EditOn = True

    End Sub
    '============================================================================
    '取消ボタン押下時
    Private Sub TButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonCancel.Click

        '取り消し：
        '   グリッドの表示をもとに戻す

        '編集モード解除旨設定
        ChangeEditMode(EditType.modeOff)
        '選択行データ表示
        ShowRowData(FGridSvcList.Row)

    End Sub
    '============================================================================
    '閉じるボタン押下時
    Private Sub TButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonEnd.Click

        '終了：前の画面に変更したかのフラグを返し、終了

        If EditOn Then
            ' Without a save, DialogResult is left unset here, and Close alone decides what the
            ' caller receives.
            Me.DialogResult = DialogResult.OK
        End If


        Me.Close()

    End Sub

    '==============================================================================
    '　機能：指定事業所の対象サービス種類一覧を表示する
    '　戻値：True   -   正常終了
    '　　　：False  -   エラー終了
    '==============================================================================
    Private Function ShowSvcList() As Boolean
        '========================================================
        '変数宣言

        Dim Com As New DordaVo.ClassComProc
        Dim WK_Sql As String
        Dim WK_Row As Integer
        Dim Data As OleDb.OleDbDataReader = Nothing

        '========================================================
        '初期処理

        dvSyukei = New DataView(dsSeikyu.Tables("Syukei"), "ColType <= 1", "SvcSyuruiCD", DataViewRowState.CurrentRows)

        For i As Integer = 0 To dvSyukei.Count - 1
            Dim DR As DataRowView = dvSyukei(i)
            Dim SvcSyuruiCD As String = CStr(DR("SvcSyuruiCD"))
            '対象のサービスだけピックアップする
            Select Case SvcSyuruiCD
                ' Cases with empty bodies let matching codes fall through to row creation; all
                ' others skip. For two-digit codes, "41" To "46" covers 41 through 46.
                Case "22"
                Case "41" To "46"
                Case "82"
                Case "84"
                Case "86"
                Case "92"
                Case "94"
                Case Else
                    Continue For
            End Select

            With FGridSvcList
                '**改行
                .Rows.Add()
                WK_Row = .Rows.Count - 1
                ' View index used later by TButtonSave_Click to find this record.
                .Rows(WK_Row).UserData = i
                .Item(WK_Row, 0) = SvcSyuruiCD
                ' Linear search for the display name. If no code matches, column 1 stays empty.
                For j1 As Integer = 0 To dsSvcSyurui.Tables(0).Rows.Count - 1
                    Dim DR1 As DataRow = dsSvcSyurui.Tables(0).Rows(j1)

                    If DR1("SvcSyuruiCD") = SvcSyuruiCD Then
                        .Item(WK_Row, 1) = DR1("SvcSyuruiMei")
                        Exit For
                    End If
                    DR1 = Nothing
                Next

                ' Stored as the default that Edit uses for the month count when the editor shows
                ' 0.
                .SetUserData(WK_Row, 4, DR("Nissuu"))
                ' Zero means unset, so the cell is left empty instead of showing a converted
                ' month.
                If DR("NK_TkrFrom") <> 0 Then
                    .Item(WK_Row, 2) = Com.LongDateToString(CInt(DR("NK_TkrFrom")), DordaVo.ClassComProc.DateFormat.Seireki, True, False)
                End If
                If DR("NK_TkrTo") <> 0 Then
                    .Item(WK_Row, 3) = Com.LongDateToString(CInt(DR("NK_TkrTo")), DordaVo.ClassComProc.DateFormat.Seireki, True, False)
                End If
                .Item(WK_Row, 4) = DR("NK_TkrMonCnt")
                .Item(WK_Row, 5) = DR("NK_TkrGskCnt")


                '===========================================================================
                'サービス種類別 利用期間
                WK_Sql = "SELECT NK_TkrFrom, NK_TkrTo, NK_TkrGskCnt"
                WK_Sql = WK_Sql & " FROM T044_RM_Syukei"
                ' Single quotes are doubled so the values stay inside their SQL string literals.
                WK_Sql = WK_Sql & " WHERE JgyNo = '" & Replace(SelJigyoCD, "'", "''") & "'"
                ' Looks for earlier months whose period covers the current month. Descending order
                ' puts the latest such month first.
                WK_Sql = WK_Sql & " AND Month < " & strCurMonth      '指定月まで検索
                WK_Sql = WK_Sql & " AND ShikyuuKanriID = " & strCurShikyuID
                WK_Sql = WK_Sql & " AND SvcSyuruiCD = '" & Replace(SvcSyuruiCD, "'", "''") & "'"
                WK_Sql = WK_Sql & " AND NK_TkrFrom <= " & strCurMonth
                WK_Sql = WK_Sql & " AND NK_TkrTo >= " & strCurMonth
                WK_Sql = WK_Sql & " ORDER BY Month DESC"

                ' A failed open aborts the whole fill, and Load then closes the form.
                If ComDB.OpenReader(Data, WK_Sql) = False Then
                    Return False
                End If

                ' Only the first, most recent match is used. If none matches, user data for
                ' columns 2, 3 and 5 stays unset, and Edit falls back to strCurMonth or keeps the
                ' editor value.
                If Data.Read Then
                    '年月変換
                    .SetUserData(WK_Row, 2, Data.Item("NK_TkrFrom"))
                    .SetUserData(WK_Row, 3, Data.Item("NK_TkrTo"))
                    .SetUserData(WK_Row, 5, Data.Item("NK_TkrGskCnt"))
                End If

                'クローズ
                Data.Close()
                ' The reader is closed each pass because the next service row opens a new one.
                Data = Nothing
            End With
        Next

        '========================================================
        '後処理
        Com = Nothing


        '========================================================
        'リターン

        Return True


    End Function

    '==============================================================================
    '　機能：指定行の情報を画面表示する
    '==============================================================================
    Private Sub ShowRowData(ByVal RowNo As Integer)

        With FGridSvcList
            ' Label shows code and name joined by a colon, such as "22:" followed by the name.
            LabelSvcSyuruiMei.Text = .Item(RowNo, 0) & ":" & .Item(RowNo, 1)
            GcDateMonthFrom.Value = CType(.Item(RowNo, 2), Nullable(Of DateTime))
            GcDateMonthTo.Value = CType(.Item(RowNo, 3), Nullable(Of DateTime))
            ' Day counts are forced to integers for the numeric editors.
            GcNumberMonNissu.Value = CInt(.Item(RowNo, 4))
            GcNumberSumNissu.Value = CInt(.Item(RowNo, 5))
        End With

    End Sub

    '============================================================================
    'モードに合わせて画面設定変更
    Private Sub ChangeEditMode(ByVal mode As EditType)

        Dim Work As Boolean

        ' Any mode other than modeOff counts as editing.
        If mode = EditType.modeOff Then
            Work = False
        Else
            Work = True
        End If

        ' Edit and close are available only while browsing, and Save and Cancel only while
        ' editing, so the form cannot close mid-edit.
        TButtonEdit.Enabled = Not Work
        TButtonSave.Enabled = Work
        TButtonCancel.Enabled = Work
        TButtonEnd.Enabled = Not Work
        GcDateMonthFrom.Enabled = Work
        GcDateMonthTo.Enabled = Work
        GcNumberMonNissu.Enabled = Work
        GcNumberSumNissu.Enabled = Work
        ' Locking the grid during editing keeps FGridSvcList.Row fixed, so Save and Cancel act on
        ' the row that Edit started from.
        FGridSvcList.Enabled = Not Work

    End Sub

End Class
