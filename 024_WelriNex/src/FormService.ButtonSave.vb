' Saves the service periods edited on this form for one business office. The handler first pushes
' the current grid row into dsService. It then checks across the grid's rows that no two validity
' periods overlap, and that periods flagged for SyoguKaizen have a billing prefecture code in
' T001_JgyBase. After the user confirms, and a new ID is taken in ADD mode, one transaction turns
' each deleted, added or modified DataRow into a DELETE, INSERT or UPDATE on T003_JgySvc, then
' restamps rows left at ID 0 with EditJgySvcID. On success it commits, re-sorts the grid and
' copies the first row's values into the Edit fields; a failed statement rolls back the whole
' batch.
Option Strict Off
Option Explicit On

Imports OleDb
Imports C1.Win.C1FlexGrid
Imports DordaVo.ClassComProc
Imports IxtaTix.ClassComData

Partial Public Class FormService
	Inherits System.Windows.Forms.Form

	'==========================================================
	'　事業所サービス　保存ボタン
	'==========================================================
	Private Sub ButtonSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSave.Click

		'フォーム情報をデータセットへ
		If FormToDataSet(FGridMain.Row) = False Then Exit Sub

		Dim SQLstr As String

		Dim i As Integer, j As Integer
		Dim chkf As Integer, chkt As Integer

        Dim myReader As OleDbDataReader
        Dim SeikyuKen As String
		Dim myID As Integer

		Dim trxFlag As Boolean

		Dim MsgBoxResult As Microsoft.VisualBasic.MsgBoxResult

		Dim [myClass] As DordaVo.ClassComProc

        SeikyuKen = ""
        myReader = Nothing

        ' Every later exit from the handler closes this connection before returning, including the
        ' validation failures, the cancel and the ID failure.
        If ComDB.OpenConnection = False Then
            Exit Sub
        End If

		'有効期間のチェック
		For i = 1 To FGridMain.Rows.Count - 1
			' Grid row 0 is the header, so data rows start at 1. Column 3 of each grid row holds
			' the index of its DataRow in dsService.Tables(0), which is how the grid and the
			' dataset are joined here and below.
			chkf = dsService.Tables(0).Rows(FGridMain.Item(i, 3))("FromDay")
			chkt = dsService.Tables(0).Rows(FGridMain.Item(i, 3))("ToDay")
			' Starting j after i compares each pair once. Two periods overlap when each starts no
			' later than the other ends: 20–30 against 25–40 gives 20 <= 40 and 30 >= 25, so the
			' save is rejected, while 10–19 against 20–29 fails 19 >= 20 and passes. Touching ends
			' such as 10–20 and 20–30 count as overlapping.
			For j = i + 1 To FGridMain.Rows.Count - 1
				Dim kikanf As Integer = dsService.Tables(0).Rows(FGridMain.Item(j, 3))("FromDay")
				Dim kikant As Integer = dsService.Tables(0).Rows(FGridMain.Item(j, 3))("ToDay")
				If chkf <= kikant And chkt >= kikanf Then
					MsgBox("有効期間が重複する箇所が存在します。", MsgBoxStyle.Exclamation, "ゆう！ケア")
					GcDateFrom.Focus()
                    ComDB.CloseConnection()
                    Exit Sub
				End If
            Next
            '処遇改善助成の請求都道府県採用 2012.11  Start
            If chkf < 20120401 Then
                If dsService.Tables(0).Rows(FGridMain.Item(i, 3))("SyoguKaizen") = 2 Then
                    '請求都道府県取得
                    SQLstr = "SELECT SeikyuKenCD FROM T001_JgyBase"
                    ' The office number is quoted with single quotes doubled; the period bounds go
                    ' in as numbers. The WHERE clause selects every base record whose period
                    ' overlaps row i's, using the same overlap test as above.
                    SQLstr += " WHERE JgyNo = " & "'" & Replace(EditJigyoNo, "'", "''") & "'"
                    SQLstr += " AND FromDay <= " & chkt
                    SQLstr += " AND ToDay >=" & chkf
                    If ComDB.OpenReader(myReader, SQLstr) = True Then
                        ' Any overlapping base record with an empty code aborts the save. If no
                        ' base record overlaps, or OpenReader returns False, the check passes
                        ' without a message.
                        While (myReader.Read() = True)
                            SeikyuKen = myReader("SeikyuKenCD").ToString
                            If SeikyuKen = "" Then
                                MsgBox("処遇改善助成の請求都道府県が入力されていない期間があります。" & ControlChars.NewLine & "事業者登録を確認してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                                myReader.Close()
                                ComDB.CloseConnection()
                                Exit Sub
                            End If
                        End While
                        myReader.Close()
                    End If
                End If
            End If
            '処遇改善助成の請求都道府県採用 2012.11  End
        Next i

		' Confirmation is asked only after every check has passed. Cancel writes nothing, though
		' dsService already holds the form's edits.
		MsgBoxResult = MsgBox("事業者サービス情報を保存します。" & ControlChars.NewLine & _
								"よろしいですか？", MsgBoxStyle.Question Or MsgBoxStyle.OkCancel, "ゆう！ケア")
        If MsgBoxResult = MsgBoxResult.Cancel Then
            ComDB.CloseConnection()
            Exit Sub
        End If

		' myID stays 0 except in ADD mode, where GetNewID supplies it and -1 aborts the save.
		myID = 0
		If EditMode = EditType.ADD Then
			Dim comClass As New IxtaTix.ClassComData
			myID = comClass.GetNewID(IxtaTix.ClassComData.IDType.JgySvcID)

			comClass = Nothing

			If myID = -1 Then
				ComDB.CloseConnection()
				Exit Sub
			End If
		End If

		' trxFlag carries the outcome of each statement. Once one fails, Exit For stops the loop
		' and the flag stays False through to the commit-or-rollback choice.
		ComDB.BeginTransaction()

		trxFlag = True

		[myClass] = New DordaVo.ClassComProc

		' The loop walks the DataTable rather than the grid, so deleted rows, which no longer
		' appear in the grid, are still visited. Unchanged rows match none of the three states and
		' produce no SQL.
		For i = 0 To dsService.Tables(0).Rows.Count - 1
			Dim Currow As DataRow
			Currow = dsService.Tables(0).Rows(i)

			' A deleted DataRow only exposes its Original version, so the stored record's key,
			' JgySvcKanriID plus FromDay, is read from it.
			If Currow.RowState = DataRowState.Deleted Then
				SQLstr = "DELETE FROM T003_JgySvc"
                SQLstr = SQLstr & " WHERE JgySvcKanriID = " & Currow("JgySvcKanriID", DataRowVersion.Original)
                SQLstr = SQLstr & " AND FromDay = " & Currow("FromDay", DataRowVersion.Original)
                trxFlag = ComDB.ExecuteSQL(SQLstr, False)

                If Not trxFlag Then
					Exit For
				End If
			End If

			If Currow.RowState = DataRowState.Added Then

                SQLstr = "INSERT INTO T003_JgySvc ("
                SQLstr += "JgySvcKanriID,FromDay,ToDay,JgyNo,PublicOrg,ShiteiKbn,SvcJgyMei,SvcJgyMeiKana"
                SQLstr += ",Telephone,SvcSyuruiCD,SvcSyuruiMei,TeiCyou,JinKetsu,Eiyou,ShiCyoukakuShien"
                SQLstr += ",Hkf_SyhFlg,Hkf_Syh_Brf,Hkf_Syh_Lnc,Hkf_Syh_Spr,Hkf_Syh_Day,Hkf_KnsFlg,Hkf_Kns_Day"
                SQLstr += ",Hkf_Kns_Month,Gekihen80,Gekihen90,SisetuKbn,JininHaitiKbn,TeiinKbn,KiboFrom,KiboTo"
                SQLstr += ",TokuteiJigyo,FukusiSenmon,YakanSienRiyo,SvcRiyoTeiin,TankiKbn,TankiHontaiSvc"
                SQLstr += ",IkouAntei,SyoguKaizen,SyoguGensan"
                SQLstr += ",Hkf_Rent"
                SQLstr += ") VALUES ("
                ' New rows get myID as their JgySvcKanriID, which is 0 outside ADD mode; such rows
                ' are then given EditJgySvcID by the UPDATE after the loop. Text columns are
                ' either quoted with doubled single quotes or passed through the ClassComProc
                ' helpers; the rest are concatenated as numbers.
                SQLstr = SQLstr & " " & myID
                SQLstr = SQLstr & "," & Currow("FromDay")
                SQLstr = SQLstr & "," & Currow("ToDay")
                SQLstr = SQLstr & "," & "'" & Currow("JgyNo").ToString.Replace("'", "''") & "'"
                SQLstr = SQLstr & "," & Currow("PublicOrg")
                SQLstr = SQLstr & "," & Currow("ShiteiKbn")
                SQLstr = SQLstr & "," & [myClass].SQLEditBlankToNULL([myClass].RemoveSQLErrString(Currow("SvcJgyMei").ToString))
                SQLstr = SQLstr & "," & [myClass].SQLEditBlankToNULL([myClass].RemoveSQLErrString(Currow("SvcJgyMeiKana").ToString))
                SQLstr = SQLstr & "," & [myClass].SQLEditBlankToNULL(Currow("Telephone").ToString)
                SQLstr = SQLstr & "," & "'" & Currow("SvcSyuruiCD").ToString.Replace("'", "''") & "'"
                SQLstr = SQLstr & "," & "'" & Currow("SvcSyuruiMei").ToString.Replace("'", "''") & "'"
                SQLstr = SQLstr & "," & Currow("TeiCyou")
                SQLstr = SQLstr & "," & Currow("JinKetsu")
                SQLstr = SQLstr & "," & Currow("Eiyou")
                SQLstr = SQLstr & "," & Currow("ShiCyoukakuShien")
                SQLstr = SQLstr & "," & Currow("Hkf_SyhFlg")
                SQLstr = SQLstr & "," & Currow("Hkf_Syh_Brf")
                SQLstr = SQLstr & "," & Currow("Hkf_Syh_Lnc")
                SQLstr = SQLstr & "," & Currow("Hkf_Syh_Spr")
                SQLstr = SQLstr & "," & Currow("Hkf_Syh_Day")
                SQLstr = SQLstr & "," & Currow("Hkf_KnsFlg")
                SQLstr = SQLstr & "," & Currow("Hkf_Kns_Day")
                SQLstr = SQLstr & "," & Currow("Hkf_Kns_Month")

                SQLstr = SQLstr & "," & Currow("Gekihen80")
                SQLstr = SQLstr & "," & Currow("Gekihen90")

                SQLstr = SQLstr & "," & [myClass].SQLEditBlankToNULL(Currow("SisetuKbn").ToString)
                SQLstr = SQLstr & "," & [myClass].SQLEditBlankToNULL(Currow("JininHaitiKbn").ToString)
                SQLstr = SQLstr & "," & [myClass].SQLEditBlankToNULL(Currow("TeiinKbn").ToString)

                SQLstr = SQLstr & "," & Currow("KiboFrom")
                SQLstr = SQLstr & "," & Currow("KiboTo")

                SQLstr = SQLstr & "," & [myClass].SQLEditBlankToNULL(Currow("TokuteiJigyo").ToString)
                SQLstr = SQLstr & "," & [myClass].SQLEditBlankToNULL(Currow("FukusiSenmon").ToString)
                SQLstr = SQLstr & "," & Currow("YakanSienRiyo")
                SQLstr = SQLstr & "," & Currow("SvcRiyoTeiin")
                SQLstr = SQLstr & "," & Currow("TankiKbn")
                SQLstr = SQLstr & "," & [myClass].SQLEditBlankToNULL(Currow("TankiHontaiSvc").ToString)

                SQLstr = SQLstr & "," & Currow("IkouAntei")

                SQLstr = SQLstr & "," & Currow("SyoguKaizen")
                SQLstr = SQLstr & "," & Currow("SyoguGensan")
                SQLstr = SQLstr & "," & Currow("Hkf_Rent")
                SQLstr = SQLstr & ")"
                trxFlag = ComDB.ExecuteSQL(SQLstr, False)

                If Not trxFlag Then
					Exit For
				End If
			End If

			If Currow.RowState = DataRowState.Modified Then

                SQLstr = "UPDATE T003_JgySvc SET"
                ' Modified rows are also parked at ID 0 so that the final UPDATE gives them
                ' EditJgySvcID. The WHERE clause uses Original values, so a row whose FromDay was
                ' edited is still found under its stored key.
                SQLstr += " JgySvcKanriID = 0"
                SQLstr = SQLstr & ",FromDay = " & Currow("FromDay")
                SQLstr = SQLstr & ",ToDay = " & Currow("ToDay")
                SQLstr = SQLstr & "," & "JgyNo = " & "'" & Currow("JgyNo").ToString.Replace("'", "''") & "'"
                SQLstr = SQLstr & ",PublicOrg = " & Currow("PublicOrg")
                SQLstr = SQLstr & ",ShiteiKbn = " & Currow("ShiteiKbn")
                SQLstr = SQLstr & ",SvcJgyMei = " & [myClass].SQLEditBlankToNULL([myClass].RemoveSQLErrString(Currow("SvcJgyMei").ToString))
                SQLstr = SQLstr & ",SvcJgyMeiKana = " & [myClass].SQLEditBlankToNULL([myClass].RemoveSQLErrString(Currow("SvcJgyMeiKana").ToString))
                SQLstr = SQLstr & ",Telephone = " & [myClass].SQLEditBlankToNULL(Currow("Telephone").ToString)
                SQLstr = SQLstr & ",SvcSyuruiCD = " & "'" & Currow("SvcSyuruiCD").ToString.Replace("'", "''") & "'"
                SQLstr = SQLstr & ",SvcSyuruiMei = " & "'" & Currow("SvcSyuruiMei").ToString.Replace("'", "''") & "'"
                SQLstr = SQLstr & ",TeiCyou = " & Currow("TeiCyou")
                SQLstr = SQLstr & ",JinKetsu = " & Currow("JinKetsu")
                SQLstr = SQLstr & ",Eiyou = " & Currow("Eiyou")
                SQLstr = SQLstr & ",ShiCyoukakuShien = " & Currow("ShiCyoukakuShien")
                SQLstr = SQLstr & ",Hkf_SyhFlg = " & Currow("Hkf_SyhFlg")
                SQLstr = SQLstr & ",Hkf_Syh_Brf = " & Currow("Hkf_Syh_Brf")
                SQLstr = SQLstr & ",Hkf_Syh_Lnc = " & Currow("Hkf_Syh_Lnc")
                SQLstr = SQLstr & ",Hkf_Syh_Spr = " & Currow("Hkf_Syh_Spr")
                SQLstr = SQLstr & ",Hkf_Syh_Day = " & Currow("Hkf_Syh_Day")
                SQLstr = SQLstr & ",Hkf_KnsFlg = " & Currow("Hkf_KnsFlg")
                SQLstr = SQLstr & ",Hkf_Kns_Day = " & Currow("Hkf_Kns_Day")
                SQLstr = SQLstr & ",Hkf_Kns_Month = " & Currow("Hkf_Kns_Month")

                SQLstr = SQLstr & ",Gekihen80 = " & Currow("Gekihen80")
                SQLstr = SQLstr & ",Gekihen90 = " & Currow("Gekihen90")

                SQLstr = SQLstr & ",SisetuKbn = " & [myClass].SQLEditBlankToNULL(Currow("SisetuKbn").ToString)
                SQLstr = SQLstr & ",JininHaitiKbn = " & [myClass].SQLEditBlankToNULL(Currow("JininHaitiKbn").ToString)
                SQLstr = SQLstr & ",TeiinKbn = " & [myClass].SQLEditBlankToNULL(Currow("TeiinKbn").ToString)

                SQLstr = SQLstr & ",KiboFrom = " & Currow("KiboFrom")
                SQLstr = SQLstr & ",KiboTo = " & Currow("KiboTo")
                SQLstr = SQLstr & ",TokuteiJigyo = " & [myClass].SQLEditBlankToNULL(Currow("TokuteiJigyo").ToString)
                SQLstr = SQLstr & ",FukusiSenmon = " & [myClass].SQLEditBlankToNULL(Currow("FukusiSenmon").ToString)
                SQLstr = SQLstr & ",YakanSienRiyo = " & Currow("YakanSienRiyo")
                SQLstr = SQLstr & ",SvcRiyoTeiin = " & Currow("SvcRiyoTeiin")
                SQLstr = SQLstr & ",TankiKbn = " & Currow("TankiKbn")
                SQLstr = SQLstr & ",TankiHontaiSvc = " & [myClass].SQLEditBlankToNULL(Currow("TankiHontaiSvc").ToString)

                SQLstr = SQLstr & ",IkouAntei = " & Currow("IkouAntei")

                SQLstr = SQLstr & ",SyoguKaizen = " & Currow("SyoguKaizen")
                SQLstr = SQLstr & ",SyoguGensan = " & Currow("SyoguGensan")
                SQLstr = SQLstr & ",Hkf_Rent = " & Currow("Hkf_Rent")
                SQLstr = SQLstr & " WHERE JgySvcKanriID = " & Currow("JgySvcKanriID", DataRowVersion.Original)
                SQLstr = SQLstr & " AND FromDay = " & Currow("FromDay", DataRowVersion.Original)
                trxFlag = ComDB.ExecuteSQL(SQLstr, False)
				If Not trxFlag Then
					Exit For
				End If
			End If

			Currow = Nothing
		Next

		' Sets EditJgySvcID on every T003_JgySvc record with ID 0, and runs only if all earlier
		' statements succeeded. In ADD mode EditJgySvcID still holds its earlier value here,
		' because the assignment from myID comes after the commit.
		SQLstr = "UPDATE T003_JgySvc SET"
		SQLstr = SQLstr & " JgySvcKanriID = " & "'" & EditJgySvcID & "'"
		SQLstr = SQLstr & " WHERE JgySvcKanriID = 0"

		If trxFlag Then trxFlag = ComDB.ExecuteSQL(SQLstr, False)

		[myClass] = Nothing

		' The single flag chooses commit or rollback, so the deletes, inserts and updates take
		' effect together or not at all.
		If trxFlag = True Then
			ComDB.Commit()
		Else
			ComDB.RollBack()
		End If

		ComDB.EndTransaction()

		ComDB.CloseConnection()

		' On failure the handler returns without a message, leaving SaveFlg and DialogResult
		' unset.
		If trxFlag = False Then Exit Sub

		EventFlg = False
		' The grid is sorted descending on column 0 with EventFlg lowered for the duration.
		' Afterwards grid row 1 is the first data row in that order, and the lines below read its
		' DataRow through column 3.
		FGridMain.Sort(SortFlags.Descending, 0)
		EventFlg = True

		EditJigyoName = dsService.Tables(0).Rows(FGridMain.Item(1, 3))("SvcJgyMei").ToString
		EditJigyoKana = dsService.Tables(0).Rows(FGridMain.Item(1, 3))("SvcJgyMeiKana").ToString
		EditServiceName = GroupService.Text
		EditTel = dsService.Tables(0).Rows(FGridMain.Item(1, 3))("Telephone").ToString
		' EditServiceCD takes the first two characters of the service group caption.
		EditServiceCD = Mid(GroupService.Text, 1, 2)

		' EditJgySvcID changes only in ADD mode, to the ID taken before the transaction.
		If EditMode = EditType.ADD Then
			EditJgySvcID = myID
		End If

		MsgBox("サービスを保存しました。", MsgBoxStyle.Information, "ゆう！ケア")

		SaveFlg = True
		' 保存ボタンの DialogResult(OK) は保存前に閉じようとして取り消されるため、保存後に改めて閉じる
		Me.DialogResult = DialogResult.OK
    End Sub

End Class
