' Checks the basic entry fields of the service form and lays out the service-specific detail
' controls for the selected service code and start date. InputCheck stops at the first failure,
' shows a message and focuses the field at fault. It checks the dates, asks ComDB whether the
' business number in EditJigyoNo has a record valid within the entered range, and requires the
' name and kana fields. ServiceDetailSet converts GcDateFrom to a yyyyMMdd integer directly, so it
' expects a start date to be present. It reads the shared fields SelectServiceCD and
' SelectOldServiceCD, hides the previous service's panel, and then places groups and panels left
' to right by advancing an x cursor. Each step decides visibility from comma-separated code lists
' that change at fixed dates.
Imports WelriNex.ModuleWelriNex

Partial Public Class FormService
	Inherits System.Windows.Forms.Form

    '基本情報チェック
    Private Function InputCheck() As Boolean

        Dim SPcm As String              'ＳＥＬＥＣＴ文
        Dim Temp As Object              '取得データ
        ' DateFromW and DateToW hold dates as yyyyMMdd integers, so comparing the numbers matches
        ' calendar order, e.g. 20090331 < 20090401.
        Dim DateFromW As Integer
        Dim DateToW As Integer

        '開始日入力チェック
        If GcDateFrom.Value Is Nothing Then
            ' A missing start date ends the check at once, and focus goes back to the start date
            ' field.
            MsgBox("開始日が未入力です。" & vbCrLf & "開始日を入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcDateFrom.Focus()
            InputCheck = False
            Exit Function
        End If

        ' Past the check above GcDateFrom holds a value, so this conversion gives a number such as
        ' 20120401 for 1 April 2012.
        DateFromW = CInt(Format(GcDateFrom.Value, "yyyyMMdd"))

        '終了日入力チェック
        DateToW = CInt(IIf(GcDateTo.Value Is Nothing, 99999999, Format(GcDateTo.Value, "yyyyMMdd")))

        ' An empty end date stands for an open-ended period and becomes 99999999, above any real
        ' date, so the overlap query below treats it as unbounded. The end date is required and
        ' compared with the start only when CheckTo is checked; otherwise this block is skipped.
        If CheckTo.Checked = True Then
            '未入力
            If GcDateTo.Value Is Nothing Then
                MsgBox("終了日が未入力です。" & vbCrLf & "終了日を入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                GcDateTo.Focus()
                InputCheck = False
                Exit Function
            End If
            '大小関係チェック
            If DateFromW > DateToW Then
                ' Equal dates pass; only a start later than the end is rejected, e.g. 20120401 to
                ' 20120331.
                MsgBox("開始日と終了日が逆転しています。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                GcDateTo.Focus()
                InputCheck = False
                Exit Function
            End If
        End If

        'データチェック
        SPcm = "SELECT COUNT(*) FROM T001_JgyBase"
        ' EditJigyoNo is placed inside the quoted literal with each single quote doubled, so it
        ' stays inside the quotes.
        SPcm = SPcm & " WHERE JgyNo = '" & Replace(EditJigyoNo, "'", "''") & "'"
        ' These two conditions form an overlap test: a record counts when its period starts on or
        ' before the entered end and ends on or after the entered start. Example: a start of
        ' 20120401 with no end (99999999) against a record 20090401–20110331 fails ToDay >=
        ' 20120401 and is not counted, while a record 20110401–20130331 is counted.
        SPcm = SPcm & " AND FromDay <= " & DateToW
        SPcm = SPcm & " AND ToDay >= " & DateFromW
        Temp = New Object
        ' When GetScalar reports failure, this method returns False without a message of its own
        ' and without moving focus.
        If ComDB.GetScalar(SPcm, Temp, True) = False Then
            InputCheck = False
            Exit Function
        End If
        ' A count of zero means no record for this business number overlaps the entered range, so
        ' focus returns to the start date.
        If CInt(Temp) = 0 Then
            MsgBox("有効期間に該当する事業者がありません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcDateFrom.Focus()
            InputCheck = False
            Exit Function
        End If

        '事業者名称の未入力チェック
        If Trim(GcTextJigyosyaName.Text) = "" Then
            ' Trim makes a field holding only spaces count as empty; the kana check below follows
            ' the same rule.
            MsgBox("サービス事業者名称が未入力です。" & vbCrLf & "サービス事業者名称を入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcTextJigyosyaName.Focus()
            InputCheck = False
            Exit Function
        End If

        '事業者カナ名称の未入力チェック
        If Trim(GcTextJigyosyaKana.Text) = "" Then
            MsgBox("サービス事業者カナ名が未入力です。" & vbCrLf & "サービス事業者カナ名を入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcTextJigyosyaKana.Focus()
            InputCheck = False
            Exit Function
        End If

        ' Reached only when every check above has passed.
        Return True

    End Function
    ''' <summary>
    ''' Rebuilds the detail area for the current service code: the service panel at the top left, a
    ''' row of groups beside it at y 18, and a row of panels at y 180. Each placement puts a control
    ''' at St and moves St past it. The order of the sections below therefore fixes the
    ''' left-to-right order on screen, and a hidden control takes no space.
    ''' </summary>
    Private Sub ServiceDetailSet()
        Dim St As Integer
        Dim lc_Temp As Integer
        Dim Ct As Integer
        Dim StartDateInt As Integer
        Dim Pn() As Control
        Dim PnW As String
        Dim PnW1 As String
        Dim PnW2 As String

        Dim SPcm As String
        Dim ItemCnt As Integer
        Dim ItemIdx As Integer

        Dim CtlEndPos As Point

        ' Every date rule below compares this yyyyMMdd integer with fixed thresholds. Only the
        ' start date decides which layout applies; the end date is not read here.
        StartDateInt = CInt(Format(GcDateFrom.Value, "yyyyMMdd"))

        ' St is the running x position and lc_Temp the y position of the row being built; the
        ' service panel goes at (10, 13).
        St = 10
        lc_Temp = 13

        '-------------------------------------------------------------
        '左上グループの設置
        '-------------------------------------------------------------
        'M000_ServiceCodeSyubetu.SvcCd 
        '０１．精神科退院支援施設
        '１１．通所介護
        '１２．療養通所介護
        '１３．認知症対応型通所介護
        '１５．地域密着型通所介護
        '２２．介護福祉施設
        '２３．介護保健施設
        '２４．介護療養施設
        '２５．認知症対応共同生活介護
        '３１．特定施設入居者生活介護
        '３２．地域密着型特定施設入居者生活介護
        '３３．介護予防特定施設入居者生活介護
        '３４．地域密着型介護予防特定施設入居者生活介護
        '４１．訪問介護
        '４２．訪問入浴介護
        '４３．訪問看護
        '４４．訪問リハビリテーション
        '４５．居宅療養管理指導
        '４６．夜間対応型訪問介護
        '４７．定期巡回・随時対応型訪問介護看護
        '４９．訪問型サービス

        ''地方加算グループ表示切替
        SPcm = "22,32,41,42,43,44,45,46,81,82,83,84,85,86,91,92,93,94,95" 'SvcCdSET
        ' Membership is tested with InStr on a comma-separated list. Since each entry has two
        ' digits, a two-character code can only match a whole entry; for example, "23" is not
        ' found in "22,32", which holds "2,3" rather than "23".
        If InStr(1, SPcm, SelectServiceCD, CompareMethod.Binary) > 0 Then
            GroupTihou.Visible = True
        Else
            GroupTihou.Visible = False
        End If

        ''期待基準外項目グループ表示切替
        SPcm = "22,24,41,42,46" 'SvcCdSET
        If InStr(1, SPcm, SelectServiceCD, CompareMethod.Binary) > 0 Then
            GroupKijunGaitou.Visible = True
        Else
            GroupKijunGaitou.Visible = False
        End If

        '初期画面非表示にする
        SPcm = "22,23,24,31,32,33,41,42,43,44,45,46,81,82,83,84,85,86,91,92,93,94" 'SvcCdSET
        ' The panel of the previously selected service is hidden first, so that changing the
        ' selection leaves only the new panel visible. Find searches nested controls, and Pn(0)
        ' takes the first control with that name.
        If InStr(1, SPcm, SelectOldServiceCD, CompareMethod.Binary) > 0 Then
            Pn = Me.Controls.Find("PanelSvc" & SelectOldServiceCD, True)
            Pn(0).Visible = False
        End If

        SPcm = "22,23,24,31,32,33,41,42,43,44,45,46,81,82,83,84,85,86,91,92,93,94" 'SvcCdSET
        ' The same list decides whether the new service has a panel of its own. Each panel is
        ' named PanelSvc plus the code and is moved to the start position.
        If InStr(1, SPcm, SelectServiceCD, CompareMethod.Binary) > 0 Then
            Pn = Me.Controls.Find("PanelSvc" & SelectServiceCD, True)
            Pn(0).Visible = True
            Pn(0).Location = New Point(St, lc_Temp)

            Select Case SelectServiceCD
                Case "22"
                    ' From 20090401 a fifth size option appears and the first option's label gains
                    ' a lower bound. Before that date the fifth option is hidden, and a choice on
                    ' it moves to the first option, so a hidden radio button is not left selected.
                    ' Services 41 to 44 below follow the same rule.
                    If StartDateInt >= 20090401 Then
                        RadioSvc22Kibo05.Visible = True
                        RadioSvc22Kibo01.Text = "２１ ～ ４０人"
                    Else
                        RadioSvc22Kibo05.Visible = False
                        RadioSvc22Kibo01.Text = "　　 ～ ４０人"
                        If RadioSvc22Kibo05.Checked = True Then
                            RadioSvc22Kibo01.Checked = True
                        End If
                    End If
                Case "24"
                    ' This overrides the Visible = True set above, so before 20090401 service 24
                    ' shows no panel.
                    If StartDateInt >= 20090401 Then
                        PanelSvc24.Visible = True
                    Else
                        PanelSvc24.Visible = False
                    End If
                    ' The list of main facilities is reloaded from T902_SvcSyuruiList on each
                    ' call. Its item count and index are saved first, so the choice can be
                    ' restored after the list is cleared.
                    If StartDateInt >= 20090401 Then
                        ItemCnt = ComboSvc24HontaiSisetu.Items.Count
                        ItemIdx = ComboSvc24HontaiSisetu.SelectedIndex
                        '本体施設選択肢数設定処理
                        PnW = "SELECT SvcSyuruiCD,SvcSyuruiMei"
                        PnW = PnW & " FROM T902_SvcSyuruiList"
                        ' From 20120401 only codes 31 to 34 are offered; from 20090401 up to that
                        ' date, every code except 24 and 51 to 54 is listed, ordered by code.
                        If StartDateInt >= 20120401 Then
                            PnW = PnW & " WHERE SvcSyuruiCD IN ('31','32','33','34')"
                        Else
                            PnW = PnW & " WHERE SvcSyuruiCD NOT IN ('24','51','52','53','54')"
                        End If
                        PnW = PnW & " ORDER BY SvcSyuruiCD"
                        ' A failed load leaves the method at once, so none of the later groups or
                        ' panels are placed or hidden on that call.
                        If ComDB.DataFill(dsHontaiSisetu, PnW, "T902", True) = False Then
                            Exit Sub
                        Else
                            ComboSvc24HontaiSisetu.Items.Clear()
                            ' Only the names go into the combo box; rows are added in table order,
                            ' so combo index i matches row i of dsHontaiSisetu.
                            For Idx As Integer = 0 To dsHontaiSisetu.Tables(0).Rows.Count - 1
                                ComboSvc24HontaiSisetu.Items.Add(dsHontaiSisetu.Tables(0).Rows(Idx).Item("SvcSyuruiMei").ToString)
                            Next
                        End If
                        ' The earlier index is kept only when the list length did not change; for
                        ' example, a start date crossing 20120401 changes the list, and the choice
                        ' resets to the first item. When RadioSvc24TankiKbn2 is not checked, the
                        ' index is not set again after the clear.
                        If RadioSvc24TankiKbn2.Checked = True Then
                            If ItemCnt <> ComboSvc24HontaiSisetu.Items.Count Then
                                ComboSvc24HontaiSisetu.SelectedIndex = 0
                            Else
                                ComboSvc24HontaiSisetu.SelectedIndex = ItemIdx
                            End If
                        End If
                    End If
                Case "31"
                    ' From 20090401 the staffing group appears and the size choice collapses to a
                    ' single "7 or fewer" option. The panel widens from 241 to 402 and the size
                    ' group moves right to x 241, so both groups fit side by side.
                    If StartDateInt >= 20090401 Then
                        GroupSvc31Jinin.Visible = True
                    Else
                        GroupSvc31Jinin.Visible = False
                    End If
                    If StartDateInt >= 20090401 Then
                        RadioSvc31Kibo01.Visible = False
                        RadioSvc31Kibo02.Visible = False
                        RadioSvc31Kibo03.Text = "　７ 　 　　人以下"
                        ' A choice on one of the options now hidden moves to the remaining option.
                        If RadioSvc31Kibo01.Checked = True Or RadioSvc31Kibo02.Checked = True Then
                            RadioSvc31Kibo03.Checked = True
                        End If
                        PanelSvc31.Width = 402
                        GroupSvc31Kibo.Left = 241
                        GroupSvc31Kibo.Width = 155
                    Else
                        RadioSvc31Kibo01.Visible = True
                        RadioSvc31Kibo02.Visible = True
                        RadioSvc31Kibo03.Text = "　６ ～ 　７人"
                        PanelSvc31.Width = 241
                        GroupSvc31Kibo.Left = 5
                        GroupSvc31Kibo.Width = 230
                    End If
                Case "32"
                    ' Service 32 follows the opposite rule to 31: from 20090401 its staffing group
                    ' is hidden, and the panel narrows to 241 with the size group at the left
                    ' edge.
                    If StartDateInt >= 20090401 Then
                        GroupSvc32Jinin.Visible = False
                    Else
                        GroupSvc32Jinin.Visible = True
                    End If
                    If StartDateInt >= 20090401 Then
                        '特定施設スリム化
                        PanelSvc32.Width = 241
                        GroupSvc32Kibo.Left = 5
                        GroupSvc32Kibo.Width = 230
                    Else
                        PanelSvc32.Width = 402
                        GroupSvc32Kibo.Left = 241
                        GroupSvc32Kibo.Width = 155
                    End If
                Case "33"
                    ' Before 20140401 both facility options are disabled and the first is forced
                    ' on, so the choice cannot change for older periods.
                    If StartDateInt >= 20140401 Then
                        '予防特定施設
                        '短期滞在
                        RadioSvc33Sisetu1.Enabled = True
                        RadioSvc33Sisetu2.Enabled = True
                    Else
                        RadioSvc33Sisetu1.Enabled = False
                        RadioSvc33Sisetu2.Enabled = False
                        RadioSvc33Sisetu1.Checked = True
                    End If
                    '------------------------------------------------------------------------------------------------------
                    'H21.4 所定単位数変更前の「人員配置区分」の項目の表示・非表示
                    If StartDateInt >= 20090401 Then
                        ' From 20090401 four staffing types exist and the first two are labelled Ⅲ
                        ' and Ⅳ. Earlier, only two are shown, labelled Ⅰ and Ⅱ with the same
                        ' ratios, and a choice on a hidden option falls back to the first.
                        RadioSvc33Jinin03.Visible = True
                        RadioSvc33Jinin04.Visible = True
                        RadioSvc33Jinin01.Text = "Ⅲ型（6:1）"
                        RadioSvc33Jinin02.Text = "Ⅳ型（10:1）"
                    Else
                        RadioSvc33Jinin03.Visible = False
                        RadioSvc33Jinin04.Visible = False
                        RadioSvc33Jinin01.Text = "Ⅰ型（6:1）"
                        RadioSvc33Jinin02.Text = "Ⅱ型（10:1）"
                        If RadioSvc33Jinin03.Checked = True Or RadioSvc33Jinin04.Checked = True Then
                            RadioSvc33Jinin01.Checked = True
                        End If
                    End If
                    '------------------------------------------------------------------------------------------------------
                    If StartDateInt >= 20090401 Then
                        ' This is the same size rule as service 31, but for 33 the panel width is
                        ' left unchanged.
                        RadioSvc33Kibo01.Visible = False
                        RadioSvc33Kibo02.Visible = False
                        RadioSvc33Kibo03.Text = "　７ 　 　　人以下"
                        If RadioSvc33Kibo01.Checked = True Or RadioSvc33Kibo02.Checked = True Then
                            RadioSvc33Kibo03.Checked = True
                        End If
                    Else
                        RadioSvc33Kibo01.Visible = True
                        RadioSvc33Kibo02.Visible = True
                        RadioSvc33Kibo03.Text = "　６ ～ 　７人"
                    End If
                Case "41"
                    ' This is the same fifth-option rule as service 22.
                    If StartDateInt >= 20090401 Then
                        RadioSvc41Kibo05.Visible = True
                        RadioSvc41Kibo01.Text = "２１ ～ ４０人"
                    Else
                        RadioSvc41Kibo05.Visible = False
                        RadioSvc41Kibo01.Text = "　　 ～ ４０人"
                        If RadioSvc41Kibo05.Checked = True Then
                            RadioSvc41Kibo01.Checked = True
                        End If
                    End If
                Case "42"
                    If StartDateInt >= 20090401 Then
                        RadioSvc42Kibo05.Visible = True
                        RadioSvc42Kibo01.Text = "２１ ～ ４０人"
                    Else
                        RadioSvc42Kibo05.Visible = False
                        RadioSvc42Kibo01.Text = "　　 ～ ４０人"
                        If RadioSvc42Kibo05.Checked = True Then
                            RadioSvc42Kibo01.Checked = True
                        End If
                    End If
                Case "43"
                    If StartDateInt >= 20090401 Then
                        RadioSvc43Kibo05.Visible = True
                        RadioSvc43Kibo01.Text = "２１ ～ ４０人"
                    Else
                        RadioSvc43Kibo05.Visible = False
                        RadioSvc43Kibo01.Text = "　　 ～ ４０人"
                        If RadioSvc43Kibo05.Checked = True Then
                            RadioSvc43Kibo01.Checked = True
                        End If
                    End If
                Case "44"
                    If StartDateInt >= 20090401 Then
                        RadioSvc44Kibo05.Visible = True
                        RadioSvc44Kibo01.Text = "２１ ～ ４０人"
                    Else
                        RadioSvc44Kibo05.Visible = False
                        RadioSvc44Kibo01.Text = "　　 ～ ４０人"
                        If RadioSvc44Kibo05.Checked = True Then
                            RadioSvc44Kibo01.Checked = True
                        End If
                    End If
                Case "45"
                    If StartDateInt >= 20090401 Then
                        ' Service 45 combines both rules: from 20090401 it gets the staffing group
                        ' with the wider 402 layout, and the fifth size option as for service 22.
                        GroupSvc45Jinin.Visible = True
                    Else
                        GroupSvc45Jinin.Visible = False
                    End If
                    If StartDateInt >= 20090401 Then
                        RadioSvc45Kibo05.Visible = True
                        RadioSvc45Kibo01.Text = "２１ ～ ４０人"

                        PanelSvc45.Width = 402
                        GroupSvc45Kibo.Left = 241
                        GroupSvc45Kibo.Width = 155
                    Else
                        RadioSvc45Kibo05.Visible = False
                        RadioSvc45Kibo01.Text = "　　 ～ ４０人"
                        If RadioSvc45Kibo05.Checked = True Then
                            RadioSvc45Kibo01.Checked = True
                        End If
                        PanelSvc45.Width = 241
                        GroupSvc45Kibo.Left = 5
                        GroupSvc45Kibo.Width = 230
                    End If
                Case "46"
                    If StartDateInt >= 20090401 Then
                        ' Before 20090401 the facility group takes the left edge in place of the
                        ' staffing group; from that date the two swap.
                        GroupSvc46Jinin.Visible = True
                    Else
                        GroupSvc46Jinin.Visible = False
                    End If
                    If StartDateInt >= 20090401 Then
                        GroupSvc46Sisetu.Visible = False
                    Else
                        GroupSvc46Sisetu.Visible = True
                        GroupSvc46Sisetu.Left = 5
                    End If
                    If StartDateInt >= 20090401 Then
                        RadioSvc46Kibo05.Visible = True
                        RadioSvc46Kibo01.Text = "２１ ～ ４０人"
                    Else
                        RadioSvc46Kibo05.Visible = False
                        RadioSvc46Kibo01.Text = "　　 ～ ４０人"
                        If RadioSvc46Kibo05.Checked = True Then
                            RadioSvc46Kibo01.Checked = True
                        End If
                    End If
            End Select

            ' St moves to the right edge of the service panel; for example, a panel at x 10 with
            ' width 402 gives 412, so the next group starts just beside it. When the code has no
            ' service panel, St stays at 10.
            CtlEndPos = Pn(0).Location
            St = CtlEndPos.X + Pn(0).Width
        End If

        ' The middle row sits slightly lower than the service panel, and each group placed in it
        ' adds a 6 pixel gap after its width.
        lc_Temp = 18

        '-------------------------------------------------------------
        '上段中の夜間支援対象利用者グループボックスの設置
        '-------------------------------------------------------------
        If StartDateInt >= 20090401 Then
            ' Service 31 gets the night support group on any date; 33 gets it only from 20090401.
            PnW = "31,33"
        Else
            PnW = "31"
        End If
        If InStr(1, PnW, SelectServiceCD, CompareMethod.Binary) > 0 Then
            GroupYakanSien.Visible = True
            GroupYakanSien.Location = New Point(St, lc_Temp)
            CtlEndPos = GroupYakanSien.Location
            St = CtlEndPos.X + GroupYakanSien.Width + 6

            If SelectServiceCD = "33" Then
                ' For 33 the title depends on the date; before 20140401 it reads 夜間利用者.
                GroupYakanSien.Text = IIf(StartDateInt >= 20140401, "夜間支援対象利用者", "夜間利用者")
            Else
                GroupYakanSien.Text = "夜間支援対象利用者"
            End If
        Else
            GroupYakanSien.Visible = False
        End If

        '-------------------------------------------------------------
        '上段中の利用定員毎単位数適用グループボックスの設置
        '-------------------------------------------------------------

        '適用開始日（介護報酬）20090401 追加
        If StartDateInt >= 20090401 Then
            ' Before 20090401 the list is emptied, so no service code shows this group.
            PnW = "22,32,45,46"
        Else
            PnW = ""
        End If
        If InStr(1, PnW, SelectServiceCD, CompareMethod.Binary) > 0 Then
            GroupSvcRiyoTeiin.Visible = True
            GroupSvcRiyoTeiin.Location = New Point(St, lc_Temp)
            CtlEndPos = GroupSvcRiyoTeiin.Location
            St = CtlEndPos.X + GroupSvcRiyoTeiin.Width + 6
        Else
            GroupSvcRiyoTeiin.Visible = False
        End If

        '-------------------------------------------------------------
        '上段中の障害者対応型施設グループボックスの設置
        '-------------------------------------------------------------
        If StartDateInt >= 20091001 Then       '適用開始日（介護報酬）20091001 追加
            ' This group is shown only from 20091001, for the listed codes.
            PnW = "22,41,42,43,44,45,46"
        Else
            PnW = ""
        End If
        If InStr(1, PnW, SelectServiceCD, CompareMethod.Binary) > 0 Then
            GroupSyougaiSisetu.Visible = True
            GroupSyougaiSisetu.Location = New Point(St, lc_Temp)
            CtlEndPos = GroupSyougaiSisetu.Location
            St = CtlEndPos.X + GroupSyougaiSisetu.Width + 6
        Else
            GroupSyougaiSisetu.Visible = False
        End If

        '-------------------------------------------------------------
        '上段中の補足給付費算定用入力項目グループボックスの設置
        '-------------------------------------------------------------
        PnW = "31,32,33,81,83,85,91,93"
        ' This group is not moved and does not advance St, so it keeps its designed position. For
        ' 31 and 33, the meal and utility groups are hidden and the rent group moves up to the
        ' meal group's top to fill the space; other codes show meal and utility and hide rent.
        If InStr(1, PnW, SelectServiceCD, CompareMethod.Binary) > 0 Then
            GroupHosokuKyufu.Visible = True
            Select Case SelectServiceCD
                Case "31", "33" '特定施設、介護予防特定施設
                    GroupSyoku.Visible = False
                    GroupKounetu.Visible = False
                    GroupYatin.Visible = True
                    GroupYatin.Top = GroupSyoku.Top
                Case Else
                    GroupSyoku.Visible = True
                    GroupKounetu.Visible = True
                    GroupYatin.Visible = False
            End Select
        Else
            GroupHosokuKyufu.Visible = False
        End If

        '-------------------------------------------------------------
        '上段中の激変加算グループ（単数）の設置
        '-------------------------------------------------------------

        '適用開始日（介護報酬）20090401 追加
        If StartDateInt >= 20090401 Then
            ' Three code lists, each tied to a date range, decide the adjustment group. PnW
            ' applies before 20090401, PnW1 before 20130401, and PnW2 only from 20091001 up to
            ' 20120331.
            PnW = ""
        Else
            PnW = "46,81,82,83,84,85,86,91,92,93,94,95"
        End If

        '運営適正化
        If StartDateInt >= 20130401 Then
            PnW1 = ""
        Else
            PnW1 = "22,31,32,33,34,41,42,43,44,45,46,81,82,83,84,85,86,91,92,93,94,95"
        End If
        '運営安定化
        If StartDateInt >= 20120401 Then
            PnW2 = ""
        ElseIf StartDateInt >= 20091001 Then
            PnW2 = "22,31,32,33,34,41,42,43,44,45,46"
        Else
            PnW2 = ""
        End If

        ' The group shows when the code is in any of the three lists. Example: code 46 with start
        ' 20100101 misses PnW but is in PnW1 and PnW2, so the group shows titled 運営安定化, without
        ' the 80 field and with the transition fields. It is not moved and does not advance St.
        If InStr(1, PnW, SelectServiceCD, CompareMethod.Binary) > 0 Or InStr(1, PnW1, SelectServiceCD, CompareMethod.Binary) > 0 Or InStr(1, PnW2, SelectServiceCD, CompareMethod.Binary) > 0 Then
            GroupGekihen.Visible = True

            '適用開始日（介護報酬）20090401 追加
            If InStr(1, PnW, SelectServiceCD, CompareMethod.Binary) > 0 Then
                LabelGekihen80.Visible = True
                GcNumberGekihen80.Visible = True
                LabelGekihen80Unit.Visible = True
            Else
                LabelGekihen80.Visible = False
                GcNumberGekihen80.Visible = False
                LabelGekihen80Unit.Visible = False
            End If

            ''運営安定化
            If StartDateInt >= 20120401 Then
                GroupGekihen.Text = "新体系定着"
                LabelGekihen90.Text = "９割保障"
            ElseIf StartDateInt >= 20091001 Then
                GroupGekihen.Text = "運営安定化"
                LabelGekihen90.Text = "９割保障"
            Else
                GroupGekihen.Text = "激変加算"
                LabelGekihen90.Text = "激変９０"
            End If
            ' The transition fields are set at fixed coordinates inside the group, not through St.
            If InStr(1, PnW2, SelectServiceCD, CompareMethod.Binary) > 0 Then
                LabelIkouAntei.Visible = True
                GcNumberIkouAntei.Visible = True
                LabelIkouAnteiUnit.Visible = True
                LabelIkouAntei.Location = New Point(15, 84)
                GcNumberIkouAntei.Location = New Point(17, 101)
                LabelIkouAnteiUnit.Location = New Point(31, 125)
            Else
                LabelIkouAntei.Visible = False
                GcNumberIkouAntei.Visible = False
                LabelIkouAnteiUnit.Visible = False
            End If

        Else
            GroupGekihen.Visible = False
        End If

        '-------------------------------------------------------------
        'パネル類の設置
        '-------------------------------------------------------------
        St = 10
        ' The panel row restarts at x 10 and y 180. Ct is reused below to carry each combo box's
        ' earlier selection across the rebuild of its items.
        lc_Temp = 180
        Ct = 0

        '-------------------------------------------------------------
        '栄養士配置加算パネルの設置
        '-------------------------------------------------------------
        If StartDateInt >= 20090401 Then       '適用開始日（介護報酬）20090401 追加
            ' From 20090401 the list shrinks and gains 24; codes 92 and 94 are in both lists.
            PnW = "24,32,92,94"         '訪問特定リハビリテーション（Ⅱ）92、通所特定リハビリテーション（Ⅱ）94も含む
        Else
            PnW = "32,81,83,85,91,92,93,94" '訪問特定リハビリテーション（Ⅱ）92、通所特定リハビリテーション（Ⅱ）94も含む
        End If
        If InStr(1, PnW, SelectServiceCD, CompareMethod.Binary) > 0 Then
            PanelEiyouHaiti.Visible = True
            PanelEiyouHaiti.Location = New Point(St, lc_Temp)
            CtlEndPos = PanelEiyouHaiti.Location
            St = CtlEndPos.X + PanelEiyouHaiti.Width

            ' Codes 92 and 94 keep the older label on every date; other codes switch label at
            ' 20090401.
            If SelectServiceCD = "92" Or SelectServiceCD = "94" Then
                '訪問・通所リハ（Ⅱ）
                LabelEiyouHaiti.Text = "栄養管理体制加算"
            Else
                If StartDateInt >= 20090401 Then       '適用開始日（介護報酬）20090401 追加 
                    LabelEiyouHaiti.Text = "栄養士配置加算"
                Else
                    LabelEiyouHaiti.Text = "栄養管理体制加算"
                End If
            End If

            '選択肢数設定処理
            Ct = ComboEiyouHaiti.SelectedIndex
            With ComboEiyouHaiti.Items
                .Clear()
                .Add("なし")
                .Add("その他栄養士")
                .Add("常勤栄養士")
                '勤務形態ケア（Ｈ23実地指導時追加）
                If SelectServiceCD = "92" Or SelectServiceCD = "94" Then
                    '訪問・通所リハ（Ⅱ）
                Else
                    ' Codes 92 and 94 get three items; all other codes get four.
                    .Add("常勤管理栄養士")
                End If
            End With
            ' The saved index is clamped to the new list: -1 (no selection) becomes 0, and an
            ' index past the end becomes the last item. For example, index 3 carried to code 92,
            ' which has three items, becomes 2.
            If Ct < 0 Then
                ComboEiyouHaiti.SelectedIndex = 0
            ElseIf Ct >= ComboEiyouHaiti.Items.Count Then
                ComboEiyouHaiti.SelectedIndex = ComboEiyouHaiti.Items.Count - 1
            Else
                ComboEiyouHaiti.SelectedIndex = Ct
            End If

        Else
            PanelEiyouHaiti.Visible = False
        End If

        '-------------------------------------------------------------
        '栄養改善体制加算パネルの設置
        '-------------------------------------------------------------
        PnW = "22,23,24,32,34,41,42,43,44,45,46,81,82,83,84,85,86,91,92,93,94,95"
        ' From here on, each panel that is shown goes at St and pushes St right by its width, with
        ' no gap.
        If InStr(1, PnW, SelectServiceCD, CompareMethod.Binary) > 0 Then
            PanelTeiChou.Visible = True
            PanelTeiChou.Location = New Point(St, lc_Temp)
            CtlEndPos = PanelTeiChou.Location
            St = CtlEndPos.X + PanelTeiChou.Width
        Else
            PanelTeiChou.Visible = False
        End If

        '-------------------------------------------------------------
        '人員基準欠如（人員基準ケア）パネルの設置
        '選択利用者等数範囲【六】項目
        '-------------------------------------------------------------
        PnW = "22,23,24,31,32,33,34,41,42,43,44,45,46"
        If InStr(1, PnW, SelectServiceCD, CompareMethod.Binary) > 0 Then
            PanelJinKetu.Visible = True
            PanelJinKetu.Location = New Point(St, lc_Temp)
            CtlEndPos = PanelJinKetu.Location
            St = CtlEndPos.X + PanelJinKetu.Width
        Else
            PanelJinKetu.Visible = False
        End If

        '-------------------------------------------------------------
        'サービス提供体制加算（特別な体制）パネルの設置
        '常勤職員非届出
        '-------------------------------------------------------------
        PnW = "22,41,42,43,44,45,46,81,85"
        If InStr(1, PnW, SelectServiceCD, CompareMethod.Binary) > 0 Then
            PanelSiCyoukaku.Visible = True
            PanelSiCyoukaku.Location = New Point(St, lc_Temp)
            CtlEndPos = PanelSiCyoukaku.Location
            St = CtlEndPos.X + PanelSiCyoukaku.Width
        Else
            PanelSiCyoukaku.Visible = False
        End If

        '-------------------------------------------------------------
        '特定事業所加算（介護予防訪問介護、介護予防通所介護、訪問介護、通所介護、夜間対応型訪問介護）
        '-------------------------------------------------------------              
        If StartDateInt >= 20090401 Then       '適用開始日（介護報酬）20090401 追加
            ' Before 20090401 no service code shows this panel.
            PnW = "11,12,13,15,51"
        Else
            PnW = ""
        End If
        If InStr(1, PnW, SelectServiceCD, CompareMethod.Binary) > 0 Then
            PanelTokuteiJigyo.Visible = True
            PanelTokuteiJigyo.Location = New Point(St, lc_Temp)
            CtlEndPos = PanelTokuteiJigyo.Location
            St = CtlEndPos.X + PanelTokuteiJigyo.Width

            Ct = ComboTokuteiJigyo.SelectedIndex
            With ComboTokuteiJigyo.Items
                .Clear()
                ' Code 51 offers only none or present; other codes offer none and three levels.
                ' The saved index is then clamped as for the nutrition combo box.
                If SelectServiceCD = "51" Then
                    .Add("なし")
                    .Add("あり")
                Else
                    .Add("なし")
                    .Add("加算Ⅰ") 'H21.4特定事業所加算区分Ⅰが追加
                    .Add("加算Ⅱ")
                    .Add("加算Ⅲ") 'H21.4特定事業所加算区分Ⅲが追加
                End If
            End With
            If Ct < 0 Then
                ComboTokuteiJigyo.SelectedIndex = 0
            ElseIf Ct >= ComboTokuteiJigyo.Items.Count Then
                ComboTokuteiJigyo.SelectedIndex = ComboTokuteiJigyo.Items.Count - 1
            Else
                ComboTokuteiJigyo.SelectedIndex = Ct
            End If

        Else
            PanelTokuteiJigyo.Visible = False
        End If

        '-------------------------------------------------------------
        '福祉専門員配置等加算
        '-------------------------------------------------------------
        If StartDateInt >= 20090401 Then       '適用開始日（介護報酬）20090401 追加
            ' This panel is shown only from 20090401, for the listed codes.
            PnW = "22,23,31,33,34,41,42,43,44,45,46"
        Else
            PnW = ""
        End If
        If InStr(1, PnW, SelectServiceCD, CompareMethod.Binary) > 0 Then
            PanelFukusiSenmon.Visible = True
            PanelFukusiSenmon.Location = New Point(St, lc_Temp)
            CtlEndPos = PanelFukusiSenmon.Location
            St = CtlEndPos.X + PanelFukusiSenmon.Width
        Else
            PanelFukusiSenmon.Visible = False
        End If

        '-------------------------------------------------------------
        '処遇改善加算と処遇改善助成の有無
        '-------------------------------------------------------------
        If StartDateInt >= 20120401 Then
            ' 新体系で追加（通所Ｈ，訪問Ｈ）
            PnW = "11,12,13,15,22,24,31,32,33,41,43,46"
        ElseIf StartDateInt >= 20091001 Then
            '適用開始日（介護報酬）20091001 追加
            PnW = "11,12,13,15,22,23,24,31,32,33,34,41,42,43,44,45,46,81,82,83,84,85,86,91,92,93,94,95"
        Else
            PnW = ""
        End If
        ' From 20120401 the code list is narrower and the combo box offers five levels. From
        ' 20091001 to 20120331 it offers only none or present, and before that the panel is
        ' hidden.
        If InStr(1, PnW, SelectServiceCD, CompareMethod.Binary) > 0 Then
            PanelSyoguuKaizen.Visible = True
            PanelSyoguuKaizen.Location = New Point(St, lc_Temp)
            CtlEndPos = PanelSyoguuKaizen.Location
            St = CtlEndPos.X + PanelSyoguuKaizen.Width

            Ct = ComboSyoguuKaizen.SelectedIndex
            With ComboSyoguuKaizen.Items
                .Clear()
                If StartDateInt >= 20120401 Then
                    LabelSyogu.Text = "      処遇改善加算"
                    .Add("なし")
                    .Add("加算Ⅰ")
                    .Add("加算Ⅱ")
                    .Add("加算Ⅲ")
                    .Add("特別加算")
                Else
                    LabelSyogu.Text = "処遇改善助成の有無"
                    .Add("なし")
                    .Add("あり")
                End If
            End With
            ' From 20120401 the saved index is reused as it is. Before that date, any index of 2
            ' or more becomes 1; for example, 加算Ⅲ at index 3 maps to あり.
            If Ct < 0 Then
                ComboSyoguuKaizen.SelectedIndex = 0
            Else
                If StartDateInt >= 20120401 Then
                    ComboSyoguuKaizen.SelectedIndex = Ct
                Else
                    ComboSyoguuKaizen.SelectedIndex = IIf(Ct >= 2, 1, Ct)
                End If
            End If

        Else
            PanelSyoguuKaizen.Visible = False
        End If

        '-------------------------------------------------------------
        '処遇改善助成（現算）
        ' - Update 2006.10.27 対象サービスを他のサービスすべてに
        '　　　　　　　　　　適用
        '-------------------------------------------------------------
        If StartDateInt >= 20120401 Then
            ' This panel appears only for start dates from 20101001 up to 20120331. It is placed
            ' after the improvement panel when both show.
            PnW = ""
        ElseIf StartDateInt >= 20101001 Then
            PnW = "11,12,13,15,22,23,24,31,32,33,34,41,42,43,44,45,46,81,82,83,84,85,86,91,92,93,94,95"
        Else
            PnW = ""
        End If
        If InStr(1, PnW, SelectServiceCD, CompareMethod.Binary) > 0 Then
            PanelSyoguuGensan.Visible = True
            PanelSyoguuGensan.Location = New Point(St, lc_Temp)
            CtlEndPos = PanelSyoguuGensan.Location
            St = CtlEndPos.X + PanelSyoguuGensan.Width
        Else
            PanelSyoguuGensan.Visible = False
        End If

    End Sub
End Class
