' Recalculates and shows the figures on the service entry form, reading from and writing back to
' its grids, labels and label Tag values. CalcJikanSu works out the visit length from the start
' and end times and then calls CalcTanisu, which rebuilds the unit count from GetServiceCD results
' plus the checked rows of the service list. CalcMonthGoukei turns the entry grid's unit columns
' into amounts using the unit price label, splits the total into user share and claim, and adds
' the specific-cost grid. CalcKieyakuRyo queries the volume delivered under the selected contract
' and stores provided, remaining and excess amounts in Tags before formatting them as counts or
' times. ListSelectClear resets these inputs, SelectServiceList keeps a row's code and units in
' step with its chosen name, and CalcHiyouSum totals checked cost rows with a ceiling.
Partial Public Class FormServiceInput
    Inherits System.Windows.Forms.Form

    '訪問年月関連

    '各種フラグ

    '契約情報テーブル

    '月間額に対する加算単位数


    '=========================================================
    '機能      :サービス利用者の月間詳細表示処理
    '
    '返り値    :なし
    '
    '機能説明  :請求額の各項目の金額を計算して表示する
    '　　　　　：オーバーフローのチェック機能も有り
    '
    '備考      :
    '=========================================================
    Private Sub CalcMonthGoukei()
        Dim ComClass As New DordaVo.ClassComProc

        Dim ix As Integer
        Dim wkTani As Integer = 0
        Dim wkKasan As Integer = 0
        Dim wkSum As Integer
        Dim wkJougen As Integer
        Dim wkIchibu As Integer

        '単位数の合計を再計算(加算を除く)
        Try
            With FGridEntryService
                For ix = .Rows.Fixed To .Rows.Count - 1
                    ' Column 11 holds each row's service units and column 12 its add-on units; any
                    ' cell that cannot be added as an Integer, or a sum past Integer range, throws
                    ' into the Catch below.
                    wkTani += .Item(ix, 11)
                    wkKasan += .Item(ix, 12)
                Next
            End With
            ' The Tag must convert with CInt; any exception here, not only an overflow, also ends
            ' in the overflow message.
            wkKasan += CInt(CheckJougenKanri.Tag)      '区分限度額管理対象の場合
            wkKasan += MonthKasanTani                  '月間額に対する消費増税分

            'サービス単位数計
            LabelServiceSum.Text = Format(Fix(CDec(wkTani) * CDec(LabelTanka.Text)), "#,##0")

            'サービス加算計
            LabelKasanSum.Text = Format(Fix(CDec(wkKasan) * CDec(LabelTanka.Text)), "#,##0")

            '給付管理票合計(サービス+加算)
            wkSum = CInt(LabelServiceSum.Text) + CInt(LabelKasanSum.Text)
            ' The total is rebuilt by parsing the two formatted labels back with CInt, which
            ' accepts the thousands separators, e.g. 13,376 + 542 = 13,918.
            LabelKyufuSum.Text = Format(wkSum, "#,##0")

        Catch ex As Exception
            ' Exiting here leaves the user share, claim, specific-cost and grand-total labels with
            ' whatever they showed before.
            MsgBox("オーバーフローが発生しました。" & vbCrLf & vbCrLf _
                    & "サービス単位数を確認してください。", _
                    MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End Try

        ' LabelJougenGaku supplies the cap that the computed user share is paired with in MinValue
        ' below.
        wkJougen = CInt(LabelJougenGaku.Text)
        ' strCurMonth is compared as a yyyyMM number. For a total of 13,918, the earlier rule
        ' gives 13918 - Fix(12526.2) = 1,392 (the share rounded up), while the later rule gives
        ' Fix(1391.8) = 1,391 (rounded down).
        If CInt(strCurMonth) < 201204 Then
            ''H21.4～180単位まで1割、H24.4～30単位まで1割、それ以降は全額自己負担
            wkIchibu = CInt(LabelKyufuSum.Text) - Fix(CInt(LabelKyufuSum.Text) * 0.9)   '小数点以下切捨て
        Else
            '法律改正 2012.04.01
            wkIchibu = Fix(CInt(LabelKyufuSum.Text) * 0.1)   '小数点以下切捨て
        End If

        '利用者負担計（一部負担額）
        LabelRiyoFutanSum.Text = Format(ComClass.MinValue(wkIchibu, wkJougen), "#,##0")

        '給付管理請求額(合計-利用者負担計)
        wkSum = CInt(LabelKyufuSum.Text) - CInt(LabelRiyoFutanSum.Text)
        ' The claim is what remains after the user share, e.g. 13,918 - 1,391 = 12,527.
        LabelKyufuSeikyuSum.Text = Format(wkSum, "#,##0")

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '特定費用明細表
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '特定費用の計算
        wkSum = 0
        ' Column 7 of FGridEntryHiyo holds each cost row's amount; on failure the message is shown
        ' but, unlike above, the method carries on with the old LabelHiyoSum text.
        Try
            With FGridEntryHiyo
                For ix = .Rows.Fixed To .Rows.Count - 1
                    wkSum += .Item(ix, 7)
                Next
            End With
            LabelHiyoSum.Text = Format(wkSum, "#,##0")
        Catch ex As Exception
            MsgBox("オーバーフローが発生しました。" & vbCrLf & vbCrLf _
                    & "特定費用が多すぎます。不要なものを削除してください。", _
                    MsgBoxStyle.Exclamation, "ゆう！ケア")
        End Try

        '総合計
        wkSum = CInt(LabelRiyoFutanSum.Text) + CInt(LabelHiyoSum.Text)
        ' The grand total adds the user share to the specific costs; the insurance claim is not
        ' part of it.
        LabelRiyoSeikyuSum.Text = Format(wkSum, "#,##0")

        ComClass = Nothing

    End Sub

    '=========================================================
    '機能      :サービス利用者の単位数の再計算処理
    '
    '返り値    :なし
    '
    '機能説明  :層１単位数で請求している利用者の特殊処理です。
    '　　　　　：サービスの単位数の再設定と契約情報の再設定
    '　　　　　：（去年分までは、特殊処理）
    '
    '備考      :
    '=========================================================
    Private Sub CalcTanisu()
        ' Nothing is recalculated outside edit mode, so LabelTanisu keeps its current value.
        If EditMode = EditType.modeOff Then Exit Sub

        Dim wkSCD As String
        Dim ix As Integer
        Dim pStruct() As ModuleMakeService.SvcTimeStruct        'サービス時間情報
        Dim pStruct2() As ModuleMakeService.ServiceCDStruct     'サービスコード情報
        Dim pStruct3 As ModuleMakeService.ZoneTimeStruct        'ゾーン時間情報
        Dim wkKeiyakuCD As String
        Dim wkHelper As Integer
        Dim wkNinMe As Integer
        Dim wkTanisu As Integer
        Dim jx As Integer

        '訪問時間が両方入力されていたら、再計算
        If GcDateTimeFrom.Value.ToString = "" _
            Or GcDateTimeTo.Value.ToString = "" Then Exit Sub

        '画面情報を退避(契約CD・ヘルパー区分・人目)
        ReDim pStruct(0)
        ' The visit times go into a single-element array because GetServiceCD takes an array of
        ' time slots.
        pStruct(0).TimeFrom = CDate(GcDateTimeFrom.Value)
        pStruct(0).TimeTo = CDate(GcDateTimeTo.Value)
        ' The contract code is kept in the combo's Tag, not its Text.
        wkKeiyakuCD = ComboKeiyaku.Tag
        wkHelper = CInt(ComboHelperTypeCD.Text)
        ' SelectedIndex is -1 when no position is chosen.
        wkNinMe = ComboNinMe.SelectedIndex      '人目
        ' Without a contract code the method leaves LabelTanisu as it was.
        If wkKeiyakuCD = "" Then Exit Sub

        'サービスコードの取得
        'π1/14一部側の単位計算をするよう変更(一部負担額の振り分けが側に影響されなくした)
        ReDim pStruct2(0)
        ' The third argument is False for the planned times; pStruct2 is read afterwards for
        ' Tanisu and Kaisu, and a False result leaves the label unchanged.
        If GetServiceCD(pStruct, _
                        wkKeiyakuCD, _
                        False, _
                        wkHelper, _
                        wkNinMe, _
                        pStruct2, _
                        pStruct3) = False Then
            Exit Sub
        End If

        '異動がある場合は、異動後で再計算
        If CheckIdou.Checked = True Then
            ' Both change dates are required; if either is empty, the result from the planned
            ' times stays in pStruct2.
            If GcDateIdouFrom.Value.ToString <> "" _
                    And GcDateIdouTo.Value.ToString <> "" Then

                ' The changed times replace the planned ones, and the second call with True
                ' refills pStruct2 from them.
                pStruct(0).TimeFrom = CDate(GcDateIdouFrom.Value)
                pStruct(0).TimeTo = CDate(GcDateIdouTo.Value)

                'サービス内容を取得(単位数の再設定)
                If GetServiceCD(pStruct, _
                                wkKeiyakuCD, _
                                True, _
                                wkHelper, _
                                wkNinMe, _
                                pStruct2, _
                                pStruct3) = False Then

                    ' A failed second lookup also exits without touching LabelTanisu, even though
                    ' the first lookup succeeded.
                    Exit Sub
                End If
            End If
        End If


        '異動後計画が複数回のサービスの単位数計算
        wkTanisu = 0

        '単位数を再計算
        For ix = 0 To pStruct2.Length - 1
            ' Each entry contributes its units times its count, e.g. entries of 250×1 and 100×2
            ' give 450.
            wkTanisu += pStruct2(ix).Tanisu * pStruct2(ix).Kaisu
        Next

        'サービス実績
        For jx = 1 To FGridServiceList.Rows.Count - 1
            ' Row 0 is the header, column 0 holds the check box and UserData holds the row's
            ' service code.
            If FGridServiceList.Item(jx, 0) = True Then
                ' Checked rows whose code is one of the three listed below are not added; every
                ' other checked row adds its column 4 units to the total.
                wkSCD = FGridServiceList.Rows(jx).UserData

                ''サービスレコードのサービスコードが初回加算、日常生活継続、初期加算ではない場合
                If wkSCD <> "B001" AndAlso _
                    wkSCD <> "A039" AndAlso _
                    wkSCD <> "B014" Then

                    'サービス選択の単位を加算
                    wkTanisu += FGridServiceList.Item(jx, 4)
                End If
            End If
        Next


        '算定単位数を合計単位数の表示欄にセット
        LabelTanisu.Text = Format(wkTanisu, "#,##0")

    End Sub

    '=========================================================
    '機能      :サービス利用者の介護保険契約情報の再設定処理
    '
    '返り値    :なし
    '
    '機能説明  :契約情報を取得して画面にセットする
    '
    '備考      :
    '=========================================================
    Private Sub CalcKieyakuRyo()
        Dim wkRow As DataRow
        Dim strTaniCD As String
        Dim wkSQL As String
        Dim dteFrom As String
        Dim dteTo As String
        Dim SvcCntAll As Object
        Dim intSvcCntAll As Decimal
        ' LabelKeiyakuRyou.Tag must already hold a number here, because it is converted with CDec
        ' before anything else runs.
        Dim intKeiyakuRyou As Decimal = CDec(LabelKeiyakuRyou.Tag)
        Dim ComClass As DordaVo.ClassComProc

        '契約CDに該当する行を選択
        wkRow = dsKeiyaku.Tables(0).Rows(ComboKeiyaku.SelectedIndex)

        'Sql作成用に契約期間を作成
        ComClass = New DordaVo.ClassComProc
        ' dteFrom and dteTo come from MaxValue and MinValue applied to the month bounds and the
        ' contract's FromDay and ToDay, as yyyyMMdd text. They are placed into the SQL without
        ' quotes.
        dteFrom = ComClass.MaxValue(Me.dteMonth1st.ToString("yyyyMMdd"), wkRow("FromDay"))
        dteTo = ComClass.MinValue(Me.dteMonthEnd.ToString("yyyyMMdd"), wkRow("ToDay"))
        ComClass = Nothing
        wkRow = Nothing

        wkSQL = "SELECT "

        'サービス種類が訪問介護で、契約CDが日常生活支援の場合、件数をカウントする
        If SelSvcSyuruiCD = "11" And _
            ComboKeiyaku.Tag = "5" Then

            ' One branch counts visit records, while the other totals JisshiJikan times Suuryou,
            ' so the Tags below hold either a count or a time amount.
            wkSQL = wkSQL & "Count(*) AS SvcCnt"

        Else
            wkSQL = wkSQL & "Sum(JisshiJikan * Suuryou) AS JisshiJikanSum"

        End If

        wkSQL = wkSQL & " FROM T032_KoSvc"
        wkSQL = wkSQL & " WHERE RecordKbn = 0"                          '開設レコード以外を対象
        wkSQL = wkSQL & " AND ShikyuuKanriID = " & strCurShikyuID       '支給管理ID
        wkSQL = wkSQL & " AND JgySvcKanriID = " & strSelJgSvcID         '事業所サービス提供管理ID
        ' The contract code is the only value quoted as a string, with embedded quotes doubled.
        wkSQL = wkSQL & " AND SvcNx1ACD = '" & Replace(CStr(ComboKeiyaku.Tag), "'", "''") & "'"   '選択した契約コード
        wkSQL = wkSQL & " AND SvcDay >= " & dteFrom                     '契約期間内
        wkSQL = wkSQL & " AND SvcDay <= " & dteTo                       '契約期間内

        '日常生活支援の回数を取得
        SvcCntAll = New Object
        ' If the query fails, the method exits and the volume Tags and labels keep their previous
        ' values.
        If ComDB.GetScalar(wkSQL, SvcCntAll, True) = False Then Exit Sub

        intSvcCntAll = 0
        ' A Sum over no rows returns NULL, which is treated as 0 here; Count always returns a
        ' number.
        If Not SvcCntAll Is Nothing AndAlso Not IsDBNull(SvcCntAll) Then
            intSvcCntAll = CDec(SvcCntAll)
        End If

        LabelTeikyoRyou.Tag = intSvcCntAll      '提供量

        ' With a contract of 10 and 12 provided, the remainder is 0 and the excess is 2, shown in
        ' red. With 7 provided, the remainder is 3 and the excess is 0, shown in black.
        If intSvcCntAll > intKeiyakuRyou Then
            LabelKeiyakuZan.Tag = 0             '契約残
            LabelKeiyakuOver.Tag = intSvcCntAll - intKeiyakuRyou    '契約超過
            LabelKeiyakuOver.ForeColor = Color.Red
        Else
            LabelKeiyakuZan.Tag = intKeiyakuRyou - intSvcCntAll     '契約残
            LabelKeiyakuOver.Tag = 0                                '契約超過
            LabelKeiyakuOver.ForeColor = Color.Black
        End If


        'サービス種類が訪問介護で、契約CDが日常生活支援の場合、単位を回に設定
        If SelSvcSyuruiCD = "11" And _
            ComboKeiyaku.Tag = "5" Then

            ' In count mode the Tags are shown as they are; otherwise each Tag is converted with
            ' NumTimeToString.
            strTaniCD = "回"
            LabelKeiyakuRyou.Text = LabelKeiyakuRyou.Tag                    '契約量
            LabelTeikyoRyou.Text = LabelTeikyoRyou.Tag                      '提供量
            LabelKeiyakuZan.Text = LabelKeiyakuZan.Tag                      '契約残
            LabelKeiyakuOver.Text = LabelKeiyakuOver.Tag                    '契約超過
        Else
            strTaniCD = "時間"
            LabelKeiyakuRyou.Text = NumTimeToString(CDec(LabelKeiyakuRyou.Tag), False)      '契約量
            LabelTeikyoRyou.Text = NumTimeToString(CDec(LabelTeikyoRyou.Tag), False)        '提供量
            LabelKeiyakuZan.Text = NumTimeToString(CDec(LabelKeiyakuZan.Tag), False)        '契約残
            LabelKeiyakuOver.Text = NumTimeToString(CDec(LabelKeiyakuOver.Tag), False)      '契約超過
        End If

        ' All four unit captions show the same unit as the values above.
        LabelShikyuTani1.Text = strTaniCD
        LabelShikyuTani2.Text = strTaniCD
        LabelShikyuTani3.Text = strTaniCD
        LabelShikyuTani4.Text = strTaniCD

    End Sub


    '=========================================================
    '機能      :サービス利用者のサービス時間から実時間再計算処理
    '
    '返り値    :なし
    '
    '機能説明  :サービス時間から実時間を再計算する
    '　　　　　：（４時間以上を４時間に変換）
    '　　　　　：（５分間隔以外は、５分単位に繰り上げ）
    '
    '備考      :
    '=========================================================
    Private Sub CalcJikanSu()
        Dim intMinutes As Integer

        ' If either time is missing, the length display is cleared, and CalcTanisu is not called.
        If GcDateTimeFrom.Value.ToString = "" _
                    Or GcDateTimeTo.Value.ToString = "" Then

            LabelJikanSu.Text = ""
            Exit Sub
        End If

        '開始時刻・終了時刻が同じか、終了時刻のほうが前だったら諦める
        If GcDateTimeFrom.Value >= GcDateTimeTo.Value Then
            LabelJikanSu.Text = ""
            Exit Sub
        End If

        With GcDateTimeFrom
            '通院等乗降介助の場合、終了時刻が０時台だったら、諦める
            If SelSvcSyuruiCD = "12" AndAlso Hour(GcDateTimeTo.Value) < 1 Then
                LabelJikanSu.Text = ""
                LabelTanisu.Text = "0"
                Exit Sub

                '介護保険の場合、終了時刻が0:15未満なら諦める
            ElseIf SelSvcSyuruiCD = "33" AndAlso CDate(GcDateTimeTo.Value) < "0:15" Then
                LabelJikanSu.Text = ""
                LabelTanisu.Text = "0"
                Exit Sub

            End If
        End With

        ' One day (1440 minutes) is added to any difference that is not positive.
        intMinutes = DateDiff(DateInterval.Minute, CDate(GcDateTimeFrom.Value), CDate(GcDateTimeTo.Value))
        If intMinutes <= 0 Then     '終了時刻が開始時刻より前だったら
            intMinutes = intMinutes + 1440  '１日＝1440分
        End If


        If GcNumberFukusu.Value.ToString <> "" Then
            ' Assigning the division back to an Integer rounds half to even, e.g. 90 / 2 = 45, 95
            ' / 2 = 47.5 becomes 48, and 25 / 2 = 12.5 becomes 12.
            intMinutes = intMinutes / GcNumberFukusu.Value
        End If

        ' The minutes are shown as hh:mm, e.g. 135 minutes shows as "02:15".
        LabelJikanSu.Text = Format(intMinutes \ 60, "00") & ":" & Format(intMinutes Mod 60, "00")

        'サービス単位の再計算
        CalcTanisu()


    End Sub

    '=========================================================
    '機能      :サービス利用者の月間サービス詳細表示処理
    '
    '返り値    :なし
    '
    '機能説明  :サービス提供点検(FormDetail)を呼び出す。
    '
    '備考      :
    '=========================================================
    Private Sub ShowDetailService()
        Dim dlgDetail As FormDetail
        Dim pRow As Integer
        Dim pOyaSvcID As Integer

        With FGridEntryService
            ' Exactly one selected row is required, since the dialog works on a single parent
            ' service.
            If .Rows.Selected.Count = 0 Then
                MsgBox("詳細表示する行を選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                Exit Sub

            ElseIf .Rows.Selected.Count > 1 Then
                MsgBox("複数の行が選択されています。" & vbCrLf _
                        & "詳細表示は１行ずつ行ってください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                Exit Sub
            End If

            pRow = .Rows.Selected(0).Index
            ' The row's UserData must convert to an Integer, which is passed on as OyaSvcID.
            pOyaSvcID = CInt(.Rows(pRow).UserData)
        End With


        'サービス提供点検を表示
        dlgDetail = New FormDetail()

        With dlgDetail
            .OyaSvcID = pOyaSvcID
            ' The unit price label is parsed as Decimal so the dialog can work out amounts with
            ' the same price.
            .TaniTanka = CDec(LabelTanka.Text)
            ' The dialog is positioned relative to ButtonBikou rather than the screen.
            .Top = ButtonBikou.Top - 280
            .Left = ButtonBikou.Left - 370
        End With

        ' The dialog is modal and is disposed once it closes; nothing is read back from it.
        dlgDetail.ShowDialog()
        dlgDetail.Dispose()

    End Sub

    '=========================================================
    '機能      :サービス利用者の月間詳細のリストクリア処理
    '
    '返り値    :なし
    '
    '機能説明  :サービス詳細のリスト使用値をクリアする
    '　　　　　：パラメータでサービスと費用を切り替える
    '
    '備考      :
    '=========================================================
    Private Sub ListSelectClear(Optional ByVal mode As DataType = DataType.SvcAndHiyo)
        Dim pRange As C1.Win.C1FlexGrid.CellRange

        ' Any mode other than HiyoOnly clears the service part, and any mode other than SvcOnly
        ' clears the cost part; the default, SvcAndHiyo, clears both.
        If mode <> DataType.HiyoOnly Then
            '---契約情報
            ComboKeiyaku.SelectedIndex = -1
            ' After this, CalcKieyakuRyo needs LabelKeiyakuRyou.Tag set to a number again, because
            ' it converts that Tag with CDec.
            ComboKeiyaku.Tag = ""
            LabelKeiyakuKikan.Text = ""
            LabelKeiyakuRyou.Text = ""
            LabelKeiyakuRyou.Tag = ""
            LabelTeikyoRyou.Text = ""
            LabelTeikyoRyou.Tag = ""
            LabelKeiyakuZan.Text = ""
            LabelKeiyakuZan.Tag = ""
            LabelKeiyakuOver.Text = ""
            LabelKeiyakuOver.Tag = ""

            '---提供情報
            ComboNinMe.SelectedIndex = -1
            LabelNinMe.Text = "人目"
            ComboHelperType.SelectedIndex = -1
            ComboHelperMei.SelectedIndex = -1
            GcNumberFukusu.Value = Nothing 'π1/08
            LabelTanisu.Text = ""
            GcDateTimeFrom.Value = Nothing
            GcDateTimeTo.Value = Nothing
            LabelJikanSu.Text = ""

            CheckIdou.Checked = False
            GcDateIdouFrom.Value = Nothing
            GcDateIdouTo.Value = Nothing
            LabelIdouJikanSu.Text = ""

            '---訪問サービスリスト
            With FGridServiceList
                'チェック・++チェックOFF
                If .Rows.Count > 1 Then
                    ' The range covers column 0 from row 1 to the last row, so every check box is
                    ' cleared at once; the row-count guard keeps the range from being built when
                    ' only the header row exists.
                    pRange = .GetCellRange(1, 0, .Rows.Count - 1, 0)
                    pRange.Data = False
                End If
            End With
        End If

        If mode <> DataType.SvcOnly Then
            '---特定費用(日数)
            With FGridHiyoDayList
                'チェック・++チェックOFF
                If .Rows.Count > 1 Then
                    pRange = .GetCellRange(1, 0, .Rows.Count - 1, 0)
                    pRange.Data = False
                End If
            End With
            ' The cost sums are reset to "0" rather than to empty text.
            LabelHiyoDaySum.Text = "0"

            '---特定費用(月額)
            With FGridHiyoMonthList
                'チェック・++チェックOFF
                If .Rows.Count > 1 Then
                    pRange = .GetCellRange(1, 0, .Rows.Count - 1, 0)
                    pRange.Data = False
                End If
            End With
            LabelHiyoMonthSum.Text = "0"

        End If

    End Sub

    '=========================================================
    '機能      :サービス利用者の短時間サービス結合処理
    '
    '返り値    :なし
    '
    '機能説明  :訪問サービス実績一覧のサービス名が変更さ
    '　　　　　：れた場合、一覧に合わせて他の項目も再設定する
    '
    '備考      :複合サービスとは異なります。
    '　　　　　：司法書士→相談援助→身体と続く短いサービス
    '　　　　　：分も１つのサービスとして扱います。
    '　　　　　：引数省略時はサービスコンボのインデックス値を検索します。
    '=========================================================
    Private Sub SelectServiceList(ByVal Row As Integer, _
                                  Optional ByVal SelectIndex As Integer = -1)

        Dim pListSvcName As String()
        Dim pListSvcCode As String()

        With FGridServiceList
            If SelectIndex = -1 Then
                'サービス種類コンボの選択値に該当するインデックスを探す
                pListSvcName = .Styles("ComboSvcMei" & Row).ComboList.Split("|"c)
                ' Each row has its own styles, named by suffix with the row number, holding
                ' parallel "|"-separated lists; the position of the current name in column 3 picks
                ' the same position in the code and unit lists.
                SelectIndex = Array.IndexOf(CType(pListSvcName, Array), .Item(Row, 3))
            End If

            'インデックス値からサービスコード、単位数を取得
            pListSvcCode = .Styles("ComboSvcCD" & Row).ComboList.Split("|"c)
            ' For example, if the name is the third item in its list, index 2 writes the third
            ' code to column 1 and the third unit value to column 4.
            .Item(Row, 1) = pListSvcCode(SelectIndex)

            pListSvcCode = .Styles("ComboTanisu" & Row).ComboList.Split("|"c)
            .Item(Row, 4) = pListSvcCode(SelectIndex)

        End With


    End Sub

    '=========================================================
    '機能      :サービス利用者の特定費用合計処理
    '
    '返り値    :なし
    '
    '機能説明  :特定費用リストのチェックされた行の合計を計算し
    '　　　　　：関数の戻り値で返す
    '
    '備考      :
    '=========================================================
    Private Function CalcHiyouSum(ByVal fg As C1.Win.C1FlexGrid.C1FlexGrid) As Integer
        Dim wkValue As Integer = 0
        Dim ix As Integer

        Try
            With fg
                ' Only rows whose column 0 is checked are summed, from row 1 because row 0 is the
                ' header; column 10 holds each row's amount.
                For ix = 1 To .Rows.Count - 1
                    If .Item(ix, 0) = True Then
                        wkValue += .Item(ix, 10)
                    End If
                Next
            End With
        Catch ex As Exception
            MsgBox("オーバーフローが発生しました。" & vbCrLf & vbCrLf _
                    & "特定費用の単価・数量を確認してください。", _
                    MsgBoxStyle.Exclamation, "ゆう！ケア")
            ' On any exception the ceiling value is returned, so callers see 999999999 instead of
            ' a partial sum.
            Return 999999999        'π1/08
        End Try

        ' A valid sum above the ceiling is also clamped, so the result never exceeds 999999999.
        Return IIf(wkValue > 999999999, 999999999, wkValue)     'π1/08

    End Function

End Class
