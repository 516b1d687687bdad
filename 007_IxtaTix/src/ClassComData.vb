''' <summary>
''' Provides application-level operations on the main database on top of ClassComDB: allocating
''' sequential IDs, loading master tables into DataSets, and recording CSV output information. Each
''' method creates its own ClassComDB and initialises it for dbMain with the registry path. Reads go
''' through DataFill, which manages its own connection. GetNewID and CSVInfoSet open and close the
''' shared connection themselves. Text values are escaped with SqlText and numeric values filtered
''' through SqlNumber before being concatenated into SQL.
''' </summary>
Public Class ClassComData

    ''' <summary>
    ''' Selects which ID table GetNewID reads and appends to.
    ''' </summary>
    Public Enum IDType
        JgySvcID = 0
        JkyID = 1
        ShikyuID = 2
    End Enum

    '////////////////////////////////////////////////////////////////////
    'メソッド名	：ClassComData.GetNewID
    'メソッド概要	：新しいIDを取得する
    'メソッド説明	：
    'システム名	：ComTalralia
    'サブシステム名	：
    '
    '戻り値　：0以上-新しいID、-1-異常終了
    '引数　：TypeID-IDの種類
    '
    'ID     定数名                      意味
    '0      IDType.JgySvcID             事業所内サービス区分ID
    '1      IDType.JkyID                事変ID
    '2      IDType.ShikyuID             支給管理区分ID
    '
    'Rev.1.2 2007/12/05    前回と今回の契約を別データとクリアする。（支給管理区分ID対応）
    '////////////////////////////////////////////////////////////////////
    Public Function GetNewID(ByVal TypeID As IDType) As Integer

        Dim TableName, FieldName As String

        Dim NewID As Integer = 0
        Dim ObjBuf As Object
        Dim tansFlg As Boolean = False

        Dim db As IxtaTix.ClassComDB
        db = New IxtaTix.ClassComDB

        ' Points the helper at the main database file in the registry folder.
        Call db.DBInitSet(ClassComDB.YJDBName.dbMain)

        ' Case Else covers ShikyuID and any unlisted value.
        Select Case TypeID
            Case IDType.JgySvcID
                TableName = "T002_JgySvcKanriID"
                FieldName = "JgySvcKanriID"
            Case IDType.JkyID
                TableName = "T021_JkyID"
                FieldName = "JkyID"
            Case Else
                '// Rev.1.2 支給管理区分ID追加
                TableName = "T023_ShikyuuKanriID"
                FieldName = "ShikyuuKanriID"
        End Select

        If db.OpenConnection = False Then
            Return -1
        End If

        Dim SQL As String
        ' For JkyID this is SELECT MAX(JkyID) FROM T021_JkyID.
        SQL = "SELECT MAX(" & FieldName & ") FROM " & TableName

        ObjBuf = New Object

        ' GetScalar runs on the connection opened above, since no AutoConnect is passed.
        If db.GetScalar(SQL, ObjBuf) = True Then
            'Ｎｕｌｌにならない時の対応
            If ObjBuf IsNot Nothing AndAlso Not IsDBNull(ObjBuf) Then
                NewID = CInt(ObjBuf)
            End If

            NewID += 1

            ' The INSERT has no column list, so the table's columns must be the ID followed by a
            ' date/time column that receives NOW.
            SQL = "INSERT INTO " & TableName
            SQL = SQL & " VALUES (" & NewID & ",NOW)"
            If db.ExecuteSQL(SQL) = True Then
                tansFlg = True
            End If
        End If
        db.CloseConnection()

        ObjBuf = Nothing
        db = Nothing

        ' Returns -1 if opening, reading or inserting failed.
        If tansFlg = True Then
            Return NewID
        Else
            Return -1
        End If

    End Function

    '/********************************************************************/
    'メソッド名	：CityMasterRead
    'メソッド概要	：市町村マスターの読込み
    'メソッド説明	：
    'システム名	：ComTalralia
    'サブシステム名	：
    '
    'Rev.1.1     04.01.08       市町村名、都道府県名を読込み追加
    '								※市町村コード重複のため副市町村CD(00)指定
    '/********************************************************************/
    Public Function CityMasterRead( _
                   ByRef ds As DataSet, _
                   Optional ByVal TableName As String = "City" _
                                   ) As Boolean

        Dim SQL As String
        Dim rtn As Boolean

        ' Keeps only rows whose FukushiCD is '0', sorted by ShicyousonCD.
        SQL = "SELECT * FROM T011_Shicyouson"
        SQL = SQL & " WHERE FukushiCD = '0'"
        SQL = SQL & " ORDER BY ShicyousonCD"

        Dim db As IxtaTix.ClassComDB
        db = New IxtaTix.ClassComDB

        '初期設定
        db.DBInitSet(ClassComDB.YJDBName.dbMain)

        ' DataFill opens its own connection, so no OpenConnection is needed. It does not clear ds,
        ' so rows add to any existing table with this name.
        rtn = db.DataFill(ds, SQL, TableName)

        db = Nothing

        If rtn = True Then
            ' A successful read with no rows still counts as failure: the user is told to register
            ' cities first and False is returned.
            If ds.Tables(TableName).Rows.Count = 0 Then
                MsgBox("市町村が登録されていません。" & vbCrLf & _
                    "先に市町村を登録してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                rtn = False
            End If
        End If

        Return rtn

    End Function

    '/********************************************************************/
    'メソッド名	：JigyoMasterRead
    'メソッド概要	：事業者マスターの読込み
    'メソッド説明	：
    'システム名	：ComTalralia
    'サブシステム名	：
    '
    'Rev.1.1    H18.04.04  事業者番号が空欄の時、つまり全事業者対象の時
    '                      " WHERE (事業者番号 = '" & JigyoCD & "')" が
    '                      " WHERE (事業者番号 = '')"になっていたので修正
    'Rev.1.2    H19.02.05  JgyNo追加に伴う修正（新マスタ構造対応）
    'Rev.1.3    H21.06.25  市町村別事業者のみ取得する様に変更
    '/********************************************************************/
    Public Function JigyoMasterRead( _
                        ByRef ds As DataSet, _
                        Optional ByVal JigyoCD As String = "", _
                        Optional ByVal strMonthDate As String = "", _
                        Optional ByVal TableName As String = "JgyBase" _
                                   ) As Boolean


        Dim SQL As String
        Dim rtn As Boolean
        Dim WhereSQL As String
        Dim worksql As String

        ' 20090625 Rev.1.3
        WhereSQL = ""
        ' With no JigyoCD, all providers are included.
        If JigyoCD <> "" Then
            WhereSQL = " WHERE (JgyNo = '" & SqlText(JigyoCD) & "')"
        End If

        If strMonthDate <> "" Then
            If WhereSQL = "" Then
                WhereSQL = " WHERE"
            Else
                WhereSQL &= " AND"
            End If
            ' A six-character month gets 31 and 01 appended, so providers whose FromDay to ToDay
            ' range overlaps any day of that month match. Any other length is compared as a single
            ' day value.
            If Len(strMonthDate) = 6 Then
                WhereSQL &= " (FromDay <= " & SqlNumber(strMonthDate) & "31)"
                WhereSQL &= " AND (ToDay >= " & SqlNumber(strMonthDate) & "01)"
            Else
                WhereSQL &= " (FromDay <= " & SqlNumber(strMonthDate) & ")"
                WhereSQL &= " AND (ToDay >= " & SqlNumber(strMonthDate) & ")"
            End If
        End If

        Dim SqlT001 As ClassComSQL
        SqlT001 = New ClassComSQL
        ' ClassComSQL.T001NewSQL builds a grouped subquery from WhereSQL. The join keeps only T001
        ' rows whose FromDay equals the FromDayMax it returns for the same JgyNo.
        worksql = SqlT001.T001NewSQL(WhereSQL)
        SqlT001 = Nothing

        SQL = "SELECT T001.* FROM T001_JgyBase AS T001"
        SQL = SQL & " INNER JOIN (" & worksql & ") AS T001New"
        SQL = SQL & " ON (T001.JgyNo = T001New.JgyNo)"
        SQL = SQL & " AND (T001.FromDay = T001New.FromDayMax)"

        SQL = SQL & " ORDER BY T001.JgyNo"

        Dim db As IxtaTix.ClassComDB
        db = New IxtaTix.ClassComDB

        '初期設定
        db.DBInitSet(ClassComDB.YJDBName.dbMain)

        rtn = db.DataFill(ds, SQL, TableName)

        db = Nothing

        If rtn = True Then
            ' As in CityMasterRead, an empty result shows a message and returns False.
            If ds.Tables(TableName).Rows.Count = 0 Then
                MsgBox("事業者が登録されていません。" & vbCrLf & _
                    "先に事業者を登録してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                rtn = False
            End If
        End If

        Return rtn

    End Function

    '/********************************************************************/
    'メソッド名	：OtherJgMasterRead
    'メソッド概要	：他事業者台帳の読込み
    'メソッド説明	：
    'システム名	：ComTalralia
    'サブシステム名	：
    '
    '/********************************************************************/

    Public Enum OtherJgType
        ''' <summary>
        ''' Selects the filter OtherJgMasterRead applies: JgkFlg rows, SvcFlg rows, or either.
        ''' </summary>
        JogenJg = 0
        ServiceJg = 1
        AllJg = 2
    End Enum

    Public Function OtherJgMasterRead( _
                    ByRef ds As DataSet, _
                    Optional ByVal JgType As OtherJgType = OtherJgType.AllJg, _
                    Optional ByVal TableName As String = "OtherJgy" _
                                   ) As Boolean

        Dim SQL As String
        Dim rtn As Boolean
        Dim WhereSQL As String

        ' Case Else covers AllJg and any unlisted value.
        Select Case JgType
            Case OtherJgType.JogenJg
                WhereSQL = " WHERE JgkFlg = 1"
            Case OtherJgType.ServiceJg
                WhereSQL = " WHERE SvcFlg = 1"
            Case Else
                WhereSQL = " WHERE JgkFlg = 1 OR SvcFlg = 1"
        End Select

        '// Rev.1.2 JgyNo対応の為　マスタ構造が１テーブルとなる
        SQL = "SELECT * FROM T071_OtherJgy"
        SQL = SQL & WhereSQL
        SQL = SQL & " ORDER BY JgyNo"

        Dim db As IxtaTix.ClassComDB
        db = New IxtaTix.ClassComDB

        '初期設定
        db.DBInitSet(ClassComDB.YJDBName.dbMain)

        ' Unlike the other readers, an empty result still returns True.
        rtn = db.DataFill(ds, SQL, TableName)

        db = Nothing

        Return rtn

    End Function

    '/********************************************************************/
    'メソッド名	：CSVInfoSet
    'メソッド概要	：CSV出力情報設定
    'メソッド説明	：
    'システム名	：ComTalralia
    'サブシステム名	：
    '
    'Rev.1.1 19.03.18  請求は事業者別で"INSERT INTO T201_CSVInfo"の処理"
    '                  を開始に移動した。（市区町村累計情報の場合）
    '
    '/********************************************************************/

    Public Enum CSVType
        '//-------------------------------------
        ' Rev.1.1 追加
        '//-------------------------------------
        KyufuSeikyu = 0 '給付請求
        PlanSeikyu = 1  '計画請求
        JogenKanri = 2  '上限管理
        JissekiKiroku = 3 '実績記録
        RiyoFutan = 4 '利用負担
        '// 市区町村別請求　20130424
        TokureiSeikyu = 5 '特例請求
        ChiikiSeikyu = 6 '地域生活支援請求
    End Enum

    Public Function CSVInfoSet( _
                         ByVal JigyoCD As String, _
                         ByVal CityCD As String, _
                         ByVal CSVTitle As String, _
                         ByVal FileType As CSVType, _
                         ByVal SvcMonthFrom As String, _
                         ByVal SvcMonthTo As String, _
                         ByVal ReceMonth As String _
                                  ) As Boolean

        Dim SQL As String
        Dim rtn As Boolean

        Dim FileTypeStr As String

        '// CSV管理へ情報追加
        Dim db As IxtaTix.ClassComDB
        db = New IxtaTix.ClassComDB

        '初期設定
        db.DBInitSet(ClassComDB.YJDBName.dbMain)

        ' The transaction below needs the shared connection open, so failure here returns before
        ' anything runs.
        If db.OpenConnection = False Then
            Return False
        End If

        ''//　Rev.1.1　移動
        db.BeginTransaction()
        ' Deletes any earlier entry for the same JgyNo and CSVTitle, so only one row per pair
        ' remains after the insert.
        SQL = "DELETE FROM T201_CSVInfo"
        SQL = SQL & " WHERE JgyNo = '" & SqlText(JigyoCD) & "'"
        SQL = SQL & " AND CSVTitle = '" & SqlText(CSVTitle) & "'"

        rtn = db.ExecuteSQL(SQL)


        ' The insert runs only if the delete succeeded. Deleting zero rows still counts as
        ' success.
        If rtn = True Then
            ' Maps the output kind to the one-letter FileType code. RiyoFutan and unlisted values
            ' get "F".
            Select Case FileType
                Case CSVType.KyufuSeikyu     'T201_CSVInfoのFileType値
                    FileTypeStr = "S"        '給付請求
                Case CSVType.PlanSeikyu
                    FileTypeStr = "K"        '計画請求
                Case CSVType.TokureiSeikyu
                    FileTypeStr = "T" '特例請求
                Case CSVType.ChiikiSeikyu
                    FileTypeStr = "C" '地域生活支援請求
                Case CSVType.JogenKanri
                    FileTypeStr = "R"        '上限管理
                Case CSVType.JissekiKiroku
                    FileTypeStr = "J"        '実績記録
                Case Else
                    FileTypeStr = "F"
            End Select


            SQL = "INSERT INTO T201_CSVInfo"
            SQL = SQL & " (FileType"
            SQL = SQL & ", [Month]"
            SQL = SQL & ", MonthTo"
            SQL = SQL & ", JgyNo"
            SQL = SQL & ", ShicyousonCD"
            SQL = SQL & ", CSVTitle"
            SQL = SQL & ", MadeTime"
            SQL = SQL & ")"
            SQL = SQL & " VALUES ("
            SQL = SQL & " '" & FileTypeStr & "'"
            ' An empty or non-numeric month is stored as Null through SqlNumber.
            SQL = SQL & ", " & SqlNumber(SvcMonthFrom) 'MonthをSvcMonthFromに変更　2007/02/07 Rev.1.1
            SQL = SQL & ", " & SqlNumber(SvcMonthTo)
            SQL = SQL & ", '" & SqlText(JigyoCD) & "'"
            SQL = SQL & ", '" & SqlText(CityCD) & "'"
            SQL = SQL & ", '" & SqlText(CSVTitle) & "'"
            SQL = SQL & ", NOW"
            SQL = SQL & ")"

            rtn = db.ExecuteSQL(SQL)
        End If

        ' The delete and insert are committed or rolled back together. EndTransaction then clears
        ' the transaction before the connection closes.
        If rtn = True Then
            db.Commit()
        Else
            db.RollBack()
        End If
        db.EndTransaction()

        db.CloseConnection()
        db = Nothing

        Return rtn

    End Function

    'SQL文字列リテラル用にシングルクォートをエスケープする
    Private Function SqlText(ByVal value As String) As String
        ' Doubles each single quote so the value stays inside its quoted literal; O'Neil becomes
        ' O''Neil.
        Return Replace(value, "'", "''")
    End Function

    '数値として埋め込む値は数字のみ許可する
    Private Function SqlNumber(ByVal value As String) As String
        ' The value becomes NULL if it is empty or holds any non-digit character.
        If value = "" OrElse value Like "*[!0-9]*" Then
            ' For example, "12a4" becomes NULL, while "0123" passes through unchanged with its
            ' leading zero.
            Return "NULL"
        End If
        Return value
    End Function

End Class
