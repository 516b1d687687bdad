' Copies the values of the service-provider edit form into one row of the dsService data set, and
' does so only after InputCheck has accepted them. FormToDataSet finds the target row through
' column 3 of the FGridMain row it is given, then writes the columns one after another. For most
' columns, the code checks SelectServiceCD against a comma-separated list of service codes to
' decide whether to store the control's value or a neutral default (0, 9, empty, or the range 1 to
' 999). Several of those lists depend on the plan start date, which is written first into FromDay.
' Radio button groups are read by building control names from the service code plus a running
' index and searching the form for them.
Option Strict Off
Option Explicit On

Partial Public Class FormService
	Inherits System.Windows.Forms.Form

    '画面→ＤＳ格納
    Private Function FormToDataSet(ByVal RowNo As Integer) As Boolean
        'フォーム入力値のデータチェック
        If InputCheck() = False Then
            ' Nothing in the row has been written yet, so a False result leaves the data set
            ' exactly as it was.
            Return False
        End If

        Dim fc As System.Windows.Forms.Control()
        ' Ns holds how many radio buttons a group has for the current service code; it is set
        ' again before each loop that uses it.
        Dim Ns As Integer
        ' Column 3 of the grid row holds the index of the matching dsService row, so the grid's
        ' display order does not change which data row is edited; the cell value is converted to
        ' Integer on assignment.
        Dim FlexNo As Integer = FGridMain.Item(RowNo, 3)
        Dim findTxt As String = ""
        Dim wdate As String

        Ns = 0

        With dsService.Tables(0).Rows(FlexNo)


            '計画期間
            .Item("FromDay") = Format(GcDateFrom.Value, "yyyyMMdd")
            ' An empty end date is stored as 99999999, so an open-ended period compares after
            ' every real yyyyMMdd date.
            .Item("ToDay") = IIf(GcDateTo.Value Is Nothing, 99999999, Format(GcDateTo.Value, "yyyyMMdd"))

            '事業所番号
            .Item("JgyNo") = EditJigyoNo

            '公的組織区分
            findTxt = "22,32,41,42,43,44,45,46,81,82,83,84,85,86,91,92,93,94,95"
            ' The test is a substring search for the code inside the list text; for example, code
            ' 32 passes because "32" occurs in the list. The same InStr pattern decides whether an
            ' item applies in every block below.
            If InStr(1, findTxt, SelectServiceCD) > 0 Then
                ' A 1 or 0 flag; services outside the list always get 0.
                .Item("PublicOrg") = IIf(CheckLocalPublic.Checked, 1, 0)
            Else
                .Item("PublicOrg") = 0
            End If

            '基準該当区分
            findTxt = "22,24,41,42,46"
            If InStr(1, findTxt, SelectServiceCD) > 0 Then
                .Item("ShiteiKbn") = IIf(CheckKijunGaitou.Checked, 1, 0)
            Else
                .Item("ShiteiKbn") = 0
            End If

            '事業所名
            .Item("SvcJgyMei") = GcTextJigyosyaName.Text
            .Item("SvcJgyMeiKana") = GcTextJigyosyaKana.Text

            '電話番号
            .Item("Telephone") = GcMaskTel.Text

            'サービス種類コード
            .Item("SvcSyuruiCD") = SelectServiceCD
            ' The code is stored beside its name, and every applicability test below uses the same
            ' SelectServiceCD value.
            .Item("SvcSyuruiMei") = SelectServiceName

            '定員超過
            findTxt = "22,23,24,32,34,41,42,43,44,45,46,81,82,83,84,85,86,91,92,93,94,95"
            If InStr(1, findTxt, SelectServiceCD) > 0 Then
                ' Three-state value: 2 when checked, 1 when unchecked, and 0 when the service code
                ' does not use the item. JinKetsu and ShiCyoukakuShien below use the same
                ' encoding.
                .Item("TeiCyou") = IIf(CheckTeiChou.Checked, 2, 1)
            Else
                .Item("TeiCyou") = 0
            End If

            '人員欠如
            findTxt = "22,23,24,31,32,33,34,41,42,43,44,45,46"
            If InStr(1, findTxt, SelectServiceCD) > 0 Then
                .Item("JinKetsu") = IIf(CheckJinKetu.Checked, 2, 1)
            Else
                .Item("JinKetsu") = 0
            End If

            '栄養士配置
            If .Item("FromDay") >= 20090401 Then
                ' This branch runs when FromDay, stored above as a yyyyMMdd string, is at least
                ' 20090401. With Option Strict Off, the string is compared numerically with the
                ' integer date. Every date check further down depends on FromDay having been
                ' written first.
                findTxt = "24,32,92,94"
            Else
                findTxt = "32,81,83,85,91,92,93,94"
            End If
            If InStr(1, findTxt, SelectServiceCD) > 0 Then
                ' The combo's zero-based index is stored one-based, and 1 is also used when
                ' nothing is selected; 9 marks a service that has no such item. Example: the third
                ' entry (index 2) is stored as 3.
                .Item("Eiyou") = IIf(ComboEiyouHaiti.SelectedIndex < 0, 1, ComboEiyouHaiti.SelectedIndex + 1)
            Else
                .Item("Eiyou") = 9
            End If

            '視覚・聴覚支援
            findTxt = "22,41,42,43,44,45,46,81,85"
            If InStr(1, findTxt, SelectServiceCD) > 0 Then
                .Item("ShiCyoukakuShien") = IIf(CheckSiCyoukaku.Checked, 2, 1)
            Else
                .Item("ShiCyoukakuShien") = 0
            End If

            '補足給付（食費・光熱水費）
            findTxt = "32,81,83,85,91,93"
            If InStr(1, findTxt, SelectServiceCD) > 0 Then
                ' Flag 1 means per-meal amounts for breakfast, lunch and supper, and flag 2 means
                ' anything else. Each amount is kept only when its own radio button is checked and
                ' is zeroed otherwise, so the daily food amount depends on RadioFoodDay rather
                ' than on the flag.
                .Item("Hkf_SyhFlg") = IIf(RadioFoodMeal.Checked, 1, 2)
                .Item("Hkf_Syh_Brf") = IIf(RadioFoodMeal.Checked, GcNumberBreakfast.Value, 0)
                .Item("Hkf_Syh_Lnc") = IIf(RadioFoodMeal.Checked, GcNumberLunch.Value, 0)
                .Item("Hkf_Syh_Spr") = IIf(RadioFoodMeal.Checked, GcNumberSupper.Value, 0)
                .Item("Hkf_Syh_Day") = IIf(RadioFoodDay.Checked, GcNumberFoodDay.Value, 0)
                ' Utility costs follow the same pattern: flag 1 with a daily amount when
                ' RadioLightDay is checked; otherwise flag 2, with a monthly amount only if
                ' RadioLightMonth is checked.
                .Item("Hkf_KnsFlg") = IIf(RadioLightDay.Checked, 1, 2)
                .Item("Hkf_Kns_Day") = IIf(RadioLightDay.Checked, GcNumberLightDay.Value, 0)
                .Item("Hkf_Kns_Month") = IIf(RadioLightMonth.Checked, GcNumberLightMonth.Value, 0)
            Else
                ' Services outside the list get zero for every flag and amount, so no values from
                ' an earlier service selection stay in the row.
                .Item("Hkf_SyhFlg") = 0
                .Item("Hkf_Syh_Brf") = 0
                .Item("Hkf_Syh_Lnc") = 0
                .Item("Hkf_Syh_Spr") = 0
                .Item("Hkf_Syh_Day") = 0
                .Item("Hkf_KnsFlg") = 0
                .Item("Hkf_Kns_Day") = 0
                .Item("Hkf_Kns_Month") = 0
            End If

            '補足給付（家賃）
            findTxt = "31,33"
            If InStr(1, findTxt, SelectServiceCD) > 0 Then
                .Item("Hkf_Rent") = GcNumberYatin.Value
            Else
                .Item("Hkf_Rent") = 0
            End If

            '激変緩和（80%）
            If .Item("FromDay") >= 20090401 Then
                ' An empty list never matches, because InStr on an empty string returns 0. As a
                ' result, Gekihen80 is always 0 for plans starting on or after 2009-04-01.
                findTxt = ""
            Else
                findTxt = "46,81,82,83,84,85,86,91,92,93,94,95"
            End If
            If InStr(1, findTxt, SelectServiceCD) > 0 Then
                .Item("Gekihen80") = GcNumberGekihen80.Value
            Else
                .Item("Gekihen80") = 0
            End If

            ' Gekihen90 is stored only for plans starting before 2013-04-01; from that date the
            ' empty list turns it off.
            If .Item("FromDay") >= 20130401 Then
                findTxt = ""
            Else
                findTxt = "22,31,32,33,34,41,42,43,44,45,46,81,82,83,84,85,86,91,92,93,94,95"
            End If
            If InStr(1, findTxt, SelectServiceCD) > 0 Then
                .Item("Gekihen90") = GcNumberGekihen90.Value
            Else
                .Item("Gekihen90") = 0
            End If

            '施設区分
            If .Item("FromDay") >= 20140401 Then
                ' The set of services with a facility category changes by date: code 33 is added
                ' from 2014-04-01, and code 46 is only in the list before 2009-04-01.
                findTxt = "23,24,33,81,82,86,91,92,94"
            ElseIf .Item("FromDay") >= 20090401 Then
                findTxt = "23,24,81,82,86,91,92,94"
            Else
                findTxt = "23,46,81,82,86,91,92,94"
            End If

            If InStr(1, findTxt, SelectServiceCD) > 0 Then
                Select Case SelectServiceCD
                    Case "23", "24", "33", "46", "81", "82", "91"
                        ' Codes listed here have two facility radio buttons; the others have four.
                        Ns = 2
                    Case Else
                        Ns = 4
                End Select
                For r As Integer = 1 To Ns
                    ' Buttons are looked up by composed name, for example RadioSvc81Sisetu2 for
                    ' code 81 and index 2, searching all nested containers. Each such button must
                    ' exist on the form, because fc(0) is read without checking the result count.
                    fc = Controls.Find("RadioSvc" & SelectServiceCD & "Sisetu" & r, True)
                    If CType(fc(0), RadioButton).Checked Then
                        ' The one-based index of the first checked button is stored as text. If no
                        ' button is checked, the loop ends without writing and SisetuKbn keeps its
                        ' previous value.
                        .Item("SisetuKbn") = CStr(r)
                        Exit For
                    End If
                Next
            Else
                .Item("SisetuKbn") = ""
            End If

            '人員配置区分
            If .Item("FromDay") >= 20090401 Then
                findTxt = "22,31,33,45,46"
            Else
                findTxt = "22,32,33"
            End If

            If InStr(1, findTxt, SelectServiceCD) > 0 Then
                Select Case SelectServiceCD
                    Case "22", "32"
                        ' Button counts per code for the staffing group, whose control names end
                        ' in a two-digit index such as Jinin01.
                        Ns = 10
                    Case "31"
                        Ns = 3
                    Case "33"
                        Ns = 5
                    Case Else
                        Ns = 2
                End Select
                For r As Integer = 1 To Ns
                    fc = Controls.Find("RadioSvc" & SelectServiceCD & "Jinin" & Format(r, "00"), True)
                    If CType(fc(0), RadioButton).Checked Then
                        ' For code 33 the fifth button is stored as "90" instead of "05"; every
                        ' other button stores its two-digit index, so button 3 gives "03".
                        If SelectServiceCD = "33" And r = 5 Then
                            .Item("JininHaitiKbn") = "90"
                            Exit For
                        Else
                            .Item("JininHaitiKbn") = Format(r, "00")
                            Exit For
                        End If
                    End If
                Next
            Else
                ' Services without a staffing group store an empty category.
                .Item("JininHaitiKbn") = ""
            End If

            '定員規模
            findTxt = "22,23,31,32,33,41,42,43,44,45,46,81,83,84,85,86,91,92,93,94"
            If InStr(1, findTxt, SelectServiceCD) > 0 Then
                Select Case SelectServiceCD
                    ' Case "41" To "46" is a string range, so codes 41 through 46 fall between its
                    ' bounds and share the five-band table below with code 22.
                    Case "22", "41" To "46"
                        ' Each case reads its own number of size buttons and turns the checked one
                        ' into TeiinKbn plus an inclusive KiboFrom to KiboTo capacity range, with
                        ' 999 as the open upper bound. Example: code 42 with button 3 checked
                        ' stores "03", 61 and 80. If no button is checked, all three columns keep
                        ' their earlier values.
                        For r As Integer = 1 To 5
                            fc = Controls.Find("RadioSvc" & SelectServiceCD & "Kibo" & Format(r, "00"), True)
                            If CType(fc(0), RadioButton).Checked Then
                                .Item("TeiinKbn") = Format(r, "00")
                                If .Item("TeiinKbn").ToString = "01" Then
                                    ' The first band starts at 21 for plans from 2009-04-01 and at
                                    ' 1 before that; band 05 maps to 1 to 20 whatever the date.
                                    .Item("KiboFrom") = IIf(.Item("FromDay") >= 20090401, 21, 1)
                                    .Item("KiboTo") = 40
                                ElseIf .Item("TeiinKbn").ToString = "02" Then
                                    .Item("KiboFrom") = 41
                                    .Item("KiboTo") = 60
                                ElseIf .Item("TeiinKbn").ToString = "03" Then
                                    .Item("KiboFrom") = 61
                                    .Item("KiboTo") = 80
                                ElseIf .Item("TeiinKbn").ToString = "04" Then
                                    .Item("KiboFrom") = 81
                                    .Item("KiboTo") = 999
                                Else
                                    .Item("KiboFrom") = 1
                                    .Item("KiboTo") = 20
                                End If
                                Exit For
                            End If
                        Next
                    Case "23"
                        For r As Integer = 1 To 3
                            fc = Controls.Find("RadioSvc" & SelectServiceCD & "Kibo" & Format(r, "00"), True)
                            If CType(fc(0), RadioButton).Checked Then
                                .Item("TeiinKbn") = Format(r, "00")
                                If .Item("TeiinKbn").ToString = "01" Then
                                    .Item("KiboFrom") = 1
                                    .Item("KiboTo") = 10
                                ElseIf .Item("TeiinKbn").ToString = "02" Then
                                    .Item("KiboFrom") = 11
                                    .Item("KiboTo") = 20
                                Else
                                    .Item("KiboFrom") = 21
                                    .Item("KiboTo") = 999
                                End If
                                Exit For
                            End If
                        Next
                    Case "31", "33"
                        For r As Integer = 1 To 5
                            fc = Controls.Find("RadioSvc" & SelectServiceCD & "Kibo" & Format(r, "00"), True)
                            If CType(fc(0), RadioButton).Checked Then
                                .Item("TeiinKbn") = Format(r, "00")
                                If .Item("TeiinKbn").ToString = "01" Then
                                    .Item("KiboFrom") = 4
                                    .Item("KiboTo") = 4
                                ElseIf .Item("TeiinKbn").ToString = "02" Then
                                    .Item("KiboFrom") = 5
                                    .Item("KiboTo") = 5
                                ElseIf .Item("TeiinKbn").ToString = "03" Then
                                    ' Band 03 starts at 1 from 2009-04-01 and at 6 before that, so
                                    ' the newer range also covers the sizes of bands 01 and 02.
                                    .Item("KiboFrom") = IIf(.Item("FromDay") >= 20090401, 1, 6)
                                    .Item("KiboTo") = 7
                                ElseIf .Item("TeiinKbn").ToString = "04" Then
                                    .Item("KiboFrom") = 8
                                    .Item("KiboTo") = 20
                                Else
                                    .Item("KiboFrom") = 21
                                    .Item("KiboTo") = 999
                                End If
                                Exit For
                            End If
                        Next
                    Case "32"
                        For r As Integer = 1 To 4
                            fc = Controls.Find("RadioSvc" & SelectServiceCD & "Kibo" & Format(r, "00"), True)
                            If CType(fc(0), RadioButton).Checked Then
                                .Item("TeiinKbn") = Format(r, "00")
                                If .Item("TeiinKbn").ToString = "01" Then
                                    .Item("KiboFrom") = 1
                                    .Item("KiboTo") = 40
                                ElseIf .Item("TeiinKbn").ToString = "02" Then
                                    .Item("KiboFrom") = 41
                                    .Item("KiboTo") = 60
                                ElseIf .Item("TeiinKbn").ToString = "03" Then
                                    .Item("KiboFrom") = 61
                                    .Item("KiboTo") = 80
                                Else
                                    .Item("KiboFrom") = 81
                                    .Item("KiboTo") = 999
                                End If
                                Exit For
                            End If
                        Next
                    Case "81", "85", "93"
                        For r As Integer = 1 To 4
                            fc = Controls.Find("RadioSvc" & SelectServiceCD & "Kibo" & Format(r, "00"), True)
                            If CType(fc(0), RadioButton).Checked Then
                                .Item("TeiinKbn") = Format(r, "00")
                                If .Item("TeiinKbn").ToString = "01" Then
                                    .Item("KiboFrom") = 1
                                    .Item("KiboTo") = 40
                                ElseIf .Item("TeiinKbn").ToString = "02" Then
                                    .Item("KiboFrom") = 41
                                    .Item("KiboTo") = 60
                                ElseIf .Item("TeiinKbn").ToString = "03" Then
                                    .Item("KiboFrom") = 61
                                    .Item("KiboTo") = 90
                                Else
                                    .Item("KiboFrom") = 91
                                    .Item("KiboTo") = 999
                                End If
                                Exit For
                            End If
                        Next
                    Case "83", "91"
                        ' Codes 83 and 91 use six bands, and the last band is open-ended from 91.
                        For r As Integer = 1 To 6
                            fc = Controls.Find("RadioSvc" & SelectServiceCD & "Kibo" & Format(r, "00"), True)
                            If CType(fc(0), RadioButton).Checked Then
                                .Item("TeiinKbn") = Format(r, "00")
                                If .Item("TeiinKbn").ToString = "01" Then
                                    .Item("KiboFrom") = 10
                                    .Item("KiboTo") = 10
                                ElseIf .Item("TeiinKbn").ToString = "02" Then
                                    .Item("KiboFrom") = 11
                                    .Item("KiboTo") = 20
                                ElseIf .Item("TeiinKbn").ToString = "03" Then
                                    .Item("KiboFrom") = 30
                                    .Item("KiboTo") = 40
                                ElseIf .Item("TeiinKbn").ToString = "04" Then
                                    .Item("KiboFrom") = 41
                                    .Item("KiboTo") = 60
                                ElseIf .Item("TeiinKbn").ToString = "05" Then
                                    .Item("KiboFrom") = 61
                                    .Item("KiboTo") = 90
                                Else
                                    .Item("KiboFrom") = 91
                                    .Item("KiboTo") = 999
                                End If
                                Exit For
                            End If
                        Next
                    Case "84"
                        For r As Integer = 1 To 3
                            fc = Controls.Find("RadioSvc" & SelectServiceCD & "Kibo" & Format(r, "00"), True)
                            If CType(fc(0), RadioButton).Checked Then
                                .Item("TeiinKbn") = Format(r, "00")
                                If .Item("TeiinKbn").ToString = "01" Then
                                    .Item("KiboFrom") = 1
                                    .Item("KiboTo") = 4
                                ElseIf .Item("TeiinKbn").ToString = "02" Then
                                    .Item("KiboFrom") = 5
                                    .Item("KiboTo") = 10
                                Else
                                    .Item("KiboFrom") = 11
                                    .Item("KiboTo") = 20
                                End If
                                Exit For
                            End If
                        Next
                    Case "86", "92", "94"
                        For r As Integer = 1 To 4
                            fc = Controls.Find("RadioSvc" & SelectServiceCD & "Kibo" & Format(r, "00"), True)
                            If CType(fc(0), RadioButton).Checked Then
                                .Item("TeiinKbn") = Format(r, "00")
                                If .Item("TeiinKbn").ToString = "01" Then
                                    .Item("KiboFrom") = 20
                                    .Item("KiboTo") = 20
                                ElseIf .Item("TeiinKbn").ToString = "02" Then
                                    .Item("KiboFrom") = 21
                                    .Item("KiboTo") = 40
                                ElseIf .Item("TeiinKbn").ToString = "03" Then
                                    .Item("KiboFrom") = 41
                                    .Item("KiboTo") = 60
                                Else
                                    .Item("KiboFrom") = 61
                                    .Item("KiboTo") = 999
                                End If
                                Exit For
                            End If
                        Next
                End Select
            Else
                ' Services without a size group get no band and the full range 1 to 999.
                .Item("TeiinKbn") = ""
                .Item("KiboFrom") = 1
                .Item("KiboTo") = 999
            End If

            '特定事業所
            If .Item("FromDay") >= 20090401 Then
                findTxt = "11,12,13,15,51"
            Else
                findTxt = ""
            End If
            If InStr(1, findTxt, SelectServiceCD) > 0 Then
                ' Stored as text: the one-based combo position, "1" when nothing is chosen, and
                ' empty when the service or period does not use it. FukusiSenmon below uses the
                ' same encoding.
                .Item("TokuteiJigyo") = IIf(ComboTokuteiJigyo.SelectedIndex < 0, "1", CStr(ComboTokuteiJigyo.SelectedIndex + 1))
            Else
                .Item("TokuteiJigyo") = ""
            End If

            '福祉専門職員配置等加算
            If .Item("FromDay") >= 20090401 Then
                findTxt = "22,23,31,33,34,41,42,43,44,45,46"
            Else
                findTxt = ""
            End If
            If InStr(1, findTxt, SelectServiceCD) > 0 Then
                .Item("FukusiSenmon") = IIf(ComboFukusiSenmon.SelectedIndex < 0, "1", CStr(ComboFukusiSenmon.SelectedIndex + 1))
            Else
                .Item("FukusiSenmon") = ""
            End If

            '夜間支援体制
            If .Item("FromDay") >= 20090401 Then
                findTxt = "31,33"
            Else
                findTxt = "31"
            End If
            If InStr(1, findTxt, SelectServiceCD) > 0 Then
                ' The night support count is stored for code 31 in every period, and also for code
                ' 33 from 2009-04-01.
                .Item("YakanSienRiyo") = GcNumberYakanSien.Value
            Else
                .Item("YakanSienRiyo") = 0
            End If


            'サービス利用定員
            findTxt = "22,32,45,46"
            If InStr(1, findTxt, SelectServiceCD) > 0 Then
                ' Order matters here: this block reads TeiinKbn, which the size block above has
                ' just set.
                If .Item("FromDay") >= 20090401 Then
                    .Item("SvcRiyoTeiin") = GcNumberSvcRiyoTeiin.Value
                Else
                    ' Before 2009-04-01 the row gets 0, and the capacity is shown on screen
                    ' instead. The numeric box is filled from the selected size button's caption,
                    ' so this path changes the form but not the row.
                    .Item("SvcRiyoTeiin") = 0
                    '定員規模区分
                    wdate = IIf(.Item("TeiinKbn").ToString = "", "01", .Item("TeiinKbn").ToString)
                    ' When no band was stored, button 01 is used to read the caption.
                    fc = Controls.Find("RadioSvc" & SelectServiceCD & "Kibo" & wdate, True)
                    ' The caption's first two characters are trimmed, and 21 is used if nothing
                    ' remains. CInt needs the result to be numeric. Example: a caption beginning
                    ' "40" puts 40 in the box.
                    wdate = Mid(fc(0).Text, 1, 2) : wdate = Trim(wdate)
                    If wdate = "" Then wdate = "21"
                    GcNumberSvcRiyoTeiin.Value = CInt(wdate)
                End If
            Else
                .Item("SvcRiyoTeiin") = 0
            End If

            '短期入所区分・本体施設サービス種類コード(H21.4～)
            If .Item("FromDay") >= 20090401 Then
                findTxt = "22,24,41,42,43,44,45,46"
            Else
                findTxt = ""
            End If
            If InStr(1, findTxt, SelectServiceCD) > 0 Then
                ' Code 24 records its own short-stay category; the other listed codes store
                ' category 0 and only mark the host facility.
                If SelectServiceCD = "24" Then
                    If RadioSvc24TankiKbn1.Checked = True Then
                        ' Category 2 has no host service. Category 1 finds the host service code
                        ' by matching the combo text against SvcSyuruiMei in dsHontaiSisetu.
                        .Item("TankiKbn") = 2
                        .Item("TankiHontaiSvc") = ""
                    Else
                        .Item("TankiKbn") = 1
                        For r As Integer = 0 To dsHontaiSisetu.Tables(0).Rows.Count - 1
                            If ComboSvc24HontaiSisetu.Text = dsHontaiSisetu.Tables(0).Rows(r).Item("SvcSyuruiMei").ToString Then
                                ' The first matching name wins; if no name matches, TankiHontaiSvc
                                ' keeps whatever the row held before.
                                .Item("TankiHontaiSvc") = dsHontaiSisetu.Tables(0).Rows(r).Item("SvcSyuruiCD").ToString
                                Exit For
                            End If
                        Next
                    End If
                Else
                    '併設本体施設が障害者支援施設の場合は"32"
                    .Item("TankiKbn") = 0
                    .Item("TankiHontaiSvc") = IIf(CheckSyougaiSisetu.Checked, "32", "")
                End If
            Else
                .Item("TankiKbn") = 0
                .Item("TankiHontaiSvc") = ""
            End If

            '移行支援加算
            If .Item("FromDay") >= 20120401 Then
                findTxt = ""
            ' IkouAntei is stored only for plans starting from 2009-10-01 up to, but not
            ' including, 2012-04-01. The periods before and after use an empty list that never
            ' matches.
            ElseIf .Item("FromDay") >= 20091001 Then
                findTxt = "22,31,32,33,34,41,42,43,44,45,46"
            Else
                findTxt = ""
            End If
            If InStr(1, findTxt, SelectServiceCD) > 0 Then
                .Item("IkouAntei") = GcNumberIkouAntei.Value
            Else
                .Item("IkouAntei") = 0
            End If

            '処遇改善
            If .Item("FromDay") >= 20120401 Then
                ' From 2012-04-01 the list is shorter than in the 2009-10-01 period, so codes such
                ' as 23 or 81 get 0 for newer plans.
                findTxt = "11,12,13,15,22,24,31,32,33,41,43,46"
            ElseIf .Item("FromDay") >= 20091001 Then
                findTxt = "11,12,13,15,22,23,24,31,32,33,34,41,42,43,44,45,46,81,82,83,84,85,86,91,92,93,94,95"
            Else
                findTxt = ""
            End If
            If InStr(1, findTxt, SelectServiceCD) > 0 Then
                ' The combo position is stored one-based as a number, 1 when nothing is selected
                ' and 0 when the item does not apply.
                .Item("SyoguKaizen") = IIf(ComboSyoguuKaizen.SelectedIndex < 0, 1, ComboSyoguuKaizen.SelectedIndex + 1)
            Else
                .Item("SyoguKaizen") = 0
            End If
            If .Item("FromDay") >= 20120401 Then
                findTxt = ""
            ' SyoguGensan is taken from the up-down control only for plans from 2010-10-01 up to
            ' before 2012-04-01; every other period stores 0.
            ElseIf .Item("FromDay") >= 20101001 Then
                'H22.10～
                findTxt = "11,12,13,15,22,23,24,31,32,33,34,41,42,43,44,45,46,81,82,83,84,85,86,91,92,93,94,95"
            Else
                findTxt = ""
            End If
            If InStr(1, findTxt, SelectServiceCD) > 0 Then
                .Item("SyoguGensan") = NumUDSyoguGensan.Value
            Else
                .Item("SyoguGensan") = 0
            End If

        End With
        ' True tells the caller that the row now holds the form's values. The row is changed in
        ' memory only; this method does not save it anywhere.
        Return True

    End Function


End Class
