Option Explicit On
Option Strict Off

''' <summary>
''' 値をパラメータ（?）で渡してデータセットに読み込む（DataFill のパラメータ版）
''' </summary>
Module ModuleParamSQL

    ''' <summary>
    ''' SQL の ? に Values を順に当てて読み込み、ds の TableName を読み込んだ表で置き換える。
    ''' </summary>
    Friend Function ParamFill(ByVal db As IxtaTix.ClassComDB, ByVal ds As DataSet, ByVal strSQL As String, _
                              ByVal TableName As String, ByVal ParamArray Values() As Object) As Boolean
        If ds.Tables.Contains(TableName) Then
            ds.Tables.Remove(TableName)
        End If
        Return db.DataFill(ds, strSQL, TableName, Values)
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
