' Rebuilds one month's support-record rows for the selected user and service from master data.
' JigyoInfoGet must run first: it sets MaxOyaID, fills KasanService with the facility's addition
' codes and splits the default fees into per-day HiyouDay and per-month HiyouMonth.
' RiyosyaSvcTenkai then lays the user's additions and supplementary fee items over that state.
' Inside one transaction it deletes the month's existing parent, child and fee rows. It then
' writes a parent row per contract day through SaveService, that day's fees through SaveHiyou, one
' treatment-improvement row through SaveSyoguKaizen, and the month-end fees. The module-level
' arrays and MaxOyaID carry the state between these calls.
Option Strict Off
Option Explicit On

Imports OleDb
Imports DordaVo
Imports YJComWait


Module ModuleSvcTenkai
    Private KihonService As CodeStruct
    ''' <summary>
    ''' Indexed by the Col value of each addition master row and sized 0 to 80. Slots 11 to 79 feed
    ''' the day total, slot 78 is taken back out of the service-hours figure, and slot 80 holds the
    ''' treatment-improvement code whose Kubun is used as a rate.
    ''' </summary>
    Private KasanService() As CodeStruct
    ''' <summary>
    ''' Fees charged on each service day (TaisyouTani 0); slot 0 with an empty Code stands for an
    ''' empty list.
    ''' </summary>
    Private HiyouDay() As HiyoInfoStruct
    Private HiyouMonth() As HiyoInfoStruct
    ''' <summary>
    ''' Last parent ID used; each parent row written takes the next value, so callers must advance
    ''' it by the number of rows written.
    ''' </summary>
    Private MaxOyaID As Integer

    '利用者指定情報セット
    Function JigyoInfoGet() As Boolean
        Dim strSQL As String
        Dim strWhere As String
        Dim DefaultHoyou As HiyoInfoStruct
        Dim objReader As OleDbDataReader


        ' A negative result aborts before any master data is loaded.
        MaxOyaID = GetMaxOyaID(False)
        If MaxOyaID < 0 Then Return False

        '加算マスターからコードと項目名を取得
        If GetAddCDMaster() = False Then Return False

        '事業所情報を取得
        If GetJigyoService() = False Then Return False

        ' Recreates all 81 slots empty, so the type 0 pass below starts with no codes set.
        ReDim KasanService(80)

        '基本サービスコードを取得(対象期間中で､障害加算の設定が同一のもの)
        CurSyougaiKbn = ""  '一度セットした障害支援区分がインスタンス削除まで保持されてしまうため

        ' Type 0 skips the base service and fills the fixed set of additions at rank 1.
        If ServiceCDInfoGet(0) = False Then Return False

        '費用情報を取得
        ReDim HiyouDay(0)
        ' Both lists start as one empty slot, which the loop fills before it grows the array.
        ReDim HiyouMonth(0)

        strWhere = " AND DefaultFlg = 1"
        strSQL = JigyoHiyoMasterSQL(SelJigyoCD, strCurMonth, strWhere)
        objReader = Nothing
        If ComDB.OpenReader(objReader, strSQL) = False Then Return False
        Do While objReader.Read = True
            With DefaultHoyou
                .Code = objReader("HiyouCD")
                .Meisyou = objReader("HiyouMei")
                .ZnTanka = objReader("ZeinukiTanka")
                .ZeiGaku = objReader("ZeiGaku")
                .Suuryou = objReader("SellTani")
                ' For example, ZeinukiTanka 100, ZeiGaku 10 and SellTani 2 give a total of 220.
                .Goukei = ((.ZnTanka) + .ZeiGaku) * .Suuryou
                .HskKyfFlg = 0
                .FukaTani = objReader("TaisyouTani")
                ' TaisyouTani 0 routes the fee to the per-day list; any other value routes it to
                ' the per-month list.
                If objReader("TaisyouTani") = 0 Then
                    ' The first fee goes into the empty slot 0, and later fees extend the array by
                    ' one.
                    If HiyouDay(0).Code <> "" Then ReDim Preserve HiyouDay(UBound(HiyouDay) + 1)
                    HiyouDay(UBound(HiyouDay)) = DefaultHoyou
                Else
                    If HiyouMonth(0).Code <> "" Then ReDim Preserve HiyouMonth(UBound(HiyouMonth) + 1)
                    HiyouMonth(UBound(HiyouMonth)) = DefaultHoyou
                End If
            End With
        Loop
        objReader.Close()
        objReader = Nothing

        Return True
    End Function

    '利用者に設定された項目によりテーブルを置換
    Function RiyosyaSvcTenkai() As Boolean
        Dim objCom As ClassComProc
        Dim objReader As OleDbDataReader
        Dim strKeiyaku(,) As Integer
        Dim strSQL As String
        Dim stcSvcList() As CodeStruct
        Dim i As Integer
        Dim ii As Integer

        Dim ZaitakuAdd() As String
        Dim intFromDate As Integer
        Dim intToDate As Integer

        Dim lngTanisuu As Integer

        Dim dblKihonHiyo() As HiyoInfoStruct
        Dim dblKyufuHiyo() As HiyoInfoStruct
        Dim strWhere As String
        Dim upData As Boolean

        Dim OyaanzenGokei As Integer

        ' 利用者の選択の情報を取得する。
        If GetRiyoShikyuNaiyo(CurSyougaiKbn, CurSvcNx1ACD) <= 0 Then Return False

        ' 利用者の契約日情報を取得する。
        If GetRiyoKeiyaku(objReader) = False Then Return False
        i = 0
        ReDim strKeiyaku(1, 0)
        ' Each contract becomes one column: row 0 holds its from date and row 1 its to date, as
        ' yyyymmdd integers.
        Do While objReader.Read()
            ReDim Preserve strKeiyaku(1, i)
            strKeiyaku(0, i) = objReader("FromDay")
            strKeiyaku(1, i) = objReader("ToDay")
            i = i + 1
        Loop
        objReader.Close()
        objReader = Nothing
        ' With no contract there are no days to write, so nothing is deleted.
        If i = 0 Then Return False

        '利用者請求用加算名称セット 
        If GetRiyoKasan() = False Then Return False
        ' Type 1 resolves the base service and redetermines the per-user additions on top of the
        ' facility pass.
        If ServiceCDInfoGet(1) = False Then Return False

        'サービス日数計
        Dim Sdays As Long
        ' Adds the units of every addition in slots 11 to 79 that has a code. The service-hours
        ' figure then adds the base units and removes slot 78. For example, base 500 with slot 11
        ' at 30 and slot 78 at 20 gives Sdays 50 and 530.
        For i = 11 To 79
            If KasanService(i).Code <> "" Then
                Sdays = Sdays + KasanService(i).Tanisu
            End If
        Next

        ' サービス提供時間数の取得
        lngTanisuu = KihonService.Tanisu + Sdays - KasanService(78).Tanisu

        OyaanzenGokei = 0
        ' Works on copies, so filling slot 0 or appending supplementary items leaves HiyouDay and
        ' HiyouMonth as JigyoInfoGet loaded them.
        dblKihonHiyo = CType(HiyouDay.Clone(), HiyoInfoStruct())
        dblKyufuHiyo = CType(HiyouMonth.Clone(), HiyoInfoStruct())
        ReDim ZaitakuAdd(3)
        ReDim stcSvcList(0)
        If GetRiyoHosokuKyufu(stcSvcList) = False Then Return False
        For i = 0 To UBound(stcSvcList)
            If stcSvcList(i).Code <> "" Then
                ' Kubun "0" sends the item to the per-day fees and any other value to the
                ' per-month fees. HskKyfFlg 1 marks these items apart from the default fees, which
                ' carry 0.
                If stcSvcList(i).Kubun = "0" Then   '予定
                    If dblKihonHiyo(UBound(dblKihonHiyo)).Code <> "" Then ReDim Preserve dblKihonHiyo(UBound(dblKihonHiyo) + 1)
                    With dblKihonHiyo(UBound(dblKihonHiyo))
                        .Code = stcSvcList(i).Code
                        .Meisyou = stcSvcList(i).Meisyou
                        .ZnTanka = stcSvcList(i).Tanisu
                        .FukaTani = Val(stcSvcList(i).Kubun)
                        .ZeiGaku = 0
                        .Suuryou = 1
                        .Goukei = .ZnTanka
                        .HskKyfFlg = 1
                    End With
                    ' 在宅の補足給付項目については、加算マスタには存在しないため、ここでセット（旧在宅）
                    Select Case stcSvcList(i).Code
                        ' The four slots match the four Hkf columns in SaveService's order.
                        ' HYCDSYHDAY also uses slot 0, so whichever of the two comes later in the
                        ' list wins.
                        Case "HYCDSYHBRF"   '処遇用品汎用
                            ZaitakuAdd(0) = stcSvcList(i).Code
                        Case "HYCDSYHLNC"   '処遇用品車椅子レンタル
                            ZaitakuAdd(1) = stcSvcList(i).Code
                        Case "HYCDSYHSPR"   '処遇用品予備
                            ZaitakuAdd(2) = stcSvcList(i).Code
                        Case "HYCDSYHDAY"   '通勤対応介護費
                            ZaitakuAdd(0) = stcSvcList(i).Code
                        Case "HYCDKNSDAY"   '看護提供加算費
                            ZaitakuAdd(3) = stcSvcList(i).Code
                    End Select
                Else
                    If dblKyufuHiyo(UBound(dblKyufuHiyo)).Code <> "" Then ReDim Preserve dblKyufuHiyo(UBound(dblKyufuHiyo) + 1)
                    With dblKyufuHiyo(UBound(dblKyufuHiyo))
                        .Code = stcSvcList(i).Code
                        .Meisyou = stcSvcList(i).Meisyou
                        .ZnTanka = stcSvcList(i).Tanisu
                        .FukaTani = Val(stcSvcList(i).Kubun)
                        .ZeiGaku = 0
                        .Suuryou = 1
                        .Goukei = .ZnTanka
                        .HskKyfFlg = 1
                    End With
                End If
            End If
        Next

        objCom = New ClassComProc
        upData = False
        '支援実績データ等の存在チェック時 条件文字列
        strWhere = " WHERE ShikyuuKanriID = " & strCurShikyuID
        strWhere = strWhere & " AND JgySvcKanriID = " & CStr(strSelJgSvcID)
        strWhere = strWhere & " AND Month = " & strCurMonth

        ' Units from GetSyoguTanisuGaibu33 seed the treatment-improvement total before this
        ' month's own days are added.
        OyaanzenGokei = OyaanzenGokei + GetSyoguTanisuGaibu33(strWhere)

        'トランザクション開始
        ComDB.BeginTransaction()
        '支援実績データの削除
        strSQL = "DELETE FROM " & OyaSvcTable & strWhere
        ' Each later delete runs only if the previous step succeeded; any failure reaches the
        ' rollback below.
        upData = ComDB.ExecuteSQL(strSQL, False)
        If upData = True Then
            '支援実績データ（子）の削除
            strSQL = "DELETE FROM " & KoSvcTable & strWhere
            upData = ComDB.ExecuteSQL(strSQL, False)
        End If
        If upData = True Then
            '支援実績費用データの削除
            strSQL = "DELETE FROM " & KoHiyoTable & strWhere
            upData = ComDB.ExecuteSQL(strSQL, False)
        End If

        ' Month end as yyyymmdd; for 202402 with a last day of 29 this gives 20240229.
        Dim intToRen As Integer = strCurMonth & Format(objCom.MonthLastDay(strCurMonth), "00")
        If upData = True Then
            intFromDate = 0
            ' Starting at yyyymm00 makes the first candidate from date day 01 of the month.
            intToDate = strCurMonth & "00"
            ' Walks the contracts in reader order and clips each to the month and to the end of
            ' the previous range. For example, in 202404 the contracts 0310-0410 and 0420-0630
            ' yield 20240401-20240410 and 20240420-20240430.
            For ii = 0 To UBound(strKeiyaku, 2)
                ' Once the month end has been written, the remaining contracts are ignored.
                If intToDate = intToRen Then Exit For
                intFromDate = objCom.MaxValue(intToDate + 1, strKeiyaku(0, ii))
                ' Skips a contract whose clipped range is empty, such as one ending before the
                ' month or before the last written day.
                If intFromDate > objCom.MinValue(intToRen, strKeiyaku(1, ii)) Then Continue For
                intToDate = objCom.MinValue(intToRen, strKeiyaku(1, ii))


                'サービス種類の追加
                upData = SaveService(MaxOyaID, intFromDate, intToDate, CInt(Sdays), ZaitakuAdd)
                If upData = False Then Exit For

                '費用テーブルの追加
                upData = SaveHiyou(MaxOyaID, intFromDate, intToDate, dblKihonHiyo)
                If upData = False Then Exit For
                ' Advances by the days written, for example 10 for 20240401 to 20240410.
                MaxOyaID = MaxOyaID + (intToDate - intFromDate + 1)

                ' For example, 530 service units over 10 days add 5300.
                OyaanzenGokei = OyaanzenGokei + (lngTanisuu * (intToDate - intFromDate + 1))

            Next
        End If

        ' If no contract day falls in the month, the deletes still succeed and commit with only
        ' the improvement row and the month-end fees.
        If upData = True Then
            ' The improvement row uses MaxOyaID + 1, and that ID is consumed even when
            ' SaveSyoguKaizen writes nothing.
            upData = SaveSyoguKaizen(MaxOyaID, OyaanzenGokei)
            MaxOyaID = MaxOyaID + 1
        End If

        If upData = True Then
            '費用テーブルの追加
            upData = SaveHiyou(-1, CStr(intToRen), CStr(intToRen), dblKyufuHiyo)
        End If

        If upData = True Then
            ' Deletes and inserts become visible together or not at all.
            Call ComDB.Commit()
        Else
            Call ComDB.RollBack()
        End If
        ComDB.EndTransaction()

        objCom = Nothing
        Return upData
    End Function

    '利用者加算情報ごとの基本サービスコードの取得
    Private Function ServiceCDInfoGet(ByVal lngType As Long) As Boolean
        ' Type 0 loads the facility's fixed additions. Type 1 also requires a base service and
        ' redetermines only the "A" type additions from the user's settings. Other additions keep
        ' the codes set by the earlier pass.
        Dim strAddNo As String
        Dim intZaitakuRank As Integer
        Dim intDefTanisu As Integer
        Dim strSQL As String
        Dim i As Integer

        '判定の結果から適用する基本サービスコードを取得(見込み)
        If lngType = 1 Then
            ' Under type 1 a base service is required: an empty SQL or a query with no row leaves
            ' Code empty and fails.
            KihonService.Code = ""
            strSQL = ServiceCDGetSQL("", "")
            If strSQL <> "" Then
                If ServiceCDListSet(strSQL, KihonService) = False Then Return False
            End If
            If KihonService.Code = "" Then Return False
        End If
        'データセットの列単位ループ
        For i = 0 To dsAddCD.Tables(0).Rows.Count - 1
            With dsAddCD.Tables(0).Rows(i)
                '加算の順にループ
                strAddNo = .Item("AddNo")
                intZaitakuRank = 0
                If lngType = 1 Then
                    '利用者に該当の列に数値が設定されている場合
                    If .Item("AddType") = "A" Then
                        If dsRiyosyaAdd.Tables(0).Rows.Count > 0 Then
                            intZaitakuRank = dsRiyosyaAdd.Tables(0).Rows(0)(strAddNo)
                        End If
                        ' Cleared first, so a rank of 0 leaves the addition off for this user.
                        KasanService(.Item("Col")).Code = ""
                    End If
                Else
                    Select Case strAddNo
                        Case "A013",
                                "A024" _
                                , "A025" _
                                , "A026" _
                                , "B001" _
                                , "B002" _
                                , "B003" _
                                , "B012", "B014"          '行動障害対応２項目（強度行動障害対応費（Ⅱ）・（Ⅲ））
                            intZaitakuRank = 1
                    End Select
                End If
                ' These facility-specific units replace the master's Tanisu in ServiceCDListSet
                ' when they are positive.
                Select Case strAddNo
                    Case "A025"
                        intDefTanisu = JigyoServiceInfo.Gekihen80
                    Case "A026"
                        intDefTanisu = JigyoServiceInfo.Gekihen90
                    Case "B012"
                        intDefTanisu = JigyoServiceInfo.IkouAntei
                    Case Else
                        intDefTanisu = 0
                End Select
                ' A rank of 0 skips the lookup entirely.
                If intZaitakuRank > 0 Then
                    '在宅加算情報のコード取得
                    strSQL = ServiceCDGetSQL(strAddNo, intZaitakuRank)
                    If strSQL <> "" Then
                        If ServiceCDListSet(strSQL, KasanService(.Item("Col")), intDefTanisu) = False Then
                            Return False
                        End If
                    End If
                End If
            End With
        Next

        Return True
    End Function
    'サービスコード基本情報をセットする
    Private Function ServiceCDListSet(ByVal strSQL As String, ByRef udtSvcCD As CodeStruct,
                                      Optional ByVal DefTanisu As Integer = 0) As Boolean

        Dim objCom As ClassComProc
        Dim objReader As OleDbDataReader

        ' Only the first row is used. When there is no row, udtSvcCD is left unchanged and True is
        ' still returned, so callers check Code instead.
        If ComSvcDB.OpenReader(objReader, strSQL) = False Then Return False
        objCom = New ClassComProc
        If objReader.Read Then
            udtSvcCD.Code = objReader("SvcCD")
            udtSvcCD.Meisyou = objReader("SvcMei")
            ' DefTanisu wins when it is positive; otherwise the master's Tanisu is used, with a
            ' database null read as 0.
            udtSvcCD.Tanisu = IIf(DefTanisu > 0, DefTanisu, objCom.DBNullToZero(objReader("Tanisu")))
            ' Kubun keeps GensanRitu as text. SaveSyoguKaizen reads it for slot 80 as a
            ' percentage, while SaveService overwrites it with AddNo for slots below 80.
            udtSvcCD.Kubun = objReader("GensanRitu").ToString
        End If
        objCom = Nothing
        objReader.Close()
        objReader = Nothing

        Return True
    End Function

    '支援実績系テーブルに置き換えを行う
    Private Function SaveService(ByVal OyaID As Integer, ByVal intFromDate As Integer, ByVal intToDate As Integer,
                          ByVal KasanSum As Integer, ByVal HosokuCD() As String) As Boolean
        ' Writes one parent row and its detail rows for each date in the range. OyaID is passed by
        ' value, so the caller must advance MaxOyaID itself.
        Dim intCol As Integer
        Dim objCom As ClassComProc
        Dim upData As Boolean
        Dim strSQL As String
        Dim strWork1 As String
        Dim strWork2 As String
        Dim i As Integer
        Dim j As Integer

        strSQL = "INSERT INTO " & OyaSvcTable
        strSQL = strSQL & " (" & OyaIDField  '支援実績ID（親）
        strSQL = strSQL & ", ShikyuuKanriID, JgySvcKanriID, [Month]" '支給管理番号,事業所サービス提供管理ID,利用年月
        strSQL = strSQL & ", JgyNo, SvcSyuruiCD, SvcDay" '事業者番号,サービス種類コード,サービス日付
        strSQL = strSQL & ", Joukyou"       ' 状況　0:仮登録　1:本登録
        strSQL = strSQL & ", KhTanisuu, KsTanisuu"
        ' These four columns take ZaitakuAdd slots 0 to 3 in this order.
        strSQL = strSQL & ", HkfSyhBrf, HkfSyhLnc, HkfSyhSpr, HkfKnsDay"
        strSQL = strSQL & ", NyuuryokuTime"
        upData = True
        objCom = New ClassComProc
        For i = intFromDate To intToDate
            OyaID = OyaID + 1
            ' The column list is restarted from the fixed prefix each day because the addition
            ' columns are appended below.
            strWork1 = strSQL
            strWork2 = OyaID
            strWork2 = strWork2 & ", " & strCurShikyuID
            strWork2 = strWork2 & ", " & strSelJgSvcID
            strWork2 = strWork2 & ", " & strCurMonth

            strWork2 = strWork2 & ", '" & SelJigyoCD & "'"
            strWork2 = strWork2 & ", '" & SelSvcSyuruiCD & "'"
            strWork2 = strWork2 & ", " & i.ToString

            strWork2 = strWork2 & ", 0"       ' 状況　0:仮登録　1:本登録
            strWork2 = strWork2 & ", " & KihonService.Tanisu
            strWork2 = strWork2 & ", " & KasanSum
            strWork2 = strWork2 & ", " & objCom.SQLEditBlankToNULL(HosokuCD(0))
            strWork2 = strWork2 & ", " & objCom.SQLEditBlankToNULL(HosokuCD(1))
            strWork2 = strWork2 & ", " & objCom.SQLEditBlankToNULL(HosokuCD(2))
            strWork2 = strWork2 & ", " & objCom.SQLEditBlankToNULL(HosokuCD(3))
            strWork2 = strWork2 & ", NOW"  '入力日時

            strWork1 = strWork1 & ", KhnSvcCD"
            strWork2 = strWork2 & ", " & objCom.SQLEditBlankToNULL(KihonService.Code)

            ' Adds one column per addition master row, named by AddFldName, appending names and
            ' values in the same order so they pair up.
            For j = 0 To dsAddCD.Tables(0).Rows.Count - 1
                With dsAddCD.Tables(0).Rows(j)
                    strWork1 = strWork1 & ", " & .Item("AddFldName")
                    strWork2 = strWork2 & ", " & objCom.SQLEditBlankToNULL(KasanService(.Item("Col")).Code)
                End With
            Next
            strWork1 = strWork1 & ") VALUES (" & strWork2 & ")"

            upData = ComDB.ExecuteSQL(strWork1, False)
            If upData = False Then
                Exit For
            End If

            ' The base service is written as detail type 0 and the additions as type 1.
            If KihonService.Code <> "" Then
                upData = SaveServiceMeisaiData(OyaID, 0, i, KihonService)
                If upData = False Then Exit For
            End If

            For j = 0 To dsAddCD.Tables(0).Rows.Count - 1
                intCol = dsAddCD.Tables(0).Rows(j).Item("Col")
                ' Slot 80 gets no daily detail row; it is written once by SaveSyoguKaizen.
                If Not KasanService(intCol).Code = "" And intCol < 80 Then
                    ' AddNo is stored in Kubun before the detail is saved, replacing the
                    ' GensanRitu text for this slot.
                    KasanService(intCol).Kubun = dsAddCD.Tables(0).Rows(j).Item("AddNo")
                    upData = SaveServiceMeisaiData(OyaID, 1, i, KasanService(intCol))
                    If upData = False Then Exit For
                End If
            Next
            ' Carries a failure out of the inner loop so no further days are written.
            If upData = False Then Exit For

        Next

        objCom = Nothing
        Return upData
    End Function

    '支援実績系テーブルに置き換えを行う
    Private Function SaveSyoguKaizen(OyaID As Integer, Tanisu As Integer) As Boolean
        Dim kaizenTanka As Integer
        Dim kaizenRitu As Integer
        Dim upData As Boolean
        Dim stcSvc As CodeStruct

        ' These early exits return True, so the caller goes on to the month-end fees without
        ' writing an improvement row.
        If CInt(strCurMonth) < 201204 Then Return True
        If JigyoServiceInfo.SyoguKaizen < 2 Then Return True
        If Tanisu <= 0 Then Return True

        stcSvc = New CodeStruct
        stcSvc.Code = KasanService(80).Code
        stcSvc.Meisyou = KasanService(80).Meisyou
        kaizenTanka = KasanService(80).Tanisu
        kaizenRitu = KasanService(80).Kubun

        ' For example, 5830 units at a tanka of 42 give 244.86, rounded to 245; a rate of 90 then
        ' gives 220.5, rounded to 221.
        Tanisu = Math.Round(Tanisu * kaizenTanka / 1000, 0, MidpointRounding.AwayFromZero)
        If kaizenRitu > 0 Then
            Tanisu = Math.Round(Tanisu * kaizenRitu / 100, 0, MidpointRounding.AwayFromZero)
        End If

        stcSvc.Tanisu = Tanisu

        ' Uses the ID after the last day's parent row.
        OyaID = OyaID + 1
        upData = SaveSyoguData(OyaID, stcSvc)

        Return upData
    End Function

    '費用テーブルに置き換えを行う
    Private Function SaveHiyou(ByVal OyaID As Integer, ByVal intFromDate As Integer, ByVal intToDate As Integer,
                               ByVal HiyoInfo() As HiyoInfoStruct) As Boolean
        Dim i As Integer
        Dim j As Integer
        Dim upData As Boolean

        ' An empty slot 0 means the list holds no items, because the lists always fill slot 0
        ' first.
        If HiyoInfo(0).Code = "" Then Return True
        upData = True
        For i = intFromDate To intToDate
            ' A non-negative OyaID steps in line with SaveService's per-day parent IDs, while -1
            ' stays -1.
            If OyaID >= 0 Then OyaID = OyaID + 1
            For j = 0 To UBound(HiyoInfo)
                ' Every fee item is written for each date, and the first failure stops both loops.
                upData = SaveHiyoMeisaiData(OyaID, i, HiyoInfo(j))
                If upData = False Then Exit For
            Next
            If upData = False Then Exit For
        Next
        Return upData
    End Function

End Module
