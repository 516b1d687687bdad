' Deletes entered service and cost records, and prepares the form's grids and header labels for
' the selected month. Both delete handlers run the same sequence: confirm, open the shared ComDB
' connection, begin a transaction, disable the form, call DeleteEntryData, commit or roll back,
' end the transaction, redisplay while still connected, close, and record the outcome in
' ResultEdit. ButtonEnd_Click then turns ResultEdit into the form's DialogResult. The Init
' routines read strCurMonth, dteMonth1st, dteMonthEnd and the selected provider, recipient and
' service type. They fill the grids, labels, dsKeiyaku and ComboKeiyaku, and the two Info
' functions return False as soon as a query fails or required data is missing.
Imports OleDb
Imports System.Windows.Forms.DialogResult
Imports DordaVo

Partial Public Class FormServiceInput
    Inherits System.Windows.Forms.Form

#Region "削除処理"

    ''' <summary>
    ''' 「削除」ボタン
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        Dim objGrid As C1.Win.C1FlexGrid.C1FlexGrid
        Dim strMessage As String        ' メッセージ

        Dim intEntrySvcID As Integer

        ' DispMode picks both the grid whose selected rows are deleted and the warning text. Both
        ' service modes use the service grid, and every other mode uses the special-cost grid.
        Select Case DispMode
            Case DataType.SvcAndHiyo
                objGrid = FGridEntryService
                strMessage = "選択されたサービスを削除します。" & vbCrLf & _
                               "同時に入力された費用も削除します。"
            Case DataType.SvcOnly
                objGrid = FGridEntryService
                strMessage = "選択されたサービスを削除します。" & vbCrLf & _
                             "入力された費用は削除されません。"
            '単独特定費用
            Case Else
                objGrid = FGridEntryHiyo
                strMessage = "選択された特定費用を削除します。"
        End Select

        ' Nothing has been opened yet, so leaving here needs no cleanup.
        If objGrid.Rows.Selected.Count = 0 Then
            MsgBox("削除するサービスまたは費用を選択してください。", _
                   MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        ' Cancelling the confirmation also exits before any connection is opened.
        If MsgBox(strMessage & vbCrLf & vbCrLf & _
                   "よろしいですか？", _
                   MsgBoxStyle.Exclamation Or MsgBoxStyle.OkCancel, "ゆう！ケア") = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        'DB接続
        If ComDB.OpenConnection = False Then
            ' The form is still enabled at this point, so an early exit leaves it usable.
            Exit Sub
        End If
        ComDB.BeginTransaction()
        Me.Enabled = False

        'サービス提供実績の削除
        Dim blnResultOK As Boolean = False
        ' The -1 defaults are passed unchanged in the service modes; only HiyoOnly reads real
        ' values from the row.
        Dim r As Integer = -1
        Dim IntKaigoSvcCD As Integer = -1
        With objGrid
            ' Each selected row is deleted inside the one open transaction. The loop stops at the
            ' first failure, and the rollback below then also undoes rows already deleted in this
            ' pass.
            For Each rowGrid As C1.Win.C1FlexGrid.Row In .Rows.Selected
                ' The row's UserData holds the entry ID. In HiyoOnly mode, the user data of the
                ' row's column 0 cell and the value in column 5 are also passed to
                ' DeleteEntryData.
                intEntrySvcID = CInt(.Rows(rowGrid.Index).UserData)
                If DispMode = DataType.HiyoOnly Then
                    r = CInt(.GetUserData(rowGrid.Index, 0))
                    IntKaigoSvcCD = CInt(.Item(rowGrid.Index, 5))
                End If
                blnResultOK = DeleteEntryData(DispMode, intEntrySvcID, IntKaigoSvcCD, r)
                If blnResultOK = False Then
                    Exit For
                End If
            Next
        End With

        ' A single failed row rolls back the whole selection, so the database never keeps a
        ' partial delete.
        If blnResultOK Then
            ComDB.Commit()
        Else
            ComDB.RollBack()
        End If
        ComDB.EndTransaction()

        ' 再表示
        If blnResultOK Then
            ' The refresh runs after the transaction has ended but before CloseConnection, so
            ' these calls can still use the open connection.
            SaveMonthKasanService()
            ChangeEditMode(EditType.modeOff)
            ' 再表示
            ShowInputData()
        End If

        ComDB.CloseConnection()

        If blnResultOK = True Then
            ' ResultEdit is left unchanged on failure, so an earlier successful result is still
            ' reported when the form closes.
            ResultEdit = EditResultType.Delete
        End If

        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' 「全削除」ボタン
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ButtonAllDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAllDelete.Click
        If MsgBox("当月入力済みの「サービス」「加算」「費用」をすべて削除します。" & vbCrLf & _
                   vbCrLf & "よろしいですか？", _
                MsgBoxStyle.Exclamation Or MsgBoxStyle.OkCancel, "ゆう！ケア") = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        'DB接続
        If ComDB.OpenConnection = False Then
            Exit Sub
        End If

        ComDB.BeginTransaction()
        Me.Enabled = False

        'サービス提供実績の削除
        Dim blnResultOK As Boolean = DeleteEntryData(DataType.SvcAndHiyo, -1, -1, -1)

        If blnResultOK Then
            ComDB.Commit()
        Else
            ComDB.RollBack()
        End If
        ComDB.EndTransaction()

        ' 再表示
        If blnResultOK Then
            ' Unlike the single delete, no SaveMonthKasanService call is made before redisplaying.
            ChangeEditMode(EditType.modeOff)
            ' 再表示
            ShowInputData()
        End If

        ComDB.CloseConnection()

        ' This is set only when the deletion succeeded.
        If blnResultOK = True Then
            ResultEdit = EditResultType.AllDelete
        End If

        Me.Enabled = True
    End Sub

#End Region

#Region "画面制御"

    ''' <summary>
    ''' 終了（前の画面に戻る）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEnd.Click
        ' ResultEdit is recoded as a DialogResult for the caller: Update becomes Yes, Delete
        ' becomes Retry, AllDelete becomes No, and anything else becomes Cancel. The latest
        ' successful action overwrites earlier ones, so Delete after AllDelete closes with Retry.
        Select Case ResultEdit
            Case EditResultType.Update
                DialogResult = Windows.Forms.DialogResult.Yes
            Case EditResultType.Delete
                DialogResult = Windows.Forms.DialogResult.Retry
            Case EditResultType.AllDelete
                DialogResult = Windows.Forms.DialogResult.No
            Case Else
                DialogResult = Windows.Forms.DialogResult.Cancel
        End Select
        Close()
    End Sub

    ''' <summary>
    ''' コントロール初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitControl()
        ' サービス提供日
        With GcCalendarService
            ' The service-date calendar is limited to the first through last day of the current
            ' month.
            .MinDate = CType(dteMonth1st, GrapeCity.Win.Calendar.DateTimeEx)
            .MaxDate = CType(dteMonthEnd, GrapeCity.Win.Calendar.DateTimeEx)
        End With

        ' サービス提供一覧の０行目は非表示
        FGridServiceList.Rows(0).Visible = False

        ' Setting the row count to 1 keeps only row 0, which was just hidden, so the list shows no
        ' rows until it is filled again.
        With FGridServiceList
            .Rows.Count = 1
        End With

        With FGridHiyoDayList
            .Rows.Count = 1
        End With

        With FGridHiyoMonthList
            .Rows.Count = 1
        End With
        ' The day and month cost totals start blank until their grids are filled.
        LabelHiyoDaySum.Text = ""
        LabelHiyoMonthSum.Text = ""

        InitEntryServiceGrid()
        InitEntryHiyoGrid()
        InitEntryHiyoDayGrid()


        ' Service-and-cost is the initial selection.
        RadioServiceHiyou.Checked = True

    End Sub

    ''' <summary>
    ''' サービス提供実績グリッドの初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitEntryServiceGrid()
        Dim intAddRetu As Integer                                       ' 加算列
        Dim dict1 As System.Collections.Specialized.ListDictionary      ' 列の設定(サービス内容)
        Dim dict2 As System.Collections.Specialized.ListDictionary      ' 列の設定(１人目、２人目、同時)
        Dim objRange As C1.Win.C1FlexGrid.CellRange
        Dim ObjStyleOver As C1.Win.C1FlexGrid.CellStyle
        Dim ObjStyleSat As C1.Win.C1FlexGrid.CellStyle
        Dim ObjStyleSun As C1.Win.C1FlexGrid.CellStyle

        With FGridEntryService
            ' 加算列
            intAddRetu = 0
            ' The addition columns run from AddStart to 18. For months before 200904 they are all
            ' hidden. Otherwise a pointer walks dsAddCD rows: a column whose number equals the
            ' current row's Col is shown with the first two characters of AddShtName in header row
            ' 1, and the pointer moves on. The pointer only moves forward and stops at the last
            ' row, so columns are matched only when rows come in ascending Col order; columns past
            ' the last match are hidden.
            For o As EntrySvcCol = EntrySvcCol.AddStart To 18
                If CInt(strCurMonth) < 200904 Then
                    .Cols(o).Visible = False
                Else
                    If o = dsAddCD.Tables(0).Rows(intAddRetu)("Col") Then
                        .Item(1, o) = Mid(dsAddCD.Tables(0).Rows(intAddRetu)("AddShtName"), 1, 2)
                        .Cols(o).Visible = True
                        If intAddRetu < dsAddCD.Tables(0).Rows.Count - 1 Then
                            intAddRetu = intAddRetu + 1
                        End If
                    Else
                        .Cols(o).Visible = False
                    End If
                End If
            Next

            .Rows(2).Visible = False
            ' The vbCrLf splits these captions over two lines inside one header cell.
            .Item(0, 9) = "実施" & vbCrLf & "時間"
            .Item(0, 10) = "派遣" & vbCrLf & "人数"
            .Item(0, 19) = "実" & vbCrLf & "人数"
            .Item(0, 20) = "２人" & vbCrLf & "変換"
            .Item(0, 21) = "一連" & vbCrLf & "集計"
            .Item(0, 22) = "複数" & vbCrLf & "支援"

            ' The row 0 captions are copied into row 1 for every column except 13 to 18. Jumping
            ' from 13 to 19 skips the addition columns, so they keep the short names written
            ' above. Where both rows hold equal text, the column merges vertically into one tall
            ' header.
            For o As Integer = 0 To .Cols.Count - 1
                If o = 13 Then
                    o = 19
                End If
                .Item(1, o) = .Item(0, o)
            Next

            ' Giving adjacent row 0 cells the same text lets the fixed-row merge join them. Here
            ' columns 1–2 merge, ServiceMei to 8 merge, and 11–12 merge into single group captions
            ' over the row 1 headers.
            .Item(0, 1) = "提供時間"
            .Item(0, 2) = "提供時間"

            For i As EntrySvcCol = EntrySvcCol.ServiceMei To 8
                .Item(0, i) = "サービス内容"
            Next

            .Item(0, 11) = "単位数"
            .Item(0, 12) = "単位数"

            ' The whole range 13–18 gets one caption, so the visible addition columns share a
            ' merged "加算項目" header.
            objRange = .GetCellRange(0, 13, 0, 18)
            objRange.Data = "加算項目"



            ' Merging is limited to fixed cells: row 0 merges sideways, and the listed columns
            ' merge down through rows 0 and 1 where the copied text matches.
            .AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.FixedOnly
            .Rows(0).AllowMerging = True
            .Cols(0).AllowMerging = True
            .Cols(9).AllowMerging = True
            .Cols(10).AllowMerging = True
            For i As Integer = 19 To 24
                .Cols(i).AllowMerging = True
            Next

            ' These named styles, blue for Saturday and red for Sunday and Over, are registered on
            ' the grid but not applied in this routine.
            ObjStyleSat = .Styles.Add("Sat")
            ObjStyleSat.ForeColor = Color.Blue

            ObjStyleSun = .Styles.Add("Sun")
            ObjStyleSun.ForeColor = Color.Red

            ObjStyleOver = .Styles.Add("Over")
            ObjStyleOver.ForeColor = Color.Red

            ' サービス項目の設定値
            dict1 = New System.Collections.Specialized.ListDictionary
            ' Column 8 stores 0 to 3 and shows text through the DataMap. From 201404 codes 0 and 1
            ' get newer labels, while codes 2 and 3 keep the same labels in every month.
            If CInt(strCurMonth) >= 201404 Then
                dict1.Add(0, "初任者等")
                dict1.Add(1, "基礎等")
            Else
                dict1.Add(0, "一般")
                dict1.Add(1, "３級")
            End If
            dict1.Add(2, "重度研修者")
            dict1.Add(3, "従事者欠員")

            ' (サービス項目)
            .Cols(8).DataMap = dict1
            .Cols(8).TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.CenterCenter


            ' 派遣人数
            dict2 = New System.Collections.Specialized.ListDictionary
            ' Codes 6 and 7 display the same labels as 1 and 2, so two stored values show
            ' identical text in column 10.
            dict2.Add(1, "１人目")
            dict2.Add(2, "２人目")
            dict2.Add(3, "同時")
            dict2.Add(6, "１人目")
            dict2.Add(7, "２人目")

            ' 派遣人数
            .Cols(10).DataMap = dict2
            .Cols(10).TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.CenterCenter

        End With

    End Sub


    ''' <summary>
    ''' その他費用実績グリッドの初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitEntryHiyoGrid()
        Dim objRange As C1.Win.C1FlexGrid.CellRange
        Dim ObjStyleSat As C1.Win.C1FlexGrid.CellStyle
        Dim ObjStyleSun As C1.Win.C1FlexGrid.CellStyle
        Dim dictHiyoType As System.Collections.Specialized.ListDictionary

        With FGridEntryHiyo
            ' Row 0 headers are first copied to row 1, and row 0 columns 0–4 are then overwritten
            ' with one shared caption. The original column names therefore sit under a merged
            ' "特定費用" group header.
            For i As Integer = 0 To .Cols.Count - 1
                .Item(1, i) = .Item(0, i)
            Next

            objRange = .GetCellRange(0, 0, 0, 4)
            objRange.Data = "特定費用"

            .AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.FixedOnly
            .Rows(0).AllowMerging = True
            .Rows(2).Visible = False

            ObjStyleSat = .Styles.Add("Sat")
            ObjStyleSat.ForeColor = Color.Blue

            ObjStyleSun = .Styles.Add("Sun")
            ObjStyleSun.ForeColor = Color.Red

            dictHiyoType = New System.Collections.Specialized.ListDictionary
            ' Column 1 stores 0 or 1 and shows single or simultaneous through this map.
            dictHiyoType.Add(0, "単独")
            dictHiyoType.Add(1, "同時")
            .Cols(1).DataMap = dictHiyoType
            .Cols(1).TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.CenterCenter

        End With
    End Sub

    ''' <summary>
    ''' 日毎費用実績グリッドの初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitEntryHiyoDayGrid()
        Dim IntWeek As Integer
        ' The day of dteMonthEnd gives the number of days in the month, for example 30 for a
        ' 30-day month.
        Dim IntDteDay As Integer = CInt(Strings.Format(dteMonthEnd, "%d"))     ' 当月の日数
        Dim objRange As C1.Win.C1FlexGrid.CellRange
        Dim DayNum As Integer
        Dim ObjStyleSat As C1.Win.C1FlexGrid.CellStyle
        Dim ObjStyleSun As C1.Win.C1FlexGrid.CellStyle

        With FGridEntryHiyoDay
            .AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.FixedOnly
            .Rows(0).AllowMerging = True

            ObjStyleSat = .Styles.Add("Sat")
            ObjStyleSat.ForeColor = Color.Blue

            ObjStyleSun = .Styles.Add("Sun")
            ObjStyleSun.ForeColor = Color.Red

            ' Days are laid out in three columns of ten rows: row is (i-1) Mod 10 + 1 and column
            ' is (i-1) \ 10. For example, day 15 goes to row 5, column 1, and day 30 goes to row
            ' 10, column 2.
            For i As Integer = 1 To IntDteDay
                ' Without this case, day 31 would map to row 1, column 3. It is placed instead in
                ' row 11 of column 2, under day 30.
                If i = 31 Then
                    DayNum = 11
                    IntWeek = 2
                Else
                    DayNum = (i - 1) Mod 10 + 1
                    IntWeek = (i - 1) \ 10
                End If

                ' Days 1 to 9 get a leading space so they line up with two-digit days.
                If i < 10 Then
                    .Item(DayNum, IntWeek) = Space(1) & CStr(i)
                Else
                    .Item(DayNum, IntWeek) = CStr(i)
                End If

                objRange = .GetCellRange(DayNum, IntWeek)
                ' Counting weekdays from Sunday, 7 is Saturday (blue) and 1 is Sunday (red); other
                ' days keep the default style.
                Select Case Weekday(DateAdd(DateInterval.Day, i - 1, dteMonth1st), FirstDayOfWeek.Sunday)
                    Case 7
                        ' 土曜日
                        objRange.Style = ObjStyleSat
                    Case 1
                        ' 日曜日
                        objRange.Style = ObjStyleSun
                End Select
            Next

            ' Row 11, column 0 is free because only day 31 uses row 11, and it sits in column 2.
            .Item(11, 0) = "月"
        End With

    End Sub

    Private Function InitJigyoInfo() As Boolean
        Dim strChiikiMei As String
        Dim objReturn As Object
        Dim objTanka As Object
        Dim strSQL As String
        Dim intCD As Integer

        ' T001_JgyBase(事業者情報)
        strSQL = "SELECT KyuuchiKbn FROM T001_JgyBase"
        strSQL = strSQL & " WHERE JgyNo = '" & Replace(SelJigyoCD, "'", "''") & "'"
        ' Dates compare as yyyymmdd numbers. Appending 31 and 01 to the month gives bounds such as
        ' 20140531 and 20140501, which select any period overlapping the month, even in months
        ' shorter than 31 days.
        strSQL = strSQL & " AND FromDay <= " & strCurMonth & "31"
        strSQL = strSQL & " AND ToDay >= " & strCurMonth & "01"
        strSQL = strSQL & " ORDER BY FromDay"

        objReturn = New Object

        ' A failed query returns False silently; an empty result is reported to the user below.
        If ComDB.GetScalar(strSQL, objReturn, False) = False Then Return False

        If objReturn Is Nothing Then
            MsgBox("該当年月に有効な事業者情報がありません。" & vbCrLf & _
                   "事業者登録の有効期間を確認してください。", _
                    MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If

        strChiikiMei = ""
        ' The area code is shown as its name, and any code not listed leaves the label blank.
        Select Case objReturn.ToString
            Case "TB" : strChiikiMei = "特別区"
            Case "TK" : strChiikiMei = "特甲地"
            Case "XK" : strChiikiMei = "甲地"
            Case "XO" : strChiikiMei = "乙地"
            Case "XH" : strChiikiMei = "丙地"
            Case "01" : strChiikiMei = "一級地"
            Case "02" : strChiikiMei = "二級地"
            Case "03" : strChiikiMei = "三級地"
            Case "04" : strChiikiMei = "四級地"
            Case "05" : strChiikiMei = "五級地"
            Case "06" : strChiikiMei = "六級地"
            Case "07" : strChiikiMei = "七級地"
            Case "08" : strChiikiMei = "八級地"
            Case "09" : strChiikiMei = "九級地"
            Case "10" : strChiikiMei = "十級地"
            Case "11" : strChiikiMei = "十一級地"
            Case "12" : strChiikiMei = "十二級地"
            Case "13" : strChiikiMei = "十三級地"
            Case "14" : strChiikiMei = "十四級地"
            Case "15" : strChiikiMei = "十五級地"
            Case "16" : strChiikiMei = "十六級地"
            Case "17" : strChiikiMei = "十七級地"
            Case "18" : strChiikiMei = "十八級地"
            Case "19" : strChiikiMei = "十九級地"
            Case "20" : strChiikiMei = "その他"
        End Select
        LabelChiikiMei.Text = strChiikiMei

        'サービス種類情報マスタの取得
        If GetJigyoService() = False Then Return False

        ' 1000 is the fallback used when no rate value is returned, and it displays as 10.00.
        intCD = 1000
        objTanka = New Object
        ' Before 201204 the area code itself names the column read from T902_SvcSyuruiList. From
        ' 201204 the rate comes from M905_TaniTanka through ComSvcDB, filtered by area, service
        ' type and validity period.
        If CInt(strCurMonth) < 201204 Then
            ' T902_SvcSyuruiList(サービス種類リスト)から地域区分の列を取得
            strSQL = "SELECT " & objReturn.ToString
            strSQL = strSQL & " FROM T902_SvcSyuruiList"
            strSQL = strSQL & " WHERE SvcSyuruiCD = '" & Replace(SelSvcSyuruiCD, "'", "''") & "'"
            If ComDB.GetScalar(strSQL, objTanka, False) = False Then Return False
        Else
            ' M905_TaniTanka(特定単位単価マスタ)
            strSQL = "SELECT TankaWariai FROM M905_TaniTanka"
            strSQL = strSQL & " WHERE ChiikiKbn = '" & Replace(objReturn.ToString, "'", "''") & "'"
            strSQL = strSQL & " AND SvcSyuruiCD = '" & Replace(SelSvcSyuruiCD, "'", "''") & "'"
            strSQL = strSQL & " AND FromDay <= " & strCurMonth & "31"
            strSQL = strSQL & " AND ToDay >= " & strCurMonth & "01"
            If ComSvcDB.GetScalar(strSQL, objTanka, False) = False Then Return False
        End If
        If objTanka Is Nothing = False Then intCD = CType(objTanka, Integer)

        ' The stored value is in hundredths; for example, 1072 displays as 10.72.
        LabelTanka.Text = Strings.Format(intCD / 100, "0.00")

        Return True
    End Function

    Private Function InitJyukyusyaInfo() As Boolean
        Dim clsComFnc As ClassComProc = New ClassComProc

        Dim strSQL As String
        Dim strWHERE As String
        Dim strORDER As String
        Dim objReturn As Object
        Dim dbReader As OleDbDataReader
        Dim intRiyoUnit As Integer
        Dim strWork1 As String
        Dim strSyougai As String

        ' T038_RyoKanri(利用管理情報),T039_RyoFtn(上限管理情報)を取得
        strWHERE = " WHERE ShikyuuKanriID = " & strCurShikyuID
        strWHERE = strWHERE & " AND FromDay <= " & strCurMonth & "31"
        strWHERE = strWHERE & " AND ToDay >= " & strCurMonth & "01"
        strORDER = " ORDER BY FromDay DESC"

        objReturn = New Object

        strSyougai = ""
        ' GetRiyoShikyuNaiyo also fills strSyougai. A negative result is treated as a failure with
        ' no extra message, and zero means no valid grant for the month.
        intRiyoUnit = GetRiyoShikyuNaiyo(strSyougai)

        If intRiyoUnit < 0 Then Return False

        If intRiyoUnit = 0 Then
            MsgBox("該当年月に有効な支給情報または支給内容がありません。" & vbCrLf & _
                   "受給者登録の支給情報および支給内容を確認してください。", _
                   MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If

        ' Tag keeps the raw code, while Text gets the display form, for example "3" becomes "区分３".
        LabelSyougaiKbn.Tag = strSyougai
        If strSyougai = "0" Then
            strSyougai = "なし"
        Else
            strSyougai = "区分" & StrConv(strSyougai, vbWide)
        End If
        LabelSyougaiKbn.Text = strSyougai

        '支給限度基準額
        strSQL = "SELECT JougenGaku FROM T039_RyoFtn"
        ' With newest FromDay first, the limit amount comes from the latest period overlapping the
        ' month.
        strSQL = strSQL & strWHERE & strORDER
        If ComDB.GetScalar(strSQL, objReturn, False) = False Then Return False

        If objReturn Is Nothing Then
            LabelJougenGaku.Text = "0"
        Else
            ' DBNull becomes zero, and the amount is shown with thousands separators, for example
            ' 37200 as 37,200.
            LabelJougenGaku.Text = Strings.Format(clsComFnc.DBNullToZero(objReturn), "#,##0")
        End If


        ' T026_Keiyaku(契約情報)を取得
        strSQL = "SELECT FromDay, ToDay, '' AS KeiyakuKikan"
        strSQL = strSQL & ", SvcSyuruiCD, SvcNx1CD, KeiyakuRyou"
        strSQL = strSQL & ", '' AS SvcNx1Mei"
        strSQL = strSQL & " FROM T026_Keiyaku"
        strSQL = strSQL & " WHERE ShikyuuKanriID = " & strCurShikyuID
        strSQL = strSQL & " AND JgySvcKanriID = " & strSelJgSvcID
        strSQL = strSQL & " AND FromDay <= " & strCurMonth & "31"
        strSQL = strSQL & " AND ToDay >= " & strCurMonth & "01"
        ' サービス種類「33」はサブコード「08」のレコードのみ抽出
        If SelSvcSyuruiCD = "33" Then
            strSQL = strSQL & " AND SvcNx1CD = '08'"
        End If
        strSQL = strSQL & " ORDER BY SvcNx1CD, FromDay"
        dsKeiyaku = New DataSet
        If ComDB.DataFill(dsKeiyaku, strSQL, "T026", False) = False Then Return False

        If dsKeiyaku.Tables(0).Rows.Count = 0 Then
            MsgBox("該当年月に有効な契約情報がありません。" & vbCrLf & _
                   "受給者登録の契約情報を確認してください。", _
                    MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If

        dbReader = Nothing

        For i As Integer = 0 To dsKeiyaku.Tables(0).Rows.Count - 1
            With dsKeiyaku.Tables(0).Rows(i)
                '契約情報
                strWork1 = clsComFnc.LongDateToString(.Item("FromDay"), ClassComProc.DateFormat.Slash, True, False)
                strWork1 = strWork1 & " ～ "
                ' 99999999 marks an open-ended contract, so only the start date and the separator
                ' are shown.
                If .Item("ToDay") <> 99999999 Then
                    strWork1 = strWork1 & clsComFnc.LongDateToString(.Item("ToDay"), ClassComProc.DateFormat.Slash, True, False)
                End If
                .Item("KeiyakuKikan") = strWork1

                '支給コードリストよりサービス名を取得
                strSQL = "SELECT * FROM M902_ShikyuCDList"
                strSQL = strSQL & " WHERE SvcSyuruiCD = '" & Replace(SelSvcSyuruiCD, "'", "''") & "'"
                strSQL = strSQL & " AND SvcNx1CD = '" & Replace(.Item("SvcNx1CD").ToString, "'", "''") & "'"
                strSQL = strSQL & " AND FromDay <= " & strCurMonth & "31"
                strSQL = strSQL & " AND ToDay >= " & strCurMonth & "01"
                strSQL = strSQL & " ORDER BY FromDay DESC"
                If ComSvcDB.OpenReader(dbReader, strSQL) = False Then Return False

                ' Only the first row, with the newest FromDay, is used. A contract whose name is
                ' not found leaves SvcNx1Mei blank and adds nothing to ComboKeiyaku.
                If dbReader.Read = True Then
                    .Item("SvcNx1Mei") = dbReader("SvcNx1Mei")

                    '複数の契約を選択できるコンボボックスに設定
                    ComboKeiyaku.Items.Add(dbReader("SvcNx1Mei"))
                End If

                ' The reader is closed on every pass before OpenReader is called again for the
                ' next contract.
                dbReader.Close()
                dbReader = Nothing
            End With

        Next

        ' The additions are loaded last, after the contract data has been filled.
        If GetRiyoKasan() = False Then Return False

        clsComFnc = Nothing

        Return True
    End Function

#End Region

End Class
