' Wraps Jet OLE DB access to the application's database files. DBInitSet builds a data path and
' connection string that the other methods read. OpenConnection and CloseConnection manage one
' shared OleDbConnection, which the command methods use and enlist in once BeginTransaction has
' set a transaction. The expected order is DBInitSet, OpenConnection, then optionally
' BeginTransaction, Commit or RollBack, and EndTransaction, then CloseConnection. DataFill and
' DataSetUpdate instead open their own connection from the connection string. Errors are shown
' through DordaVo.ClassComProc, logged, and reported as False; ADOX handles linked tables and JRO
' handles compaction.
Imports OleDb

Public Class ClassComDB

    ''' <summary>
    ''' Empty until DBInitSet gets a database name. OpenConnection and the first DataFill overload
    ''' treat empty as "not initialised" and return False.
    ''' </summary>
    Private strConn As String = ""
    ''' <summary>
    ''' Full path of the database file, kept so DBCompact can copy the compacted file back over it.
    ''' </summary>
    Private strDataPath As String = ""
    ''' <summary>
    ''' Password given to DBInitSet, or its default; DBCompact reuses it for the compacted copy.
    ''' </summary>
    Private strPassword As String = ""

    ''' <summary>
    ''' Shared by ExecuteSQL, OpenReader, GetScalar, ParamCommand and BeginTransaction. It must
    ''' already be open for them unless AutoConnect is passed.
    ''' </summary>
    Private con As New OleDbConnection
    ''' <summary>
    ''' Nothing outside a transaction. While it is set, every command built on con gets it assigned,
    ''' so those commands join the transaction.
    ''' </summary>
    Private trn As OleDbTransaction = Nothing

    ''' <summary>
    ''' The first four values map to fixed file names in DBInitSet and TableLink. dbOther maps to
    ''' none, so the caller must pass the file name itself.
    ''' </summary>
    Public Enum YJDBName
        dbUser = 0
        dbMain = 1
        dbPostCD = 2
        dbSvcCD = 3
        dbOther = 99
    End Enum

    '初期設定
    Public Sub DBInitSet(ByVal DBNameID As YJDBName, _
                         Optional ByVal DBPath As String = "", _
                         Optional ByVal Password As String = "", _
                         Optional ByVal DBName As String = "")

        '空ならば名前設定
        Select Case DBNameID
            ' For the four known IDs the DBName argument is overwritten: DBInitSet(dbMain, , ,
            ' "X.ysd") still opens YJMain.ysd. Only dbOther or an unlisted value keeps the
            ' caller's name.
            Case YJDBName.dbUser
                DBName = "YJUser.ysd"
            Case YJDBName.dbMain
                DBName = "YJMain.ysd"
            Case YJDBName.dbPostCD
                DBName = "YJPostCD.ysd"
            Case YJDBName.dbSvcCD
                DBName = "YJSvcCD.ysd"
        End Select

        ' On this early exit strConn keeps its previous value, which is empty on a fresh instance,
        ' so a later OpenConnection reports that setup is missing.
        If DBName = "" Then
            My.Application.Log.WriteEntry("ＤＢ名が設定されていません。", TraceEventType.Warning)
            Exit Sub
        End If

        'レジストリの取得
        If DBPath = "" Then
            Dim ObjReg As DordaVo.ClassComReg
            ObjReg = New DordaVo.ClassComReg
            ' When no path is passed, the folder comes from the COMMON/DataPath value read through
            ' DordaVo.ClassComReg.
            DBPath = ObjReg.ReadRegValue("COMMON", "DataPath")
            ObjReg = Nothing
        End If

        '最後が「\」でない場合は追加
        If Microsoft.VisualBasic.Right(DBPath, 1) <> "\" Then
            DBPath = DBPath & "\"
        End If
        strDataPath = DBPath & DBName

        ' An empty password is replaced by a default before it goes into the connection string.
        If Password = "" Then
            Password = "YOUR_DB_PASSWORD"
        End If
        strPassword = Password

        '接続文字列の設定
        strConn = "Provider=Microsoft.Jet.OLEDB.4.0;"
        ' Gives Provider=Microsoft.Jet.OLEDB.4.0;Data Source=<folder>\YJMain.ysd;Jet
        ' OLEDB:Database Password='<password>' for dbMain.
        strConn = strConn & "Data Source=" & strDataPath & ";"
        strConn = strConn & "Jet OLEDB:Database Password='" & Password & "'"

    End Sub

    'コネクションを開く
    Public Function OpenConnection() As Boolean

        ' Refuses to open before DBInitSet has produced a connection string.
        If strConn = "" Then
            My.Application.Log.WriteEntry("初期設定されていません。", TraceEventType.Warning)
            Return False
        End If

        ' Reassigned on every open, so a DBInitSet run between opens takes effect on the next one.
        con.ConnectionString = strConn

        Try
            ' Opening an already open connection throws, which is reported as an open error with
            ' False. Pair each open with CloseConnection.
            con.Open()
        Catch ex As Exception
            Dim ObjProc As DordaVo.ClassComProc
            ObjProc = New DordaVo.ClassComProc
            ObjProc.SystemErrMsgShow("ＤＢオープンエラー", ex.Message)
            ObjProc = Nothing
            My.Application.Log.WriteException(ex)
            Return False
        End Try

        Return True

    End Function

    'コネクションを閉じる
    Public Sub CloseConnection()

        Try
            ' Closing a closed connection does nothing. Any error here is swallowed so cleanup
            ' never throws to the caller.
            con.Close()
        Catch ex As Exception
            'コネクションを閉じる時のエラーは
            '意識しない。
        End Try

    End Sub

    'SQL文を実行
    Public Function ExecuteSQL(ByVal strSQL As String, _
                               Optional ByVal AutoConnect As Boolean = False) As Boolean

        ' The result starts as True and only the catch below clears it. A failed auto-open returns
        ' False before any SQL runs.
        ExecuteSQL = True

        '自動で接続・切断する
        If AutoConnect = True Then
            ' With AutoConnect, con must be closed on entry, and it is closed again afterwards
            ' even when the statement fails.
            If OpenConnection() = False Then
                Return False
            End If
        End If

        Using cmd As New OleDbCommand()

            cmd.Connection = con
            ' Attaching the open transaction is required: while one is pending, OLE DB rejects a
            ' command on this connection that lacks it.
            If IsNothing(trn) = False Then
                cmd.Transaction = trn
            End If
            cmd.CommandText = strSQL

            Try
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                Dim ObjProc As DordaVo.ClassComProc
                ObjProc = New DordaVo.ClassComProc
                ObjProc.SystemErrMsgShow("データ更新エラー", ex.Message)
                ObjProc = Nothing
                My.Application.Log.WriteException(ex)
                ExecuteSQL = False
            End Try

        End Using

        If AutoConnect = True Then
            CloseConnection()
        End If

    End Function

    'トランザクションの開始
    Public Sub BeginTransaction()
        ' Needs con to be open. trn stays set until EndTransaction, and every command on con joins
        ' it in the meantime.
        trn = con.BeginTransaction
    End Sub

    'COMMIT
    Public Sub Commit()
        ' Commit and RollBack leave trn assigned. EndTransaction must follow, or later commands
        ' are still given the finished transaction.
        trn.Commit()
    End Sub

    'Rollback
    Public Sub RollBack()
        trn.Rollback()
    End Sub

    'トランザクションの終了
    Public Sub EndTransaction()
        ' Clearing trn makes subsequent commands on con run outside any transaction.
        trn.Dispose()
        trn = Nothing
    End Sub

    'DataFill
    Public Function DataFill(ByRef ds As DataSet, _
                             ByVal strSQL As String, _
                             ByVal TableName As String, _
                             Optional ByVal DataSetClear As Boolean = False) As Boolean

        If strConn = "" Then
            My.Application.Log.WriteEntry("初期設定されていません。", TraceEventType.Warning)
            Return False
        End If

        Try
            If DataSetClear = True Then
                ' Clear empties every table in ds, not just TableName. Without it, Fill appends to
                ' rows already in the table.
                ds.Clear()
            End If

            ' The adapter gets the connection string, not con, so it opens and closes its own
            ' connection. It needs no OpenConnection call and never sees trn.
            Using adp As New OleDbDataAdapter(strSQL, strConn)
                adp.Fill(ds, TableName)
            End Using
        Catch ex As Exception
            Dim ObjProc As DordaVo.ClassComProc
            ObjProc = New DordaVo.ClassComProc
            ObjProc.SystemErrMsgShow("データ取得エラー", ex.Message)
            ObjProc = Nothing
            My.Application.Log.WriteException(ex)
            Return False
        End Try

        Return True

    End Function

    'Dataset更新
    Public Function DataSetUpdate(ByRef ds As DataSet, _
                                  ByVal strSQL As String, _
                                  ByVal TableName As String) As Boolean

        '----------------------------------------------------------------------------
        '重要！！
        '更新する時は、必ず主キーを設定する必要がある
        '----------------------------------------------------------------------------

        Try
            ' strSQL must be the SELECT that shaped the table. The command builder derives INSERT,
            ' UPDATE and DELETE from it, and Update applies each row according to its RowState.
            Using adp As New OleDbDataAdapter(strSQL, strConn)
                Using builder As New OleDb.OleDbCommandBuilder(adp)
                    adp.Update(ds, TableName)
                End Using
            End Using
        Catch ex As Exception
            Dim ObjProc As DordaVo.ClassComProc
            ObjProc = New DordaVo.ClassComProc
            ObjProc.SystemErrMsgShow("データ更新エラー", ex.Message)
            ObjProc = Nothing
            My.Application.Log.WriteException(ex)
            Return False
        End Try

        Return True

    End Function

    'データ取得
    Public Function OpenReader(ByRef dr As OleDbDataReader, _
                               ByVal strSQL As String) As Boolean

        ' Runs on con, so the connection must already be open. The caller must close dr before
        ' issuing another command on the same connection.
        OpenReader = True

        Try
            Using cmd As New OleDbCommand()

                cmd.Connection = con
                If IsNothing(trn) = False Then
                    cmd.Transaction = trn
                End If
                cmd.CommandText = strSQL

                dr = cmd.ExecuteReader()

            End Using
        Catch ex As Exception
            Dim ObjProc As DordaVo.ClassComProc
            ObjProc = New DordaVo.ClassComProc
            ObjProc.SystemErrMsgShow("データ取得エラー", ex.Message)
            ObjProc = Nothing
            My.Application.Log.WriteException(ex)
            OpenReader = False
        End Try

    End Function

    '単一値の取得
    Public Function GetScalar(ByVal strSQL As String, _
                               ByRef scalarObject As Object, _
                              Optional ByVal AutoConnect As Boolean = False) As Boolean

        ' Same connect and close handling as ExecuteSQL. scalarObject receives Nothing when the
        ' query returns no rows and DBNull when the first value is Null.
        GetScalar = True

        '自動で接続・切断する
        If AutoConnect = True Then
            If OpenConnection() = False Then
                Return False
            End If
        End If

        Try
            Using cmd As New OleDbCommand()

                cmd.Connection = con
                If IsNothing(trn) = False Then
                    cmd.Transaction = trn
                End If
                cmd.CommandText = strSQL

                scalarObject = cmd.ExecuteScalar()

            End Using
        Catch ex As Exception
            Dim ObjProc As DordaVo.ClassComProc
            ObjProc = New DordaVo.ClassComProc
            ObjProc.SystemErrMsgShow("データ取得エラー", ex.Message)
            ObjProc = Nothing
            My.Application.Log.WriteException(ex)
            GetScalar = False
        End Try

        '自動で切断する
        If AutoConnect = True Then
            CloseConnection()
        End If

    End Function

    'テーブルリンク
    Public Function TableLink(ByVal LinkDBNameID As YJDBName, _
                              ByVal LinkTableName As String, _
                              Optional ByVal DBPath As String = "", _
                              Optional ByVal Password As String = "", _
                              Optional ByVal DBName As String = "" _
                                                     ) As Boolean

        '空ならば名前設定
        Select Case LinkDBNameID
            ' Same ID-to-file mapping as DBInitSet; a known ID overrides the DBName argument.
            Case YJDBName.dbUser
                DBName = "YJUser.ysd"
            Case YJDBName.dbMain
                DBName = "YJMain.ysd"
            Case YJDBName.dbPostCD
                DBName = "YJPostCD.ysd"
            Case YJDBName.dbSvcCD
                DBName = "YJSvcCD.ysd"
        End Select

        If DBName = "" Then
            My.Application.Log.WriteEntry("ＤＢ名が設定されていません。", TraceEventType.Warning)
            Return False
        End If

        'レジストリの取得
        If DBPath = "" Then
            Dim ObjReg As DordaVo.ClassComReg
            ObjReg = New DordaVo.ClassComReg
            DBPath = ObjReg.ReadRegValue("COMMON", "DataPath")
            ObjReg = Nothing
        End If

        '最後が「\」でない場合は追加
        If Microsoft.VisualBasic.Right(DBPath, 1) <> "\" Then
            DBPath = DBPath & "\"
        End If

        ' The default password is for the file being linked to, not the database the catalog
        ' opens.
        If Password = "" Then
            Password = "YOUR_DB_PASSWORD"
        End If

        Dim cat As ADOX.Catalog
        Dim tbl As ADOX.Table
        Dim ObjProc As DordaVo.ClassComProc

        Try
            ' Catalogオブジェクトの作成
            cat = New ADOX.Catalog()
            ' ActiveConnectionに接続文字列を設定
            cat.ActiveConnection = strConn
            ' Tableオブジェクトの作成
            tbl = New ADOX.Table()

            ' Creates a linked table named LinkTableName in the database strConn points to. It
            ' refers to the table of the same name in DBPath & DBName, so DBInitSet must already
            ' target the receiving database.
            With tbl
                .Name = LinkTableName
                .ParentCatalog = cat
                'リンク切れを判定するためのもの
                .Properties("Jet OLEDB:Create Link").Value = True
                'リンクするテーブルのデータベース（mdbへのパス）
                .Properties("Jet OLEDB:Link Datasource").Value = DBPath & DBName
                'リンクするテーブルのデータベースがパスワードで保護されている場合は、当パラメーターをセット
                .Properties("Jet OLEDB:Link Provider String").Value = "MS Access;Pwd=" & Password
                'リンクするテーブル名を設定
                .Properties("Jet OLEDB:Remote Table Name").Value = LinkTableName
            End With
            ' Tableの追加
            cat.Tables.Append(tbl)
            ' Releases the table and closes the catalog's own ADO connection so the database file
            ' is not held open.
            tbl = Nothing
            cat.ActiveConnection.Close()
            cat = Nothing
        Catch ex As Exception
            ' On failure the catalog connection is closed only if the catalog was created and its
            ' connection was assigned.
            If Not IsNothing(cat) AndAlso Not IsNothing(cat.ActiveConnection) Then cat.ActiveConnection.Close()
            ObjProc = New DordaVo.ClassComProc
            ObjProc.SystemErrMsgShow("ＤＢリンクエラー", ex.Message)
            ObjProc = Nothing
            My.Application.Log.WriteException(ex)
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Drops the table named LinkTableName from the database at strConn if it is present. An absent
    ''' name, or an error while deleting, is silently ignored.
    ''' </summary>
    Public Sub DeleteLinkTable(ByVal LinkTableName As String)

        Dim cat As New ADOX.Catalog()

        '// Activeconnection に Open済みの Connectionオブジェクトを設定することでも可
        cat.ActiveConnection = strConn

        Try
            ' Stops after the first match, because deleting changes the Tables collection being
            ' enumerated.
            For Each tbl In cat.Tables
                If tbl.Name = LinkTableName Then
                    cat.Tables.Delete(LinkTableName)
                    Exit For
                End If
            Next
        Catch ex As Exception

        End Try

        cat.ActiveConnection.Close()
        cat = Nothing

    End Sub
    'データＤＢ最適化
    Public Function DBCompact(ByVal WorkPath As String, _
                              ByVal WorkFileName As String, _
                              ByVal ReturnCopy As Boolean) As Boolean

        ' Saves the live connection string and path, because the DBInitSet call below overwrites
        ' both fields.
        Dim connectionString As String = strConn
        Dim strBackUpFile As String = strDataPath
        Dim strSrcFile As String

        Dim ObjProc As DordaVo.ClassComProc

        ' Adds a trailing separator to the work folder, as DBInitSet does for its path.
        If Microsoft.VisualBasic.Right(WorkPath, 1) <> "\" Then
            WorkPath = WorkPath & "\"
        End If

        ' With dbOther the file name comes from WorkFileName, and the password is the one this
        ' instance was set up with. The compacted file is written with that password.
        Call DBInitSet(YJDBName.dbOther, WorkPath, strPassword, WorkFileName)
        ' Despite its name, strSrcFile holds the connection string of the work copy, which is the
        ' compaction target. DBInitSet with dbOther built it from WorkPath, WorkFileName and the
        ' stored password.
        strSrcFile = strConn

        '////////////////////////////////////////////////////
        strConn = connectionString
        ' Restores the fields so this instance points at the original database again.
        strDataPath = strBackUpFile

        ObjProc = New DordaVo.ClassComProc

        '古いゴミファイルが存在する場合がある為、削除する
        If ObjProc.DeleteFile(WorkPath & WorkFileName) = False Then
            ObjProc = Nothing
            Return False
        End If

        ' データベースの最適化
        Dim objJro As New JRO.JetEngineClass()
        Try
            ' Reads the live database through connectionString and writes a compacted copy to
            ' WorkPath & WorkFileName.
            objJro.CompactDatabase(connectionString, strSrcFile)
        Catch ex As Exception
            ObjProc.SystemErrMsgShow("データ最適化エラー", ex.Message)
            My.Application.Log.WriteException(ex)
            ObjProc = Nothing
            objJro = Nothing
            Return False
        End Try

        objJro = Nothing

        '最適化したファイルを入れ替え
        If ReturnCopy = True Then
            ' With ReturnCopy the compacted copy overwrites the original file; otherwise it is
            ' left only in the work folder.
            If ObjProc.FileCopy(WorkPath & WorkFileName, strBackUpFile, True) = False Then
                ObjProc = Nothing
                Return False
            End If
        End If
        '////////////////////////////////////////////////////

        ObjProc = Nothing
        Return True

    End Function

    ' ==========================================================================
    ' 値をパラメータ（?）で渡す版。SQL文の ? に Values を順に当てる。
    ' ==========================================================================
    Private Function ParamCommand(ByVal strSQL As String, ByVal Values() As Object) As OleDbCommand
        ' OLE DB binds parameters by position, so the "@pN" names are ignored and Values must
        ' follow the order of the ? marks. For example, "UPDATE T SET A=? WHERE B=?" with {5, "x"}
        ' binds 5 then "x". The caller disposes the command.
        Dim cmd As New OleDbCommand(strSQL, con)
        If IsNothing(trn) = False Then
            cmd.Transaction = trn
        End If
        For i As Integer = 0 To Values.Length - 1
            ' Converts a Nothing element to DBNull so it is stored as Null.
            cmd.Parameters.AddWithValue("@p" & i, If(Values(i), DBNull.Value))
        Next
        Return cmd
    End Function

    'SQL文を実行（パラメータ付き）
    Public Function ExecuteSQL(ByVal strSQL As String, ByVal Values() As Object) As Boolean
        Try
            ' There is no AutoConnect here, so con must already be open. A Nothing Values array
            ' fails inside the Try and returns False.
            Using cmd As OleDbCommand = ParamCommand(strSQL, Values)
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            Call New DordaVo.ClassComProc().SystemErrMsgShow("データ更新エラー", ex.Message)
            My.Application.Log.WriteException(ex)
            Return False
        End Try
        Return True
    End Function

    'データ取得（パラメータ付き）
    Public Function OpenReader(ByRef dr As OleDbDataReader, ByVal strSQL As String, ByVal Values() As Object) As Boolean
        Try
            Using cmd As OleDbCommand = ParamCommand(strSQL, Values)
                ' As in the first overload, the reader uses con, which must stay open until dr is
                ' closed.
                dr = cmd.ExecuteReader()
            End Using
        Catch ex As Exception
            Call New DordaVo.ClassComProc().SystemErrMsgShow("データ取得エラー", ex.Message)
            My.Application.Log.WriteException(ex)
            Return False
        End Try
        Return True
    End Function

    '単一値の取得（パラメータ付き）
    Public Function GetScalar(ByVal strSQL As String, ByRef scalarObject As Object, ByVal Values() As Object) As Boolean
        Try
            Using cmd As OleDbCommand = ParamCommand(strSQL, Values)
                ' Binds Values to the ? marks in order, then returns Nothing for no rows or DBNull
                ' for a Null first value.
                scalarObject = cmd.ExecuteScalar()
            End Using
        Catch ex As Exception
            Call New DordaVo.ClassComProc().SystemErrMsgShow("データ取得エラー", ex.Message)
            My.Application.Log.WriteException(ex)
            Return False
        End Try
        Return True
    End Function

    'DataFill（パラメータ付き）
    Public Function DataFill(ByRef ds As DataSet, ByVal strSQL As String, ByVal TableName As String, ByVal Values() As Object) As Boolean
        Try
            ' Unlike ParamCommand, this uses the adapter's own connection from strConn, ignores
            ' trn, and never clears ds before filling.
            Using adp As New OleDbDataAdapter(strSQL, strConn)
                For i As Integer = 0 To Values.Length - 1
                    adp.SelectCommand.Parameters.AddWithValue("@p" & i, If(Values(i), DBNull.Value))
                Next
                adp.Fill(ds, TableName)
            End Using
        Catch ex As Exception
            Call New DordaVo.ClassComProc().SystemErrMsgShow("データ取得エラー", ex.Message)
            My.Application.Log.WriteException(ex)
            Return False
        End Try
        Return True
    End Function

End Class
