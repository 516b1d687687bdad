' Keeps a date-sorted history grid (FGridMain) in step with the rows of dsService.Tables(0) and
' with the form's edit controls, and lets the user add or delete history entries. Grid column 0
' holds the start-date text, and column 3 holds each entry's position in the DataTable rows;
' because the grid is re-sorted newest first, that position differs from grid order. Moving to
' another grid row saves the old row through FormToDataSet and then loads the new row into the
' controls. EventFlg is the shared guard: while it is False, the row-change and date-change
' handlers return at once, so values the code sets itself do not trigger a save or reload.
Option Strict Off
Option Explicit On

Partial Public Class FormService
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the row being left and loads the row being entered; if the save fails, the move is
    ''' cancelled.
    ''' </summary>
    Private Sub FGridMain_BeforeRowColChange(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridMain.BeforeRowColChange

        '処理開始

        'ROWが変わらない場合
        If e.NewRange.r1 = e.OldRange.r1 Then
            ' Column-only moves stay on the same record, so nothing is saved or reloaded.
            Exit Sub
        End If

        'イベント処理なしの場合
        If EventFlg = False Then Exit Sub

        '新ROWが１行目の場合
        If e.NewRange.r1 < 1 Then
            ' Targets of 0 (the header) or -1 (no selection) load nothing; the add and delete
            ' buttons set Row to -1 to clear the selection without saving.
            Exit Sub
        End If

        '旧ROWが１行目以外の場合
        If e.OldRange.r1 > 0 Then
            '旧ROW取得
            If FormToDataSet(e.OldRange.r1) = False Then
                ' Cancelling keeps the selection on the old row, so its unsaved input stays on
                ' screen.
                e.Cancel = True
                Exit Sub
            End If
        End If

        '日付取得
        Dim ROW As Integer = CInt(FGridMain(e.NewRange.r1, 3))

        ' Column 3 is a position in the DataTable, not a grid row number.
        Dim dr As DataRow = dsService.Tables(0).Rows(ROW)

        ' Turned off while dates are set so GcDateFrom_ValueChanged does not write back into the
        ' grid or rerun ServiceDetailSet during the load.
        EventFlg = False

        ' FromDay is a yyyyMMdd number, e.g. 20090401 formats to "2009/04/01" before CDate.
        GcDateFrom.Value = CDate(Format(dr("FromDay"), "####/##/##"))

        ' 99999999 in ToDay marks an entry with no end date: the end-date box is unchecked and
        ' disabled.
        If dr("ToDay") = 99999999 Then
            CheckTo.Checked = False
            GcDateTo.Value = Nothing
            GcDateTo.Enabled = False
        Else
            CheckTo.Checked = True
            GcDateTo.Value = CDate(Format(dr("ToDay"), "####/##/##"))
            GcDateTo.Enabled = True
        End If


        EventFlg = True

        CheckLocalPublic.Checked = IIf(dr("PublicOrg").ToString = "1", True, False)
        CheckKijunGaitou.Checked = IIf(dr("ShiteiKbn").ToString = "1", True, False)
        GcTextJigyosyaName.Text = dr("SvcJgyMei").ToString
        GcTextJigyosyaKana.Text = dr("SvcJgyMeiKana").ToString
        GcMaskTel.Text = dr("Telephone").ToString
        Dim ctls() As Control

        ' Radio buttons are named by service code, e.g. RadioService22; the code expects the
        ' search to find at least one match.
        ctls = Me.Controls.Find("RadioService" & dr("SvcSyuruiCD").ToString, True)
        CType(ctls(0), RadioButton).Checked = True

        ServiceDetailSet()

        ' Each block below picks the comma list of service codes that applies from FromDay, tests
        ' the row's SvcSyuruiCD against that list with InStr, and then shows either the row's
        ' value or a fixed default.
        Dim SvcCD As String = ""
        Dim SubCD As String = ""

        '人員配置区分の表示制御
        If dr("FromDay") >= 20090401 Then
            SvcCD = "22,31,33,45,46"
        Else
            SvcCD = "22,32,33"
        End If

        If InStr(1, SvcCD, dr("SvcSyuruiCD").ToString) > 0 Then
            ' For code 33, JininHaitiKbn 90 selects RadioSvc33Jinin05; for other codes an empty
            ' value falls back to 01.
            If dr("SvcSyuruiCD").ToString = "33" And dr("JininHaitiKbn").ToString = "90" Then
                SubCD = "05"
            Else
                SubCD = IIf(dr("JininHaitiKbn").ToString = "", "01", dr("JininHaitiKbn").ToString)
            End If
            ctls = Me.Controls.Find("RadioSvc" & dr("SvcSyuruiCD").ToString & "Jinin" & SubCD, True)
            CType(ctls(0), RadioButton).Checked = True

        End If

        '設置種類の表示制御
        If dr("FromDay") >= 20140401 Then
            SvcCD = "23,24,33,81,82,86,91,92,94"
        ElseIf dr("FromDay") >= 20090401 Then
            SvcCD = "23,24,81,82,86,91,92,94"
        Else
            SvcCD = "23,46,81,82,86,91,92,94"
        End If

        If InStr(1, SvcCD, dr("SvcSyuruiCD").ToString) > 0 Then
            SubCD = IIf(dr("SisetuKbn").ToString = "", "1", dr("SisetuKbn").ToString)
            ctls = Me.Controls.Find("RadioSvc" & dr("SvcSyuruiCD").ToString & "Sisetu" & SubCD, True)
            CType(ctls(0), RadioButton).Checked = True
        End If

        '定員選択の表示制御
        SvcCD = "22,23,31,32,33,41,42,43,44,45,46,81,83,84,85,86,91,92,93,94"

        If InStr(1, SvcCD, dr("SvcSyuruiCD").ToString) > 0 Then
            Select Case (dr("SvcSyuruiCD").ToString)
                Case "31", "33"
                    If dr("FromDay") >= 20090401 Then
                        ' From 2009-04-01, codes 31 and 33 show an empty, 01 or 02 TeiinKbn as 03,
                        ' e.g. RadioSvc31Kibo03.
                        If dr("TeiinKbn").ToString = "" Or dr("TeiinKbn").ToString = "01" Or dr("TeiinKbn").ToString = "02" Then
                            SubCD = "03"
                        Else
                            SubCD = dr("TeiinKbn").ToString
                        End If
                    Else
                        SubCD = IIf(dr("TeiinKbn").ToString = "", "01", dr("TeiinKbn").ToString)
                    End If
                Case Else
                    SubCD = IIf(dr("TeiinKbn").ToString = "", "01", dr("TeiinKbn").ToString)
            End Select

            ctls = Me.Controls.Find("RadioSvc" & dr("SvcSyuruiCD").ToString & "Kibo" & SubCD, True)
            CType(ctls(0), RadioButton).Checked = True
        End If

        '単位区分の表示制御
        If dr("FromDay") >= 20090401 Then
            SvcCD = "24"
        Else
            SvcCD = ""
        End If

        If InStr(1, SvcCD, dr("SvcSyuruiCD").ToString) > 0 Then
            ' TankiKbn 1 picks the combo entry whose dsHontaiSisetu row has the same SvcSyuruiCD
            ' as TankiHontaiSvc; if no row matches, the combo keeps its previous selection.
            If dr("TankiKbn") = 1 Then
                RadioSvc24TankiKbn2.Checked = True
                Dim i As Integer
                For i = 0 To dsHontaiSisetu.Tables(0).Rows.Count - 1
                    If dr("TankiHontaiSvc").ToString = dsHontaiSisetu.Tables(0).Rows(i).Item("SvcSyuruiCD").ToString Then
                        ComboSvc24HontaiSisetu.SelectedIndex = i
                        Exit For
                    End If
                Next
            Else
                RadioSvc24TankiKbn1.Checked = True
            End If

        Else
            RadioSvc24TankiKbn1.Checked = True

            ' -1 clears the combo selection.
            ComboSvc24HontaiSisetu.SelectedIndex = -1
        End If

        '夜間支援の表示制御
        If dr("FromDay") >= 20090401 Then
            SvcCD = "31,33"
        Else
            SvcCD = "31"
        End If

        If InStr(1, SvcCD, dr("SvcSyuruiCD").ToString) > 0 Then
            GcNumberYakanSien.Value = CInt(dr("YakanSienRiyo"))
        Else
            GcNumberYakanSien.Value = 0
        End If

        'サービス利用定員の表示制御
        SvcCD = "22,32,45,46"

        If InStr(1, SvcCD, dr("SvcSyuruiCD").ToString) > 0 Then
            ' For these codes, an entry starting before 2009-04-01 leaves the number control
            ' unchanged.
            If dr("FromDay") >= 20090401 Then
                GcNumberSvcRiyoTeiin.Value = CInt(dr("SvcRiyoTeiin"))
            End If
        Else
            GcNumberSvcRiyoTeiin.Value = 21
        End If

        '障害施設の表示制御
        If dr("FromDay") >= 20091001 Then
            SvcCD = "22,41,42,43,44,45,46"
        Else
            SvcCD = ""
        End If

        If InStr(1, SvcCD, dr("SvcSyuruiCD").ToString) > 0 Then
            ' The check is on only when TankiHontaiSvc is "32".
            If dr("TankiHontaiSvc").ToString = "32" Then
                CheckSyougaiSisetu.Checked = True
            Else
                CheckSyougaiSisetu.Checked = False
            End If
        Else
            CheckSyougaiSisetu.Checked = False
        End If

        '食費・光熱水費の表示制御
        SvcCD = "32,81,83,85,91,93"

        If InStr(1, SvcCD, dr("SvcSyuruiCD").ToString) > 0 Then
            ' 1 selects RadioFoodMeal and 2 selects RadioFoodDay; any other value leaves both
            ' radios as they were.
            If dr("Hkf_SyhFlg") = 1 Then
                RadioFoodMeal.Checked = True
            ElseIf dr("Hkf_SyhFlg") = 2 Then
                RadioFoodDay.Checked = True
            End If

            GcNumberBreakfast.Value = CInt(dr("Hkf_Syh_Brf"))
            GcNumberLunch.Value = CInt(dr("Hkf_Syh_Lnc"))
            GcNumberSupper.Value = CInt(dr("Hkf_Syh_Spr"))
            GcNumberFoodDay.Value = CInt(dr("Hkf_Syh_Day"))

            If dr("Hkf_KnsFlg") = 1 Then
                RadioLightDay.Checked = True
            ElseIf dr("Hkf_KnsFlg") = 2 Then
                RadioLightMonth.Checked = True
            End If
            GcNumberLightDay.Value = CInt(dr("Hkf_Kns_Day"))
            GcNumberLightMonth.Value = CInt(dr("Hkf_Kns_Month"))
        Else
            ' Service kinds outside the list get fixed default amounts instead of the row's
            ' values.
            RadioFoodDay.Checked = True
            GcNumberBreakfast.Value = 0
            GcNumberLunch.Value = 0
            GcNumberSupper.Value = 0
            GcNumberFoodDay.Value = 1578

            RadioLightMonth.Checked = True
            GcNumberLightDay.Value = 0
            GcNumberLightMonth.Value = 10000
        End If

        '家賃の表示制御
        SvcCD = "31,33"
        If InStr(1, SvcCD, dr("SvcSyuruiCD").ToString) > 0 Then
            GcNumberYatin.Value = CInt(dr("Hkf_Rent"))
        Else
            GcNumberYatin.Value = 0
        End If

        '激変緩和(90)の表示制御
        If dr("FromDay") >= 20130401 Then
            ' Entries starting on or after 2013-04-01 have an empty list, so the value is always
            ' shown as 0; GcDateFrom_ValueChanged also hides GroupGekihen from that date.
            SvcCD = ""
        Else
            SvcCD = "22,31,32,33,34,41,42,43,44,45,46,81,82,83,84,85,86,91,92,93,94,95"
        End If

        If InStr(1, SvcCD, dr("SvcSyuruiCD").ToString) > 0 Then
            GcNumberGekihen90.Value = CInt(dr("Gekihen90"))
        Else
            GcNumberGekihen90.Value = 0
        End If

        '激変緩和(80)の表示制御
        If dr("FromDay") >= 20090401 Then
            SvcCD = ""
        Else
            SvcCD = "46,81,82,83,84,85,86,91,92,93,94,95"
        End If

        If InStr(1, SvcCD, dr("SvcSyuruiCD").ToString) > 0 Then
            GcNumberGekihen80.Value = CInt(dr("Gekihen80"))
        Else
            GcNumberGekihen80.Value = 0
        End If

        '移行関連の表示制御
        If dr("FromDay") >= 20120401 Then
            SvcCD = ""
        ElseIf dr("FromDay") >= 20091001 Then
            SvcCD = "22,31,32,33,34,41,42,43,44,45,46"
        Else
            SvcCD = ""
        End If

        If InStr(1, SvcCD, dr("SvcSyuruiCD").ToString) > 0 Then
            GcNumberIkouAntei.Value = CInt(dr("IkouAntei"))
        Else
            GcNumberIkouAntei.Value = 0
        End If



        '栄養士配置の表示制御
        If dr("FromDay") >= 20090401 Then
            SvcCD = "24,32,92,94"
        Else
            SvcCD = "32,81,83,85,91,92,93,94"
        End If

        If InStr(1, SvcCD, dr("SvcSyuruiCD").ToString) > 0 Then
            ' Stored codes start at 1, so Eiyou 2 selects combo index 1.
            ComboEiyouHaiti.SelectedIndex = CInt(dr("Eiyou")) - 1
        Else
            ComboEiyouHaiti.SelectedIndex = 0
        End If


        '定員超過の表示制御
        SvcCD = "22,23,24,32,34,41,42,43,44,45,46,81,82,83,84,85,86,91,92,93,94,95"

        If InStr(1, SvcCD, dr("SvcSyuruiCD").ToString) > 0 Then
            If dr("TeiCyou") = 2 Then
                CheckTeiChou.Checked = True
            Else
                CheckTeiChou.Checked = False
            End If
        Else
            CheckTeiChou.Checked = False
        End If

        '人員欠如減算の表示制御
        SvcCD = "22,23,24,31,32,33,34,41,42,43,44,45,46"

        If InStr(1, SvcCD, dr("SvcSyuruiCD").ToString) > 0 Then
            If dr("JinKetsu") = 2 Then
                CheckJinKetu.Checked = True
            Else
                CheckJinKetu.Checked = False
            End If
        Else
            CheckJinKetu.Checked = False
        End If

        '視聴覚支援の表示制御
        SvcCD = "22,41,42,43,44,45,46,81,85"

        If InStr(1, SvcCD, dr("SvcSyuruiCD").ToString) > 0 Then
            If dr("ShiCyoukakuShien") = 2 Then
                CheckSiCyoukaku.Checked = True
            Else
                CheckSiCyoukaku.Checked = False
            End If
        Else
            CheckSiCyoukaku.Checked = False
        End If

        '特定事業所加算
        If dr("FromDay") >= 20090401 Then
            SvcCD = "11,12,13,15,51"
        Else
            SvcCD = ""
        End If

        If InStr(1, SvcCD, dr("SvcSyuruiCD").ToString) > 0 Then
            ComboTokuteiJigyo.SelectedIndex = CInt(dr("TokuteiJigyo").ToString) - 1
        Else
            ComboTokuteiJigyo.SelectedIndex = 0
        End If

        '福祉専門職員配置等
        If dr("FromDay") >= 20090401 Then
            SvcCD = "22,23,31,33,34,41,42,43,44,45,46"
        Else
            SvcCD = ""
        End If

        If InStr(1, SvcCD, dr("SvcSyuruiCD").ToString) > 0 Then
            ComboFukusiSenmon.SelectedIndex = CInt(dr("FukusiSenmon").ToString) - 1
        Else
            ComboFukusiSenmon.SelectedIndex = 0
        End If

        '処遇改善
        If dr("FromDay") >= 20120401 Then
            SvcCD = "11,12,13,15,22,24,31,32,33,41,43,46"
        ElseIf dr("FromDay") >= 20091001 Then
            SvcCD = "11,12,13,15,22,23,24,31,32,33,34,41,42,43,44,45,46,81,82,83,84,85,86,91,92,93,94,95"
        Else
            SvcCD = ""
        End If

        If InStr(1, SvcCD, dr("SvcSyuruiCD").ToString) > 0 Then
            ' A zero or negative SyoguKaizen shows index 0 rather than -1.
            If CInt(dr("SyoguKaizen")) > 0 Then
                ComboSyoguuKaizen.SelectedIndex = CInt(dr("SyoguKaizen")) - 1
            Else
                ComboSyoguuKaizen.SelectedIndex = 0
            End If
        Else
            ComboSyoguuKaizen.SelectedIndex = 0
        End If

        '処遇減算

        If dr("FromDay") >= 20120401 Then
            SvcCD = ""
        ElseIf dr("FromDay") >= 20101001 Then
            SvcCD = "11,12,13,15,22,23,24,31,32,33,34,41,42,43,44,45,46,81,82,83,84,85,86,91,92,93,94,95"
        Else
            SvcCD = ""
        End If

        If InStr(1, SvcCD, dr("SvcSyuruiCD").ToString) > 0 Then
            NumUDSyoguGensan.Value = CInt(dr("SyoguGensan"))
        Else
            NumUDSyoguGensan.Value = 0
        End If

        ' Only the local reference is cleared; the DataRow stays in the table.
        dr = Nothing

    End Sub

    ''' <summary>
    ''' Adds a new open-ended entry that starts the day after the newest entry's end date.
    ''' </summary>
    Private Sub ButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click

        Dim ROW As Integer


        '処理開始

        '明細ROW非表示の場合
        If FGridMain.Row < 1 Then
            Exit Sub
        End If

        '画面→DataSet
        If FormToDataSet(FGridMain.Row) = False Then
            ' A failed save leaves the grid unchanged and adds nothing.
            Exit Sub
        End If

        EventFlg = False
        ' EventFlg is off so the re-sort does not fire the row-change handler; the descending sort
        ' puts the newest start date in row 1.
        FGridMain.Sort(C1.Win.C1FlexGrid.SortFlags.Descending, 0)
        EventFlg = True

        ' Going through -1 makes the move to 1 a real row change with EventFlg on, so row 1's data
        ' is loaded into the form and GcDateTo holds the newest end date.
        FGridMain.Row = -1
        FGridMain.Row = 1

        '最新の終了日チェック
        If dsService.Tables(0).Rows(CInt(FGridMain(1, 3)))("ToDay") = 99999999 Then
            ' The newest entry must have an end date before another entry can follow it.
            MsgBox("最新の履歴の終了日が設定されていません。" & vbCrLf & _
                   "終了日を設定してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            CheckTo.Focus()
            Exit Sub
        End If

        EventFlg = False
        ' The new start is the newest end plus one day, e.g. an end of 2012/03/31 gives
        ' 2012/04/01.
        GcDateFrom.Value = DateAdd(DateInterval.Day, 1, GcDateTo.Value.Value)
        GcDateTo.Value = Nothing
        EventFlg = True

        ServiceDetailSet()

        'DataSet作成
        dsService.Tables(0).Rows.Add()

        '明細作成
        FGridMain.Rows.Add()
        ' The new grid row is last until the sort below.
        ROW = FGridMain.Rows.Count - 1

        FGridMain(ROW, 0) = Replace(GcDateFrom.Text, " ", "")
        FGridMain(ROW, 1) = "～"
        FGridMain(ROW, 2) = "無期限"
        ' The new DataRow was appended, so its position is the table's last index.
        FGridMain(ROW, 3) = dsService.Tables(0).Rows.Count - 1

        EventFlg = False
        ' With EventFlg off, selecting row 1 does not load the empty new DataRow, so the dates
        ' just set stay on screen.
        FGridMain.Sort(C1.Win.C1FlexGrid.SortFlags.Descending, 0)
        FGridMain.Row = 1
        EventFlg = True


        ' Unchecks the end date to match the "無期限" label shown for the new entry.
        CheckTo.Checked = False

    End Sub

    ''' <summary>
    ''' Deletes the selected history entry after confirmation and keeps the grid's column-3
    ''' positions aligned with the DataTable.
    ''' </summary>
    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click

        Dim i As Integer
        Dim ROW As Integer
        Dim Result As MsgBoxResult

        '処理開始

        '明細ROW非表示の場合
        If FGridMain.Row < 1 Then
            Exit Sub
        End If

        '明細ROW２行目の場合
        If FGridMain.Rows.Count = 2 Then
            ' Two grid rows means the header plus one entry, and the last entry cannot be deleted.
            MsgBox("すべて削除することはできません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        Result = MsgBox("選択されている履歴を削除します。" & vbCrLf & "よろしいですか？", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "ゆう！ケア")
        If Result = MsgBoxResult.Cancel Then
            Exit Sub
        End If


        ' Captured before any change to the grid, because removal and sorting shift row numbers.
        ROW = FGridMain.Row

        'DataSetのROW取得
        Dim ROW_NO As Integer = CInt(FGridMain(ROW, 3))

        '削除ROW削除対象をマーク
        dsService.Tables(0).Rows(ROW_NO).Delete()

        ' ADO.NET removes a DataRow that is in the Added state at once, and only marks other rows
        ' as deleted; the shift runs only when the removed grid row's column 4 is empty, and it
        ' changes only rows whose column 4 is also empty.
        If FGridMain(ROW, 4) = "" Then

            'DSのインデックスを再設定
            '削除したROWより後のROWのインデックスをひとつずらす
            For i = 1 To FGridMain.Rows.Count - 1
                If FGridMain(i, 4) = "" Then
                    If FGridMain(i, 3) > ROW_NO Then
                        ' Example: after deleting position 2, stored positions 3 and 4 become 2
                        ' and 3.
                        FGridMain(i, 3) = FGridMain(i, 3) - 1
                    End If
                End If
            Next
        End If

        EventFlg = False

        '明細ROW削除
        FGridMain.RemoveItem(ROW)
        FGridMain.Sort(C1.Win.C1FlexGrid.SortFlags.Descending, 0)
        EventFlg = True

        ' The detour through -1 reloads the newest entry without saving the form, which still
        ' shows the deleted entry's values, into another row.
        FGridMain.Row = -1
        FGridMain.Row = 1


    End Sub

    '事業所開始日カレンダー
    Private Sub GcDateFrom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcDateFrom.ValueChanged

        ' Dates set by the code while EventFlg is off, and a cleared value, are ignored.
        If Not EventFlg Then Exit Sub '処理中の場合は終了
        If Not GcDateFrom.Value.HasValue Then Exit Sub

        '新規作成の場合
        If EditMode = EditType.ADD Then
            ' Only new records refresh which service kinds are shown for the chosen start date.
            Call SvcSyuruiShowChange(CInt(Format(GcDateFrom.Value, "yyyyMMdd")))
        End If

        '2013/04/01以降の場合
        If CDbl(Format(GcDateFrom.Value, "yyyyMMdd")) >= 20130401 Then
            ' Same cut-off date the row loader uses for the Gekihen90 value.
            GroupGekihen.Visible = False
        Else
            GroupGekihen.Visible = True
        End If

        ' Keeps the selected grid row's start-date label in step with the control, without spaces,
        ' so later sorts use the edited date.
        FGridMain(FGridMain.Row, 0) = Replace(GcDateFrom.Text, " ", "")


        Call ServiceDetailSet()

    End Sub

End Class
