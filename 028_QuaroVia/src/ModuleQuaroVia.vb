' Shared state and database helpers for a monthly service-entry screen. One set of module
' variables holds the current selection: office service ID, month, recipient supply ID, service
' kind code, table names and the office's service settings. Functions build SQL text from those
' variables, so each must be set before any query or insert runs. GetJigyoService fills
' JigyoServiceInfo, and ServiceCDGetSQL and SaveSyoguKaizenCom then read it. SaveSyoguKaizenCom
' deletes earlier B014 records, sums the month's units, scales them by rates, and writes a parent
' row and a child row through SaveSyoguData inside a transaction.
Imports IxtaTix
Imports DordaVo.ClassComProc
Imports JaldeTro.ClassComEvent
Imports YJComWait.ClassComWait
Imports OleDb
Module ModuleQuaroVia

    Public ComDB As ClassComDB
    Public ComSvcDB As ClassComDB
    ''' <summary>
    ''' Chooses whether SaveSyoguData also writes the Joukyou column; only the Kyojyu type adds it.
    ''' </summary>
    Public SvcType As ClassSvcInput.ServiceType
    ''' <summary>
    ''' OyaSvcTable, KoSvcTable, KoHiyoTable and OyaIDField are pasted straight into SQL as
    ''' identifiers, so each must hold a real table or column name before any save or delete helper
    ''' is called.
    ''' </summary>
    Public OyaSvcTable As String
    Public KoSvcTable As String
    Public KoHiyoTable As String
    Public OyaIDField As String
    Public dsJyokyo As DataSet
    Public dsAddCD As DataSet
    ''' <summary>
    ''' Integer despite its prefix; it is concatenated into SQL unquoted, so it compares as a number
    ''' against JgySvcKanriID.
    ''' </summary>
    Public strSelJgSvcID As Integer
    Public SelJigyoCD As String
    Public SelSvcSyuruiCD As String
    ''' <summary>
    ''' Compared with CInt against six-digit month values and suffixed with a two-digit day, so it
    ''' must be a numeric year-month string.
    ''' </summary>
    Public strCurMonth As String
    Public strCurShikyuID As String
    Public CurSyougaiKbn As String
    ''' <summary>
    ''' A single character; GetRiyoShikyuNaiyo takes it from the first character of SvcNx1CD, and
    ''' ServiceCDGetSQL filters kind 31 basic codes on it.
    ''' </summary>
    Public CurSvcNx1ACD As String
    Public JigyoServiceInfo As JigyoServiceInfoStruct
    Public dsRiyosyaAdd As DataSet
    Public RiyoRent As Integer

    ''' <summary>
    ''' Column indexes for the entry grid. AddStart shares 11 with Kesseki, so the add-column span
    ''' AddStart..AddEnd begins at Kesseki and includes Gaihaku through IryoRenkei.
    ''' </summary>
    Public Enum EntrySvcCol
        SvcDay = 0
        SvcJyokyo = 1
        SvcKeitai = 2
        TimeFrom = 3
        TimeTo = 4
        KihonTani = 5
        KasanTani = 6
        SyokujiAsa = 7
        SyokujiHiru = 8
        SyokujiYoru = 9
        Konetu = 10
        AddStart = 11
        Kesseki = 11
        Gaihaku = 12
        CyokiNyuin = 15
        Sougei = 23
        Sougei2 = 24
        IryoRenkei = 27
        AddEnd = 80
        SisetuGai = 81
        Biko = 82
    End Enum

    ''' <summary>
    ''' Holds the settings of one T003_JgySvc row; GetJigyoService fills it and ServiceCDGetSQL
    ''' turns each field into a filter on the service code master.
    ''' </summary>
    Public Structure JigyoServiceInfoStruct
        Dim PublicOrg As Byte
        Dim KijunGaito As Byte
        Dim strSistKbn As String
        Dim strJininHaichi As String
        Dim strTeiinKbn As String
        Dim KiboFrom As Integer
        Dim KiboTo As Integer
        Dim YakanRiyoSu As Integer
        Dim SvcTeiin As Integer
        Dim Teicho As Byte
        Dim JinKetu As Byte
        Dim Eiyo As Byte
        Dim Sicyokaku As Byte
        Dim strTokutei As String
        Dim strFukusi As String
        Dim TankiKbn As Byte
        Dim HontaiSvc As String
        Dim Gekihen80 As Integer
        Dim Gekihen90 As Integer
        Dim IkouAntei As Integer
        Dim SyoguKaizen As Byte
    End Structure

    ''' <summary>
    ''' Reads the newest T003_JgySvc row whose period overlaps the current month and returns True
    ''' only when such a row was found and copied; a failed OpenReader returns False with no
    ''' message.
    ''' </summary>
    Public Function GetJigyoService() As Boolean
        '========================================================================================
        '機能：事業所サービス情報（初期表示用）の取得
        '　　　事業形態によって取得するサービス情報を変える
        '引数：
        '戻値：
        '========================================================================================
        JigyoServiceInfo.PublicOrg = 0
        ' Every field is reset first, so on False the caller sees zeros and empty strings instead
        ' of the previous selection's values.
        JigyoServiceInfo.KijunGaito = 0
        JigyoServiceInfo.strSistKbn = ""
        JigyoServiceInfo.strJininHaichi = ""
        JigyoServiceInfo.strTeiinKbn = ""
        JigyoServiceInfo.KiboFrom = 0
        JigyoServiceInfo.KiboTo = 0
        JigyoServiceInfo.YakanRiyoSu = 0
        JigyoServiceInfo.SvcTeiin = 0
        JigyoServiceInfo.Teicho = 0
        JigyoServiceInfo.JinKetu = 0
        JigyoServiceInfo.Eiyo = 0
        JigyoServiceInfo.Sicyokaku = 0
        JigyoServiceInfo.strTokutei = ""
        JigyoServiceInfo.strFukusi = ""
        JigyoServiceInfo.TankiKbn = 0
        JigyoServiceInfo.HontaiSvc = ""
        JigyoServiceInfo.Gekihen80 = 0
        JigyoServiceInfo.Gekihen90 = 0
        JigyoServiceInfo.IkouAntei = 0
        JigyoServiceInfo.SyoguKaizen = 0


        Dim strSQL As String
        strSQL = "SELECT PublicOrg, ShiteiKbn"
        strSQL &= ", SisetuKbn, JininHaitiKbn, TeiinKbn"
        strSQL &= ", KiboFrom, KiboTo, YakanSienRiyo, SvcRiyoTeiin"
        strSQL &= ", TeiCyou, JinKetsu, Eiyou, ShiCyoukakuShien"
        strSQL &= ", TokuteiJigyo, FukusiSenmon, TankiKbn, TankiHontaiSvc"
        strSQL &= ", Gekihen80, Gekihen90, IkouAntei"
        strSQL &= ", SyoguKaizen"
        strSQL &= " FROM T003_JgySvc"
        strSQL &= " WHERE JgySvcKanriID = " & strSelJgSvcID
        ' The month overlap test used throughout: for month YYYYMM a row qualifies when FromDay <=
        ' YYYYMM31 and ToDay >= YYYYMM01; 31 works for every month because it is only an upper
        ' bound.
        strSQL &= " AND FromDay <= " & strCurMonth & "31"
        strSQL &= " AND ToDay >= " & strCurMonth & "01"
        strSQL &= " ORDER BY FromDay DESC"

        GetJigyoService = False

        Dim ComDlg As New DordaVo.ClassComProc
        Dim dr As OleDbDataReader = Nothing
        ' Only the first row is read, and ORDER BY FromDay DESC makes that the latest one in
        ' effect.
        If ComDB.OpenReader(dr, strSQL) Then
            If dr.Read Then
                JigyoServiceInfo.PublicOrg = CByte(dr.Item("PublicOrg"))
                JigyoServiceInfo.KijunGaito = CByte(dr.Item("ShiteiKbn"))
                JigyoServiceInfo.strSistKbn = dr.Item("SisetuKbn").ToString
                JigyoServiceInfo.strJininHaichi = dr.Item("JininHaitiKbn").ToString
                JigyoServiceInfo.strTeiinKbn = dr.Item("TeiinKbn").ToString
                JigyoServiceInfo.KiboFrom = CInt(dr.Item("KiboFrom"))
                JigyoServiceInfo.KiboTo = CInt(dr.Item("KiboTo"))
                JigyoServiceInfo.YakanRiyoSu = CInt(dr.Item("YakanSienRiyo"))
                JigyoServiceInfo.SvcTeiin = CInt(dr.Item("SvcRiyoTeiin"))
                JigyoServiceInfo.Teicho = CByte(dr.Item("TeiCyou"))
                JigyoServiceInfo.JinKetu = CByte(dr.Item("JinKetsu"))
                JigyoServiceInfo.Eiyo = CByte(dr.Item("Eiyou"))
                JigyoServiceInfo.Sicyokaku = CByte(dr.Item("ShiCyoukakuShien"))
                JigyoServiceInfo.strTokutei = dr.Item("TokuteiJigyo").ToString
                JigyoServiceInfo.strFukusi = dr.Item("FukusiSenmon").ToString
                JigyoServiceInfo.TankiKbn = CByte(dr.Item("TankiKbn"))
                JigyoServiceInfo.HontaiSvc = dr.Item("TankiHontaiSvc").ToString
                ' Only Gekihen80 and Gekihen90 pass through DBNullToZero; the other numeric
                ' columns go straight to CByte or CInt, which throw on DBNull, so those columns
                ' must hold values.
                JigyoServiceInfo.Gekihen80 = CInt(ComDlg.DBNullToZero(dr.Item("Gekihen80")))
                JigyoServiceInfo.Gekihen90 = CInt(ComDlg.DBNullToZero(dr.Item("Gekihen90")))
                JigyoServiceInfo.IkouAntei = CInt(dr.Item("IkouAntei"))
                JigyoServiceInfo.SyoguKaizen = CByte(dr.Item("SyoguKaizen"))

                GetJigyoService = True
            Else
                ' Shown only when the query ran but found no row for the month.
                MsgBox("該当年月のサービス情報がありません。" & vbCrLf & "事業者情報を確認してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            End If
        End If
        ' Closes the reader on every path, including when Read found nothing.
        If dr IsNot Nothing Then dr.Close()
        dr = Nothing

        ComDlg = Nothing
    End Function

    ''' <summary>
    ''' Loads the add codes enabled for the current service kind into dsAddCD. An empty result
    ''' counts as failure and shows a message; a DataFill failure returns False silently.
    ''' </summary>
    Public Function GetAddCDMaster() As Boolean
        '========================================================================================
        '機能：サービス種類に有効な加算情報を取得
        '引数：
        '   
        '戻値：True=正常　False=異常
        '　　　dsAddCD = 出力データセット
        '========================================================================================
        Dim SQL As String

        SQL = "SELECT AddNo, AddFldName, AddType, Col, AddShtName"
        SQL &= " FROM M903_AddCD"
        ' The column name is built from the kind code, so kind "32" tests the flag column
        ' SvcSyurui32 = 1.
        SQL &= " WHERE SvcSyurui" & SelSvcSyuruiCD & " = 1"
        SQL &= " AND FromDay <= " & strCurMonth & "31"
        SQL &= " AND ToDay >= " & strCurMonth & "01"
        ' Rows with Col 0 or less are dropped, and the rest come back ordered by Col.
        SQL &= " AND Col > 0"
        SQL &= " ORDER BY Col"

        dsAddCD = New DataSet
        If ComSvcDB.DataFill(dsAddCD, SQL, "AddCD", False) = False Then
            Return False
        End If

        If dsAddCD.Tables(0).Rows.Count = 0 Then
            MsgBox("加算情報の取得に失敗しました。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Returns a SELECT against M901_SvcCD for the basic service (empty CodeType) or one add code,
    ''' narrowed by the office's settings in JigyoServiceInfo; an empty string means the add does
    ''' not apply to this office and no query should run.
    ''' </summary>
    Public Function ServiceCDGetSQL(ByVal CodeType As String, Optional ByVal strKeyVal As String = "") As String
        '========================================================================================
        '機能：サービスコード取得SQLの組み立て
        '引数：CodeType　=　加算番号（空白は基本サービス）
        '　　　strKeyVal = 加算値の絞り込み値
        '戻値：実行SQL文（対象外の場合は空文字）
        '========================================================================================
        Dim rc As Boolean
        Dim strSQL As String

        ' Base filter: the current service kind plus the month overlap test.
        strSQL = "SELECT SvcCD, SvcMei, Tanisu"
        strSQL &= ", GensanRitu"
        strSQL &= " FROM M901_SvcCD"
        strSQL &= " WHERE SvcSyuruiCD = '" & SelSvcSyuruiCD & "'"
        strSQL &= " AND FromDay <= " & strCurMonth & "31"
        strSQL &= " AND ToDay >= " & strCurMonth & "01"

        Dim strWhere As String = ""
        ' Basic service rows are the ones whose AddNo is NULL; add codes must match AddNo exactly.
        If CodeType = "" Then
            strWhere = " AND AddNo IS NULL"
        Else
            strWhere = " AND AddNo = '" & CodeType & "'"
        End If

        ' SyougaiKbn holds a string of division digits tested with InStr; for CurSyougaiKbn "3", a
        ' row with '123456' matches and a row with '0' does not; "0" accepts '123456' or any value
        ' containing '0'; an empty division adds no filter.
        If CurSyougaiKbn <> "" Then
            If CurSyougaiKbn = "0" Then
                strWhere &= " AND (SyougaiKbn = '123456'"
                strWhere &= " OR (InStr(1, SyougaiKbn, '0') > 0))"
            Else
                strWhere &= " AND (InStr(1, SyougaiKbn, '" & CurSyougaiKbn & "') > 0)"
            End If
        End If

        ' Starts True; cases below set it False to make the function return "" instead of SQL.
        rc = True
        ' This assignment changes the shared JigyoServiceInfo, so the "1" stays for later calls in
        ' the same session, including the B014 filter here.
        If SelSvcSyuruiCD = "33" And CInt(strCurMonth) >= 201404 _
            AndAlso JigyoServiceInfo.strSistKbn = "" Then
            '2014/4以降23単位が追加されたが、23施設を持つ事業所は表示上新設扱いのため以降を選択可にしておく
            '例外的にサ責が「-」で登録したデータは編集できないが、それは事務局対応
            JigyoServiceInfo.strSistKbn = "1"
        End If

        Dim strKasan As String
        ' Scale-band filter: the master row's KiboFrom..KiboTo band must contain the office's
        ' value or range.
        Select Case CodeType
            Case "A009", "B003", "B006", "B010"
                ' With a capacity set, that number is used for both bounds; capacity 25 yields
                ' KiboFrom <= 25 AND KiboTo >= 25, the band containing 25. With capacity 0, the
                ' band must enclose the office's own range.
                If JigyoServiceInfo.SvcTeiin > 0 Then
                    strWhere &= " AND KiboFrom <= " & JigyoServiceInfo.SvcTeiin
                    strWhere &= " AND KiboTo >= " & JigyoServiceInfo.SvcTeiin
                Else
                    strWhere &= " AND KiboFrom <= " & JigyoServiceInfo.KiboFrom
                    strWhere &= " AND KiboTo >= " & JigyoServiceInfo.KiboTo
                End If
            ' These codes are banded by the night-use count instead of the scale range.
            Case "A001", "A036", "B011"
                strWhere &= " AND KiboFrom <= " & JigyoServiceInfo.YakanRiyoSu
                strWhere &= " AND KiboTo >= " & JigyoServiceInfo.YakanRiyoSu
            Case Else
                strWhere &= " AND KiboFrom <= " & JigyoServiceInfo.KiboFrom
                strWhere &= " AND KiboTo >= " & JigyoServiceInfo.KiboTo
        End Select

        ' Second filter set, chosen by the same code; B003 and B006 get both their band from above
        ' and their extra conditions here.
        Select Case CodeType
            Case ""
                strWhere &= " AND PublicOrg = " & JigyoServiceInfo.PublicOrg
                ' A KijunGaito of 1 keeps only SiteiKijun = 1 rows; otherwise those rows are
                ' excluded and the facility division must match or be NULL.
                If JigyoServiceInfo.KijunGaito = 1 Then
                    '表176基準該当の場合
                    strWhere &= " AND SiteiKijun = 1"
                Else
                    strWhere &= " AND SiteiKijun <> 1"
                    strWhere &= " AND (SisetuKbn IS NULL"
                    strWhere &= " OR SisetuKbn = '" & JigyoServiceInfo.strSistKbn & "')"
                End If
                strWhere &= " AND (JininHaiti IS NULL"
                strWhere &= " OR JininHaiti = '" & JigyoServiceInfo.strJininHaichi & "')"
                ' Teicho 2 with JinKetu 2 adds no filter on either; Teicho 2 alone requires
                ' JinKetsu = 0; JinKetu 2 alone requires TeiCyou = 0; otherwise both must be 0.
                If JigyoServiceInfo.Teicho = 2 Then
                    '適用限度が３の場合、長期入所退所管理加算しか算定できないことに注意！
                    If JigyoServiceInfo.JinKetu <> 2 Then
                        strWhere &= " AND JinKetsu = 0"
                    End If
                ElseIf JigyoServiceInfo.JinKetu = 2 Then
                    strWhere &= " AND TeiCyou = 0"
                Else
                    strWhere &= " AND (TeiCyou = 0 AND JinKetsu = 0)"
                End If
                ' For kind 32 from the threshold month on, nutrition division 4 is looked up as 3,
                ' so Eiyo 4 yields Eiyou = 3.
                If CInt(strCurMonth) >= 201204 And SelSvcSyuruiCD = "32" Then
                    '栄養マネジメント加算は栄養区分3でも栄養区分4のデータを表示することになっている
                    '2015/04以降は栄養区分3と4が統合されたのと合わす（旧栄養区分4は旧栄養区分3に変換）
                    strKasan = CStr(JigyoServiceInfo.Eiyo)
                    If strKasan = "4" Then strKasan = "3"
                    strWhere &= " AND Eiyou = " & strKasan
                End If
                ' For kind 31, from the threshold month on, a current code "3" also accepts rows
                ' coded '1'; any other code must match exactly.
                If SelSvcSyuruiCD = "31" Then
                    '2012/4以降、Ⅰ・Ⅱがなくなりして日帰り介護を上記以降と過去で表示分ける
                    '2009/10以降は上司はⅠにすれば旧Ⅱ（現在は2)のデータが表示できる
                    '2008/10以降は上司はⅠにすれば旧梅A・Bのデータを（現在（2012/03まで）は2）を表示できる
                    If CInt(strCurMonth) >= 200910 And CurSvcNx1ACD = "3" Then
                        strWhere &= " AND (SvcNx1ACD = '1' OR SvcNx1ACD = '" & CurSvcNx1ACD & "')"
                    Else
                        strWhere &= " AND SvcNx1ACD = '" & CurSvcNx1ACD & "'"
                    End If
                End If
            ' For kinds 81 and 82, strSistKbn "2" selects Naibu = 1 and anything else selects 0;
            ' division "2" also skips the staffing filter.
            Case "A002", "A037", "A038", "B006"
                strWhere &= " AND PublicOrg = " & JigyoServiceInfo.PublicOrg
                If SelSvcSyuruiCD = "81" Or SelSvcSyuruiCD = "82" Then
                    'ヘルパー
                    strWhere &= " AND Naibu = " & IIf(JigyoServiceInfo.strSistKbn = "2", "1", "0")
                End If
                strWhere &= " AND (SisetuKbn IS NULL"
                strWhere &= " OR SisetuKbn = '" & JigyoServiceInfo.strSistKbn & "')"
                If Not JigyoServiceInfo.strSistKbn = "2" Then
                    strWhere &= " AND (JininHaiti IS NULL"
                    strWhere &= " OR JininHaiti = '" & JigyoServiceInfo.strJininHaichi & "')"
                End If
            ' An empty strKeyVal leaves AddValue unfiltered, so every value row of A007 is
            ' returned.
            Case "A007"
                If strKeyVal <> "" Then strWhere &= " AND AddValue = " & strKeyVal
            ' Eiyo 1 means no A013 code; otherwise division 4 is mapped to 3 from its own
            ' threshold month on.
            Case "A013"
                If JigyoServiceInfo.Eiyo = 1 Then
                    rc = False
                Else
                    strKasan = CStr(JigyoServiceInfo.Eiyo)
                    If CInt(strCurMonth) >= 200904 And strKasan = "4" Then strKasan = "3"
                    strWhere &= " AND Eiyou = " & strKasan
                End If
            ' A024, A025, A026 and B012 are on-or-off adds: no SQL unless the matching office flag
            ' is set (Sicyokaku = 2, or a nonzero Gekihen80, Gekihen90, IkouAntei).
            Case "A024"
                If JigyoServiceInfo.Sicyokaku <> 2 Then
                    rc = False
                End If
            ' NULL was already turned into 0 by GetJigyoService, so 0 covers both the unset case
            ' and the NULL case.
            Case "A025"
                If JigyoServiceInfo.Gekihen80 = 0 Then rc = False   '0又はNULLはfalse
            Case "A026"
                If JigyoServiceInfo.Gekihen90 = 0 Then rc = False   '0又はNULLはfalse
            Case "A042"
                strWhere &= " AND Eiyou = " & JigyoServiceInfo.Eiyo
            ' A string comparison: "2" through "9" pass and map to AddValue one lower ("3" gives
            ' 2); "" and "1" give no SQL; "10" also passes, since it sorts after "1", and gives 9.
            ' B002 follows the same rule for strFukusi.
            Case "B001"
                If JigyoServiceInfo.strTokutei > "1" Then
                    strWhere &= " AND AddValue = " & (CInt(JigyoServiceInfo.strTokutei) - 1)
                Else
                    rc = False
                End If
            Case "B002"
                If JigyoServiceInfo.strFukusi > "1" Then
                    strWhere &= " AND AddValue = " & (CInt(JigyoServiceInfo.strFukusi) - 1)
                Else
                    rc = False
                End If
            Case "B003"
                strWhere &= " AND PublicOrg = " & JigyoServiceInfo.PublicOrg
                strWhere &= " AND JininHaiti = '" & JigyoServiceInfo.strJininHaichi & "'"
            Case "B004"
                strWhere &= " AND SisetuKbn = '" & JigyoServiceInfo.strSistKbn & "'"
            Case "B012"
                If JigyoServiceInfo.IkouAntei = 0 Then rc = False
            Case "B014"
                ' SyoguKaizen 3 selects AddValue = 2; the short-term division and main service
                ' must match too, and an empty HontaiSvc requires HontaiSvc IS NULL.
                If JigyoServiceInfo.SyoguKaizen > 1 Then
                    strWhere &= " AND (SisetuKbn IS NULL"
                    strWhere &= " OR SisetuKbn = '" & JigyoServiceInfo.strSistKbn & "')"
                    strWhere &= " AND AddValue = " & JigyoServiceInfo.SyoguKaizen - 1
                    strWhere &= " AND TankiKbn = " & JigyoServiceInfo.TankiKbn
                    If JigyoServiceInfo.HontaiSvc <> "" Then
                        strWhere &= " AND HontaiSvc = '" & JigyoServiceInfo.HontaiSvc & "'"
                    Else
                        strWhere &= " AND HontaiSvc IS NULL"
                    End If
                Else
                    rc = False
                End If
        End Select

        ' Sorting by SvcCD gives callers a stable code order.
        If rc = True Then   '実行すべき場合
            '並び順はサービスコード
            strWhere &= " ORDER BY SvcCD"

            '取得結果を戻す
            Return strSQL & strWhere
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Builds SQL returning, for the given office, the current row of each cost code: the row whose
    ''' FromDay is the latest among rows overlapping strMonth. strWhere is appended after the JgyNo
    ''' condition, so it must begin with " AND".
    ''' </summary>
    Public Function JigyoHiyoMasterSQL(
            ByVal JigyoCD As String, ByVal strMonth As String, Optional ByVal strWhere As String = "") As String
        '========================================================================================
        '機能：該当事業所の費用必須取得SQL配置
        '引数：JigyoCD　=　事業所コード
        '　　　strMonth = 対象月（月毎に適用事業所マスターが異なる場合を想定）
        '　　　strWhere = 絞り込み文字列
        '戻値：SQL文
        '========================================================================================
        Dim strSQL As String
        Dim strTableNew As String
        ' The derived table finds the latest overlapping FromDay per office and cost code; two
        ' overlapping rows for one code leave only the later FromDay.
        Dim strTable005 As String = "SELECT JgyNo, HiyouCD"
        strTable005 &= ", Max(FromDay) AS FromDayMax"
        strTable005 &= " FROM T005_Hiyou"
        strTable005 &= " WHERE FromDay <= " & strMonth & "31"
        strTable005 &= " AND ToDay >= " & strMonth & "01"
        strTable005 &= " GROUP BY JgyNo, HiyouCD"

        ' Joining back on all three keys recovers the full T005_Hiyou row for that latest FromDay.
        strTableNew = "SELECT T005.*"
        strTableNew &= " FROM (" & strTable005 & ") AS T005New"
        strTableNew &= " INNER JOIN T005_Hiyou AS T005"
        strTableNew &= " ON T005New.JgyNo = T005.JgyNo"
        strTableNew &= " AND T005New.HiyouCD = T005.HiyouCD"
        strTableNew &= " AND T005New.FromDayMax = T005.FromDay"
        strSQL = strTableNew
        strSQL &= " WHERE T005.JgyNo = '" & JigyoCD & "'"
        strSQL &= strWhere

        strSQL &= " ORDER BY T005.TaisyouTani, T005.HiyouCD"

        Return strSQL
    End Function

    ''' <summary>
    ''' Returns -1 when the query fails, 0 when the month has no supply record, and 1 on success,
    ''' passing the disability division out through SyogaiKubun. SvcNx1ACD changes only for kind 31
    ''' when the second lookup finds a row; otherwise it keeps the caller's value.
    ''' </summary>
    Public Function GetRiyoShikyuNaiyo(ByRef SyogaiKubun As String, ByRef SvcNx1ACD As String) As Integer
        '========================================================================================
        '機能：該当年月の利用者支給金額情報の取得
        '　　　事業形態によって取得するサービス情報を変える
        'イ　障害支援区分（居宅の場合）
        '戻値：-1=異常　0=該当年月の支給情報が登録されていない　1=取得成功
        '　　　主要なデータはグローバル変数に格納（クラス内共通で使用）
        '========================================================================================
        Dim strSelect As String
        Dim strSQL As String
        Dim ValData As Object

        ' Cleared first, so callers see "" on both the -1 and the 0 result.
        SyogaiKubun = ""    '事前に初期化

        strSelect = " WHERE ShikyuuKanriID = " & strCurShikyuID
        strSelect &= " AND FromDay <= " & strCurMonth & "31"
        strSelect &= " AND ToDay >= " & strCurMonth & "01"

        Dim Str As String = " ORDER BY FromDay DESC"
        ' A string comparison on two-digit codes: "81" and "82" read the per-kind home-care table,
        ' while lower codes such as "31" read T024_Shikyuu.
        If SelSvcSyuruiCD >= "81" Then
            '居宅の場合
            strSQL = "SELECT SyougaiKbnA FROM T025_JkySkyNx"
            strSQL &= strSelect
            strSQL &= " AND SvcSyuruiCD = '" & SelSvcSyuruiCD & "'"
            strSQL &= Str
        Else
            '施設の場合
            strSQL = "SELECT SyougaiKbnN FROM T024_Shikyuu"
            strSQL &= strSelect & Str
        End If

        ' The code treats a returned Nothing as "no row", which gives result 0.
        ValData = New Object
        If ComDB.GetScalar(strSQL, ValData, False) = False Then
            Return -1
        End If

        If ValData Is Nothing Then
            Return 0
        Else
            SyogaiKubun = ValData.ToString
            ' Kind 31 also needs the first character of SvcNx1CD; a failed or empty second lookup
            ' still returns 1.
            If SelSvcSyuruiCD = "31" Then
                strSQL = "SELECT SvcNx1CD FROM T025_JkySkyNx"
                strSQL &= strSelect
                strSQL &= " AND SvcSyuruiCD = '" & SelSvcSyuruiCD & "'"
                strSQL &= Str

                If ComDB.GetScalar(strSQL, ValData, False) Then
                    If ValData IsNot Nothing Then
                        SvcNx1ACD = Mid(ValData.ToString, 1, 1)
                    End If
                End If
            End If
            Return 1
        End If
    End Function

    ''' <summary>
    ''' Opens a reader over the month's contract rows with SvcNx2CD '00', ordered by SvcNx1CD and
    ''' then oldest FromDay first. The open reader goes back through dr, so the caller must read and
    ''' close it.
    ''' </summary>
    Public Function GetRiyoKeiyaku(ByRef dr As OleDbDataReader) As Boolean
        '========================================================================================
        '機能：サービス利用者の該当年月の契約情報を取得
        '引数：
        '戻値：
        '　　　True=正常　False=異常
        '　　　該当レコードの最終の履歴情報・・・
        '========================================================================================
        Dim rc As Boolean
        Dim strSQL As String
        strSQL = "SELECT FromDay, ToDay"
        strSQL &= ", SvcSyuruiCD, SvcNx1CD, KeiyakuRyou"
        strSQL &= " FROM T026_Keiyaku"
        strSQL &= " WHERE ShikyuuKanriID = " & strCurShikyuID
        strSQL &= " AND JgySvcKanriID = " & strSelJgSvcID
        strSQL &= " AND FromDay <= " & strCurMonth & "31"
        strSQL &= " AND ToDay >= " & strCurMonth & "01"
        strSQL &= " AND SvcNx2CD = '00'"
        strSQL &= " ORDER BY SvcNx1CD, FromDay"

        rc = ComDB.OpenReader(dr, strSQL)

        GetRiyoKeiyaku = rc
    End Function

    ''' <summary>
    ''' Replaces dsRiyosyaAdd with a new DataSet, table "T038", holding the month's add rows for the
    ''' recipient and office service, newest FromDay first; the result is DataFill's success flag.
    ''' </summary>
    Public Function GetRiyoKasan() As Boolean
        '========================================================================================
        '機能：サービス利用者の該当年月の加算情報を取得
        '引数：
        '戻値：
        '　　　True=正常　False=異常
        '　　　該当レコードの最終の履歴情報・・・
        '========================================================================================
        Dim rc As Boolean
        Dim strSQL As String

        dsRiyosyaAdd = Nothing  '事前に初期化

        strSQL = "SELECT * FROM T038_JkyAdd"
        strSQL &= " WHERE SKanriID = " & strCurShikyuID
        strSQL &= " AND JgySvcKanriID = " & strSelJgSvcID
        strSQL &= " AND FromDay <= " & strCurMonth & "31"
        strSQL &= " AND ToDay >= " & strCurMonth & "01"
        strSQL &= " ORDER BY FromDay DESC"

        dsRiyosyaAdd = New DataSet
        rc = ComDB.DataFill(dsRiyosyaAdd, strSQL, "T038", False)

        GetRiyoKasan = rc
    End Function

    Public Function GetRiyoHosokuKyufu(ByRef HosokuInfo As CodeStruct()) As Boolean
        '========================================================================================
        '機能：サービス利用者の該当年月の補足給付情報を取得
        '引数：
        '戻値：
        '　　　True=正常　False=異常
        '　　　該当レコードの最終の履歴情報・・・
        '========================================================================================
        ReDim HosokuInfo(0)
        ' HosokuInfo was re-dimensioned to a single default element above, so callers get a
        ' one-element array even when no record exists or both flags are 0.
        Dim dr As OleDbDataReader
        Dim idx As Integer = 0
        Dim strSQL As String
        ' TOP 1 with FromDay DESC reads only the latest record that overlaps the month.
        strSQL = "SELECT TOP 1 Hkf_SyhFlg"
        strSQL &= ", Hkf_Syh_Brf, Hkf_Syh_Lnc, Hkf_Syh_Spr, Hkf_Syh_Day"
        strSQL &= ", Hkf_KnsFlg, Hkf_Kns_Day, Hkf_Kns_Month"
        strSQL &= " FROM T030_HosokuKyufu"
        strSQL &= " WHERE ShikyuuKanriID = " & strCurShikyuID
        strSQL &= " AND JgySvcKanriID = " & strSelJgSvcID
        strSQL &= " AND FromDay <= " & strCurMonth & "31"
        strSQL &= " AND ToDay >= " & strCurMonth & "01"
        strSQL &= " ORDER BY FromDay DESC"

        dr = Nothing
        If ComDB.OpenReader(dr, strSQL) = False Then
            Return False
        End If

        If dr.Read Then
            ' Meal flag 1 produces three per-meal entries at indexes 0 to 2, and flag 2 produces
            ' one daily entry; idx records the next free slot.
            If dr.Item("Hkf_SyhFlg") > 0 Then
                Select Case dr.Item("Hkf_SyhFlg")
                    Case 1
                        ReDim HosokuInfo(2)
                        idx = 3

                        HosokuInfo(0).Code = "HYCDSYHBRF"
                        HosokuInfo(0).Meisyou = "朝食費（１食）"
                        HosokuInfo(0).Tanisu = CInt(dr.Item("Hkf_Syh_Brf"))
                        HosokuInfo(0).Kubun = "0"

                        HosokuInfo(1).Code = "HYCDSYHLNC"
                        HosokuInfo(1).Meisyou = "昼食費（１食）"
                        HosokuInfo(1).Tanisu = CInt(dr.Item("Hkf_Syh_Lnc"))
                        HosokuInfo(1).Kubun = "0"

                        HosokuInfo(2).Code = "HYCDSYHSPR"
                        HosokuInfo(2).Meisyou = "夕食費（１食）"
                        HosokuInfo(2).Tanisu = CInt(dr.Item("Hkf_Syh_Spr"))
                        HosokuInfo(2).Kubun = "0"
                    Case 2
                        ReDim HosokuInfo(0)
                        idx = 1

                        HosokuInfo(0).Code = "HYCDSYHDAY"
                        HosokuInfo(0).Meisyou = "食費（１日）"
                        HosokuInfo(0).Tanisu = CInt(dr.Item("Hkf_Syh_Day"))
                        HosokuInfo(0).Kubun = "0"
                End Select
            End If

            ' The utility entry is appended at idx. With no meal entries it overwrites slot 0;
            ' meal flag 1 plus utility flag 2 gives four entries, the last a monthly one.
            If dr.Item("Hkf_KnsFlg") > 0 Then
                ReDim Preserve HosokuInfo(idx)
                Select Case dr.Item("Hkf_KnsFlg")
                    Case 1
                        HosokuInfo(idx).Code = "HYCDKNSDAY"
                        HosokuInfo(idx).Meisyou = "光熱水費（１日）"
                        HosokuInfo(idx).Tanisu = CInt(dr.Item("Hkf_Kns_Day"))
                        HosokuInfo(idx).Kubun = "0"
                    ' Kubun "1" marks the monthly utility charge; every other entry uses "0".
                    Case 2
                        HosokuInfo(idx).Code = "HYCDKNSMON"
                        HosokuInfo(idx).Meisyou = "光熱水費（１月）"
                        HosokuInfo(idx).Tanisu = CInt(dr.Item("Hkf_Kns_Month"))
                        HosokuInfo(idx).Kubun = "1"
                End Select
            End If
        End If
        ' The reader is closed whether or not a row was read; the only early return comes before
        ' it is opened.
        dr.Close()
        dr = Nothing

        Return True
    End Function

    ''' <summary>
    ''' Reads the latest month-overlapping rent for the recipient and office service: -1 on query
    ''' failure, 0 when there is no row or the value is NULL.
    ''' </summary>
    Public Function GetRiyoRent(Optional ByVal AutoConnect As Boolean = False) As Integer
        '========================================================================================
        '機能：利用者の家賃額取得
        '戻値：-1=異常　0以上=家賃額
        '========================================================================================
        Dim Value As Object
        Dim intRent As Integer = 0
        Dim strSQL As String

        strSQL = "SELECT TOP 1 Hkf_Rent"
        strSQL &= " FROM T030_HosokuKyufu"
        strSQL &= " WHERE ShikyuuKanriID = " & strCurShikyuID
        strSQL &= " AND JgySvcKanriID = " & strSelJgSvcID
        strSQL &= " AND FromDay <= " & strCurMonth & "31"
        strSQL &= " AND ToDay >= " & strCurMonth & "01"
        strSQL &= " ORDER BY FromDay DESC"

        Value = New Object
        If ComDB.GetScalar(strSQL, Value, AutoConnect) = False Then
            Return -1
        End If
        If Not Value Is Nothing AndAlso Not IsDBNull(Value) Then
            intRent = CInt(Value)
        End If

        GetRiyoRent = intRent
    End Function

    ''' <summary>
    ''' Returns the largest parent ID in OyaSvcTable: 0 for an empty table, where MAX yields NULL,
    ''' and -1 on query failure. SaveSyoguKaizenCom adds 1 to get the next ID.
    ''' </summary>
    Public Function GetMaxOyaID(Optional ByVal AutoConnect As Boolean = False) As Integer
        '========================================================================================
        '機能：対象テーブルの最大の親ID取得
        '戻値：-1=異常　0以上=MAX値（該当データなしの場合は0）
        '========================================================================================
        Dim Value As Object
        Dim intMaxOyaID As Integer = 0
        Dim strSQL As String

        ' Both names come from the module variables, so OyaIDField and OyaSvcTable must already be
        ' set.
        strSQL = "SELECT MAX(" & OyaIDField & ") FROM " & OyaSvcTable

        Value = New Object
        If ComDB.GetScalar(strSQL, Value, AutoConnect) = False Then
            Return -1
        End If
        If Not Value Is Nothing AndAlso Not IsDBNull(Value) Then
            intMaxOyaID = CInt(Value)
        End If

        GetMaxOyaID = intMaxOyaID
    End Function

    ''' <summary>
    ''' Inserts one child service row into KoSvcTable for the given parent ID and day, taking the
    ''' month, recipient, office and kind from the module state.
    ''' </summary>
    Public Function SaveServiceMeisaiData(OyaID As Integer, RecordKbn As Byte, strDay As String, ServiceInfo As CodeStruct) As Boolean
        Dim ComDlg As New DordaVo.ClassComProc
        Dim rc As Boolean
        Dim strSQL As String
        strSQL = "INSERT INTO " & KoSvcTable
        strSQL &= " (RecordKbn, " & OyaIDField
        strSQL &= ", ShikyuuKanriID, JgySvcKanriID, [Month]"
        strSQL &= ", JgyNo, SvcDay, AddNo, SvcCD, SvcSyuruiCD"
        strSQL &= ", SvcNx1CD, SvcNx2CD, SvcNx1ACD, SvcMei"
        strSQL &= ", Tanisuu, Suuryou, TanisuuSum"
        strSQL &= ", NyuuryokuTime"

        strSQL &= ") VALUES ("
        strSQL &= RecordKbn
        strSQL &= ", " & OyaID
        strSQL &= ", " & strCurShikyuID
        strSQL &= ", " & strSelJgSvcID
        strSQL &= ", " & strCurMonth
        strSQL &= ", '" & SelJigyoCD & "'"
        strSQL &= ", " & strDay
        ' Kubun is stored as AddNo after passing through SQLEditBlankToNULL.
        strSQL &= ", " & ComDlg.SQLEditBlankToNULL(ServiceInfo.Kubun)
        strSQL &= ", '" & ServiceInfo.Code & "'"
        strSQL &= ", '" & SelSvcSyuruiCD & "'"
        ' The sub-codes are sliced from the service code by 1-based position: for "XX1234",
        ' SvcNx1CD "12", SvcNx2CD "34", SvcNx1ACD "1".
        strSQL &= ", '" & Mid(ServiceInfo.Code, 3, 2) & "'"
        strSQL &= ", '" & Mid(ServiceInfo.Code, 5, 2) & "'"
        strSQL &= ", '" & Mid(ServiceInfo.Code, 3, 1) & "'"
        strSQL &= ", '" & Replace(ServiceInfo.Meisyou, "'", "''") & "'"
        strSQL &= ", " & ServiceInfo.Tanisu
        ' Quantity is fixed at 1, so TanisuuSum always equals Tanisu.
        strSQL &= ", " & 1
        strSQL &= ", " & ServiceInfo.Tanisu
        ' NOW is written into the SQL text, so the database's clock supplies the entry time.
        strSQL &= ", NOW"

        strSQL &= ")"
        ComDlg = Nothing

        rc = ComDB.ExecuteSQL(strSQL, False) 'True=成功　False=失敗

        Return rc
    End Function

    ''' <summary>
    ''' Writes the monthly allowance record as a parent row in OyaSvcTable and a matching child row
    ''' in KoSvcTable, both under OyaID. The child insert runs only if the parent insert succeeded;
    ''' the result is the last insert's outcome, and the caller supplies any transaction.
    ''' </summary>
    Public Function SaveSyoguData(OyaID As Integer, ServiceInfo As CodeStruct) As Boolean
        '========================================================================================
        '機能：所定単位入力（短期以外）データ作成
        '戻値：True=正常　False=異常
        '========================================================================================
        Dim rc As Boolean = True
        Dim ServiceDay As String
        Dim strSQL As String
        ' Day 99 never matches a real service day, so month totals can tell this record apart from
        ' daily rows.
        ServiceDay = strCurMonth & "99"   '月集計のため

        strSQL = "INSERT INTO " & OyaSvcTable
        strSQL &= " (" & OyaIDField
        strSQL &= ", ShikyuuKanriID, JgySvcKanriID, [Month]"
        strSQL &= ", JgyNo, SvcSyuruiCD"
        strSQL &= ", SvcDay"
        ' Only the Kyojyu type has a Joukyou column; the same check below adds its value so
        ' columns and values stay aligned.
        If SvcType = ClassSvcInput.ServiceType.Kyojyu Then
            strSQL &= ", Joukyou"
        End If
        strSQL &= ", KhTanisuu, KsTanisuu"
        strSQL &= ", SyoguKaizen"

        strSQL &= ", NyuuryokuTime"
        strSQL &= ") VALUES ("
        strSQL &= OyaID
        strSQL &= ", " & strCurShikyuID
        strSQL &= ", " & strSelJgSvcID
        strSQL &= ", " & strCurMonth
        strSQL &= ", '" & SelJigyoCD & "'"
        strSQL &= ", '" & SelSvcSyuruiCD & "'"
        strSQL &= ", " & ServiceDay
        If SvcType = ClassSvcInput.ServiceType.Kyojyu Then
            strSQL &= ", 0"
        End If
        strSQL &= ", 0"
        ' Basic units are 0 and all units go to KsTanisuu; the service code itself goes into the
        ' SyoguKaizen column.
        strSQL &= ", " & ServiceInfo.Tanisu
        strSQL &= ", '" & ServiceInfo.Code & "'"
        strSQL &= ", NOW"
        strSQL &= ")"

        rc = ComDB.ExecuteSQL(strSQL, False) 'True=成功　False=失敗

        '次に、個別テーブルにB014の単位で出力（計算に使っているため）
        '集計には利用されない
        If rc Then
            strSQL = "INSERT INTO " & KoSvcTable
            strSQL &= " (RecordKbn, " & OyaIDField
            strSQL &= ", ShikyuuKanriID, JgySvcKanriID, [Month]"
            strSQL &= ", JgyNo, SvcDay, AddNo, SvcCD, SvcSyuruiCD"
            strSQL &= ", SvcNx1CD, SvcNx2CD, SvcNx1ACD, SvcMei"
            strSQL &= ", Tanisuu, Suuryou, TanisuuSum, NyuuryokuTime"
            strSQL &= ") VALUES ("
            strSQL &= 1
            strSQL &= ", " & OyaID
            strSQL &= ", " & strCurShikyuID
            strSQL &= ", " & strSelJgSvcID
            strSQL &= ", " & strCurMonth
            strSQL &= ", '" & SelJigyoCD & "'"
            strSQL &= ", " & ServiceDay
            ' AddNo 'B014' is how SaveSyoguKaizenCom finds this row on the next run, reads its
            ' parent ID, and deletes both records.
            strSQL &= ", " & "'B014'"
            strSQL &= ", '" & ServiceInfo.Code & "'"   'サービスコードは所定のもの
            strSQL &= ", '" & SelSvcSyuruiCD & "'"
            strSQL &= ", '" & Mid(ServiceInfo.Code, 3, 2) & "'"
            strSQL &= ", '" & Mid(ServiceInfo.Code, 5, 2) & "'"
            strSQL &= ", '" & Mid(ServiceInfo.Code, 3, 1) & "'"
            strSQL &= ", '" & Replace(ServiceInfo.Meisyou, "'", "''") & "'"
            strSQL &= ", " & ServiceInfo.Tanisu
            strSQL &= ", " & 1
            strSQL &= ", " & ServiceInfo.Tanisu
            strSQL &= ", NOW"
            strSQL &= ")"

            rc = ComDB.ExecuteSQL(strSQL, False) 'True=成功　False=失敗
        End If

        Return rc
    End Function

    ''' <summary>
    ''' Inserts one cost row into KoHiyoTable. The unit price with tax, line amount and tax total
    ''' are derived from the struct; Kingaku is taken from Goukei as given, not recomputed.
    ''' </summary>
    Public Function SaveHiyoMeisaiData(OyaID As Integer, strDay As String, HiyoInfo As HiyoInfoStruct) As Boolean
        Dim rc As Boolean
        Dim strSQL As String
        strSQL = "INSERT INTO " & KoHiyoTable
        strSQL &= " (HskKyfFlg, FukaTani, " & OyaIDField
        strSQL &= ", ShikyuuKanriID, JgySvcKanriID, [Month]"
        strSQL &= ", JgyNo, SvcDay, SvcCD, SvcMei"
        strSQL &= ", TankaZk, TankaZn, Tax, Suuryou"
        strSQL &= ", TankaKei, TaxKei, Kingaku"
        strSQL &= ", NyuuryokuTime"
        strSQL &= ") VALUES ("
        strSQL &= HiyoInfo.HskKyfFlg
        strSQL &= ", " & HiyoInfo.FukaTani
        strSQL &= ", " & OyaID
        strSQL &= ", " & strCurShikyuID
        strSQL &= ", " & strSelJgSvcID
        strSQL &= ", " & strCurMonth
        strSQL &= ", '" & SelJigyoCD & "'"
        strSQL &= ", " & strDay
        strSQL &= ", '" & HiyoInfo.Code & "'"
        strSQL &= ", '" & Replace(HiyoInfo.Meisyou, "'", "''") & "'"
        ' + and * bind tighter than &, so sums and products are computed before concatenation:
        ' ZnTanka 500, ZeiGaku 50, Suuryou 3 give TankaZk 550, TankaKei 1500, TaxKei 150.
        strSQL &= ", " & HiyoInfo.ZnTanka + HiyoInfo.ZeiGaku
        strSQL &= ", " & HiyoInfo.ZnTanka
        strSQL &= ", " & HiyoInfo.ZeiGaku
        strSQL &= ", " & HiyoInfo.Suuryou
        strSQL &= ", " & HiyoInfo.ZnTanka * HiyoInfo.Suuryou
        strSQL &= ", " & HiyoInfo.ZeiGaku * HiyoInfo.Suuryou
        strSQL &= ", " & HiyoInfo.Goukei
        strSQL &= ", NOW"

        strSQL &= ")"

        rc = ComDB.ExecuteSQL(strSQL, False) 'True=成功　False=失敗

        Return rc
    End Function

    ''' <summary>
    ''' Rebuilds the monthly allowance record for the rows matched by strWhere, which must begin
    ''' with " WHERE". Before the threshold month it returns True at once. Otherwise it removes any
    ''' earlier B014 record, and while SyoguKaizen is 2 or more it writes a new one sized from the
    ''' month's units.
    ''' </summary>
    Public Function SaveSyoguKaizenCom(ByVal strWhere As String, ByRef ServiceCD As CodeStruct, ByVal KasanRitu As Integer, ByVal GensanRitu As Integer) As Boolean
        '========================================================================================
        '機能：処遇改善加算共通処理
        '　　　サービス存在時に事業所に所定単位数を作成（既存削除してから作成）
        '戻値：True=正常　False=異常
        '========================================================================================
        If CInt(strCurMonth) < 201204 Then Return True 'Ⅰ・Ⅱが廃止されたため適用されない

        Dim MaxOyaSvcID As Integer
        Dim blnRc As Boolean
        Dim strSelectField As String
        Dim Value As Object
        Dim intOyaID As Integer
        Dim intSvcCount As Integer
        Dim strSQL As String

        ' Taken before the deletions below, so the new ID is one above the largest ID that existed
        ' at the start.
        MaxOyaSvcID = GetMaxOyaID(False)
        If MaxOyaSvcID < 0 Then
            Return False
        End If

        '既存の「所定単位記録」の削除
        '同月内にサービスコード・サービス項目が変更される場合も想定して
        'ここに来る時点で事業所単位なのでサービス項目別に削除する必要なし

        '個人単位で存在する場合
        strSelectField = "SELECT " & OyaIDField _
                & " FROM " & KoSvcTable & strWhere _
                & " AND AddNo = 'B014'"

        ' GetScalar yields one value, so one earlier parent ID is deleted per call.
        Value = New Object
        blnRc = ComDB.GetScalar(strSelectField, Value, False)
        If blnRc = False Then
            Return False
        End If

        If Not Value Is Nothing AndAlso Not IsDBNull(Value) Then
            intOyaID = CInt(Value)

            ' Parent and child rows share the ID, so both tables are cleared for it.
            strSQL = "DELETE FROM " & OyaSvcTable & " WHERE " & OyaIDField _
                    & " = " & intOyaID

            blnRc = ComDB.ExecuteSQL(strSQL, False)    'True=成功　False=失敗
            If blnRc = False Then
                Return False
            End If

            strSQL = "DELETE FROM " & KoSvcTable & " WHERE " & OyaIDField _
                & " = " & intOyaID

            blnRc = ComDB.ExecuteSQL(strSQL, False)    'True=成功　False=失敗
            If blnRc = False Then
                Return False
            End If
        End If

        ' A setting of 0 or 1 ends the work after deletion and reports success.
        If JigyoServiceInfo.SyoguKaizen < 2 Then
            '2020/10まで実施された所定単位数サービス変成対応処理はここまで
            Return True
        End If

        '新設単位作成
        intSvcCount = 0
        strSelectField = "SELECT SUM(Tanisuu)"
        ' AddNo IS NULL is needed because AddNo <> 'A026' is not true for NULL, so basic service
        ' rows would otherwise drop out. The old B014 child row was deleted above and is not
        ' counted.
        strSQL = strSelectField & " FROM " & KoSvcTable _
            & strWhere _
            & " AND (AddNo IS NULL" _
            & " OR AddNo <> 'A026')"

        blnRc = ComDB.GetScalar(strSQL, Value, False)
        If blnRc = False Then
            Return False
        End If
        If Not Value Is Nothing AndAlso Not IsDBNull(Value) Then
            intSvcCount = CInt(Value)
        End If

        '2021/04外部サービス利用加算がある場合は施設入所者と居宅利用者での取得単位値を変える
        intSvcCount += GetSyoguTanisuGaibu33(strWhere)

        ' With zero units nothing is inserted, and the result is the last query's True.
        If intSvcCount > 0 Then
            ' KasanRitu is per mille and GensanRitu per cent, both rounded half away from zero:
            ' 12345 units at 55 give 678.975, rounded to 679; a GensanRitu of 90 then gives 611.1,
            ' rounded to 611.
            intSvcCount = CInt(Math.Round(intSvcCount * KasanRitu / 1000, 0, MidpointRounding.AwayFromZero))
            If GensanRitu > 0 Then
                intSvcCount = CInt(Math.Round(intSvcCount * GensanRitu / 100, 0, MidpointRounding.AwayFromZero))
            End If
            ServiceCD.Tanisu = intSvcCount
            ' Only the two inserts run inside the transaction; the deletions above come before
            ' BeginTransaction, so a rollback here leaves them in effect.
            ComDB.BeginTransaction()

            intOyaID = MaxOyaSvcID + 1
            blnRc = SaveSyoguData(intOyaID, ServiceCD)
            If blnRc = True Then
                ComDB.Commit()
            Else
                ComDB.RollBack()
            End If
            ComDB.EndTransaction()
        End If

        Return blnRc
    End Function

    ''' <summary>
    ''' Extra units for kind 33 only: the summed basic and add units in T031_OyaSvc under the same
    ''' strWhere. A failed query or NULL sum gives 0 rather than an error.
    ''' </summary>
    Public Function GetSyoguTanisuGaibu33(ByVal strWhere As String) As Integer
        Dim intCount As Integer = 0

        If SelSvcSyuruiCD = "33" Then
            Dim strSelect As String
            Dim Value As Object

            strSelect = "SELECT SUM(KhTanisuu + KsTanisuu)" _
                    & " FROM T031_OyaSvc" _
                    & strWhere
            Value = New Object
            If ComDB.GetScalar(strSelect, Value, False) Then
                If Value IsNot Nothing AndAlso Not IsDBNull(Value) Then
                    intCount = CInt(Value)
                End If
            End If
        End If

        Return intCount
    End Function

    ''' <summary>
    ''' Entry point: runs the service-input screen in Kyojyu mode.
    ''' </summary>
    Public Sub Main()
        Dim svc As New ClassSvcInput
        svc.ServiceInput(ClassSvcInput.ServiceType.Kyojyu)
        svc = Nothing
    End Sub

    ''' <summary>
    ''' A code, name, units and a division string. SaveServiceMeisaiData stores Kubun as AddNo,
    ''' while GetRiyoHosokuKyufu uses "0" and "1" to tell per-day or per-meal entries from the
    ''' monthly one.
    ''' </summary>
    Public Structure CodeStruct
        Dim Code As String
        Dim Meisyou As String
        Dim Tanisu As Integer
        Dim Kubun As String
    End Structure

    ''' <summary>
    ''' Input to SaveHiyoMeisaiData: the pre-tax unit price, tax per unit and quantity give its
    ''' derived columns, and Goukei is stored as the amount.
    ''' </summary>
    Public Structure HiyoInfoStruct
        Dim Code As String
        Dim Meisyou As String
        Dim ZnTanka As Integer
        Dim ZeiGaku As Integer
        Dim Suuryou As Integer
        Dim Goukei As Integer
        Dim HskKyfFlg As Byte
        Dim FukaTani As Byte
    End Structure

End Module
