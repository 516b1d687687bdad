' Saves the self-pay charge rows of table T033_KoHiyou and merges several selected service rows
' into one. SaveHiyou reads the checked rows of the day or month charge grid, deletes the existing
' rows for that scope and date, then writes one row per item through SaveHiyoMeisaiData.
' JoinService checks that the rows selected in FGridEntryService can be combined and gathers their
' time ranges. It then works out the service and addition codes and, inside one transaction on
' ComDB, writes the new parent record, the driving times, the detail rows and the merged charges,
' and deletes the old data. SaveHiyoCollect does the charge merge for JoinService, summing the old
' parents' rows under the new parent ID.
Option Strict Off
Option Explicit On

Imports C1.Win.C1FlexGrid
Imports GrapeCity.Win.Editors
Imports GrapeCity.Win.Calendar


Partial Public Class FormServiceInput
    Inherits System.Windows.Forms.Form

    '========================================================================================
    '　機能：自費用サービスデータを保存する
    '　引数：OyaID ･･･ 親サービスID
    '   戻値：TRUE ･･･ 成功、FALSE ･･･ 失敗
    '========================================================================================
    Private Function SaveHiyou(ByVal OyaID As Integer) As Boolean

        Dim FGridH As C1FlexGrid
        ' Starts with one element and grows by ReDim Preserve as checked rows are found; with no
        ' checked row HiyoCount stays 0, so the later save loops write nothing, though the deletes
        ' still run.
        Dim HiyoInfo(0) As HiyoInfoStruct
        Dim HiyoCount As Integer = 0
        Dim TabPageDS As Integer

        ' With services and charges shown together only the per-day grid is used; otherwise the
        ' selected tab decides, where index 0 is the day list and any other index the month list.
        If (DispMode = DataType.SvcAndHiyo) Then
            TabPageDS = 0
        Else
            TabPageDS = TabHiyo.SelectedIndex
        End If

        If (TabPageDS = 0) Then
            FGridH = FGridHiyoDayList
        Else
            FGridH = FGridHiyoMonthList
        End If

        With FGridH
            ' Row 0 is the header; column 0 holds the check box, and only checked rows are copied,
            ' so columns 4, 5, 8, 9 and 11 are never read.
            For i As Integer = 1 To .Rows.Count - 1
                If (.Item(i, 0) = True) Then
                    ReDim Preserve HiyoInfo(HiyoCount)
                    HiyoInfo(HiyoCount).Code = .Item(i, 1)                          '項目CD
                    HiyoInfo(HiyoCount).Meisyou = .Item(i, 2)                       '項目名
                    HiyoInfo(HiyoCount).ZnTanka = .Item(i, 3)                       '単価（税抜）
                    HiyoInfo(HiyoCount).ZeiGaku = .Item(i, 6)                       '消費税額
                    HiyoInfo(HiyoCount).Suuryou = .Item(i, 7)                       '数量
                    HiyoInfo(HiyoCount).Goukei = .Item(i, 10)                       '金額
                    HiyoInfo(HiyoCount).HskKyfFlg = .Item(i, 12)                    '補助申請フラグ
                    ' The tab index doubles as the charge unit written to FukaTani, so 0 means per
                    ' day and 1 per month.
                    HiyoInfo(HiyoCount).FukaTani = TabPageDS                        '課金単位(日-0/月-1)
                    HiyoCount = HiyoCount + 1
                End If
            Next
        End With

        Dim Day10 As String
        Dim strSQL As String

        If (TabPageDS = 0) Then
            ' Every selected calendar date gets its own delete and the full set of checked items.
            For lngLoop As Integer = 0 To GcCalendarService.Selections.Count - 1

                Day10 = Format(GcCalendarService.Selections(lngLoop), "yyyyMMdd")               '適用開始年月日
                ' For a new entry the parent ID is worked out per date: charge-only input uses -1,
                ' otherwise the ID is stepped once per date, so an OyaID of 100 with three
                ' selected dates gives 101, 102 and 103. When editing, the passed ID is used for
                ' every date.
                If (EditMode = EditType.modeNew) Then
                    If (DispMode = DataType.HiyoOnly) Then
                        OyaID = -1
                    Else
                        OyaID = OyaID + 1
                    End If
                End If

                ' Removing the day-unit rows for this parent and date first means a re-save
                ' replaces the items instead of adding duplicates; strSQLWhere must open the WHERE
                ' clause, since only AND conditions follow it.
                strSQL = "DELETE FROM T033_KoHiyou"
                strSQL = strSQL & strSQLWhere                                                   '事業者番号,利用年月
                strSQL = strSQL & " AND OyaSvcID = " & OyaID
                strSQL = strSQL & " AND SvcDay = " & Day10
                strSQL = strSQL & " AND FukaTani = 0"

                ' Failure returns at once; rows already written for earlier dates are not undone
                ' here.
                If (ComDB.ExecuteSQL(strSQL, False) = False) Then
                    SaveHiyou = False
                    Exit Function
                End If
                For j As Integer = 0 To HiyoCount - 1
                    If (Not SaveHiyoMeisaiData(OyaID, Day10, HiyoInfo(j))) Then
                        SaveHiyou = False
                        Exit Function
                    End If
                Next
            Next
        Else
            ' Month charges are saved once, dated at the month end and not tied to any parent
            ' service.
            Day10 = dteMonthEnd.ToString("yyyyMMdd")            '適用開始年月日
            OyaID = -1

            ' This delete has no parent or date condition, so every month-unit row matching
            ' strSQLWhere is replaced.
            strSQL = "DELETE FROM T033_KoHiyou"
            strSQL = strSQL & strSQLWhere                                                   '事業者番号,利用年月
            strSQL = strSQL & " AND FukaTani = 1"

            If (ComDB.ExecuteSQL(strSQL, False) = False) Then
                SaveHiyou = False
                Exit Function
            End If
            For j As Integer = 0 To HiyoCount - 1
                If (Not SaveHiyoMeisaiData(OyaID, Day10, HiyoInfo(j))) Then
                    SaveHiyou = False
                    Exit Function
                End If
            Next
        End If

        SaveHiyou = True

    End Function

    '========================================================================================
    '　機能：自費用サービスの明細データを保存する
    '　引数：OyaID ･･･ 親サービスID、strDay ･･･ サービス年月日、HiyoInfo ･･･ 自費項目
    '   戻値：TRUE ･･･ 成功、FALSE ･･･ 失敗
    '========================================================================================
    Private Function SaveHiyoMeisaiData(ByVal OyaID As Integer, _
                                        ByVal strDay As String, _
                                        ByVal HiyoInfo As HiyoInfoStruct) As Boolean

        ' Builds one INSERT from the item and the form's current month, provider and management
        ' IDs; the function returns whatever ExecuteSQL returns.
        Dim strSQL As String

        strSQL = "INSERT INTO T033_KoHiyou"
        strSQL = strSQL & " (FukaTani, OyaSvcID"
        strSQL = strSQL & ", ShikyuuKanriID, JgySvcKanriID, [Month]"
        strSQL = strSQL & ", JgyNo, SvcDay, SvcCD, SvcMei"
        strSQL = strSQL & ", TankaZk, TankaZn, Tax, Suuryou"
        strSQL = strSQL & ", TankaKei, TaxKei, Kingaku"
        strSQL = strSQL & ", NyuuryokuTime"
        strSQL = strSQL & ") VALUES ("
        strSQL = strSQL & HiyoInfo.FukaTani                                                 '課金単位(0-日/1-月)
        strSQL = strSQL & ", " & OyaID                                                      '親サービスID
        strSQL = strSQL & ", " & strCurShikyuID                                             '支給管理ID
        strSQL = strSQL & ", " & strSelJgSvcID                                              '事業者サービス管理ID
        strSQL = strSQL & ", " & strCurMonth                                                '年月
        ' Text values have single quotes doubled, while numeric fields and strDay are appended
        ' unquoted, so the service date goes in as a yyyyMMdd number.
        strSQL = strSQL & ", '" & Replace(SelJigyoCD, "'", "''") & "'"                      '事業者ID
        strSQL = strSQL & ", " & strDay                                                     'サービス年月日
        strSQL = strSQL & ", '" & Replace(HiyoInfo.Code, "'", "''") & "'"                   'サービスコード
        strSQL = strSQL & ", '" & Replace(HiyoInfo.Meisyou, "'", "''") & "'"                'サービス名称
        ' Arithmetic binds tighter than &, so each total is computed before it is appended. For a
        ' unit price of 1000, tax of 100 and quantity 3 the row gets TankaZk 1100, TankaKei 3000
        ' and TaxKei 300, while Kingaku is taken as is from the grid's amount column.
        strSQL = strSQL & ", " & HiyoInfo.ZnTanka + HiyoInfo.ZeiGaku                        '単位数（総額）
        strSQL = strSQL & ", " & HiyoInfo.ZnTanka                                           '単位数
        strSQL = strSQL & ", " & HiyoInfo.ZeiGaku                                           '消費税額
        strSQL = strSQL & ", " & HiyoInfo.Suuryou                                           '数量
        strSQL = strSQL & ", " & HiyoInfo.ZnTanka * HiyoInfo.Suuryou                        '単位数計（総額）
        strSQL = strSQL & ", " & HiyoInfo.ZeiGaku * HiyoInfo.Suuryou                        '消費税額計
        strSQL = strSQL & ", " & HiyoInfo.Goukei                                            '金額
        ' NOW is evaluated by the database and stamps the entry time.
        strSQL = strSQL & ", NOW"
        strSQL = strSQL & ")"

        SaveHiyoMeisaiData = ComDB.ExecuteSQL(strSQL, False)

    End Function

    '========================================================================================
    '　機能：複数支援サービスのデータを１レコードにまとめる
    '　引数：OldOyaIDList ･･･ 統合元の親サービスID一覧、NewOyaID ･･･ 統合先の親サービスID
    '   戻値：TRUE ･･･ 成功、FALSE ･･･ 失敗
    '========================================================================================
    Private Function SaveHiyoCollect(ByVal OldOyaIDList As String, _
                                     ByVal NewOyaID As Integer) As Boolean

        ' Copies every charge row of the old parents into new rows under NewOyaID with INSERT ...
        ' SELECT. Rows that match on unit, date, code, name and unit prices collapse into one,
        ' with quantity and totals summed: the same item with quantities 1 and 2 under two parents
        ' becomes one row of quantity 3. OldOyaIDList is a comma-separated ID list such as
        ' "12,15". The source rows are left in place.
        Dim strSQL As String

        strSQL = "INSERT INTO T033_KoHiyou"
        strSQL = strSQL & " (FukaTani, OyaSvcID"
        strSQL = strSQL & ", ShikyuuKanriID, JgySvcKanriID, [Month]"
        strSQL = strSQL & ", JgyNo, SvcDay, SvcCD, SvcMei"
        strSQL = strSQL & ", TankaZk, TankaZn, Tax, Suuryou"
        strSQL = strSQL & ", TankaKei, TaxKei, Kingaku"
        strSQL = strSQL & ", NyuuryokuTime"
        strSQL = strSQL & ") SELECT"
        strSQL = strSQL & " T033.FukaTani, " & NewOyaID      '親サービスID
        strSQL = strSQL & ", T033.ShikyuuKanriID, T033.JgySvcKanriID, T033.Month"
        strSQL = strSQL & ", T033.JgyNo, T033.SvcDay, T033.SvcCD, T033.SvcMei"
        strSQL = strSQL & ", T033.TankaZk, T033.TankaZn, T033.Tax, Sum(T033.Suuryou)"
        strSQL = strSQL & ", Sum(T033.TankaKei), Sum(T033.TaxKei), Sum(T033.Kingaku)"
        strSQL = strSQL & ", NOW"
        strSQL = strSQL & " FROM T033_KoHiyou AS T033"
        strSQL = strSQL & " WHERE T033.OyaSvcID IN (" & OldOyaIDList & ")"
        ' The constant parent ID and NOW appear in the GROUP BY because they are non-aggregated
        ' select expressions.
        strSQL = strSQL & " GROUP BY T033.FukaTani, " & NewOyaID  '親サービスID
        strSQL = strSQL & ", T033.ShikyuuKanriID, T033.JgySvcKanriID, T033.Month"
        strSQL = strSQL & ", T033.JgyNo, T033.SvcDay, T033.SvcCD, T033.SvcMei"
        strSQL = strSQL & ", T033.TankaZk, T033.TankaZn, T033.Tax"
        strSQL = strSQL & ", NOW"

        SaveHiyoCollect = ComDB.ExecuteSQL(strSQL, False)

    End Function

    '========================================================================================
    '　機能：複数支援サービスを一つにまとめる
    '　引数：なし
    '　戻値：なし
    '========================================================================================
    Private Sub JoinService()

        Dim com As New DordaVo.ClassComProc
        Dim uFoot As ModuleMakeService.ZoneTimeStruct
        Dim tFoot As ModuleMakeService.ZoneTimeStruct
        Dim KasanSvcInfo() As ModuleMakeService.ServiceCDStruct
        Dim SvcCDInfo() As ModuleMakeService.ServiceCDStruct
        Dim SvcTime() As ModuleMakeService.SvcTimeStruct = New ModuleMakeService.SvcTimeStruct(0) {}
        Dim SvcInfo As ServiceStruct

        Dim strOyaIDList As String = ""
        Dim iFukeiFlg As Boolean
        Dim iParamArray(0) As Integer

        Dim dteDay As DateTime
        Dim strSvcDay As String
        Dim iResult As Boolean

        Dim intHelpType As Integer

        ' JikanSu starts at 0 because the loop below adds each selected row's hours to it.
        With SvcInfo
            .SvcNx1ACD = ""                 'ｻｰﾋﾞｽ種類CD
            .SvcNx1AMei = ""            'ｻｰﾋﾞｽ種類名称
            .JikanSu = 0                                'サービス時間数
            .IdouJikanSu = 0                            '移動時間数
        End With

        'グリッド内行数を取得
        Dim nRowCnt As Integer = FGridEntryService.Rows.Selected.Count

        ' A merge needs at least two selected rows.
        If nRowCnt < 2 Then
            MsgBox("集計するサービスを選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        Dim RowCount As Integer = 0
        '選択された行を順に処理
        For Each sr As C1.Win.C1FlexGrid.Row In FGridEntryService.Rows.Selected

            ' Each check stops the whole merge at the first offending row, before anything has
            ' been written. Column 21 marked "済" blocks rows already merged; column 20 marked "済"
            ' is accepted only when column 10 holds 3; column 22 marked "○" blocks multi-support
            ' rows.
            If FGridEntryService(sr.Index, 21) = "済" Then
                MsgBox("集計済みのサービスを再集計することはできません。" & vbCrLf & "いったん削除してから再入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                Exit Sub
            End If

            If FGridEntryService(sr.Index, 20) = "済" And FGridEntryService(sr.Index, 10) <> 3 Then
                MsgBox("２人変換済みのサービスは同時派遣しか集計できません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                Exit Sub
            End If

            If FGridEntryService(sr.Index, 22) = "○" Then
                MsgBox("複数支援サービスを集計することはできません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                Exit Sub
            End If

            ' The first row sets the reference date, kind code (user data of column 3), kind name,
            ' person count (column 10) and helper type (column 8); every later row must match all
            ' four.
            If RowCount = 0 Then
                dteDay = FGridEntryService(sr.Index, 0)
                SvcInfo.SvcNx1ACD = FGridEntryService.GetUserData(sr.Index, 3)
                SvcInfo.SvcNx1AMei = FGridEntryService(sr.Index, 3)
                SvcInfo.NinMe = FGridEntryService(sr.Index, 10)
                SvcInfo.HelpType = FGridEntryService(sr.Index, 8)
            Else
                If (dteDay <> FGridEntryService(sr.Index, 0)) Then                    'サービス提供日が同じかチェック
                    MsgBox("日付の違うサービスは集計できません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                    Exit Sub
                End If
                If (SvcInfo.NinMe <> FGridEntryService(sr.Index, 10)) Then        '派遣人数（1人目、2人目）が同じかチェック
                    MsgBox("派遣人数（人目）の違うサービスは集計できません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                    Exit Sub
                End If
                If (SvcInfo.SvcNx1ACD <> FGridEntryService.GetUserData(sr.Index, 3)) Then 'サービス種類が同じかチェック
                    MsgBox("種類の違うサービスは集計できません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                    Exit Sub
                End If
                If (SvcInfo.HelpType <> FGridEntryService(sr.Index, 8)) Then 'ヘルパー種類が同じかチェック
                    MsgBox("ヘルパー種類の違うサービスは集計できません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                    Exit Sub
                End If
            End If


            '2015/11/14 追加
            If SelSvcSyuruiCD = "11" And SvcInfo.SvcNx1ACD = "5" Then
                ' SvcNx1ACD is fixed by the first row and SelSvcSyuruiCD does not change, so this
                ' block fires on the first pass or never.
                MsgBox("通院等乗降介助は集計できません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                Exit Sub
            End If
            '2015/11/14 追加終わり

            'サービス提供時間１レコード内に設定されている時間帯をすべて取得
            ReDim Preserve SvcTime(RowCount)
            ' SvcTime gains one From/To pair per selected row; the array's initial single element
            ' is filled by the first row.
            SvcTime(RowCount).TimeFrom = FGridEntryService(sr.Index, 1)
            SvcTime(RowCount).TimeTo = FGridEntryService(sr.Index, 2)

            'サービス時間数を合計する
            SvcInfo.JikanSu = SvcInfo.JikanSu + TimeToNumber(FGridEntryService(sr.Index, 9))
            ' Collects the parent IDs of the rows that will be replaced, for example "12,15,18";
            ' the same list feeds the dialog, SaveHiyoCollect and DeleteChangeOldData.
            If (strOyaIDList = "") Then
                strOyaIDList = strOyaIDList & FGridEntryService.Rows(sr.Index).UserData '統合されて消えるデータのオヤサービスＩＤ
            Else
                strOyaIDList = strOyaIDList & "," & FGridEntryService.Rows(sr.Index).UserData '統合されて消えるデータのオヤサービスＩＤ
            End If

            ' Keeps the grid row indices in selection order; KasanServiceCollect reads them, and
            ' the first one is used to scroll back after saving.
            ReDim Preserve iParamArray(RowCount)
            iParamArray(RowCount) = sr.Index
            RowCount = RowCount + 1  '処理行数カウントアップ
        Next

        iFukeiFlg = False
        Dim datatble_vacancy(0) As String

        ' For kinds "11" and "15" a dialog is shown for the selected parents. Cancel ends the
        ' merge before any write; when it returns records, their "from,to" strings are saved as
        ' driving times later.
        If SelSvcSyuruiCD = "11" Or SelSvcSyuruiCD = "15" Then  '居宅介護、行動援護
            Dim dlg As New FormSpaceEdit
            dlg.OyaSvcIDList = strOyaIDList
            If dlg.ShowDialog = DialogResult.Cancel Then
                Exit Sub
            Else
                If dlg.UntenRecCount > 0 Then
                    iFukeiFlg = True
                    datatble_vacancy = dlg.UntenTimeInfo
                End If
            End If

            dlg = Nothing
        End If

        Dim I As Integer
        Dim j As Integer

        ReDim SvcCDInfo(0)
        intHelpType = 0

        ' A person count of 7 selects help type 1 for the code lookup; any lookup failure ends the
        ' merge before the database is opened.
        If SvcInfo.NinMe = 7 Then  'パートナー同時介護の場合
            intHelpType = 1
        End If

        If Not GetServiceCD(SvcTime, SvcInfo.SvcNx1ACD, False, SvcInfo.HelpType, intHelpType, SvcCDInfo, uFoot) Then
            Exit Sub
        End If

        ' A person count of 3, outside kind "33", triggers a second lookup with help type 1, whose
        ' footer goes to tFoot.
        If SvcInfo.NinMe = 3 And SelSvcSyuruiCD <> "33" Then  '訪問看護の介護は除外2016/12/09
            intHelpType = 1
            If Not GetServiceCD(SvcTime, SvcInfo.SvcNx1ACD, False, SvcInfo.HelpType, intHelpType, SvcCDInfo, tFoot) Then
                Exit Sub
            End If
        End If

        ' Slots 0 to 18; only AddStart to 18 are read below.
        ReDim KasanSvcInfo(18)

        '********************************
        '加算サービスはすべてコード単位にまとめる
        KasanServiceCollect(iParamArray, KasanSvcInfo)
        '********************************

        SvcInfo.KihonTaniToday = 0
        SvcInfo.KihonTaniNext = 0
        SvcInfo.KasanTani = 0

        'コード化されたサービスを日計項目の再計算に回す
        '2013/07/31 基本サービスの日またぎは考慮していないのだろうか？
        'SvcInfoに新しいタイプを追加すれば必要なんだろうけど。
        For I = 0 To SvcCDInfo.Length - 1
            ' Base units are split by the NextDay flag: a code of 250 units used twice today plus
            ' one of 100 units on the next day gives KihonTaniToday 500 and KihonTaniNext 100.
            If SvcCDInfo(I).NextDay = True Then
                SvcInfo.KihonTaniNext = SvcInfo.KihonTaniNext + (SvcCDInfo(I).Tanisu * SvcCDInfo(I).Kaisu)
            Else
                SvcInfo.KihonTaniToday = SvcInfo.KihonTaniToday + (SvcCDInfo(I).Tanisu * SvcCDInfo(I).Kaisu)
            End If
        Next

        ' Additions B001, A039 and B014 are left out of KasanTani, and the same three are skipped
        ' again when detail rows are written.
        For I = EntrySvcCol.AddStart To 18
            '2014/01/20 特定事業所加算とサービス提供責任者配置要件が含まれている場合
            '2016/04/14 高次脳加算追加
            If KasanSvcInfo(I).AddNo <> "B001" And KasanSvcInfo(I).AddNo <> "A039" And KasanSvcInfo(I).AddNo <> "B014" Then
                SvcInfo.KasanTani = SvcInfo.KasanTani + KasanSvcInfo(I).Tanisu * KasanSvcInfo(I).Kaisu
            End If

        Next

        'トランザクション処理 START =========================
        If Not ComDB.OpenConnection Then
            ' Nothing has been written yet, so a failed open just returns.
            Exit Sub
        End If

        'Ｔ030に登録する親サービスID(一旦0にしたのを採番する)
        Dim OyaSvcID As Integer = GetMaxOyaID(False)
        ' A negative value signals failure; the connection is closed before returning.
        If OyaSvcID < 0 Then
            ComDB.CloseConnection()
            Exit Sub
        End If

        ' Every write from here to SaveEnd belongs to this transaction; any failure jumps to
        ' SaveEnd with iResult False, so all of it is rolled back.
        ComDB.BeginTransaction()

        iResult = True

        strSvcDay = Format(dteDay, "yyyyMMdd")

        ' The new parent ID is one above the current maximum.
        OyaSvcID = OyaSvcID + 1
        'T030への登録
        iResult = SaveServiceOyaData(EditType.modeNew, OyaSvcID, strSvcDay, SvcInfo, uFoot, KasanSvcInfo, True)
        If iResult = False Then
            GoTo SaveEnd
        End If

        If iFukeiFlg = True Then
            ' Each record is split on the comma into start and end times. A non-positive span is
            ' taken as crossing midnight and gets 1440 minutes added: 23:30 to 00:30 gives -1380 +
            ' 1440 = 60 minutes, stored as 1 hour, and equal times count as 24 hours.
            For j = 0 To datatble_vacancy.Length - 1
                Dim arrString As String() = datatble_vacancy(j).Split(","c)
                Dim mins As Decimal
                Dim vals As ModuleMakeService.SvcTimeStruct

                Dim lngTime As Long

                vals.TimeFrom = CDate(arrString(0))
                vals.TimeTo = CDate(arrString(1))

                lngTime = DateDiff(DateInterval.Minute, vals.TimeFrom, vals.TimeTo)
                mins = lngTime
                If mins <= 0 Then
                    mins = mins + 1440
                End If

                mins = mins / 60

                iResult = SaveServiceUntenData(OyaSvcID, strSvcDay, vals, mins, SvcInfo.NinMe)
                If iResult = False Then
                    GoTo SaveEnd
                End If
            Next
        End If

        'T040への登録
        For I = 0 To SvcCDInfo.Length - 1
            ' Codes flagged NextDay are saved under the following date.
            If SvcCDInfo(I).NextDay = True Then
                strSvcDay = Format(DateAdd(DateInterval.Day, 1, dteDay), "yyyyMMdd")
            Else
                strSvcDay = Format(dteDay, "yyyyMMdd")
            End If

            iResult = SaveServiceMeisaiData(OyaSvcID, strSvcDay, SvcCDInfo(I), SvcInfo.SvcNx1ACD)
            If iResult = False Then
                GoTo SaveEnd
            End If
        Next

        '追加サービスも登録
        strSvcDay = Format(dteDay, "yyyyMMdd")
        For I = EntrySvcCol.AddStart To 18
            ' Empty slots are skipped, and additions are always dated on the service day itself.
            If KasanSvcInfo(I).SvcCD <> "" Then
                '2014/01/20 特定事業所加算とサービス提供責任者配置要件が含まれている場合
                '2016/04/14 高次脳加算追加
                If KasanSvcInfo(I).AddNo <> "B001" And KasanSvcInfo(I).AddNo <> "A039" And KasanSvcInfo(I).AddNo <> "B014" Then

                    iResult = SaveServiceMeisaiData(OyaSvcID, strSvcDay, KasanSvcInfo(I), SvcInfo.SvcNx1ACD)
                    If iResult = False Then
                        GoTo SaveEnd
                    End If
                End If
            End If
        Next

        '自費項目の登録
        iResult = SaveHiyoCollect(strOyaIDList, OyaSvcID)
        ' Merging the charges must come before DeleteChangeOldData, because SaveHiyoCollect reads
        ' the old parents' rows.
        If iResult = False Then
            GoTo SaveEnd
        End If
        iResult = DeleteChangeOldData(strOyaIDList, OyaSvcID)
        If iResult = False Then
            GoTo SaveEnd
        End If
SaveEnd:

        ' Commit or rollback follows the single iResult flag; EndTransaction runs in both cases.
        If iResult = True Then
            ComDB.Commit()
        Else
            ComDB.RollBack()
        End If
        ComDB.EndTransaction()

        ' Only after a commit are the month additions saved and the form reset. EventOff is held
        ' True while the calendar selection and the grid rows are cleared, then ShowInputData
        ' reloads the display.
        If iResult = True Then
            SaveMonthKasanService()
            EventOff = True
            Me.GcCalendarService.Selections.Clear()

            FGridEntryService.Row = -1
            FGridEntryHiyo.Row = -1

            EventOff = False
            Call ShowInputData()


        End If

        ' The connection is closed on both paths, after the refresh has used it.
        ComDB.CloseConnection()

        ' On failure the method ends silently, with no message and ResultEdit unchanged.
        If iResult = False Then Exit Sub

        '最初にチェックを入れた行に移動 2017/06/20
        FGridEntryService.ShowCell(iParamArray(0), 0)

        MsgBox("集計が完了しました。", MsgBoxStyle.Information, "ゆう！ケア")

        ' Marks the form result as updated so the caller can see that data changed.
        ResultEdit = EditResultType.Update

        Exit Sub

    End Sub

End Class
