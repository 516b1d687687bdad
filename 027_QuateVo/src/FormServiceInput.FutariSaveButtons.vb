' Converts two selected service rows from the same day into two-person service records, and saves
' or cancels a single entry in the service-input form. ButtonFutari_Click checks that the two rows
' match and overlap in time, and splits their times into an outer span and an overlap span. It
' then merges or splits transport time according to a month threshold. Inside one database
' transaction it looks up service codes, sums units and writes parent, auxiliary, detail and cost
' records, then deletes the replaced data. ButtonSave_Click saves one entry through SaveService
' and SaveHiyou, depending on DispMode. Once a connection is open, each handler commits or rolls
' back as a whole, refreshes only on success and closes the connection on every path.
Imports C1.Win.C1FlexGrid
Imports DordaVo
Imports QuateVo.ModuleQuateVo
Imports QuateVo.ModuleMakeService

Partial Public Class FormServiceInput
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every failed check, and Cancel at the confirmation, exits with a message before any database
    ''' write. After that, either both new records are written or neither is.
    ''' </summary>
    Private Sub ButtonFutari_Click(sender As System.Object, e As System.EventArgs) Handles ButtonFutari.Click

        Dim intCt As Integer
        Dim Msvc As ServiceStruct           '支援サービス　主データバッファ
        Dim keepDate As Date
        Dim ZoneJikan As ZoneTimeStruct
        Dim KeepZoneJikan As ZoneTimeStruct
        Dim SvcRow As Row
        Dim intMsg As MsgBoxResult
        Dim com As ClassComProc
        Dim SvcBeforeZone(1) As SvcTimeStruct
        Dim SvcBeforeIdou() As Decimal
        Dim SvcBeforeHojoIdou() As SvcTimeStruct
        Dim SelectRowNo As Integer
        Dim CleanFlg As Boolean
        Dim strHiyoList As String = ""
        Dim intNewOyaID As Integer
        Dim strDate As String
        Dim Row1 As EntrySvcCol
        Dim Row2 As EntrySvcCol
        Dim Singleton2 As Boolean
        Dim SvcBeforeTime() As SvcTimeStruct
        Dim SvcAfterTime() As SvcTimeStruct
        Dim SvcZoneCD() As ServiceCDStruct
        Dim SvcHojoCD() As ServiceCDStruct
        Dim intArrayMax As Integer
        Dim SvcSelectRow() As Integer
        Dim ctTotal As Integer
        Dim TargetSvcTime() As SvcTimeStruct
        Dim intSingleRow As Integer

        ' There is one slot per selected row. A row without transport keeps 0 hours in
        ' SvcBeforeIdou and default times in SvcBeforeHojoIdou.
        ReDim SvcBeforeIdou(1)
        ReDim SvcBeforeHojoIdou(1)

        com = New ClassComProc

        Msvc.SvcNx1ACD = ""
        Msvc.SvcNx1AMei = ""

        With FGridEntryService
            ' Exactly two rows are required, because every later step indexes only slots 0 and 1.
            If .Rows.Selected.Count <> 2 Then
                MsgBox("変換するサービスを２行セットで選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                Exit Sub
            End If

            ctTotal = 0
            For Each SvcRow In .Rows.Selected
                ' Columns 21, 20 and 22 hold status marks. A row that is already aggregated,
                ' already converted, or marked as multi-helper stops the conversion.
                If .Item(SvcRow.Index, 21) = "済" Then
                    MsgBox("集計済みのサービスを変換することはできません。" & vbCrLf & _
                            "いったん削除してから再入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                    Exit Sub
                End If
                If .Item(SvcRow.Index, 20) = "済" Then
                    MsgBox("変換済みのサービスは再変換できません。" & vbCrLf & _
                            "いったん削除してから再入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                    Exit Sub
                End If
                If .Item(SvcRow.Index, 22) = "○" Then
                    MsgBox("複数支援サービスを変換することはできません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                    Exit Sub
                End If
                ' The first row sets the reference date, service code, name and helper type, and
                ' the second row must match the date, code and helper type.
                If ctTotal = 0 Then
                    intSingleRow = SvcRow.Index
                    keepDate = .Item(SvcRow.Index, 0) 'サービス提供日
                    Msvc.SvcNx1ACD = .GetUserData(SvcRow.Index, 3)  'サービスCD
                    Msvc.SvcNx1AMei = .Item(SvcRow.Index, 3)  'サービス名
                    Msvc.HelpType = .Item(SvcRow.Index, 8)
                Else            '２項目目以降？
                    If keepDate <> .Item(SvcRow.Index, 0) Then
                        MsgBox("日付の違うサービスは変換できません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                        Exit Sub
                    End If
                    If Msvc.SvcNx1ACD <> .GetUserData(SvcRow.Index, 3) Then
                        MsgBox("種類の違うサービスは変換できません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                        Exit Sub
                    End If
                    If Msvc.HelpType <> .Item(SvcRow.Index, 8) Then
                        MsgBox("ヘルパー種類の違うサービスは変換できません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                        Exit Sub
                    End If
                End If
                SvcBeforeZone(ctTotal).TimeFrom = .Item(SvcRow.Index, 1)    'サービス提供時間From
                SvcBeforeZone(ctTotal).TimeTo = .Item(SvcRow.Index, 2)  'サービス提供時間To
                ' An end time that is not after the start is read as crossing midnight. For
                ' example, 22:00–01:00 becomes 22:00 to 01:00 plus 24 hours, so the overlap tests
                ' compare correctly.
                If SvcBeforeZone(ctTotal).TimeFrom >= SvcBeforeZone(ctTotal).TimeTo Then
                    SvcBeforeZone(ctTotal).TimeTo = DateAdd(DateInterval.Hour, 24, SvcBeforeZone(ctTotal).TimeTo)
                End If
                ' The text in column 5 decides whether the row has transport. The hours come from
                ' that cell's user data, and the transport from/to times come from columns 6 and
                ' 7.
                If .Item(SvcRow.Index, 5) <> "" Then
                    SvcBeforeIdou(ctTotal) = .GetUserData(SvcRow.Index, 5)  'サービス移動時間
                    SvcBeforeHojoIdou(ctTotal).TimeFrom = .Item(SvcRow.Index, 6)    '介助移動時間From
                    SvcBeforeHojoIdou(ctTotal).TimeTo = .Item(SvcRow.Index, 7)  '介助移動時間To
                Else
                    SvcBeforeIdou(ctTotal) = 0
                End If
                If strHiyoList <> "" Then
                    strHiyoList = strHiyoList & ","
                End If
                ' Builds a comma-separated list of both rows' user data, e.g. "12,15". It is used
                ' for the cost records only when both rows become one record.
                strHiyoList = strHiyoList & CStr(.Rows(SvcRow.Index).UserData) '費用ロウ番号リスト
                ctTotal = ctTotal + 1
            Next
        End With

        ' Ranges that only touch do not count as overlapping, so 9:00–10:00 and 10:00–11:00 are
        ' rejected.
        If SvcBeforeZone(0).TimeTo <= SvcBeforeZone(1).TimeFrom Or _
            SvcBeforeZone(0).TimeFrom >= SvcBeforeZone(1).TimeTo Then
            MsgBox("選択されたサービスは提供時間が重なっていません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If
        If SelSvcSyuruiCD = "11" And Msvc.SvcNx1ACD = "5" Then
            If SvcBeforeZone(0).TimeFrom <> SvcBeforeZone(1).TimeFrom Or _
                    SvcBeforeZone(0).TimeTo <> SvcBeforeZone(1).TimeTo Then
                MsgBox("通院等乗降介助を変換する場合は、２人を同時刻で登録してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                Exit Sub
            End If
        End If


        ' Singleton2 is set when both times are identical, or when the type is "33". In that case
        ' one record with NinMe 3 is saved for both rows.
        Singleton2 = False
        ReDim SvcBeforeTime(1)
        If (SvcBeforeZone(0).TimeFrom = SvcBeforeZone(1).TimeFrom And _
            SvcBeforeZone(0).TimeTo = SvcBeforeZone(1).TimeTo) Then
            Singleton2 = True
        End If
        If SelSvcSyuruiCD = "33" Then           '集団機能訓練??
            Singleton2 = True
        End If

        '時間のセット（サービス時間）
        If SvcBeforeZone(0).TimeFrom < SvcBeforeZone(1).TimeFrom Then
            ' The earlier start goes to slot 0 and the later start to slot 1.
            SvcBeforeTime(0).TimeFrom = SvcBeforeZone(0).TimeFrom
            SvcBeforeTime(1).TimeFrom = SvcBeforeZone(1).TimeFrom
        Else
            SvcBeforeTime(0).TimeFrom = SvcBeforeZone(1).TimeFrom
            SvcBeforeTime(1).TimeFrom = SvcBeforeZone(0).TimeFrom
        End If
        ' The later end goes to slot 0. For example, 9:00–11:00 with 10:00–12:00 gives 9:00–12:00
        ' in slot 0 and 10:00–11:00 in slot 1: the overall span and the overlap.
        If SvcBeforeZone(0).TimeTo > SvcBeforeZone(1).TimeTo Then
            SvcBeforeTime(0).TimeTo = SvcBeforeZone(0).TimeTo
            SvcBeforeTime(1).TimeTo = SvcBeforeZone(1).TimeTo
        Else
            SvcBeforeTime(0).TimeTo = SvcBeforeZone(1).TimeTo
            SvcBeforeTime(1).TimeTo = SvcBeforeZone(0).TimeTo
        End If
        '時間のセット（加算時間）
        '(平成２１年４月より)
        ReDim SvcAfterTime(1)
        ' Before the threshold month, all transport moves to person 0. It takes the times of
        ' whichever row has transport, sums the hours and recomputes the end from the start. For
        ' example, 1.0 plus 0.5 hours starting at 14:00 gives 14:00–15:30.
        If CInt(strCurMonth) < 200904 Then
            If SvcBeforeIdou(0) > 0 Or SvcBeforeIdou(1) > 0 Then           '移動時間がある人を移す

                If SvcBeforeIdou(0) > 0 Then
                    SvcAfterTime(0) = SvcBeforeHojoIdou(0)
                Else
                    SvcAfterTime(0) = SvcBeforeHojoIdou(1)
                End If

                SvcBeforeIdou(0) = SvcBeforeIdou(0) + SvcBeforeIdou(1)           '1.5時間＋45分
                SvcBeforeIdou(1) = 0                                    '2人目を消す

                SvcAfterTime(0).TimeTo = DateAdd(DateInterval.Minute, SvcBeforeIdou(0) * 60, SvcAfterTime(0).TimeFrom)
            End If
        Else                       '(平成２１年４月以降)
            ' Pairs with identical service times keep each row's own transport times. If either
            ' row has transport, both transport windows must match exactly.
            If Singleton2 Then          '同じサービス時間で同時同一サービス
                If SvcBeforeIdou(0) > 0 Or SvcBeforeIdou(1) > 0 Then           '移動時間がある人
                    If SvcBeforeHojoIdou(0).TimeFrom <> SvcBeforeHojoIdou(1).TimeFrom Or _
                        SvcBeforeHojoIdou(0).TimeTo <> SvcBeforeHojoIdou(1).TimeTo Then
                        MsgBox("移動介護時間の異なる２人同時派遣は変換できません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                        Exit Sub
                    Else
                        SvcAfterTime(0) = SvcBeforeHojoIdou(0)
                        SvcAfterTime(1) = SvcBeforeHojoIdou(1)
                    End If
                Else
                    SvcAfterTime(0) = SvcBeforeHojoIdou(0)
                    SvcAfterTime(1) = SvcBeforeHojoIdou(1)
                End If
            Else                'サービス時間が異なる組み合わせ
                '同時２人同一サービスがない場合（バックアップでも時間をつかない場合）
                If SvcBeforeIdou(0) > 0 And SvcBeforeIdou(1) > 0 Then           '移動時間がある人
                    If SvcBeforeHojoIdou(0).TimeTo <= SvcBeforeHojoIdou(1).TimeFrom Or _
                        SvcBeforeHojoIdou(0).TimeFrom >= SvcBeforeHojoIdou(1).TimeTo Then       '時間がかぶらない
                        SvcBeforeIdou(0) = SvcBeforeIdou(0) + SvcBeforeIdou(1)
                        SvcAfterTime(0).TimeFrom = com.MinValue(SvcBeforeHojoIdou(0).TimeFrom, SvcBeforeHojoIdou(1).TimeFrom)
                        SvcAfterTime(0).TimeTo = DateAdd(DateInterval.Minute, SvcBeforeIdou(0) * 60, SvcAfterTime(0).TimeFrom)
                        SvcBeforeIdou(1) = 0    '２人目を消す
                    Else

                        If SvcBeforeHojoIdou(0).TimeFrom < SvcBeforeHojoIdou(1).TimeFrom Then
                            SvcAfterTime(0).TimeFrom = SvcBeforeHojoIdou(0).TimeFrom
                            SvcAfterTime(1).TimeFrom = SvcBeforeHojoIdou(1).TimeFrom
                        Else
                            SvcAfterTime(0).TimeFrom = SvcBeforeHojoIdou(1).TimeFrom
                            SvcAfterTime(1).TimeFrom = SvcBeforeHojoIdou(0).TimeFrom
                        End If
                        If SvcBeforeHojoIdou(0).TimeTo > SvcBeforeHojoIdou(1).TimeTo Then
                            SvcAfterTime(0).TimeTo = SvcBeforeHojoIdou(0).TimeTo
                            SvcAfterTime(1).TimeTo = SvcBeforeHojoIdou(1).TimeTo
                        Else
                            SvcAfterTime(0).TimeTo = SvcBeforeHojoIdou(1).TimeTo
                            SvcAfterTime(1).TimeTo = SvcBeforeHojoIdou(0).TimeTo
                        End If
                        ' For example, 13:00–14:30 is 90 minutes, giving 1.5 hours.
                        SvcBeforeIdou(0) = DateDiff(DateInterval.Minute, SvcAfterTime(0).TimeFrom, SvcAfterTime(0).TimeTo) / 60
                        SvcBeforeIdou(1) = DateDiff(DateInterval.Minute, SvcAfterTime(1).TimeFrom, SvcAfterTime(1).TimeTo) / 60
                    End If
                ElseIf SvcBeforeIdou(0) > 0 Then
                    ' Only person 0 has transport, so the times are kept as they are.
                    SvcAfterTime(0) = SvcBeforeHojoIdou(0)
                ElseIf SvcBeforeIdou(1) > 0 Then      '一人目に寄せる
                    '一方が移動時間がある場合
                    SvcBeforeIdou(0) = SvcBeforeIdou(1)
                    ' Only person 1 has transport, so it is moved to person 0 and cleared for
                    ' person 1.
                    SvcAfterTime(0) = SvcBeforeHojoIdou(1)
                    SvcBeforeIdou(1) = 0    '２人目を消す
                End If
            End If
        End If

        com = Nothing
        ' Style 33 is OK/Cancel with a question icon, and any answer other than Cancel proceeds.
        intMsg = MsgBox("選択されたサービスを変換します。" & vbCrLf & vbCrLf & "よろしいですか？", 33, "ゆう！ケア")
        If intMsg = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        ReDim TargetSvcTime(0)
        ReDim SvcHojoCD(18)

        ' The connection is opened only after confirmation. If no parent ID can be obtained, the
        ' connection is closed before any transaction starts.
        If ComDB.OpenConnection() = False Then Exit Sub
        intNewOyaID = GetMaxOyaID(False)
        If intNewOyaID < 0 Then
            ComDB.CloseConnection()
            Exit Sub
        End If
        ComDB.BeginTransaction()

        CleanFlg = True
        For ctTotal = 0 To 1
            ' SvcZoneCD is cleared on every pass, and the GetServiceCD calls grow it. That is why
            ' intArrayMax records where the transport entries begin.
            ReDim SvcZoneCD(0)
            SvcZoneCD(0).SvcCD = ""
            TargetSvcTime(0) = SvcBeforeTime(ctTotal)
            CleanFlg = GetServiceCD(TargetSvcTime, Msvc.SvcNx1ACD, False, Msvc.HelpType, ctTotal, SvcZoneCD, ZoneJikan)
            If CleanFlg = False Then Exit For
            ' For identical times, person 1's codes are added to the same array. Type "33" skips
            ' this step, so only person 0's codes are saved.
            If Singleton2 = True And SelSvcSyuruiCD <> "33" Then
                TargetSvcTime(0) = SvcBeforeTime(1)
                CleanFlg = GetServiceCD(TargetSvcTime, Msvc.SvcNx1ACD, False, Msvc.HelpType, 1, SvcZoneCD, ZoneJikan)
                If CleanFlg = False Then Exit For
            End If

            Msvc.KihonTaniToday = 0
            Msvc.KihonTaniNext = 0
            Msvc.KasanTani = 0
            For intCt = 0 To SvcZoneCD.Length - 1
                ' Entries marked NextDay (past midnight) add Tanisu × Kaisu to KihonTaniNext, and
                ' all others add to KihonTaniToday.
                If SvcZoneCD(intCt).NextDay Then
                    Msvc.KihonTaniNext = Msvc.KihonTaniNext + SvcZoneCD(intCt).Tanisu * SvcZoneCD(intCt).Kaisu
                Else
                    Msvc.KihonTaniToday = Msvc.KihonTaniToday + SvcZoneCD(intCt).Tanisu * SvcZoneCD(intCt).Kaisu
                End If
            Next
            intArrayMax = SvcZoneCD.Length
            ' The transport lookup runs only if this person still has transport hours after the
            ' merging above.
            If SvcBeforeIdou(ctTotal) > 0 Then
                TargetSvcTime(0) = SvcAfterTime(ctTotal)
                CleanFlg = GetServiceCD(TargetSvcTime, Msvc.SvcNx1ACD, True, Msvc.HelpType, ctTotal, SvcZoneCD, KeepZoneJikan)
                If CleanFlg = False Then Exit For
                If Singleton2 = True And CInt(strCurMonth) >= 200904 Then
                    TargetSvcTime(0) = SvcAfterTime(1)
                    CleanFlg = GetServiceCD(TargetSvcTime, Msvc.SvcNx1ACD, True, Msvc.HelpType, 1, SvcZoneCD, KeepZoneJikan)
                    If CleanFlg = False Then Exit For
                End If
                ' Only the entries from index intArrayMax onward, which the transport lookups
                ' added, count as addition units, and they are summed without Kaisu.
                For intCt = intArrayMax To SvcZoneCD.Length - 1
                    Msvc.KasanTani = Msvc.KasanTani + SvcZoneCD(intCt).Tanisu
                Next
            End If
            ' When both rows are saved as one record, both rows feed KasanServiceCollect.
            If Singleton2 Then
                ReDim SvcSelectRow(1)
                SvcSelectRow(0) = FGridEntryService.Rows.Selected.Item(0).Index
                SvcSelectRow(1) = FGridEntryService.Rows.Selected.Item(1).Index
            Else
                ReDim SvcSelectRow(0)
                SvcSelectRow(0) = FGridEntryService.Rows.Selected.Item(ctTotal).Index
            End If
            Call KasanServiceCollect(SvcSelectRow, SvcHojoCD)
            For Row2 = EntrySvcCol.AddStart To EntrySvcCol.AddEnd
                If SvcHojoCD(Row2).AddNo <> "B001" And _
                    SvcHojoCD(Row2).AddNo <> "A039" And _
                    SvcHojoCD(Row2).AddNo <> "B014" Then    'B001は金額計算時に算出　A039も人数で、人別にできる（特定事業所加算はＢＴ）
                    Msvc.KasanTani = Msvc.KasanTani + SvcHojoCD(Row2).Tanisu * SvcHojoCD(Row2).Kaisu
                End If
            Next
            ' In a Singleton2 pass ctTotal is 0, so the helper ID and multi-helper count come from
            ' the first selected row.
            SelectRowNo = FGridEntryService.Rows.Selected.Item(ctTotal).Index
            If Singleton2 Then
                Msvc.NinMe = 3
            Else
                Msvc.NinMe = ctTotal + 1
            End If
            Msvc.HelperID = FGridEntryService.GetUserData(SelectRowNo, 23)
            Msvc.FukusuNinzu = FGridEntryService.GetUserData(SelectRowNo, 22)
            ' A zero or negative span wraps past midnight. For example, 23:00–01:00 on the same
            ' date gives -1320 minutes, plus 1440 is 120 minutes, so JikanSu is 2.0.
            intCt = DateDiff(DateInterval.Minute, SvcBeforeTime(ctTotal).TimeFrom, SvcBeforeTime(ctTotal).TimeTo)
            If intCt <= 0 Then
                intCt = intCt + (24 * 60)
            End If
            Msvc.JikanSu = intCt / 60
            Msvc.IdouJikanSu = SvcBeforeIdou(ctTotal)
            ' A record saved separately gets only its own row's cost row number, while Singleton2
            ' keeps the combined list.
            If Singleton2 = False Then
                strHiyoList = FGridEntryService.Rows(SelectRowNo).UserData '費用ロウ番号リスト
            End If
            strDate = Format(keepDate, "yyyyMMdd")
            ' New parent IDs count up from the fetched maximum: max+1 for the first record and
            ' max+2 for the second.
            intNewOyaID = intNewOyaID + 1
            CleanFlg = SaveServiceOyaData(EditType.modeNew, intNewOyaID, strDate, Msvc, ZoneJikan, SvcHojoCD, False)
            If CleanFlg = False Then Exit For
            CleanFlg = SaveServiceOyaHojoData(EditType.modeNew, intNewOyaID, strDate, Msvc, SvcBeforeTime(ctTotal), SvcAfterTime(ctTotal))
            If CleanFlg = False Then Exit For
            For intCt = 0 To SvcZoneCD.Length - 1
                If SvcZoneCD(intCt).NextDay Then
                    ' Detail rows for the part past midnight are dated the next day, and all
                    ' others use the service date.
                    strDate = Format(DateAdd(DateInterval.Day, 1, keepDate), "yyyyMMdd")
                Else
                    strDate = Format(keepDate, "yyyyMMdd")
                End If
                CleanFlg = SaveServiceMeisaiData(intNewOyaID, strDate, SvcZoneCD(intCt), Msvc.SvcNx1ACD)
                ' The GoTo reaches the same commit-or-rollback point that Exit For reaches.
                If CleanFlg = False Then GoTo ExitHandler
            Next
            strDate = Format(keepDate, "yyyyMMdd")
            For Row1 = EntrySvcCol.AddStart To EntrySvcCol.AddEnd
                If SvcHojoCD(Row1).SvcCD <> "" And _
                    SvcHojoCD(Row1).AddNo <> "B001" And _
                    SvcHojoCD(Row1).AddNo <> "A039" And _
                    SvcHojoCD(Row1).AddNo <> "B014" Then
                    CleanFlg = SaveServiceMeisaiData(intNewOyaID, strDate, SvcHojoCD(Row1), Msvc.SvcNx1ACD)
                    If CleanFlg = False Then GoTo ExitHandler
                End If
            Next
            ' The cost rows are linked to the new parent before the old data is deleted.
            CleanFlg = SaveHiyoCollect(strHiyoList, intNewOyaID)
            If CleanFlg = False Then Exit For
            CleanFlg = DeleteChangeOldData(strHiyoList, intNewOyaID)
            If CleanFlg = False Then Exit For
            If Singleton2 Then
                Exit For
            End If
        Next
ExitHandler:
        ' One transaction covers both records, so a failure for person 1 also discards person 0's
        ' record.
        If CleanFlg = True Then
            ComDB.Commit()
        Else
            ComDB.RollBack()
        End If
        ComDB.EndTransaction()
        ' The monthly addition update and the redisplay run outside the transaction and only on
        ' success. EventOff is set only while the calendar selection and the current rows are
        ' reset.
        If CleanFlg Then
            SaveMonthKasanService()

            EventOff = True
            GcCalendarService.Selections.Clear()
            FGridEntryService.Row = -1
            FGridEntryHiyo.Row = -1
            EventOff = False
            Call ShowInputData()
        End If
        ComDB.CloseConnection()
        If Not CleanFlg Then Exit Sub
        ' After the reload, the grid scrolls to the index of the first selected row.
        FGridEntryService.ShowCell(intSingleRow, 0)
        MsgBox("変換が完了しました。", MsgBoxStyle.Information, "ゆう！ケア")
        ' Reports to the caller that data was changed.
        ResultEdit = EditResultType.Update
    End Sub

    Private Sub ButtonSyukei_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSyukei.Click

        '１２事業の場合単位数が一日で計算されるため、別の処理を行う
        If SelSvcSyuruiCD = "12" Then
            Call JoinService12()
        Else
            Call JoinService()
        End If

    End Sub

    ''' <summary>
    ''' For a new entry the parent ID comes from GetMaxOyaID(True). When editing, it is the user
    ''' data of the current row in the grid that matches DispMode.
    ''' </summary>
    Private Sub ButtonSave_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSave.Click

        Dim strServiceDate As Date
        Dim blnNextSyoriMode As Boolean
        Dim intEditKey As Integer
        Dim CleanFlg As Boolean

        If InputCheck(strServiceDate, blnNextSyoriMode) = False Then Exit Sub

        intEditKey = 0  '親ID
        If EditMode = EditType.modeNew Then     '新規登録
            intEditKey = GetMaxOyaID(True)
            If intEditKey < 0 Then Exit Sub
        Else
            If DispMode = DataType.HiyoOnly Then    '費用単独メニュー？？
                intEditKey = FGridEntryHiyo.Rows(FGridEntryHiyo.Row).UserData
            Else
                intEditKey = FGridEntryService.Rows(FGridEntryService.Row).UserData
            End If
        End If

        If ComDB.OpenConnection = False Then Exit Sub
        ComDB.BeginTransaction()
        ' The form stays disabled while saving and is enabled again on every path after the
        ' connection opens.
        Me.Enabled = False

        CleanFlg = True
        ' DispMode decides what is saved: HiyoOnly skips the service record, SvcOnly skips the
        ' cost record. The cost record is written only if the service step succeeded.
        If DispMode <> DataType.HiyoOnly Then
            CleanFlg = SaveService(intEditKey)  'サービス登録
        End If

        If CleanFlg = True Then     '費用も登録する場合
            If DispMode <> DataType.SvcOnly Then
                CleanFlg = SaveHiyou(intEditKey)    '費用登録
            End If
        End If

        If CleanFlg = True Then
            ComDB.Commit()
        Else
            ComDB.RollBack()
        End If
        ComDB.EndTransaction()

        ' The monthly addition update, leaving edit mode and the reload all happen only after a
        ' successful commit.
        If CleanFlg Then
            SaveMonthKasanService()

            ChangeEditMode(EditType.modeOff)
            ShowInputData()
        End If
        ComDB.CloseConnection()
        Me.Enabled = True

        If CleanFlg = False Then Exit Sub

        Dim intCt As Integer

        ' After the reload, next-entry mode scrolls to the last cost row. Otherwise the grid
        ' scrolls to the first row whose column 0 equals the saved date.
        If blnNextSyoriMode Then
            FGridEntryHiyo.ShowCell(FGridEntryHiyo.Rows.Count - 1, 0)
        Else
            If DispMode = DataType.HiyoOnly Then
                With FGridEntryHiyo
                    For intCt = .Rows.Fixed To .Rows.Count - 1
                        If .Item(intCt, 0) = strServiceDate Then
                            .ShowCell(intCt, 0)
                            Exit For
                        End If
                    Next
                End With
            Else
                With FGridEntryService
                    For intCt = .Rows.Fixed To .Rows.Count - 1
                        If .Item(intCt, 0) = strServiceDate Then
                            .ShowCell(intCt, 0)
                            Exit For
                        End If
                    Next
                End With
            End If
        End If
        ButtonNew.Focus()

        '編集結果を返す
        ResultEdit = EditResultType.Update
    End Sub

    ''' <summary>
    ''' Leaves edit mode without writing anything.
    ''' </summary>
    Private Sub ButtonCancel_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCancel.Click
        ChangeEditMode(EditType.modeOff)
    End Sub

End Class
