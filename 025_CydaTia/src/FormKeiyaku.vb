' Saves the contract entered on the form. It validates the input and derives quantities, dates and
' service codes from the visible panels and combos. It writes these into a row of dsKeiyaku, then
' runs the matching INSERT or UPDATE on T026_Keiyaku, plus dependent writes to T051_AddKeiyaku,
' T030_HosokuKyufu and T038_JkyAdd, inside one transaction. EditMode picks the path: TYPE_FROM
' appends a new dataset row with a new ID, and every other mode rewrites the row whose index sits
' in hidden column 7 of FGridRireki. Once flg turns False it stays False, so later steps are
' skipped and the transaction rolls back. On success the history grid row is refreshed and
' re-sorted, EditMode returns to TYPE_OFF, and the buttons are set from the saved service type and
' end date.
Imports DordaVo.ClassComProc
Imports GrapeCity.Win.Editors

Partial Public Class FormKeiyaku
    Inherits Form

    '----- ＤＢ更新 -----
    Private Function KeiyakuSave() As Boolean

        '追加情報の設定チェック（選択中の契約種類が未設定（１－１－１－４））
        If GroupHosoku.Visible = True And FGridHosoku.Rows.Count > 1 Then
            ' The supplementary grid needs at least one row besides row 0 before its current row
            ' is checked. A False result stops the save before any dataset row or database record
            ' is touched.
            If HosokuItiranSet(FGridHosoku.Row) = False Then
                Return False
            End If
        End If

        '契約情報の入力内容を確認
        If InputCheck() = False Then
            ' Validation runs before any row is added to dsKeiyaku, so a rejected input leaves the
            ' dataset unchanged.
            Return False
        End If

        Dim i As Integer
        ' These stay 0 whenever PanelRiyuuAndNo is hidden, and are written as 0 into KeiyakuRiyuu,
        ' SyuuryouRiyuu, JgyKinyuuranNo and YobiranFlg.
        Dim intRiyuu1 As Integer = 0
        Dim intRiyuu2 As Integer = 0
        Dim intKinyuuran As Integer = 0
        Dim intYobiran As Integer = 0

        '数量の設定
        Dim jval As Double
        Dim kval As Double


        If PanelRiyuuAndNo.Visible = True Then

            ' Combo positions are mapped to stored codes rather than stored directly: index 0
            ' gives 1 and index 1 gives 3. Any other index leaves 0.
            If ComboKeiyakuRiyuu.SelectedIndex = 0 Then
                intRiyuu1 = 1 '紹介・空き等
            ElseIf ComboKeiyakuRiyuu.SelectedIndex = 1 Then
                intRiyuu1 = 3 '区分変更
            End If

            ' End reasons use the codes 2 and 4, so start and end reasons never share a value.
            If ComboSyuuryouRiyuu.SelectedIndex = 0 Then
                intRiyuu2 = 2 '解約
            ElseIf ComboSyuuryouRiyuu.SelectedIndex = 1 Then
                intRiyuu2 = 4 '区分変更
            End If

            ' The stored number is one-based. With no selection, SelectedIndex is -1 and the
            ' result is 0.
            intKinyuuran = ComboKinyuuNo.SelectedIndex + 1

            intYobiran = Me.CheckYobi.CheckState

        End If

        '数量の設定
        jval = -1
        ' jval starts at -1, so if none of the three quantity panels is visible, KeiyakuRyou is
        ' saved as -1. kval starts at 0, which later suppresses the T051 insert.
        kval = 0

        '支給時間
        If PanelSikyuuTime.Visible = True Then
            ' Hours and minutes become decimal hours. For example, 2 h and 30 min gives 2 + 30/60
            ' = 2.5.
            jval = GcNumberSikyuuH.Value + (GcNumberSikyuuM.Value / 60)
        End If

        '支給回数
        If PanelSikyuuCount.Visible = True Then
            ' The three quantity panels are checked in turn, and each visible one overwrites jval.
            ' If several are visible, the daily amount wins.
            jval = Me.GcNumberSikyuuC.Value
        End If

        '支給量
        If PanelSikyuuDay.Visible = True Then
            jval = Me.GcNumberSikyuuD.Value
        End If

        If PanelIdou.Visible = True Then
            ' Same decimal-hour conversion as the grant time. It is kept apart in kval and saved
            ' as AddKeiyakuRyou, which drives the T051_AddKeiyaku insert.
            kval = GcNumberIdouH.Value + (GcNumberIdouM.Value / 60)
        End If

        '入所日は空欄チェックを行っているため、ここでは空欄時の対応は行っていない
        Dim d_nyusyo As Integer = 99999999
        If PanelInOut.Visible = True Then
            ' The date is formatted as an eight-digit yyyyMMdd string and converted to Integer on
            ' assignment. 99999999 marks an empty date, and is also kept when PanelInOut is
            ' hidden.
            d_nyusyo = IIf(GcDateIn.Value Is Nothing, 99999999, Format(GcDateIn.Value, "yyyyMMdd"))
        End If
        Dim d_taisyo As Integer = 99999999
        If PanelInOut.Visible = True Then
            d_taisyo = IIf(GcDateOut.Value Is Nothing, 99999999, Format(GcDateOut.Value, "yyyyMMdd"))
        End If

        Dim svsyu As String
        Dim nx1 As String
        Dim nx2 As String
        Dim shikyu_cd As String

        ' SelectedIndex is used directly as a row index into dsService, so the combo items must
        ' stay in the same order as the table rows. The same holds for ComboJigyo and dsSvcJigyo.
        svsyu = dsService.Tables(0).Rows(ComboService.SelectedIndex).Item("SvcSyuruiCD").ToString
        nx1 = dsService.Tables(0).Rows(ComboService.SelectedIndex).Item("SvcNx1CD").ToString
        nx2 = dsService.Tables(0).Rows(ComboService.SelectedIndex).Item("SvcNx2CD").ToString

        ' The full service code is the three two-character parts joined together, e.g. "11" & "50"
        ' & "00" gives "115000".
        shikyu_cd = svsyu & nx1 & nx2

        Dim decsvc As String = ""

        '2024/09/30 地域生活のＣＳＶ項目(居宅介護計画単位数)用
        Dim dec As Integer = KeiyakuRecKbnGet(svsyu, nx1, Format(GcDateFrom.Value, "yyyyMM"))
        ' DecSvcCD is only filled when KeiyakuRecKbnGet returns a positive value for the service
        ' and start month. Otherwise it stays "" and is written as whatever SQLEditBlankToNULL
        ' makes of a blank.
        If dec > 0 Then
            Select Case svsyu
                Case "24"
                    If nx1 = "50" Or nx1 = "60" Then
                        ' For type "24" with sub-code 50 or 60, the sub-code drops by 30 and the
                        ' last part becomes "00". For example, "24" with "50" gives "24" & 20 &
                        ' "00" = "242000", and "60" gives "243000".
                        decsvc = svsyu & (CInt(nx1) - 30) & "00"
                    Else
                        decsvc = svsyu & nx1 & "00"
                    End If
                Case Else
                    decsvc = svsyu & nx1 & nx2
            End Select
        End If

        ' The p_ variables hold the key values the edited row had before this save. The UPDATE,
        ' T030 delete and T038 checks match existing records with them, because the new values may
        ' change those very columns.
        Dim p_shikyu As Integer = 0
        Dim p_jigyo As Integer = 0
        Dim p_svsyu As String = ""
        Dim p_nx1 As String = ""
        Dim p_nx2 As String = ""
        Dim p_fromt As Integer = 0

        Dim rec_no As Integer = 0
        Dim sql As String = ""
        Dim rec As DataRow

        Dim kono As Object = New Object

        '契約ＩＤ
        Dim keiyaku_id As Integer = 0

        If EditMode = EditType.TYPE_FROM Then

            dsKeiyaku.Tables(0).Rows.Add()
            ' The new row is always the last one in the table, so its index is Count - 1.
            rec_no = dsKeiyaku.Tables(0).Rows.Count - 1

            'データベースオープン
            If ComDB.OpenConnection() = False Then
                Return False
            End If

            'SQL文の作成
            sql = "SELECT MAX(KeiyakuID) AS KeiyakuIDMax"
            sql = sql & " FROM T026_Keiyaku"

            'レコードセットオブジェクトの取得
            Dim mrc As OleDb.OleDbDataReader = Nothing

            'SELECT実行（該当キーのレコード読込）
            If ComDB.OpenReader(mrc, sql) = True Then
                If mrc.Read = True Then
                    ' An empty table returns NULL from MAX, so the first contract gets ID 1.
                    ' Otherwise the ID is the current maximum plus one.
                    If mrc("KeiyakuIDMax") Is System.DBNull.Value Then
                        keiyaku_id = 1
                    Else
                        keiyaku_id = mrc("KeiyakuIDMax") + 1
                    End If
                End If
                mrc.Close()
            End If

            ComDB.CloseConnection()
        Else
            rec_no = FGridRireki(FGridRireki.Row, 7)
            With dsKeiyaku.Tables(0).Rows(rec_no)
                p_shikyu = .Item("ShikyuuKanriID")
                p_jigyo = .Item("JgySvcKanriID")
                p_svsyu = .Item("SvcSyuruiCD").ToString
                p_nx1 = .Item("SvcNx1CD").ToString
                p_nx2 = .Item("SvcNx2CD").ToString
                p_fromt = .Item("FromDay")
            End With
            ' In edit modes the contract ID is reused, so the UPDATE and the T051 delete target
            ' the same contract.
            keiyaku_id = dsKeiyaku.Tables(0).Rows(rec_no).Item("KeiyakuID")
        End If

        rec = dsKeiyaku.Tables(0).Rows(rec_no)
        With rec

            ' The edits are grouped between BeginEdit and EndEdit. RejectChanges on any later
            ' failure restores the row's previous values.
            .BeginEdit()

            .Item("KeiyakuID") = keiyaku_id

            .Item("ShikyuuKanriID") = dsService.Tables(0).Rows(ComboService.SelectedIndex).Item("ShikyuuKanriID")
            .Item("JgySvcKanriID") = dsSvcJigyo.Tables(0).Rows(ComboJigyo.SelectedIndex).Item("JgySvcKanriID")

            .Item("SvcSyuruiCD") = svsyu
            .Item("SvcNx1CD") = nx1
            .Item("SvcNx2CD") = nx2

            ' Column 7 of the selected row in FGridJukyu supplies JkyID.
            .Item("JkyID") = CInt(FGridJukyu(SelectJukyuRowNo, 7))
            .Item("JgyNo") = dsSvcJigyo.Tables(0).Rows(ComboJigyo.SelectedIndex).Item("JgyNo").ToString
            .Item("JgyKinyuuranNo") = intKinyuuran
            .Item("YobiranFlg") = intYobiran
            .Item("KeiyakuRyou") = jval
            .Item("FromDay") = Format(GcDateFrom.Value, "yyyyMMdd")
            ' An empty end date is stored as 99999999, the same open-ended marker used for the
            ' admission and discharge dates.
            .Item("ToDay") = IIf(GcDateTo.Value Is Nothing, 99999999, Format(GcDateTo.Value, "yyyyMMdd"))
            .Item("KeiyakuRiyuu") = intRiyuu1
            .Item("SyuuryouRiyuu") = intRiyuu2
            ' The timestamp is kept as text and later wrapped in # delimiters as a date literal in
            ' the INSERT and UPDATE statements.
            .Item("KeiyakuSyoriTime") = Now.ToString("yyyy/MM/dd HH:mm:ss")
            .Item("Nyusyobi") = d_nyusyo
            .Item("Taisyobi") = d_taisyo

            .Item("ShikyuCD") = shikyu_cd
            .Item("DecSvcCD") = decsvc

            .Item("HiyouSyuruiCD") = dsService.Tables(0).Rows(ComboService.SelectedIndex).Item("HiyouSyuruiCD").ToString
            .Item("HiyouSyuruiRyakusyou") = dsService.Tables(0).Rows(ComboService.SelectedIndex).Item("HiyouSyuruiRyakusyou").ToString
            .Item("SvcSyuruiRyakusyou") = dsService.Tables(0).Rows(ComboService.SelectedIndex).Item("SvcSyuruiRyakusyou").ToString
            .Item("SvcJgyMei") = dsSvcJigyo.Tables(0).Rows(ComboJigyo.SelectedIndex).Item("SvcJgyMei").ToString
            .Item("AddKeiyakuRyou") = kval
            .Item("SvcNx1Mei") = dsService.Tables(0).Rows(ComboService.SelectedIndex).Item("SvcNx1Mei").ToString
            .EndEdit()

        End With

        If EditMode = EditType.TYPE_CORRECT Then
            sql = "SELECT COUNT(*) FROM T038_JkyAdd"
            sql = sql & " WHERE SKanriID = " & p_shikyu
            sql = sql & " AND SvcSyuruiCD = '" & p_svsyu & "'"
            sql = sql & " AND JgySvcKanriID = " & p_jigyo
            If ComDB.GetScalar(sql, kono, True) = False Then
                rec.RejectChanges()
                Return False
            End If
        End If

        'データベースオープン
        If ComDB.OpenConnection() = False Then
            rec.RejectChanges()
            Return False
        End If

        'トランザクション（START）
        ComDB.BeginTransaction()

        'クラスのインスタンス作成
        Dim cm As New DordaVo.ClassComProc

        '実行するＳＱＬ文の生成
        rec = dsKeiyaku.Tables(0).Rows(rec_no)
        If EditMode = EditType.TYPE_FROM Then
            sql = "INSERT INTO T026_Keiyaku ("
            sql = sql & " KeiyakuID,ShikyuuKanriID,JgySvcKanriID,SvcSyuruiCD,SvcNx1CD,SvcNx2CD,JkyID,JgyNo"
            sql = sql & ",JgyKinyuuranNo,YobiranFlg,KeiyakuRyou,FromDay,ToDay,KeiyakuRiyuu,SyuuryouRiyuu"
            sql = sql & ",KeiyakuSyoriTime,KeiyakuPrintTime,KaishiCSVTime,SyuuryouCSVTime,Nyusyobi"
            sql = sql & ",Taisyobi,ShikyuCD,DecSvcCD"

            sql = sql & " ) VALUES ("
            sql = sql & " " & rec.Item("KeiyakuID")
            sql = sql & "," & rec.Item("ShikyuuKanriID")
            sql = sql & "," & rec.Item("JgySvcKanriID")
            sql = sql & ",'" & rec.Item("SvcSyuruiCD").ToString & "'"
            sql = sql & ",'" & rec.Item("SvcNx1CD").ToString & "'"
            sql = sql & ",'" & rec.Item("SvcNx2CD").ToString & "'"
            sql = sql & "," & rec.Item("JkyID")
            sql = sql & "," & cm.SQLEditBlankToNULL(rec.Item("JgyNo").ToString)
            sql = sql & "," & rec.Item("JgyKinyuuranNo")
            sql = sql & "," & rec.Item("YobiranFlg")
            sql = sql & "," & rec.Item("KeiyakuRyou")
            sql = sql & "," & rec.Item("FromDay")
            sql = sql & "," & rec.Item("ToDay")
            sql = sql & "," & rec.Item("KeiyakuRiyuu")
            sql = sql & "," & rec.Item("SyuuryouRiyuu")
            sql = sql & ",#" & rec.Item("KeiyakuSyoriTime").ToString & "#"
            ' The print time and the two CSV time columns start as Null for a new contract.
            sql = sql & ",Null"
            sql = sql & ",Null"
            sql = sql & ",Null"
            sql = sql & "," & rec.Item("Nyusyobi")
            sql = sql & "," & rec.Item("Taisyobi")
            sql = sql & "," & cm.SQLEditBlankToNULL(rec.Item("ShikyuCD").ToString)
            sql = sql & "," & cm.SQLEditBlankToNULL(rec.Item("DecSvcCD").ToString)
            sql = sql & ")"
        Else
            sql = "UPDATE T026_Keiyaku SET"
            sql = sql & " ShikyuuKanriID = " & rec.Item("ShikyuuKanriID")
            sql = sql & ",JgySvcKanriID = " & rec.Item("JgySvcKanriID")
            sql = sql & ",SvcSyuruiCD = '" & rec.Item("SvcSyuruiCD").ToString & "'"
            sql = sql & ",SvcNx1CD = '" & rec.Item("SvcNx1CD").ToString & "'"
            sql = sql & ",SvcNx2CD = '" & rec.Item("SvcNx2CD").ToString & "'"
            sql = sql & ",JkyID = " & rec.Item("JkyID")
            sql = sql & ",JgyNo = " & cm.SQLEditBlankToNULL(rec.Item("JgyNo").ToString)
            sql = sql & ",JgyKinyuuranNo = " & rec.Item("JgyKinyuuranNo")
            sql = sql & ",YobiranFlg = " & rec.Item("YobiranFlg")
            sql = sql & ",KeiyakuRyou = " & rec.Item("KeiyakuRyou")
            sql = sql & ",FromDay = " & rec.Item("FromDay")
            sql = sql & ",ToDay = " & rec.Item("ToDay")
            sql = sql & ",KeiyakuRiyuu = " & rec.Item("KeiyakuRiyuu")
            sql = sql & ",SyuuryouRiyuu = " & rec.Item("SyuuryouRiyuu")
            ' Only a correction resets the processing time and clears the print and start-CSV
            ' times. SyuuryouCSVTime below is cleared for every non-new mode.
            If EditMode = EditType.TYPE_CORRECT Then
                sql = sql & ",KeiyakuSyoriTime = #" & rec.Item("KeiyakuSyoriTime").ToString & "#"
                sql = sql & ",KeiyakuPrintTime = Null"
                sql = sql & ",KaishiCSVTime = Null"
            End If
            sql = sql & ",SyuuryouCSVTime = Null"
            sql = sql & ",Nyusyobi = " & rec.Item("Nyusyobi")
            sql = sql & ",Taisyobi = " & rec.Item("Taisyobi")
            sql = sql & ",ShikyuCD = " & cm.SQLEditBlankToNULL(rec.Item("ShikyuCD").ToString)
            sql = sql & ",DecSvcCD = " & cm.SQLEditBlankToNULL(rec.Item("DecSvcCD").ToString)
            sql = sql & " WHERE ShikyuuKanriID = " & p_shikyu
            sql = sql & " AND JgySvcKanriID = " & p_jigyo
            sql = sql & " AND SvcSyuruiCD = '" & p_svsyu & "'"
            sql = sql & " AND SvcNx1CD = '" & p_nx1 & "'"
            sql = sql & " AND SvcNx2CD = '" & p_nx2 & "'"
            sql = sql & " AND FromDay = " & p_fromt
        End If

        'SQL文の実行
        Dim flg As Boolean

        flg = ComDB.ExecuteSQL(sql, False)

        ' In TYPE_TO and TYPE_CORRECT, existing rows in T051_AddKeiyaku for this contract are
        ' cleared first, so the insert below does not duplicate them. A new contract has a fresh
        ' ID and needs no delete.
        If flg = True AndAlso (EditMode = EditType.TYPE_TO Or EditMode = EditType.TYPE_CORRECT) Then
            sql = "DELETE FROM T051_AddKeiyaku"
            sql = sql & " WHERE KeiyakuID = " & keiyaku_id

            'SQL文の実行
            flg = ComDB.ExecuteSQL(sql, False)

        End If

        If flg = True Then
            If PanelIdou.Visible = True Then
                With dsKeiyaku.Tables(0).Rows(rec_no)
                    ' The extra contract row is only written when the travel-time quantity is
                    ' above zero, so a 0 h 0 min entry leaves T051_AddKeiyaku empty for this
                    ' contract.
                    If .Item("AddKeiyakuRyou") > 0 Then
                        sql = "INSERT INTO T051_AddKeiyaku ("
                        sql = sql & " KeiyakuID,ShikyuuKanriID,JgySvcKanriID,ShikyuCD,DecSvcCD,SvcSyuruiCD"
                        sql = sql & ",SvcNx1CD,SvcNx2CD,JkyID,JgyNo,JgyKinyuuranNo,YobiranFlg,KeiyakuRyou"
                        sql = sql & ",FromDay,ToDay,KeiyakuRiyuu,SyuuryouRiyuu,Nyusyobi,Taisyobi,KeiyakuSyoriTime"
                        sql = sql & ",KeiyakuPrintTime,KaishiCSVTime,SyuuryouCSVTime"
                        sql = sql & ") VALUES ("
                        sql = sql & " " & .Item("KeiyakuID")
                        sql = sql & "," & .Item("ShikyuuKanriID")
                        sql = sql & "," & .Item("JgySvcKanriID")
                        ' The service code columns of the extra row are fixed literals, not the
                        ' codes of the main contract. Only the quantity comes from AddKeiyakuRyou.
                        sql = sql & ",'120901'"
                        sql = sql & ",'120901'"
                        sql = sql & ",'12'"
                        sql = sql & ",'09'"
                        sql = sql & ",'01'"
                        sql = sql & "," & .Item("JkyID")
                        sql = sql & "," & cm.SQLEditBlankToNULL(.Item("JgyNo").ToString)
                        sql = sql & "," & .Item("JgyKinyuuranNo")
                        sql = sql & "," & .Item("YobiranFlg")
                        sql = sql & "," & .Item("AddKeiyakuRyou")
                        sql = sql & "," & .Item("FromDay")
                        sql = sql & "," & .Item("ToDay")
                        sql = sql & "," & .Item("KeiyakuRiyuu")
                        sql = sql & "," & .Item("SyuuryouRiyuu")
                        sql = sql & "," & .Item("Nyusyobi")
                        sql = sql & "," & .Item("Taisyobi")
                        sql = sql & ",#" & .Item("KeiyakuSyoriTime").ToString & "#"
                        sql = sql & ",Null"
                        sql = sql & ",Null"
                        sql = sql & ",Null"
                        sql = sql & ")"
                        'SQL文の実行
                        flg = ComDB.ExecuteSQL(sql, False)
                    End If
                End With
            End If
        End If

        If EditMode = EditType.TYPE_FROM Or EditMode = EditType.TYPE_CORRECT Then
            If flg = True Then
                '追加情報の削除
                sql = "DELETE FROM T030_HosokuKyufu"
                sql = sql & " WHERE"
                ' A new contract matches on the IDs just saved. A correction matches on the IDs
                ' the row held before the edit, so records under the old business are removed too.
                If EditMode = EditType.TYPE_FROM Then
                    sql = sql & " ShikyuuKanriID = " & dsKeiyaku.Tables(0).Rows(rec_no).Item("ShikyuuKanriID")
                    sql = sql & " AND JgySvcKanriID = " & dsKeiyaku.Tables(0).Rows(rec_no).Item("JgySvcKanriID")
                Else
                    sql = sql & " ShikyuuKanriID = " & p_shikyu
                    sql = sql & " AND JgySvcKanriID = " & p_jigyo
                End If

                'SQL文の実行
                flg = ComDB.ExecuteSQL(sql, False)

            End If

            If flg = True Then
                If GroupHosoku.Visible = True Then
                    '追加情報の登録
                    For i = 1 To FGridHosoku.Rows.Count - 1
                        '項目（登録情報数）値設定
                        sql = "INSERT INTO T030_HosokuKyufu ("
                        sql = sql & " ShikyuuKanriID,JgySvcKanriID,FromDay,ToDay,Hkf_SyhFlg,Hkf_Syh_Brf"
                        sql = sql & ",Hkf_Syh_Lnc,Hkf_Syh_Spr,Hkf_Syh_Day,Hkf_KnsFlg,Hkf_Kns_Day,Hkf_Kns_Month"
                        sql = sql & ",Hkf_Rent"

                        sql = sql & " ) VALUES ("
                        sql = sql & " " & dsKeiyaku.Tables(0).Rows(rec_no).Item("ShikyuuKanriID")
                        sql = sql & "," & dsKeiyaku.Tables(0).Rows(rec_no).Item("JgySvcKanriID")
                        ' FromDay and ToDay come from user data stored on grid cells 0 and 2. The
                        ' other values are read from the visible cells 3 to 11, and each is
                        ' converted with CInt.
                        sql = sql & "," & CInt(FGridHosoku.GetUserData(i, 0))
                        sql = sql & "," & CInt(FGridHosoku.GetUserData(i, 2))
                        sql = sql & "," & CInt(FGridHosoku.Item(i, 3))
                        sql = sql & "," & CInt(FGridHosoku.Item(i, 4))
                        sql = sql & "," & CInt(FGridHosoku.Item(i, 5))
                        sql = sql & "," & CInt(FGridHosoku.Item(i, 6))
                        sql = sql & "," & CInt(FGridHosoku.Item(i, 7))
                        sql = sql & "," & CInt(FGridHosoku.Item(i, 8))
                        sql = sql & "," & CInt(FGridHosoku.Item(i, 9))
                        sql = sql & "," & CInt(FGridHosoku.Item(i, 10))
                        sql = sql & "," & CInt(FGridHosoku.Item(i, 11))
                        sql = sql & ")"

                        'SQL文の実行
                        flg = ComDB.ExecuteSQL(sql, False)

                        ' The first failed insert ends the loop. flg stays False, and the commit
                        ' step then rolls back everything.
                        If flg = False Then
                            Exit For
                        End If
                    Next
                End If
            End If
        End If

        If flg = True Then
            If EditMode = EditType.TYPE_CORRECT Then
                If CInt(kono) > 0 Then
                    ' Old T038_JkyAdd rows are removed only if some existed before and either the
                    ' service type or the business ID changed in this correction.
                    If p_svsyu <> dsKeiyaku.Tables(0).Rows(rec_no).Item("SvcSyuruiCD").ToString Or p_jigyo <> dsKeiyaku.Tables(0).Rows(rec_no).Item("JgySvcKanriID").ToString Then
                        sql = "DELETE FROM T038_JkyAdd"
                        sql = sql & " WHERE SKanriID = " & p_shikyu
                        sql = sql & " AND SvcSyuruiCD = '" & p_svsyu & "'"
                        sql = sql & " AND JgySvcKanriID = " & p_jigyo
                        'SQL文の実行
                        flg = ComDB.ExecuteSQL(sql, False)
                    End If
                End If
            End If

        End If

        ' Commit or rollback is chosen only by flg. The transaction is ended and the connection
        ' closed on both paths.
        If flg = True Then
            ComDB.Commit()
        Else
            ComDB.RollBack()
        End If
        ComDB.EndTransaction()

        ComDB.CloseConnection()

        ' On failure the dataset row is restored to its previous values, and the grid and buttons
        ' are left as they were.
        If flg = False Then
            rec.RejectChanges()
            Return False
        End If
        ' AcceptChanges runs on the whole table, so a later RejectChanges can no longer bring back
        ' the pre-save values.
        dsKeiyaku.AcceptChanges()

        If EditMode = EditType.TYPE_FROM Then

            ' EventFlg is turned off while the grid is changed by code and turned back on
            ' afterwards. The same pattern surrounds the sort below.
            EventFlg = False
            'タイトル行を表示（１行目が表示されてしまうため）
            FGridRireki.Rows.Add()
            EventFlg = True

            ' A new contract gets the row just appended. Edits reuse RirekiRowNo, which is set
            ' before this method runs.
            RirekiRowNo = FGridRireki.Rows.Count - 1
        End If

        With dsKeiyaku.Tables(0).Rows(rec_no)
            ' The first column shows "*" before the number when YobiranFlg is 1. For example, flag
            ' 1 with number 2 shows "*2".
            FGridRireki(RirekiRowNo, 0) = IIf(.Item("YobiranFlg") = 1, "*", "") & cm.ZeroToBlank(.Item("JgyKinyuuranNo"))
            FGridRireki(RirekiRowNo, 1) = .Item("HiyouSyuruiRyakusyou").ToString
            FGridRireki(RirekiRowNo, 2) = .Item("SvcSyuruiCD").ToString & ":" & ComboService.Text

            '数量を種類コードと令和５年問末報酬改定のサービス区分より編集
            Select Case .Item("HiyouSyuruiCD").ToString
                Case "1"
                    If .Item("SvcSyuruiCD").ToString = "11" Then
                        If .Item("SvcNx1CD").ToString = "50" Then
                            FGridRireki(RirekiRowNo, 3) = .Item("KeiyakuRyou").ToString & "回"
                        Else
                            FGridRireki(RirekiRowNo, 3) = Format(.Item("KeiyakuRyou"), "##0.0時間")
                        End If
                    ElseIf .Item("SvcSyuruiCD").ToString = "12" Or .Item("SvcSyuruiCD").ToString = "13" Or .Item("SvcSyuruiCD").ToString = "15" Then
                        FGridRireki(RirekiRowNo, 3) = Format(.Item("KeiyakuRyou"), "##0.0時間")
                    Else
                        FGridRireki(RirekiRowNo, 3) = .Item("KeiyakuRyou").ToString & "日"
                    End If
                Case "2"
                    If .Item("SvcSyuruiCD").ToString = "33" And .Item("SvcNx1CD").ToString = "08" Then
                        FGridRireki(RirekiRowNo, 3) = Format(.Item("KeiyakuRyou"), "##0.0時間")
                    Else
                        FGridRireki(RirekiRowNo, 3) = .Item("KeiyakuRyou").ToString & "日"
                    End If
                Case "3"
                    FGridRireki(RirekiRowNo, 3) = ""
                Case "4"
                    FGridRireki(RirekiRowNo, 3) = .Item("KeiyakuRyou").ToString & "日"
            End Select

            FGridRireki(RirekiRowNo, 4) = GcDateFrom.Text
            FGridRireki(RirekiRowNo, 5) = IIf(GcDateTo.Value Is Nothing, "無期限", GcDateTo.Text)
            FGridRireki(RirekiRowNo, 6) = .Item("SvcJgyMei").ToString
            ' The dataset row index is written back to hidden column 7 so a later edit can find
            ' the row again after sorting.
            FGridRireki(RirekiRowNo, 7) = rec_no
            ' Column 8 holds the service type and first sub-code joined. It is the last key of the
            ' sort below.
            FGridRireki(RirekiRowNo, 8) = .Item("SvcSyuruiCD").ToString & .Item("SvcNx1CD").ToString
        End With

        cm = Nothing

        EventFlg = False
        FGridRireki.Row = RirekiRowNo
        'ソート処理を行う
        Call FGridRireki.Sort(C1.Win.C1FlexGrid.SortFlags.UseColSort, 4, 8)
        EventFlg = True

        'フレキシブルグリッドの列幅を自動調整
        FGridRireki.AutoSizeCols()

        ' Setting TYPE_OFF ends the edit session, so the next save must set EditMode again before
        ' calling this method.
        EditMode = EditType.TYPE_OFF

        FGridRireki.ShowCell(FGridRireki.Row, 0)

        'コントロールの使用可否
        ControlEnabled(False)

        'ボタン制御
        Dim jcd As String
        Dim end_tate As Boolean
        jcd = dsKeiyaku.Tables(0).Rows(rec_no).Item("SvcSyuruiCD").ToString
        ' Plain string comparison is used, so any two-digit code from "31" to "34" qualifies, plus
        ' the listed codes. Type "33" with sub-code "08" is excluded again just below.
        If (jcd >= "31" And jcd <= "34") _
            Or jcd = "81" _
            Or jcd = "83" _
            Or jcd = "85" _
            Or jcd = "91" _
            Or jcd = "93" _
            Or jcd = "95" Then
            If dsKeiyaku.Tables(0).Rows(rec_no).Item("SvcSyuruiCD").ToString = "33" And dsKeiyaku.Tables(0).Rows(rec_no).Item("SvcNx1CD").ToString = "08" Then
                end_tate = False '終了ボタン使/不可
            Else
                end_tate = True '終了ボタン使/不可
            End If
        Else
            end_tate = False '終了ボタン使/不可
        End If

        ' The button set depends on whether the contract has an end date and on end_tate. With no
        ' end date, end_tate picks 1 or 5; with an end date, it picks 4 or 6.
        If GcDateTo.Value Is Nothing Then
            If end_tate = True Then '終了ボタン使/不可
                TButtonEnabled(1) ' 1:契約,2:契約変更,3:契約前文書作成,4:契約後文書作成,5:契約終了,6:訂正
            Else
                TButtonEnabled(5) ' 1:契約,2:契約変更,3:契約前文書作成,4:契約後文書作成,5:契約終了,6:訂正
            End If
        Else
            If end_tate = True Then '終了ボタン使/不可
                TButtonEnabled(4) ' 1:契約,2:契約変更,3:契約前文書作成,4:契約後文書作成,5:契約終了,6:訂正
            Else
                TButtonEnabled(6) ' 1:契約,2:契約変更,3:契約前文書作成,4:契約後文書作成,5:契約終了,6:訂正
            End If
        End If

        MsgBox("契約情報を保存しました。", vbInformation + vbOKOnly, "ゆう！ケア")

        ' True is returned only after the commit, the grid update and the button setup have all
        ' finished.
        KeiyakuSave = True

    End Function

End Class
