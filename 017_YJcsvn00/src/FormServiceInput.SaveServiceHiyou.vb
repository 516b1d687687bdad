' Writes the service-input form's entries to the database. SaveService inserts or updates one
' T131_CksOyaSvc row for each date selected in GcCalendarService. SaveHiyou replaces the checked
' cost rows in T133_CksKoHiyou, either per selected day or once for the month, and hands each
' insert to SaveHiyoMeisaiData. In new mode both save methods take a starting parent ID by value
' and add one per selected date, so with the same starting value a day's service and cost rows get
' matching IDs, unless only costs are shown. All SQL is built as text with single quotes doubled
' in text values, runs through ComDB, and stops with False at the first failed statement.
#Region "Option & Import"

Imports YJcsvn00.ModuleYJcsvn00

#End Region

Partial Public Class FormServiceInput
    Inherits System.Windows.Forms.Form

#Region "Enum"

    ''' <summary>
    ''' Only modeNew is tested below; SaveService treats any other value as an update of an existing
    ''' row.
    ''' </summary>
    Private Enum EditType
        modeOff
        modeNew
        modeEdit
    End Enum
    Private Enum EditResultType
        None
        Update
        Delete
        AllDelete
    End Enum
    ''' <summary>
    ''' SaveHiyou uses SvcAndHiyo to force daily costs, and HiyoOnly to store daily costs under
    ''' parent ID -1.
    ''' </summary>
    Private Enum DataType
        SvcAndHiyo  '得られるデーターは、サービス情報、費用情報
        SvcOnly     '得られるデーターは、サービス情報のみ
        HiyoOnly    '得られるデーターは、費用情報のみ
    End Enum

#End Region

#Region "Variable"

    '一覧を取得する場合のWhere句
    '状態変数
    '表示モード

#End Region

#Region "Private Method(FormServiceInput)"

    ''' <summary>
    ''' Returns True once every selected date is written; rows written in earlier iterations are not
    ''' undone here when a later statement fails. OyaID is ByVal, so its increments stay local.
    ''' </summary>
    Private Function SaveService(ByVal OyaID As Integer) As Boolean

        Dim i As Integer
        Dim strSQL1 As String, strSQL2 As String
        Dim intHskKyfRitsu As Integer, intRiyouFutanGaku As Integer


        intHskKyfRitsu = 0
        intRiyouFutanGaku = 0

        ' Tag 1 means the burden is a benefit rate, stored in KyufuRitsu with RiyoFtnGaku left 0;
        ' any other Tag stores an amount in RiyoFtnGaku with a rate of 0.
        If LabelFutanTani.Tag = 1 Then
            intHskKyfRitsu = CInt(LabelRiyoFutan.Tag)
        Else
            intRiyouFutanGaku = CInt(LabelRiyoFutan.Tag)
        End If

        '複数件の曜日を選択している場合：複数登録
        For i = 0 To GcCalendarService.Selections.Count - 1

            ' The date goes unquoted into SvcDay as an eight-digit number.
            Dim strDay As String = Format(GcCalendarService.Selections(i), "yyyyMMdd")

            If EditMode = EditType.modeNew Then
                ' New IDs continue from the passed value, e.g. 10 with two selected dates gives
                ' rows 11 and 12.
                OyaID = OyaID + 1
                '新規登録
                strSQL1 = "INSERT INTO T131_CksOyaSvc"
                strSQL1 = strSQL1 & " (CksOyaSvcID"
                strSQL1 = strSQL1 & ", JgyNo, ShikyuuKanriID, [Month]"

                strSQL2 = CStr(OyaID)
                strSQL2 = strSQL2 & ", '" & Replace(SelJigyoCD, "'", "''") & "'"
                strSQL2 = strSQL2 & ", " & strCurShikyuID
                strSQL2 = strSQL2 & ", " & strCurMonth

                '曜日
                strSQL1 = strSQL1 & ", SvcDay"
                strSQL2 = strSQL2 & ", " & strDay
                '時間
                strSQL1 = strSQL1 & ", FromTime, ToTime, JisshiJikan"
                ' Only the time part is kept, wrapped in # as a date/time literal.
                strSQL2 = strSQL2 & ", #" & Format(GcDateTimeFrom.Value, "HH:mm:ss") & "#"
                strSQL2 = strSQL2 & ", #" & Format(GcDateTimeTo.Value, "HH:mm:ss") & "#"
                ' Duration text such as 01:30 is stored as 1.5 hours.
                strSQL2 = strSQL2 & ", " & TimeToNumber(LabelJikanSu.Text)
                'サービス内容
                strSQL1 = strSQL1 & ", SvcSyuruiCD, SvcNxCD, SvcNxMei"
                ' The service code is split after two characters, e.g. 111234 becomes SvcSyuruiCD
                ' 11 and SvcNxCD 1234.
                strSQL2 = strSQL2 & ", '" & Replace(Mid(LabelServiceCD.Text, 1, 2), "'", "''") & "'"
                strSQL2 = strSQL2 & ", '" & Replace(Mid(LabelServiceCD.Text, 3), "'", "''") & "'"
                strSQL2 = strSQL2 & ", '" & Replace(ComboServiceMei.Text, "'", "''") & "'"
                '単位数・負担額
                strSQL1 = strSQL1 & ", Tanisuu"
                ' CInt throws on non-numeric text before any SQL runs for this date.
                strSQL2 = strSQL2 & ", " & CInt(LabelTanisu.Text).ToString
                strSQL1 = strSQL1 & ", FutanKbn, KyufuRitsu, RiyoFtnGaku"
                strSQL2 = strSQL2 & ", " & LabelFutanTani.Tag
                strSQL2 = strSQL2 & ", " & intHskKyfRitsu
                strSQL2 = strSQL2 & ", " & intRiyouFutanGaku
                '入力時刻
                strSQL1 = strSQL1 & ", NyuuryokuTime"
                strSQL2 = strSQL2 & ", NOW"
                strSQL1 = strSQL1 & ") VALUES (" & strSQL2 & ")"

            Else
                '編集状態での登録（修正）

                strSQL1 = "UPDATE T131_CksOyaSvc"
                strSQL1 = strSQL1 & " SET SvcDay = " & strDay

                strSQL1 = strSQL1 & ", FromTime = #" & Format(GcDateTimeFrom.Value, "HH:mm:ss") & "#"
                strSQL1 = strSQL1 & ", ToTime = #" & Format(GcDateTimeTo.Value, "HH:mm:ss") & "#"
                strSQL1 = strSQL1 & ", JisshiJikan = " & TimeToNumber(LabelJikanSu.Text)

                strSQL1 = strSQL1 & ", SvcSyuruiCD = '" & Replace(Mid(LabelServiceCD.Text, 1, 2), "'", "''") & "'"
                strSQL1 = strSQL1 & ", SvcNxCD = '" & Replace(Mid(LabelServiceCD.Text, 3), "'", "''") & "'"
                strSQL1 = strSQL1 & ", SvcNxMei = '" & Replace(ComboServiceMei.Text, "'", "''") & "'"

                strSQL1 = strSQL1 & ", Tanisuu = " & CInt(LabelTanisu.Text).ToString
                strSQL1 = strSQL1 & ", FutanKbn = " & LabelFutanTani.Tag
                strSQL1 = strSQL1 & ", KyufuRitsu = " & intHskKyfRitsu
                strSQL1 = strSQL1 & ", RiyoFtnGaku = " & intRiyouFutanGaku
                strSQL1 = strSQL1 & ", NyuuryokuTime = NOW"

                ' OyaID is not incremented in this branch, so every selected date updates the row
                ' with the same ID.
                strSQL1 = strSQL1 & " WHERE CksOyaSvcID = " & OyaID
            End If

            If ComDB.ExecuteSQL(strSQL1, False) = False Then
                '更新失敗
                Return False
            End If

        Next

        Return True

    End Function

    ''' <summary>
    ''' Collects the checked rows of the day or month cost grid, then for each target deletes the
    ''' saved rows and inserts the checked ones, so leaving everything unchecked clears the saved
    ''' costs for that scope.
    ''' </summary>
    Private Function SaveHiyou(ByVal OyaID As Integer) As Boolean

        Dim Hiyou() As HiyoInfoStruct = New HiyoInfoStruct(0) {}
        Dim HiyoCnt As Integer = 0
        Dim Grid As C1.Win.C1FlexGrid.C1FlexGrid
        Dim intFTani As Integer
        Dim i As Integer, j As Integer

        ' With services and costs shown together, only daily costs are saved; otherwise the cost
        ' tab picks day (0) or month (nonzero).
        If DispMode = DataType.SvcAndHiyo Then
            intFTani = 0
        Else
            intFTani = TabHiyo.SelectedIndex()
        End If

        If intFTani = 0 Then
            Grid = FGridHiyoDayList
        Else
            Grid = FGridHiyoMonthList
        End If

        '登録する費用一覧を取得
        With Grid
            ' Row 0 is the header; column 0 holds the check box and the other read columns fill
            ' the structure fields.
            For i = 1 To .Rows.Count - 1
                If .Item(i, 0) = True Then
                    ' The array starts with one empty element, but only HiyoCnt elements are
                    ' inserted, so an empty selection inserts nothing.
                    ReDim Preserve Hiyou(HiyoCnt)
                    Hiyou(HiyoCnt).Code = CStr(.Item(i, 1))
                    Hiyou(HiyoCnt).Meisyou = CStr(.Item(i, 2))
                    Hiyou(HiyoCnt).ZnTanka = CInt(.Item(i, 3))
                    Hiyou(HiyoCnt).ZeiGaku = CInt(.Item(i, 6))
                    Hiyou(HiyoCnt).Suuryou = CInt(.Item(i, 7))
                    Hiyou(HiyoCnt).Goukei = CInt(.Item(i, 10))
                    Hiyou(HiyoCnt).HskKyfFlg = CByte(.Item(i, 12))
                    Hiyou(HiyoCnt).FukaTani = CByte(intFTani)
                    HiyoCnt = HiyoCnt + 1
                End If
            Next
        End With

        If intFTani = 0 Then
            Dim strToday As String

            '複数件のカレンダーが選択されていた場合：複数登録
            For i = 0 To GcCalendarService.Selections.Count - 1

                strToday = Format(GcCalendarService.Selections(i), "yyyyMMdd")
                If EditMode = EditType.modeNew Then
                    If DispMode = DataType.HiyoOnly Then
                        ' Cost-only daily entries use parent ID -1 and so are tied to no service
                        ' row.
                        OyaID = -1
                    Else
                        OyaID = OyaID + 1
                    End If
                End If

                '選択されたFGridの内容を読込み、チェックの入っている物だけを保存する
                '削除
                Dim strSQL5 As String
                strSQL5 = "DELETE FROM T133_CksKoHiyou"
                ' strSQLWhere must already open a WHERE clause, since the conditions below are
                ' joined with AND.
                strSQL5 = strSQL5 & strSQLWhere
                strSQL5 = strSQL5 & " AND CksOyaSvcID = " & OyaID
                strSQL5 = strSQL5 & " AND SvcDay = " & strToday
                strSQL5 = strSQL5 & " AND FukaTani = 0"
                If ComDB.ExecuteSQL(strSQL5, False) = False Then
                    Return False
                End If

                For j = 0 To HiyoCnt - 1
                    '新規登録
                    If SaveHiyoMeisaiData(OyaID, strToday, Hiyou(j)) = False Then
                        Return False
                    End If
                Next
            Next
        Else
            ' Monthly costs are keyed to the month's last day and parent ID -1; the delete clears
            ' every monthly (FukaTani 1) row matching strSQLWhere, whatever its day.
            Dim strMonth As String = dteMonthEnd.ToString("yyyyMMdd")

            OyaID = -1
            '日付は月の最終日で登録する
            Dim strSQL7 As String
            strSQL7 = "DELETE FROM T133_CksKoHiyou"
            strSQL7 = strSQL7 & strSQLWhere
            strSQL7 = strSQL7 & " AND FukaTani = 1"
            If ComDB.ExecuteSQL(strSQL7, False) = False Then
                '削除時エラー
                Return False
            End If
            For j = 0 To HiyoCnt - 1
                '新規登録
                If SaveHiyoMeisaiData(OyaID, strMonth, Hiyou(j)) = False Then
                    Return False
                End If

            Next
        End If

        Return True

    End Function

    ''' <summary>
    ''' Inserts one cost row and returns the ComDB.ExecuteSQL result, which the callers read as True
    ''' for success.
    ''' </summary>
    Private Function SaveHiyoMeisaiData(ByVal OyaID As Integer, ByVal strDay As String, ByVal HiyoInfo As HiyoInfoStruct) As Boolean

        Dim strSQL1 As String
        Dim blnErr As Boolean

        '追加のSQL文を作成
        strSQL1 = "INSERT INTO T133_CksKoHiyou"
        strSQL1 = strSQL1 & " (FukaTani, CksOyaSvcID"
        strSQL1 = strSQL1 & ", JgyNo, ShikyuuKanriID, [Month]"
        strSQL1 = strSQL1 & ", SvcDay, SvcCD, SvcMei"
        strSQL1 = strSQL1 & ", TankaZk, TankaZn, Tax, Suuryou"
        strSQL1 = strSQL1 & ", TankaKei, TaxKei, Kingaku"
        strSQL1 = strSQL1 & ", NyuuryokuTime"
        strSQL1 = strSQL1 & ") VALUES ("
        strSQL1 = strSQL1 & CStr(HiyoInfo.FukaTani)
        strSQL1 = strSQL1 & ", " & OyaID
        strSQL1 = strSQL1 & ", '" & Replace(SelJigyoCD, "'", "''") & "'"
        strSQL1 = strSQL1 & ", " & strCurShikyuID
        strSQL1 = strSQL1 & ", " & strCurMonth
        strSQL1 = strSQL1 & ", " & strDay
        strSQL1 = strSQL1 & ", '" & Replace(HiyoInfo.Code, "'", "''") & "'"
        strSQL1 = strSQL1 & ", '" & Replace(HiyoInfo.Meisyou, "'", "''") & "'"
        ' + and * bind tighter than &, so sums and products are computed first: ZnTanka 100,
        ' ZeiGaku 10 and Suuryou 3 give TankaZk 110, TankaKei 300 and TaxKei 30, while Kingaku
        ' takes the grid total unchanged.
        strSQL1 = strSQL1 & ", " & HiyoInfo.ZnTanka + HiyoInfo.ZeiGaku  'TankaZk
        strSQL1 = strSQL1 & ", " & HiyoInfo.ZnTanka                     'TankaZn
        strSQL1 = strSQL1 & ", " & HiyoInfo.ZeiGaku                     'Tax
        strSQL1 = strSQL1 & ", " & HiyoInfo.Suuryou
        strSQL1 = strSQL1 & ", " & HiyoInfo.ZnTanka * HiyoInfo.Suuryou  'TankaKei
        strSQL1 = strSQL1 & ", " & HiyoInfo.ZeiGaku * HiyoInfo.Suuryou  'TaxKei
        strSQL1 = strSQL1 & ", " & HiyoInfo.Goukei                      'Kingaku
        strSQL1 = strSQL1 & ", NOW"
        strSQL1 = strSQL1 & ")"
        blnErr = ComDB.ExecuteSQL(strSQL1, False)

        Return blnErr

    End Function

    ''' <summary>
    ''' 時間をHH:MMをNumericime変換し戻す
    ''' </summary>
    ''' <param name="strTime">HH:MM形式の時間</param>
    ''' <returns>小数点２位表現の時間</returns>
    Private Function TimeToNumber(ByVal strTime As String) As Decimal

        ' Only two digits, a colon and two digits are converted, e.g. 01:30 gives 1 + 30/60 = 1.5;
        ' other text such as 1:30 gives 0.
        If strTime Like "##:##" Then
            Dim strsTime() As String
            Dim numTime As Decimal
            strsTime = Split(strTime, ":")
            numTime = CLng(strsTime(0)) + (CLng(strsTime(1)) / 60)
            Return numTime
        Else
            Return 0D
        End If

    End Function

    ''' <summary>小数点２位表現の時間をHH:MM形式へ変換し戻す</summary>
    ''' <param name="NumTime">小数点２位表現の時間</param>
    ''' <returns>HH:MM形式の時間</returns>
    Private Function NumTimeToString(ByVal NumTime As Decimal, _
        Optional ByVal ZeroPadding As Boolean = False) As String

        ' Whole hours become text and the fraction turns back into rounded minutes, e.g. 1.5 gives
        ' 1:30, or 01:30 with ZeroPadding.
        Dim strTime As String = Fix(NumTime)
        Dim strSyosuu As String = Format(Convert.ToInt32((NumTime - CDec(strTime)) * 60D), "00")
        If ZeroPadding Then strTime = Format(CInt(strTime), "00")
        Return strTime & ":" & strSyosuu

    End Function

#End Region

End Class
