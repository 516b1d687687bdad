' Writes the service entries chosen on the input form to the database. SaveService first reads the
' checked rows of the service grid into a main code, per-slot add-on codes and unit totals, and
' reads the checked cost-day settings. Then, for each date selected in the calendar, it inserts or
' updates one parent row and rewrites its detail rows through SaveServiceMeisaiData. The dsAddCD
' table decides which add-on slots become parent columns and detail rows, so its AddFldName and
' Col values must match the grid's Hide slots. SaveSyoguKaizen picks one monthly add-on row from
' the same grid and passes it to SaveSyoguKaizenCom.
Imports C1.Win.C1FlexGrid
Imports DordaVo

Partial Public Class FormServiceInput
    Inherits System.Windows.Forms.Form

    '保存モード
    '月加算単位数保存用

    Private Function SaveService(ByVal OyaID As Integer) As Boolean
        ' Holds the total units of every checked add-on row whose slot is below 80. The main
        ' service's units are kept apart in KhnSvcCD.Tanisu, and the two totals are saved as
        ' KsTanisuu and KhTanisuu.
        Dim PicSvcTanisu As Integer
        ' SougeiNo and SougeiNo2 act as two-bit flags for slots 23 and 24: a row whose name
        ' contains 迎え adds 1 and a row containing 送り adds 2, so 3 means both were checked.
        ' IryoRenkeiNo counts the checked rows in slot 27.
        Dim SougeiNo As Integer, SougeiNo2 As Integer, IryoRenkeiNo As Integer
        Dim KhnSvcCD As CodeStruct
        Dim SougeiCD As CodeStruct, SougeiCD2 As CodeStruct, IryoRenkeiCD As CodeStruct
        ' The array is indexed by the grid's Hide value, so valid slots are 0 to 80. A slot that
        ' is never filled keeps an unset Code, which compares equal to "" in the checks below.
        Dim SvcCD(80) As CodeStruct
        Dim RowData As DataRow
        Dim SQLQuery As String, sValue As String

        PicSvcTanisu = 0
        SougeiNo = 0
        SougeiNo2 = 0
        IryoRenkeiNo = 0

        Dim sDate As String
        Dim i As Integer, j As Integer, k As Integer
        'メインサービス
        With FGridServiceList
            ' Row 0 is the grid header, so data rows start at 1.
            For j = 1 To .Rows.Count - 1
                If .Item(j, ServiceCol.Check) = True Then
                    ' The Hide column holds the slot number: 0 marks the main service, and any
                    ' other value is an add-on slot.
                    i = CType(.Item(j, ServiceCol.Hide), Integer)
                    If i = 0 Then
                        'メインの介護保険サービスは専用の変数に入れる
                        KhnSvcCD.Code = CType(.Item(j, ServiceCol.SvcCode), String)
                        KhnSvcCD.Meisyou = CType(.Item(j, ServiceCol.SvcName), String)
                        KhnSvcCD.Tanisu = CType(.Item(j, ServiceCol.Tanisu), Integer)
                        KhnSvcCD.Kubun = ""
                    Else
                        ' The counters are updated before the branch below, so the branch sees a
                        ' running total that already includes this row.
                        Select Case i
                            Case 23
                                If InStr(CType(.Item(j, ServiceCol.SvcName), String), "迎え") > 0 Then
                                    SougeiNo += 1
                                ElseIf InStr(CType(.Item(j, ServiceCol.SvcName), String), "送り") > 0 Then
                                    SougeiNo += 2
                                End If
                            Case 24
                                If InStr(CType(.Item(j, ServiceCol.SvcName), String), "迎え") > 0 Then
                                    SougeiNo2 += 1
                                ElseIf InStr(CType(.Item(j, ServiceCol.SvcName), String), "送り") > 0 Then
                                    SougeiNo2 += 2
                                End If
                            Case 27
                                IryoRenkeiNo += 1
                        End Select

                        ' A drop-off row is diverted to SougeiCD only when a pick-up row in the
                        ' same slot came earlier. Pick-up then drop-off gives 1 then 3, so the
                        ' drop-off lands here while the pick-up stays in SvcCD(23). In the reverse
                        ' order the counter is 2 at the drop-off row, so that row falls through to
                        ' SvcCD(23).
                        If InStr(CType(.Item(j, ServiceCol.SvcName), String), "送り") > 0 And _
                            i = 23 And SougeiNo = 3 Then
                            SougeiCD.Code = CType(.Item(j, ServiceCol.SvcCode), String)
                            SougeiCD.Meisyou = CType(.Item(j, ServiceCol.SvcName), String)
                            SougeiCD.Tanisu = CType(.Item(j, ServiceCol.Tanisu), Integer)
                            SougeiCD.Kubun = "A029"
                        ElseIf InStr(CType(.Item(j, ServiceCol.SvcName), String), "送り") > 0 And _
                            i = 24 And SougeiNo2 = 3 Then
                            SougeiCD2.Code = CType(.Item(j, ServiceCol.SvcCode), String)
                            SougeiCD2.Meisyou = CType(.Item(j, ServiceCol.SvcName), String)
                            SougeiCD2.Tanisu = CType(.Item(j, ServiceCol.Tanisu), Integer)
                            SougeiCD2.Kubun = "C013"
                        ElseIf i = 27 And IryoRenkeiNo = 2 Then
                            IryoRenkeiCD.Code = CType(.Item(j, ServiceCol.SvcCode), String)
                            IryoRenkeiCD.Meisyou = CType(.Item(j, ServiceCol.SvcName), String)
                            IryoRenkeiCD.Tanisu = CType(.Item(j, ServiceCol.Tanisu), Integer)
                            IryoRenkeiCD.Kubun = "C004"
                        Else
                            SvcCD(i).Code = CType(.Item(j, ServiceCol.SvcCode), String)
                            SvcCD(i).Meisyou = CType(.Item(j, ServiceCol.SvcName), String)
                            SvcCD(i).Tanisu = CType(.Item(j, ServiceCol.Tanisu), Integer)
                        End If
                        ' Slots of 80 and above are stored but left out of the unit total, and
                        ' they are also skipped later when detail rows are written.
                        If i < 80 Then
                            PicSvcTanisu += .Item(j, ServiceCol.Tanisu)
                        End If
                    End If
                End If
            Next
        End With

        ' Slots 0 to 3 feed HkfSyhBrf, HkfSyhLnc, HkfSyhSpr and HkfKnsDay. Each slot holds the
        ' setting name itself, and an unset slot is passed unchanged to SQLEditBlankToNULL.
        Dim HkfData(3) As String                    '153号（H18.4改正）

        '費用発生日の取得
        With FGridHiyoDayList
            For j = 1 To .Rows.Count - 1
                ' Only rows that are both shown and checked count; any other row leaves its slot
                ' unset.
                If .Item(j, HiyoDayCol.表示有り) = 1 Then
                    If .Item(j, HiyoDayCol.Check) = True Then
                        Select Case .Item(j, HiyoDayCol.SettingName)
                            Case "HYCDSYHBRF"
                                HkfData(0) = CType(.Item(j, HiyoDayCol.SettingName), String)
                            Case "HYCDSYHLNC"
                                HkfData(1) = CType(.Item(j, HiyoDayCol.SettingName), String)
                            Case "HYCDSYHSPR"
                                HkfData(2) = CType(.Item(j, HiyoDayCol.SettingName), String)
                            ' HYCDSYHDAY shares slot 0 with HYCDSYHBRF, so if both are checked the
                            ' one lower in the grid wins.
                            Case "HYCDSYHDAY"
                                HkfData(0) = CType(.Item(j, HiyoDayCol.SettingName), String)
                            Case "HYCDKNSDAY"
                                HkfData(3) = CType(.Item(j, HiyoDayCol.SettingName), String)
                        End Select
                    End If
                End If
            Next
        End With

        Dim comProc As New ClassComProc
        '複数日のスケジュールがあればその分ループ
        For k = 0 To GcCalendarService.Selections.Count - 1
            ' The date is formatted as yyyyMMdd and later written without quotes, so SvcDay
            ' receives it as an eight-digit number.
            sDate = Format(GcCalendarService.Selections(k), "yyyyMMdd")
            If Me.EditMode = EditType.modeNew Then
                ' In new mode the ID is advanced before each insert, so n selected dates produce
                ' parent rows OyaID+1 through OyaID+n; for example, passing 10 with three dates
                ' inserts rows 11, 12 and 13.
                OyaID = CInt(OyaID) + 1

                '親テーブルにデータをInsert
                SQLQuery = "INSERT INTO " & OyaSvcTable
                SQLQuery &= " (" & OyaIDField
                SQLQuery &= ", ShikyuuKanriID, JgySvcKanriID, [Month]"
                sValue = CStr(OyaID)
                sValue &= ", " & strCurShikyuID
                sValue &= ", " & strSelJgSvcID
                sValue &= ", " & strCurMonth
                SQLQuery &= ", JgyNo, SvcSyuruiCD"
                sValue &= ", '" & SelJigyoCD & "'"
                sValue &= ", '" & SelSvcSyuruiCD & "'"
                SQLQuery &= ", SvcDay"
                sValue &= ", " & sDate
                If PanelTime.Visible Then
                    SQLQuery &= ", FromTime, ToTime, Jikansu"
                    ' When slot 11 holds a code, the time columns are stored as NULL instead of
                    ' the picker values.
                    If SvcCD(11).Code <> "" Then 'ユニット
                        sValue &= ", NULL, NULL, NULL"
                    Else
                        ' Times are written as #-delimited literals, and Jikansu gets the number
                        ' that TimeToNumber derives from the duration label.
                        sValue &= ", #" & Format(GcDateTimeFrom.Value, "HH:mm:ss") & "#"
                        sValue &= ", #" & Format(GcDateTimeTo.Value, "HH:mm:ss") & "#"
                        sValue &= ", " & TimeToNumber(LabelJikanSu.Text)
                    End If
                End If
                ' In the insert, the optional columns depend on SvcType, while the update below
                ' keys them on whether each control is visible.
                If SvcType = ClassSvcInput.ServiceType.Niccyu Then
                    SQLQuery &= ", SvcStyle"
                    If ComboSvcKeitai.Visible Then
                        If SvcCD(11).Code <> "" Then 'ユニット
                            sValue &= ", NULL"
                        Else
                            sValue &= ", " & ComboSvcKeitai.SelectedIndex
                        End If
                    Else
                        ' A hidden style combo still writes 0, so the column list and the value
                        ' list stay the same length.
                        sValue &= ", 0"
                    End If
                End If
                If SvcType = ClassSvcInput.ServiceType.Kyojyu Then
                    SQLQuery &= ", Joukyou "
                    If ComboSvcJyokyo.Visible Then
                        sValue &= ", " & ComboSvcJyokyo.SelectedIndex
                    Else
                        sValue &= ", 0"
                    End If
                End If
                If SvcType = ClassSvcInput.ServiceType.Niccyu Then
                    SQLQuery &= ", ShisetsuGai"
                    sValue &= ", " & IIf(CheckSisetuGai.Checked, 1, 0)
                End If

                SQLQuery &= ", KhnSvcCD"
                sValue &= ", " & comProc.SQLEditBlankToNULL(KhnSvcCD.Code)
                ' Each dsAddCD row names a parent column (AddFldName) and the SvcCD slot (Col)
                ' that feeds it.
                For i = 0 To dsAddCD.Tables(0).Rows.Count - 1
                    RowData = dsAddCD.Tables(0).Rows(i)
                    If RowData("AddFldName") = "Sougei" Then
                        ' With SougeiNo at 3, SougeiIn and SougeiOut both receive the same
                        ' SvcCD(Col) code. With 0, neither column appears in the insert.
                        If SougeiNo = 1 Or SougeiNo = 3 Then
                            SQLQuery &= ", SougeiIn"
                            sValue &= ", '" & SvcCD(CType(RowData("Col"), Integer)).Code & "'"
                        End If
                        If SougeiNo = 2 Or SougeiNo = 3 Then
                            SQLQuery &= ", SougeiOut"
                            sValue &= ", '" & SvcCD(CType(RowData("Col"), Integer)).Code & "'"
                        End If
                    ElseIf RowData("AddFldName") = "Sougei2" Then
                        If SougeiNo2 = 1 Or SougeiNo2 = 3 Then
                            SQLQuery &= ", SougeiIn2"
                            sValue &= ", '" & SvcCD(CType(RowData("Col"), Integer)).Code & "'"
                        End If
                        If SougeiNo2 = 2 Or SougeiNo2 = 3 Then
                            SQLQuery &= ", SougeiOut2"
                            sValue &= ", '" & SvcCD(CType(RowData("Col"), Integer)).Code & "'"
                        End If
                    Else
                        ' Any other field name is taken straight from AddFldName, so every entry
                        ' in the table must be a real column of the parent table.
                        SQLQuery &= ", " & RowData("AddFldName")    '共通加算Codeフィールド名
                        sValue &= ", " & comProc.SQLEditBlankToNULL(SvcCD(CType(RowData("Col"), Integer)).Code)
                        If RowData("AddFldName") = "IryoRenkei" And IryoRenkeiNo = 2 Then
                            SQLQuery &= ", IryoRenkei2"
                            sValue &= ", '" & IryoRenkeiCD.Code & "'"
                        End If
                    End If
                Next

                ' KhTanisuu takes the main service's units, and KsTanisuu takes the add-on total
                ' summed during the grid scan.
                SQLQuery &= ", KhTanisuu, KsTanisuu"
                sValue &= ", " & CType(KhnSvcCD.Tanisu, String)
                sValue &= ", " & CType(PicSvcTanisu, String)
                If SvcType = ClassSvcInput.ServiceType.Kyojyu Then
                    SQLQuery &= ", HkfSyhBrf, HkfSyhLnc, HkfSyhSpr, HkfKnsDay"
                    sValue &= ", " & comProc.SQLEditBlankToNULL(HkfData(0))
                    sValue &= ", " & comProc.SQLEditBlankToNULL(HkfData(1))
                    sValue &= ", " & comProc.SQLEditBlankToNULL(HkfData(2))
                    sValue &= ", " & comProc.SQLEditBlankToNULL(HkfData(3))
                End If
                SQLQuery &= ", NyuuryokuTime"
                ' NOW is evaluated by the database, which stamps the entry time.
                sValue &= ", NOW"

                SQLQuery &= ") VALUES (" & sValue & ")"
            Else
                ' In edit mode OyaID is not advanced, so every selected date updates the same
                ' parent row, and SvcDay ends up holding the last date processed.
                SQLQuery = "UPDATE " & OyaSvcTable
                SQLQuery &= " SET SvcDay = " & sDate
                If PanelTime.Visible Then
                    If SvcCD(11).Code <> "" Then 'ユニット
                        SQLQuery &= ", FromTime = NULL"
                        SQLQuery &= ", ToTime = NULL"
                        SQLQuery &= ", Jikansu = NULL"
                    Else
                        SQLQuery &= ", FromTime = #" & Format(GcDateTimeFrom.Value, "HH:mm:ss") & "#"
                        SQLQuery &= ", ToTime = #" & Format(GcDateTimeTo.Value, "HH:mm:ss") & "#"
                        SQLQuery &= ", Jikansu = " & TimeToNumber(LabelJikanSu.Text)
                    End If
                End If
                ' These updates are keyed on control visibility rather than SvcType.
                If ComboSvcKeitai.Visible Then
                    If SvcCD(11).Code <> "" Then 'ユニット
                        SQLQuery &= ", SvcStyle = NULL"
                    Else
                        SQLQuery &= ", SvcStyle = " & ComboSvcKeitai.SelectedIndex
                    End If
                End If
                If ComboSvcJyokyo.Visible Then
                    SQLQuery &= ", Joukyou = " & ComboSvcJyokyo.SelectedIndex
                End If
                If CheckSisetuGai.Visible Then
                    SQLQuery &= ", ShisetsuGai = " & IIf(CheckSisetuGai.Checked, 1, 0)
                End If

                SQLQuery &= ", KhnSvcCD = " & comProc.SQLEditBlankToNULL(KhnSvcCD.Code)
                For i = 0 To dsAddCD.Tables(0).Rows.Count - 1
                    RowData = dsAddCD.Tables(0).Rows(i)
                    If RowData("AddFldName") = "Sougei" Then
                        ' Unlike the insert, the update writes NULL for any direction that is not
                        ' checked, which clears a previously saved code.
                        If SougeiNo = 1 Or SougeiNo = 3 Then
                            SQLQuery &= ", SougeiIn = '" & SvcCD(CType(RowData("Col"), Integer)).Code & "'"
                        Else
                            SQLQuery &= ", SougeiIn = NULL"
                        End If
                        If SougeiNo = 2 Or SougeiNo = 3 Then
                            SQLQuery &= ", SougeiOut = '" & SvcCD(CType(RowData("Col"), Integer)).Code & "'"
                        Else
                            SQLQuery &= ", SougeiOut = NULL"
                        End If
                    ElseIf RowData("AddFldName") = "Sougei2" Then
                        If SougeiNo2 = 1 Or SougeiNo2 = 3 Then
                            SQLQuery &= ", SougeiIn2 = '" & SvcCD(CType(RowData("Col"), Integer)).Code & "'"
                        Else
                            SQLQuery &= ", SougeiIn2 = NULL"
                        End If
                        If SougeiNo2 = 2 Or SougeiNo2 = 3 Then
                            SQLQuery &= ", SougeiOut2 = '" & SvcCD(CType(RowData("Col"), Integer)).Code & "'"
                        Else
                            SQLQuery &= ", SougeiOut2 = NULL"
                        End If
                    Else
                        SQLQuery &= ", " & RowData("AddFldName")    '共通加算Codeフィールド名
                        SQLQuery &= " = " & comProc.SQLEditBlankToNULL(SvcCD(CType(RowData("Col"), Integer)).Code)
                        ' IryoRenkei2 is reset to NULL unless a second slot-27 row was checked.
                        If RowData("AddFldName") = "IryoRenkei" Then
                            If IryoRenkeiNo = 2 Then
                                SQLQuery &= ", IryoRenkei2 = '" & IryoRenkeiCD.Code & "'"
                            Else
                                SQLQuery &= ", IryoRenkei2 = NULL"
                            End If
                        End If
                    End If
                Next

                SQLQuery &= ", KhTanisuu = " & CType(KhnSvcCD.Tanisu, String)
                SQLQuery &= ", KsTanisuu = " & CType(PicSvcTanisu, String)
                If SvcType = ClassSvcInput.ServiceType.Kyojyu Then
                    SQLQuery &= ", HkfSyhBrf = " & comProc.SQLEditBlankToNULL(HkfData(0))
                    SQLQuery &= ", HkfSyhLnc = " & comProc.SQLEditBlankToNULL(HkfData(1))
                    SQLQuery &= ", HkfSyhSpr = " & comProc.SQLEditBlankToNULL(HkfData(2))
                    SQLQuery &= ", HkfKnsDay = " & comProc.SQLEditBlankToNULL(HkfData(3))
                End If
                SQLQuery &= ", NyuuryokuTime = NOW"
                SQLQuery &= " WHERE " & OyaIDField & " = " & CType(OyaID, String)
            End If
            ' A failed statement ends the save at once with False; statements already executed for
            ' earlier dates are not undone in this method.
            If Not ComDB.ExecuteSQL(SQLQuery, False) Then
                Return False
            End If

            ' Old detail rows are deleted only once, on the first date and before any details are
            ' written; later dates in the same run add their rows on top.
            If Me.EditMode = EditType.modeEdit And k = 0 Then
                '既存のSvcCDサブテーブル全件削除
                SQLQuery = "DELETE FROM " & KoSvcTable
                SQLQuery &= " WHERE " & OyaIDField & " = " & CType(OyaID, String)
                If Not ComDB.ExecuteSQL(SQLQuery, False) Then
                    Return False
                End If
            End If

            'メインサービスをサブテーブルへインサート
            If KhnSvcCD.Code <> "" Then
                ' The second argument separates the main service (0) from the add-ons (1).
                If SaveServiceMeisaiData(OyaID, 0, sDate, KhnSvcCD) = False Then
                    Return False
                End If
            End If
            '共通加算サービスをサブテーブルへインサート
            For j = 0 To dsAddCD.Tables(0).Rows.Count - 1
                i = CType(dsAddCD.Tables(0).Rows(j).Item("Col"), Integer)
                If (SvcCD(i).Code <> "") And (i < 80) Then
                    ' Each add-on takes its Kubun from the table's AddNo just before saving. The
                    ' diverted codes below keep the fixed Kubun values set during the grid scan
                    ' instead.
                    SvcCD(i).Kubun = CType(dsAddCD.Tables(0).Rows(j).Item("AddNo"), String)
                    If SaveServiceMeisaiData(OyaID, 1, sDate, SvcCD(i)) = False Then
                        Return False
                    End If
                End If
            Next

            ' The diverted drop-off codes and the second slot-27 code each get their own detail
            ' row only when the matching flag reached 3 or the count reached 2.
            If SougeiNo = 3 Then
                If SaveServiceMeisaiData(OyaID, 1, sDate, SougeiCD) = False Then
                    Return False
                End If
            End If
            If SougeiNo2 = 3 Then
                If SaveServiceMeisaiData(OyaID, 1, sDate, SougeiCD2) = False Then
                    Return False
                End If
            End If
            If IryoRenkeiNo = 2 Then
                If SaveServiceMeisaiData(OyaID, 1, sDate, IryoRenkeiCD) = False Then
                    Return False
                End If
            End If
        Next

        comProc = Nothing
        ' Reaching this line means every parent and detail statement for every selected date
        ' succeeded.
        Return True
    End Function

    '営業所月加算項目作成(SvcType が 、0=共生型ＧＨ、2=日中のみ)
    Private Function SaveSyoguKaizen() As Boolean
        ' UnitCol first walks the grid rows and is then reused to hold the chosen row's gRID
        ' value, which is what SaveSyoguKaizenCom receives.
        Dim UnitCol As Integer, UnitTanisu As Integer
        Dim AddCD As CodeStruct
        AddCD = New CodeStruct

        '営業所月加算処理
        If JigyoServiceInfo.SyoguKaizen >= 2 Then
            '処遇改善加算（Ⅱ）があればそれを優先するため逆順検索
            With FGridServiceList
                ' Walking upward from the last row, the loop stops at the first row whose slot
                ' lies in 1 to AddEnd. If no row matches, the loop ends with UnitCol at 0, the
                ' header row.
                For UnitCol = .Rows.Count - 1 To 1 Step -1
                    If .Item(UnitCol, ServiceCol.Hide) > 0 And _
                        .Item(UnitCol, ServiceCol.Hide) <= EntrySvcCol.AddEnd Then
                        Exit For
                    End If
                Next
                ' Only the exact AddEnd slot is accepted. If the lowest in-range row holds a
                ' smaller slot, or no row matched, the user is warned and nothing is saved.
                If .Item(UnitCol, ServiceCol.Hide) <> EntrySvcCol.AddEnd Then
                    MsgBox("処遇改善加算コードが取得できません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                    Return False
                End If
                AddCD.Code = CType(.Item(UnitCol, ServiceCol.SvcCode), String)
                AddCD.Meisyou = CType(.Item(UnitCol, ServiceCol.SvcName), String)
                ' The units go into UnitTanisu rather than AddCD.Tanisu.
                UnitTanisu = CType(.Item(UnitCol, ServiceCol.Tanisu), Integer)
                UnitCol = CType(.Item(UnitCol, ServiceCol.gRID), Integer)
            End With
        End If
        ' Below level 2 this call still runs, with an empty AddCD, zero units and zero for the row
        ' value.
        SaveSyoguKaizen = SaveSyoguKaizenCom(strSQLWhere, AddCD, UnitTanisu, UnitCol)
        ' AddCD.Tanisu is never set in this method, so MonthKasanTani takes whatever AddCD holds
        ' once SaveSyoguKaizenCom returns. On the warning path it is left unchanged.
        MonthKasanTani = AddCD.Tanisu

        Return SaveSyoguKaizen
    End Function

End Class
