Option Explicit On
Option Strict Off

''' <summary>
''' 値をパラメータ（?）で渡してデータセットに読み込む（DataFill のパラメータ版）
''' </summary>
Module ModuleParamSQL

    ''' <summary>
    ''' SQL の ? に Values を順に当てて読み込み、ds の TableName を読み込んだ表で置き換える。
    ''' 接続は自分で開いて閉じる。
    ''' </summary>
    Friend Function ParamFill(ByVal db As IxtaTix.ClassComDB, ByVal ds As DataSet, ByVal strSQL As String, _
                              ByVal TableName As String, ByVal ParamArray Values() As Object) As Boolean
        Dim dr As OleDb.OleDbDataReader = Nothing
        Dim tbl As New DataTable(TableName)

        If db.OpenConnection() = False Then Return False
        Try
            If db.OpenReader(dr, strSQL, Values) = False Then Return False
            tbl.Load(dr)
            dr.Close()
        Finally
            db.CloseConnection()
        End Try

        '画面側で値を書き換えるため制約・読み取り専用は外す
        tbl.Constraints.Clear()
        For Each col As DataColumn In tbl.Columns
            col.ReadOnly = False
            col.AllowDBNull = True
            col.Unique = False
        Next
        tbl.AcceptChanges()

        If ds.Tables.Contains(TableName) Then
            ds.Tables.Remove(TableName)
        End If
        ds.Tables.Add(tbl)
        Return True
    End Function

    ''' <summary>
    ''' SQL の ? に Values を順に当てて単一の値を取得する。接続は自分で開いて閉じる。
    ''' </summary>
    Friend Function ParamScalar(ByVal db As IxtaTix.ClassComDB, ByVal strSQL As String, _
                                ByRef Value As Object, ByVal ParamArray Values() As Object) As Boolean
        If db.OpenConnection() = False Then Return False
        Try
            Return db.GetScalar(strSQL, Value, Values)
        Finally
            db.CloseConnection()
        End Try
    End Function

End Module
