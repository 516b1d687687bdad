''' <summary>
''' Reads the settings, codes and per-user records needed to enter services for one office, one
''' service type and one month, using shared module state that callers set first: strSelJgSvcID,
''' SelSvcSyuruiCD, strCurMonth, strCurShikyuID and CurSyougaiKbn. GetJigyoService loads the
''' office's settings for the month into JigyoServiceInfo. ServiceCDGetSQL then reads that structure
''' to build service-code queries, so it must run after a successful GetJigyoService. GetSvcCDMaster
''' fills dsSvcCD and dsAddCD through ComSvcDB, while the other lookups go through ComDB. Every
''' month filter appends "01" and "31" to strCurMonth and keeps rows whose FromDay..ToDay range
''' overlaps that month.
''' </summary>
Module ModuleQuateVo
    ''' <summary>
    ''' Used by GetJigyoService, GetRiyoShikyuNaiyo, GetRiyoKeiyaku, GetRiyoKasan and GetMaxOyaID,
    ''' so it must be assigned before any of them runs.
    ''' </summary>
    Public ComDB As IxtaTix.ClassComDB        '上益用DB接続クラス
    ''' <summary>
    ''' Only GetSvcCDMaster queries through this connection in the code here.
    ''' </summary>
    Public ComSvcDB As IxtaTix.ClassComDB     'サービスコード用
    ''' <summary>
    ''' GetSvcCDMaster replaces both datasets with new instances on every call, holding tables
    ''' "SvcCD" and "AddCD".
    ''' </summary>
    Public dsSvcCD As DataSet                   'サービスコード取得用
    Public dsAddCD As DataSet                   'サービスコード用加算コード取得

    ''' <summary>
    ''' Concatenated into SQL without quotes, so it must hold numeric text.
    ''' </summary>
    Public strSelJgSvcID As String              '選択した事業者サービス管理ID
    Public SelJigyoCD As String                 '選択した事業所Ｎｏ
    Public SelSvcSyuruiCD As String             '選択したサービス種類コード
    ''' <summary>
    ''' Year and month as six digits, compared numerically with 200904 in ServiceCDGetSQL. For
    ''' "200904" the filters become FromDay &lt;= 20090431 and ToDay &gt;= 20090401. Day 31 works
    ''' for shorter months because it is only used in comparisons.
    ''' </summary>
    Public strCurMonth As String
    ''' <summary>
    ''' Matched unquoted against ShikyuuKanriID or SKanriID, so it must be numeric text.
    ''' </summary>
    Public strCurShikyuID As String
    ''' <summary>
    ''' An empty value turns off the disability filter in ServiceCDGetSQL, and "0" selects a special
    ''' match there.
    ''' </summary>
    Public CurSyougaiKbn As String
    ''' <summary>
    ''' Holds one T003_JgySvc row for the current month, with Byte codes that ServiceCDGetSQL tests
    ''' against 0, 1 and 2.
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
    Public JigyoServiceInfo As JigyoServiceInfoStruct       '事業所サービス情報
    Public Function GetJigyoService() As Boolean
        JigyoServiceInfo.PublicOrg = 0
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

        ' Rows are sorted by FromDay DESC and only the first row is read, so when several periods
        ' overlap the month, the one that starts latest is used.
        Dim sql As String
        sql = "SELECT PublicOrg, ShiteiKbn"
        sql = sql & ", SisetuKbn, JininHaitiKbn, TeiinKbn"
        sql = sql & ", KiboFrom, KiboTo, YakanSienRiyo, SvcRiyoTeiin"
        sql = sql & ", TeiCyou, JinKetsu, Eiyou, ShiCyoukakuShien"
        sql = sql & ", TokuteiJigyo, FukusiSenmon, TankiKbn, TankiHontaiSvc"
        sql = sql & ", Gekihen80, Gekihen90, IkouAntei"
        sql = sql & ", SyoguKaizen"
        sql = sql & " FROM T003_JgySvc"
        sql = sql & " WHERE JgySvcKanriID = " & strSelJgSvcID
        sql = sql & " AND FromDay <= " & strCurMonth & "31"
        sql = sql & " AND ToDay >= " & strCurMonth & "01"
        sql = sql & " ORDER BY FromDay DESC"
        Dim bRet As Boolean = False
        ' Only the Gekihen80 and Gekihen90 columns go through DBNullToZero. The other numeric
        ' columns are assigned directly, so they are expected to be non-null.
        Dim Cm As New DordaVo.ClassComProc

        Dim Dr As OleDb.OleDbDataReader = Nothing
        If ComDB.OpenReader(Dr, sql) = True Then
            ' If OpenReader fails, the function returns False without a message. If no row
            ' matches, a warning box is shown and JigyoServiceInfo keeps the defaults set above.
            If Dr.Read = True Then
                JigyoServiceInfo.PublicOrg = Dr("PublicOrg")
                JigyoServiceInfo.KijunGaito = Dr("ShiteiKbn")
                JigyoServiceInfo.strSistKbn = Dr("SisetuKbn").ToString
                JigyoServiceInfo.strJininHaichi = Dr("JininHaitiKbn").ToString
                JigyoServiceInfo.strTeiinKbn = Dr("TeiinKbn").ToString
                JigyoServiceInfo.KiboFrom = Dr("KiboFrom")
                JigyoServiceInfo.KiboTo = Dr("KiboTo")
                JigyoServiceInfo.YakanRiyoSu = Dr("YakanSienRiyo")
                JigyoServiceInfo.SvcTeiin = Dr("SvcRiyoTeiin")
                JigyoServiceInfo.Teicho = Dr("TeiCyou")
                JigyoServiceInfo.JinKetu = Dr("JinKetsu")
                JigyoServiceInfo.Eiyo = Dr("Eiyou")
                JigyoServiceInfo.Sicyokaku = Dr("ShiCyoukakuShien")
                JigyoServiceInfo.strTokutei = Dr("TokuteiJigyo").ToString
                JigyoServiceInfo.strFukusi = Dr("FukusiSenmon").ToString
                JigyoServiceInfo.TankiKbn = Dr("TankiKbn")
                JigyoServiceInfo.HontaiSvc = Dr("TankiHontaiSvc").ToString
                JigyoServiceInfo.Gekihen80 = Cm.DBNullToZero(Dr("Gekihen80"))
                JigyoServiceInfo.Gekihen90 = Cm.DBNullToZero(Dr("Gekihen90"))
                JigyoServiceInfo.IkouAntei = Dr("IkouAntei")
                JigyoServiceInfo.SyoguKaizen = Dr("SyoguKaizen")
                bRet = True
            Else
                MsgBox("該当年月のサービス情報がありません。" & vbCrLf & _
                    "事業者情報を確認してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            End If
        End If
        ' Runs on both the found and not-found paths, so the reader is always released before
        ' returning.
        If Dr IsNot Nothing Then Dr.Close()
        Dr = Nothing
        Cm = Nothing

        Return bRet
    End Function

    ''' <summary>
    ''' Returns False as soon as either fill fails, in which case dsAddCD may still hold the
    ''' previous call's data.
    ''' </summary>
    Public Function GetSvcCDMaster() As Boolean
        Dim sql As String
        sql = "SELECT * "
        sql = sql & " FROM M901_SvcCD"
        sql = sql & " WHERE FromDay <= " & strCurMonth & "31"
        sql = sql & " AND ToDay >= " & strCurMonth & "01"
        sql = sql & " AND SvcSyuruiCD = '" & SelSvcSyuruiCD & "'"
        ' Service type "33" is limited to rows with AddNo C014, and its add-on list below is
        ' limited to B014.
        If SelSvcSyuruiCD = "33" Then
            sql = sql & " AND AddNo = 'C014'"
        End If

        dsSvcCD = New DataSet
        If ComSvcDB.DataFill(dsSvcCD, sql, "SvcCD", False) = False Then
            Return False
        End If

        sql = "SELECT AddNo, AddFldName, AddType"
        ' Rows for B014 report column EntrySvcCol.AddEnd (18) instead of their stored Col, which
        ' places that add-on in the last add-on slot of the entry grid.
        sql = sql & ", IIf(AddNo = 'B014'," & EntrySvcCol.AddEnd & ",Col) AS Col"
        sql = sql & ", AddShtName"
        sql = sql & " FROM M903_AddCD"
        If SelSvcSyuruiCD <> "33" Then
            ' The column name is built from the type code, so type "11" tests the flag column
            ' SvcSyurui11.
            sql = sql & " WHERE SvcSyurui" & SelSvcSyuruiCD & " = 1"
        Else
            sql = sql & " WHERE AddNo = 'B014'"
        End If
        sql = sql & " AND FromDay <= " & strCurMonth & "31"
        sql = sql & " AND ToDay >= " & strCurMonth & "01"
        '一時的に障害者加算追加2009/10
        sql = sql & " AND Col > 0"
        ' Rows are ordered by Col, so the add-on definitions come back in grid-slot order.
        sql = sql & " ORDER BY Col"
        dsAddCD = New DataSet
        If ComSvcDB.DataFill(dsAddCD, sql, "AddCD", False) = False Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Returns a service-code SELECT for add-on CodeType, where an empty CodeType means base
    ''' services with AddNo NULL. It returns "" when the office settings make that add-on
    ''' inapplicable, so callers must check for "" before running the query.
    ''' </summary>
    Public Function ServiceCDGetSQL(ByVal CodeType As String, Optional ByVal strKeyVal As String = "") As String
        Dim sql As String
        sql = "SELECT SvcCD, SvcMei, Tanisu"
        sql = sql & ", GensanRitu"
        sql = sql & " FROM M901_SvcCD"
        sql = sql & " WHERE SvcSyuruiCD = '" & SelSvcSyuruiCD & "'"
        sql = sql & " AND FromDay <= " & strCurMonth & "31"
        sql = sql & " AND ToDay >= " & strCurMonth & "01"

        Dim whr As String = ""
        If CodeType = "" Then
            whr = " AND AddNo IS NULL"
        Else
            whr = " AND AddNo = '" & CodeType & "'"
        End If
        If CurSyougaiKbn <> "" Then
            ' SyougaiKbn holds a string of category digits and InStr tests whether one digit is in
            ' it. For example, "2" matches "123" but not "13". Category "0" also accepts rows
            ' whose value is "123456".
            If CurSyougaiKbn = "0" Then
                whr = whr & " AND (SyougaiKbn = '123456'"
                whr = whr & " OR (InStr(1, SyougaiKbn, '0') > 0))"
            Else
                whr = whr & " AND (InStr(1, SyougaiKbn, '" & CurSyougaiKbn & "') > 0)"
            End If
        End If

        Dim bRet As Boolean = True
        ' The code row's scale range must cover the office's range. An office with 21–40 matches a
        ' row with 1–40 but not one with 21–30.
        whr = whr & " AND KiboFrom <= " & JigyoServiceInfo.KiboFrom
        whr = whr & " AND KiboTo >= " & JigyoServiceInfo.KiboTo

        Dim tmp As String
        Select Case CodeType
            Case ""     '給付内容

                whr = whr & " AND PublicOrg = " & JigyoServiceInfo.PublicOrg
                If JigyoServiceInfo.KijunGaito = 1 Then
                    whr = whr & " AND SiteiKijun = 1"
                Else
                    whr = whr & " AND SiteiKijun <> 1"
                    If JigyoServiceInfo.strSistKbn <> "" Then
                        whr = whr & " AND (SisetuKbn IS NULL"
                        whr = whr & " OR SisetuKbn = '" & JigyoServiceInfo.strSistKbn & "')"
                    End If
                End If
                If JigyoServiceInfo.strJininHaichi <> "" Then
                    whr = whr & " AND (JininHaiti IS NULL"
                    whr = whr & " OR JininHaiti = '" & JigyoServiceInfo.strJininHaichi & "')"
                End If
                ' A value of 2 lifts that restriction. If both are 2 there is no filter. If only
                ' TeiCyou is 2, JinKetsu must be 0, and if only JinKetsu is 2, TeiCyou must be 0.
                ' Otherwise both must be 0.
                If JigyoServiceInfo.Teicho = 2 Then
                    If JigyoServiceInfo.JinKetu <> 2 Then
                        whr = whr & " AND JinKetsu = 0"
                    End If
                Else
                    If JigyoServiceInfo.JinKetu = 2 Then
                        whr = whr & " AND TeiCyou = 0"
                    Else
                        whr = whr & " AND (TeiCyou = 0 AND JinKetsu = 0)"
                    End If
                End If

            Case "A002", "A037", "A038", "B006"     '施設種別/提供時間帯

                whr = whr & " AND PublicOrg = " & JigyoServiceInfo.PublicOrg
                If SelSvcSyuruiCD = "81" Or SelSvcSyuruiCD = "82" Then
                    ' For types 81 and 82, Naibu is 1 when the facility class is "2" and 0
                    ' otherwise.
                    whr = whr & " AND Naibu = " & IIf(JigyoServiceInfo.strSistKbn = "2", "1", "0")
                End If

            Case "A007"     '口腔連携強化加算

                If strKeyVal <> "" Then
                    whr = whr & " AND AddValue = " & strKeyVal
                End If

            Case "A013"     '栄養プロセス

                ' An Eiyo value of 1 makes this add-on inapplicable. Any other value is matched
                ' directly, except that from 200904 onward a value of 4 queries code 3.
                If JigyoServiceInfo.Eiyo = 1 Then
                    bRet = False
                Else
                    tmp = JigyoServiceInfo.Eiyo
                    If CInt(strCurMonth) >= 200904 And tmp = "4" Then
                        tmp = "3"   '200904以降で4(Ⅳ)は3(Ⅲ)でも可能
                    End If
                    whr = whr & " AND Eiyou = " & tmp
                End If

            Case "A024"     '初回加算

                ' Applies only when Sicyokaku is 2 and adds no extra filter.
                If JigyoServiceInfo.Sicyokaku <> 2 Then
                    bRet = False
                End If

            Case "A025"     '重度適応指導加算Ⅰ
                ' A25 and A26 apply only when their Gekihen count is non-zero, which includes the
                ' zero that DBNullToZero gives for null.
                If JigyoServiceInfo.Gekihen80 = 0 Then
                    bRet = False
                End If
            Case "A026"     '重度適応指導加算Ⅱ
                If JigyoServiceInfo.Gekihen90 = 0 Then
                    bRet = False
                End If
            Case "A042"     '栄養マネジメント強化加算
                whr = whr & " AND Eiyou = " & JigyoServiceInfo.Eiyo

            Case "B001"     '特定事業所加算

                ' Compared as strings, so "" and "1" make the add-on inapplicable. "3" gives
                ' AddValue = 2, one below the stored code.
                If JigyoServiceInfo.strTokutei > "1" Then
                    whr = whr & " AND AddValue = " & (CInt(JigyoServiceInfo.strTokutei) - 1)
                Else
                    bRet = False
                End If

            Case "B002"     '福祉専門職員配置

                If JigyoServiceInfo.strFukusi > "1" Then
                    whr = whr & " AND AddValue = " & (CInt(JigyoServiceInfo.strFukusi) - 1)
                Else
                    bRet = False
                End If

            Case "B003"     '人員配置区分

                whr = whr & " AND PublicOrg = " & JigyoServiceInfo.PublicOrg
                whr = whr & " AND JininHaiti = '" & JigyoServiceInfo.strJininHaichi & "'"

            Case "B004"     '施設種別

                whr = whr & " AND SisetuKbn = '" & JigyoServiceInfo.strSistKbn & "'"

            Case "B012"     '移行対応加算

                ' Applies only when IkouAntei is non-zero and adds no extra filter.
                If JigyoServiceInfo.IkouAntei = 0 Then
                    bRet = False
                End If

            Case "B014"     '障害者ケア加算

                ' A SyoguKaizen of 3 gives AddValue 2. Rows must also match TankiKbn, and an empty
                ' HontaiSvc matches only rows where HontaiSvc is NULL.
                If JigyoServiceInfo.SyoguKaizen > 1 Then
                    whr = whr & " AND AddValue = " & JigyoServiceInfo.SyoguKaizen - 1
                    whr = whr & " AND TankiKbn = " & JigyoServiceInfo.TankiKbn
                    If JigyoServiceInfo.HontaiSvc <> "" Then
                        whr = whr & " AND HontaiSvc = '" & JigyoServiceInfo.HontaiSvc & "'"
                    Else
                        whr = whr & " AND HontaiSvc IS NULL"
                    End If
                Else
                    bRet = False
                End If

        End Select
        ' ORDER BY is added only when a query is returned, so an inapplicable add-on yields just
        ' "".
        If bRet = True Then
            whr = whr & " ORDER BY SvcCD"
            ServiceCDGetSQL = sql & whr
        Else
            ServiceCDGetSQL = ""
        End If
    End Function

    ''' <summary>
    ''' Takes its month and office from parameters, not from module state. The subquery finds, for
    ''' each JgyNo and HiyouCD, the latest FromDay among rows overlapping strMonth, and the join
    ''' returns that full row. With periods starting 20090101 and 20090401, both overlapping 200904,
    ''' the 20090401 row wins. strWhere is appended as-is, so it must start with " AND ".
    ''' </summary>
    Public Function JigyoHiyoMasterSQL(ByVal JigyoCD As String, ByVal strMonth As String, Optional ByVal strWhere As String = "") As String
        Dim sql As String
        Dim subSql As String
        subSql = "SELECT JgyNo, HiyouCD"
        subSql = subSql & ", Max(FromDay) AS FromDayMax"
        subSql = subSql & " FROM T005_Hiyou"
        subSql = subSql & " WHERE FromDay <= " & strMonth & "31"
        subSql = subSql & " AND ToDay >= " & strMonth & "01"
        subSql = subSql & " GROUP BY JgyNo, HiyouCD"

        sql = "SELECT T005.*"
        sql = sql & " FROM (" & subSql & ") AS T005New"
        sql = sql & " INNER JOIN T005_Hiyou AS T005"
        sql = sql & " ON T005New.JgyNo = T005.JgyNo"
        sql = sql & " AND T005New.HiyouCD = T005.HiyouCD"
        sql = sql & " AND T005New.FromDayMax = T005.FromDay"
        sql = sql & " WHERE T005.JgyNo = '" & JigyoCD & "'"
        sql = sql & strWhere
        sql = sql & " ORDER BY T005.TaisyouTani, T005.HiyouCD"
        Return sql
    End Function

    Public Structure CodeStruct
        Dim Code As String
        Dim Meisyou As String
        Dim Tanisu As Integer
        Dim Kubun As String
    End Structure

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
    Public dsRiyosyaAdd As DataSet          '対象利用者の加算情報
    Public Enum EntrySvcCol
        SvcDay = 0      'サービス日付
        TimeFrom        '開始時間
        TimeTo          '終了時間
        ServiceMei      '業務内容
        TuinJouKou      '通院乗降介助
        IdouJikan       '移動時間
        IdouTimeFrom    '移動開始時間
        IdouTimeTo      '移動終了時間
        HelperType      '担当区分
        JikanSu         '時間数
        NinMe           '人目
        KihonTani       '基本単位数
        KasanTani       '加算単位数

        AddStart        '加算開始コントロール配列位置
        ''' <summary>
        ''' The explicit 18 leaves indexes 14–17 unnamed between AddStart (13) and AddEnd, giving
        ''' six add-on slots. Later members continue from 19 up to Biko at 24. Adding a member above
        ''' AddStart shifts AddStart but not AddEnd.
        ''' </summary>
        AddEnd = 18     '加算終了コントロール配列位置
        JituNinzu       '実人数

        FutariChange    '２人目への変更
        Syukei          '集計
        Fukusu          '複数のデータ件数
        HelperMei       '担当者名
        Biko            '備考
    End Enum

    ''' <summary>
    ''' Returns -1 when GetScalar fails, 0 when it yields Nothing, and 1 when a category string was
    ''' found and placed in SyogaiKubun.
    ''' </summary>
    Public Function GetRiyoShikyuNaiyo(ByRef SyogaiKubun As String) As Integer
        SyogaiKubun = ""

        '給付支給決定
        Dim sql As String
        sql = " WHERE ShikyuuKanriID = " & strCurShikyuID
        sql = sql & " AND FromDay <= " & strCurMonth & "31"
        sql = sql & " AND ToDay >= " & strCurMonth & "01"

        Dim sqlOrder As String
        sqlOrder = " ORDER BY FromDay DESC"

        Dim strSql As String

        ' This is a string comparison: types "81" and above read T025_JkySkyNx filtered by service
        ' type, and the others read T024_Shikyuu. The latest overlapping period comes first.
        If SelSvcSyuruiCD >= "81" Then
            strSql = "SELECT SyougaiKbnA FROM T025_JkySkyNx"
            strSql = strSql & sql
            strSql = strSql & " AND SvcSyuruiCD = '" & SelSvcSyuruiCD & "'"
            strSql = strSql & sqlOrder
        Else
            strSql = "SELECT SyougaiKbnN FROM T024_Shikyuu"
            strSql = strSql & sql & sqlOrder
        End If
        Dim DataInt As Integer = -1

        Dim DataObj As Object = New Object
        If ComDB.GetScalar(strSql, DataObj, False) = True Then
            If DataObj Is Nothing Then
                SyogaiKubun = ""
                DataInt = 0
            Else
                SyogaiKubun = DataObj.ToString
                DataInt = 1
            End If
        End If

        Return DataInt
    End Function

    ''' <summary>
    ''' On success the open reader is handed back through dr, and the caller must read and close it.
    ''' Rows are grouped by SvcNx1CD and then ordered by FromDay.
    ''' </summary>
    Public Function GetRiyoKeiyaku(ByRef dr As OleDb.OleDbDataReader) As Boolean

        Dim strSql As String = "SELECT FromDay, ToDay"
        strSql = strSql & ", SvcSyuruiCD, SvcNx1CD, KeiyakuRyou"
        strSql = strSql & " FROM T026_Keiyaku"
        strSql = strSql & " WHERE ShikyuuKanriID = " & strCurShikyuID
        strSql = strSql & " AND JgySvcKanriID = " & strSelJgSvcID
        strSql = strSql & " AND FromDay <= " & strCurMonth & "31"
        strSql = strSql & " AND ToDay >= " & strCurMonth & "01"
        strSql = strSql & " ORDER BY SvcNx1CD, FromDay"

        If ComDB.OpenReader(dr, strSql) = False Then
            Return False
        End If
        Return True

    End Function

    Public Function GetRiyoKasan() As Boolean
        dsRiyosyaAdd = Nothing

        Dim sql As String
        sql = "SELECT * FROM T038_JkyAdd"
        sql = sql & " WHERE SKanriID = " & strCurShikyuID
        sql = sql & " AND JgySvcKanriID = " & strSelJgSvcID
        sql = sql & " AND FromDay <= " & strCurMonth & "31"
        sql = sql & " AND ToDay >= " & strCurMonth & "01"
        sql = sql & " ORDER BY FromDay DESC"
        ' Always leaves a new DataSet in dsRiyosyaAdd even when the fill fails. Rows are ordered
        ' with the latest FromDay first.
        dsRiyosyaAdd = New DataSet
        If ComDB.DataFill(dsRiyosyaAdd, sql, "T038", False) = False Then
            Return False
        End If

        Return True

    End Function


    ''' <summary>
    ''' Returns -1 when the query fails, 0 when MAX is null because the table is empty, and
    ''' otherwise the highest OyaSvcID.
    ''' </summary>
    Public Function GetMaxOyaID(Optional ByVal AutoConnect As Boolean = False) As Integer
        Dim ret As Integer = 0
        Dim sql As String = "SELECT MAX(OyaSvcID) FROM T031_OyaSvc"
        Dim DataObj As Object = New Object
        If ComDB.GetScalar(sql, DataObj, AutoConnect) Then
            If DataObj Is Nothing Or IsDBNull(DataObj) Then
            Else
                ret = DataObj
            End If
        Else
            Return -1
        End If
        Return ret
    End Function
End Module
