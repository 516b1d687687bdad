''' <summary>
''' Holds the shared structures and globals plus two SQL helpers that use the shared ComDB
''' connection. JigyoHiyoMasterSQL builds the query for an office's cost master rows that are valid
''' in a month. GetMaxOyaID reads the largest parent service ID so that new IDs can follow it.
''' SelJigyoCD, strCurMonth and strCurShikyuID are written into every row that the form's save code
''' inserts.
''' </summary>
Module ModuleYJcsvn00

#Region "Structure"

    '--------------------------------------------------------------------------------
    ' コードマスタ情報
    '--------------------------------------------------------------------------------

    Public Structure CodeStruct
        Public Code As String           ' コード
        Public Meisyou As String        ' 名称
        Public Tanisu As Integer        ' 単位数(サービスのみ)
        Public Kubun As String        ' 区分(某かの判断に使用されている)
    End Structure


    '--------------------------------------------------------------------------------
    ' サービス情報
    '--------------------------------------------------------------------------------

    Public Enum EntrySvcCol
        SvcDay
        TimeFrom
        TimeTo
        ServiceMei
        JikanSu
        Tanisu
        RiyoFutan
        Biko
    End Enum


    '--------------------------------------------------------------------------------
    ' 費用情報
    '--------------------------------------------------------------------------------

    Public Structure HiyoInfoStruct
        Public Code As String       ' コード
        Public Meisyou As String    ' 名称
        Public ZnTanka As Integer   ' 税込み単価
        Public ZeiGaku As Integer   ' 税額
        Public Suuryou As Integer   ' 数量
        Public Goukei As Integer    ' 合計
        Public HskKyfFlg As Byte    ' 補助給付の有無
        ''' <summary>
        ''' SaveHiyou sets 0 for daily costs and 1 for monthly ones, matching the FukaTani filters
        ''' in its deletes.
        ''' </summary>
        Public FukaTani As Byte     ' 日月区分(1=月間)
    End Structure

#End Region

#Region "Variable"

    '接続用インスタンス
    Public ComDB As IxtaTix.ClassComDB
    ''' <summary>
    ''' Put into SQL with single quotes doubled.
    ''' </summary>
    Public SelJigyoCD As String
    'データーベースより取得した月 YYYYMM
    Public strCurMonth As String
    ''' <summary>
    ''' Put into SQL without quotes, like strCurMonth.
    ''' </summary>
    Public strCurShikyuID As String

#End Region

#Region "Function"

#Region "サービス保険、事業所費用"

    ''' <summary>事業所費用一覧取得SQL文を作成</summary>
    ''' <param name="JigyoCD">JigyoCD</param>
    ''' <param name="strWhere">所定の抽出条件</param>
    ''' <returns>strSQL</returns>
    Public Function JigyoHiyoMasterSQL(ByVal JigyoCD As String, _
        ByVal strMonth As String, Optional ByVal strWhere As String = "") As String

        Dim strSQL As String
        Dim strSQL5 As String

        ' For each office and cost code, finds the latest FromDay among versions whose range
        ' overlaps the month; day 31 works as the upper bound for every month in a numeric
        ' YYYYMMDD comparison.
        strSQL5 = "SELECT JgyNo, HiyouCD"
        strSQL5 = strSQL5 & ", Max(FromDay) AS FromDayMax"
        strSQL5 = strSQL5 & " FROM T005_Hiyou"
        strSQL5 = strSQL5 & " WHERE FromDay <= " & strMonth & "31"
        strSQL5 = strSQL5 & " AND ToDay >= " & strMonth & "01"
        strSQL5 = strSQL5 & " GROUP BY JgyNo, HiyouCD"

        ' Joining back on that FromDay returns the full row of each code's latest version.
        strSQL = "SELECT T005.*"
        strSQL = strSQL & " FROM (" & strSQL5 & ") AS T005New"
        strSQL = strSQL & " INNER JOIN T005_Hiyou AS T005"
        strSQL = strSQL & " ON T005New.JgyNo = T005.JgyNo"
        strSQL = strSQL & " AND T005New.HiyouCD = T005.HiyouCD"
        strSQL = strSQL & " AND T005New.FromDayMax = T005.FromDay"
        strSQL = strSQL & " WHERE T005.JgyNo = '" & Replace(JigyoCD, "'", "''") & "'"
        ' strWhere follows the office condition directly, so it must be empty or start with AND.
        strSQL = strSQL & strWhere
        strSQL = strSQL & " ORDER BY T005.TaisyouTani, T005.HiyouCD"
        Return strSQL

    End Function

#End Region

    ''' <summary>
    ''' Returns -1 if the query fails, 0 when the table is empty and the maximum is NULL, and
    ''' otherwise the largest CksOyaSvcID; the save methods add one to it for each new row.
    ''' </summary>
    Public Function GetMaxOyaID( _
        Optional ByVal AutoConnect As Boolean = False) As Integer

        Dim intID As Integer = Nothing
        Dim obj As Object = Nothing

        'SQL文の作成
        Dim strSQL5 As String
        strSQL5 = "SELECT MAX(CksOyaSvcID) FROM T131_CksOyaSvc"

        obj = New Object()
        If ComDB.GetScalar(strSQL5, obj, AutoConnect) = False Then
            Return -1
        Else
            If obj Is Nothing OrElse IsDBNull(obj) Then
                intID = 0
            Else
                intID = CInt(obj)
                'データが見つかった連番を返す
            End If
            Return intID
        End If

    End Function

#End Region

End Module
