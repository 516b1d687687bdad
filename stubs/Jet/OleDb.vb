' Stand-in: the Jet OLE DB provider's OleDb classes over SQLite (Mono.Data.Sqlite); a .ysd file is an SQLite file.
Option Strict On
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.OleDb

    ''' <summary>接続。接続文字列の Data Source を SQLite ファイルとして開く（Provider とパスワードは読み捨て）。</summary>
    Public Class OleDbConnection
        Inherits DbConnection
        Implements ICloneable

        Private _connStr As String = ""
        Private _dataSource As String = ""
        Private _inner As SqliteConnection
        Private _trn As OleDbTransaction

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connStr
            End Get
            Set(value As String)
                If State <> ConnectionState.Closed Then
                    Throw New InvalidOperationException("接続が開いている間は ConnectionString を変更できません。")
                End If
                _connStr = If(value, "")
                _dataSource = ParseDataSource(_connStr)
            End Set
        End Property

        ''' <summary>接続文字列の Data Source（\ 区切りのまま）。</summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                Return _dataSource
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return _dataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' The version text is fixed and is returned even while the connection is closed,
                ' unlike the real OleDbConnection, which throws InvalidOperationException when
                ' closed and otherwise reports the provider's own version.
                Return "04.00.0000"
            End Get
        End Property

        Public ReadOnly Property Provider As String
            Get
                Dim m As Match = Regex.Match(_connStr, "(?:^|;)\s*Provider\s*=\s*([^;]*)", RegexOptions.IgnoreCase)
                Return If(m.Success, m.Groups(1).Value.Trim(), "")
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If _inner Is Nothing Then Return ConnectionState.Closed
                Return _inner.State
            End Get
        End Property

        Friend ReadOnly Property Inner As SqliteConnection
            Get
                Return _inner
            End Get
        End Property

        Friend Property ActiveTransaction As OleDbTransaction
            Get
                Return _trn
            End Get
            Set(value As OleDbTransaction)
                _trn = value
            End Set
        End Property

        Public Overrides Sub Open()
            If State <> ConnectionState.Closed Then
                Throw New InvalidOperationException("接続は既に開いています。")
            End If
            If _dataSource = "" Then
                Throw New InvalidOperationException("接続文字列に Data Source がありません。")
            End If
            ' Only Data Source is used to find the file, and the Provider entry plays no part in
            ' opening it, whereas the real OleDbConnection loads the named provider and fails when
            ' it cannot.
            Dim path As String = JetPath.Resolve(_dataSource)
            If Not File.Exists(path) Then
                Throw New OleDbException("ファイル '" & _dataSource & "' が見つかりませんでした。")
            End If
            JetFunctions.RegisterAll()
            ' WAL: 読み込み中の接続があっても別の接続から書ける（Jet と同じ振る舞い）
            _inner = New SqliteConnection("Data Source=" & path & ";Version=3;FailIfMissing=True;Pooling=False;Journal Mode=WAL")
            Try
                _inner.Open()
                Using cmd As SqliteCommand = _inner.CreateCommand()
                    cmd.CommandText = "PRAGMA busy_timeout=5000"
                    cmd.ExecuteNonQuery()
                End Using
                JetLinks.AttachAll(_inner)
            Catch ex As SqliteException
                _inner.Dispose()
                _inner = Nothing
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Sub

        Public Overrides Sub Close()
            If _inner IsNot Nothing Then
                Try
                    If _trn IsNot Nothing Then
                        _trn.Dispose()
                    End If
                    _inner.Close()
                    _inner.Dispose()
                Catch ex As SqliteException
                    ' 開いたままのリーダーがあっても接続は閉じたことにする
                Finally
                    _trn = Nothing
                    _inner = Nothing
                End Try
            End If
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return DirectCast(BeginDbTransaction(IsolationLevel.ReadCommitted), OleDbTransaction)
        End Function

        Public Shadows Function BeginTransaction(ByVal isolationLevel As IsolationLevel) As OleDbTransaction
            Return DirectCast(BeginDbTransaction(isolationLevel), OleDbTransaction)
        End Function

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            If State <> ConnectionState.Open Then
                Throw New InvalidOperationException("BeginTransaction には開いた接続が必要です。")
            End If
            If _trn IsNot Nothing Then
                Throw New InvalidOperationException("OleDbConnection は並列トランザクションをサポートしません。")
            End If
            ' The requested isolation level is only stored and reported back by the transaction;
            ' it is never passed to SQLite, whereas the real OleDbConnection hands it to the
            ' provider when starting the transaction.
            _trn = New OleDbTransaction(Me, _inner.BeginTransaction(), isolationLevel)
            Return _trn
        End Function

        Public Shadows Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        Public Function Clone() As Object Implements ICloneable.Clone
            Return New OleDbConnection(_connStr)
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>接続文字列から Data Source の値を取り出す（値は引用符で囲まれていてもよい）。</summary>
        Friend Shared Function ParseDataSource(ByVal connStr As String) As String
            Dim m As Match = Regex.Match(connStr, "(?:^|;)\s*(?:Data Source|DataSource)\s*=\s*(?:""([^""]*)""|'([^']*)'|([^;]*))", RegexOptions.IgnoreCase)
            If Not m.Success Then Return ""
            For g As Integer = 1 To 3
                If m.Groups(g).Success AndAlso m.Groups(g).Value <> "" Then Return m.Groups(g).Value.Trim()
            Next
            Return ""
        End Function

    End Class

    ''' <summary>トランザクション。</summary>
    Public Class OleDbTransaction
        Inherits DbTransaction

        Private _con As OleDbConnection
        Private _inner As SqliteTransaction
        Private _level As IsolationLevel
        Private _done As Boolean

        Friend Sub New(ByVal con As OleDbConnection, ByVal inner As SqliteTransaction, ByVal level As IsolationLevel)
            _con = con
            _inner = inner
            _level = level
        End Sub

        Friend ReadOnly Property Inner As SqliteTransaction
            Get
                Return _inner
            End Get
        End Property

        Public Shadows ReadOnly Property Connection As OleDbConnection
            Get
                Return _con
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _con
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return _level
            End Get
        End Property

        Public Overrides Sub Commit()
            If _done Then Throw New InvalidOperationException("トランザクションは既に終了しています。")
            _inner.Commit()
            Finish()
        End Sub

        Public Overrides Sub Rollback()
            If _done Then Throw New InvalidOperationException("トランザクションは既に終了しています。")
            _inner.Rollback()
            Finish()
        End Sub

        Private Sub Finish()
            _done = True
            If _con IsNot Nothing AndAlso _con.ActiveTransaction Is Me Then _con.ActiveTransaction = Nothing
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso Not _done Then
                ' 確定していないトランザクションは破棄時に取り消す
                Try
                    _inner.Rollback()
                Catch ex As Exception
                End Try
                Finish()
            End If
            If disposing AndAlso _inner IsNot Nothing Then _inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub

    End Class

    ''' <summary>コマンド。Jet の SQL は実行前に SQLite の SQL へ書き換える。</summary>
    Public Class OleDbCommand
        Inherits DbCommand
        Implements ICloneable

        Private _text As String = ""
        Private _con As OleDbConnection
        Private _trn As OleDbTransaction
        Private _params As New OleDbParameterCollection()
        Private _timeout As Integer = 30
        Private _type As CommandType = CommandType.Text
        Private _updated As UpdateRowSource = UpdateRowSource.Both
        Private _visible As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            _text = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            _text = cmdText
            _con = connection
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection, ByVal transaction As OleDbTransaction)
            _text = cmdText
            _con = connection
            _trn = transaction
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer
            Get
                Return _timeout
            End Get
            Set(value As Integer)
                _timeout = value
            End Set
        End Property

        Public Overrides Property CommandType As CommandType
            Get
                Return _type
            End Get
            Set(value As CommandType)
                _type = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
            End Set
        End Property

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return _updated
            End Get
            Set(value As UpdateRowSource)
                _updated = value
            End Set
        End Property

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _con
            End Get
            Set(value As OleDbConnection)
                _con = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _con
            End Get
            Set(value As DbConnection)
                _con = DirectCast(value, OleDbConnection)
            End Set
        End Property

        Public Shadows Property Transaction As OleDbTransaction
            Get
                Return _trn
            End Get
            Set(value As OleDbTransaction)
                _trn = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _trn
            End Get
            Set(value As DbTransaction)
                _trn = DirectCast(value, OleDbTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _params
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _params
            End Get
        End Property

        ''' <summary>
        ''' Cancel does nothing here, whereas the real OleDbCommand asks the provider to stop a
        ''' running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Prepare does nothing and makes no connection checks, whereas the real OleDbCommand
        ''' throws InvalidOperationException when the connection is not set or not open.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Shadows Function CreateParameter() As OleDbParameter
            Return New OleDbParameter()
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return CreateParameter()
        End Function

        ''' <summary>SQLite のコマンドを作る（SQL の書き換えとパラメータの受け渡し）。</summary>
        Friend Function BuildInner() As SqliteCommand
            If _con Is Nothing Then
                Throw New InvalidOperationException("Connection プロパティが初期化されていません。")
            End If
            If _con.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("接続が開いていません。")
            End If
            If _text.Trim() = "" Then
                Throw New InvalidOperationException("CommandText が設定されていません。")
            End If
            Dim sql As String = _text
            If _type = CommandType.TableDirect Then
                sql = "SELECT * FROM [" & _text & "]"
            End If
            Dim cmd As SqliteCommand = _con.Inner.CreateCommand()
            cmd.CommandText = JetSql.Rewrite(sql)
            cmd.CommandTimeout = _timeout
            ' A command with no transaction of its own silently joins the connection's open
            ' transaction, whereas the real OleDbCommand throws InvalidOperationException when the
            ' connection has a pending local transaction that the command was not given.
            Dim t As OleDbTransaction = If(_trn, _con.ActiveTransaction)
            If t IsNot Nothing Then cmd.Transaction = t.Inner
            For Each p As OleDbParameter In _params
                ' Only Input and InputOutput parameters are bound, and no parameter's Value is
                ' written back after execution, whereas the real OleDbCommand fills Output,
                ' InputOutput and ReturnValue parameters.
                If p.Direction = ParameterDirection.Input OrElse p.Direction = ParameterDirection.InputOutput Then
                    ' OleDb の ? は位置で結び付くので、名前は渡さない
                    Dim sp As New SqliteParameter()
                    sp.Value = JetValue.ToStorage(p.Value)
                    cmd.Parameters.Add(sp)
                End If
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = BuildInner()
                Try
                    Return cmd.ExecuteNonQuery()
                Catch ex As SqliteException
                    Throw New OleDbException(ex.Message, ex)
                End Try
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using dr As OleDbDataReader = ExecuteReader()
                If dr.Read() AndAlso dr.FieldCount > 0 Then
                    Return dr.GetValue(0)
                End If
                Return Nothing
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            Dim cmd As SqliteCommand = BuildInner()
            Try
                Return New OleDbDataReader(cmd, cmd.ExecuteReader(behavior))
            Catch ex As SqliteException
                cmd.Dispose()
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim c As New OleDbCommand(_text, _con, _trn)
            c.CommandType = _type
            c.CommandTimeout = _timeout
            For Each p As OleDbParameter In _params
                c.Parameters.Add(DirectCast(p.Clone(), OleDbParameter))
            Next
            Return c
        End Function

    End Class

    ''' <summary>データリーダー。Jet の型（Long=Integer、日付=DateTime、Yes/No=Boolean）で値を返す。</summary>
    Public Class OleDbDataReader
        Inherits DbDataReader

        Private _cmd As SqliteCommand
        Private _rd As SqliteDataReader
        Private _dateCols As Boolean()
        Private _closed As Boolean

        Friend Sub New(ByVal cmd As SqliteCommand, ByVal rd As SqliteDataReader)
            _cmd = cmd
            _rd = rd
        End Sub

        Private _declared As Boolean()

        ''' <summary>列ごとに、宣言された型があるか、日付の型か。</summary>
        Private Sub LoadColumnTypes()
            If _dateCols Is Nothing OrElse _dateCols.Length <> _rd.FieldCount Then
                ReDim _dateCols(_rd.FieldCount - 1)
                ReDim _declared(_rd.FieldCount - 1)
                For c As Integer = 0 To _rd.FieldCount - 1
                    Dim tn As String = ""
                    Try
                        tn = _rd.GetDataTypeName(c)
                    Catch ex As Exception
                    End Try
                    tn = If(tn, "").ToUpperInvariant()
                    _declared(c) = tn <> ""
                    _dateCols(c) = tn.Contains("DATE") OrElse tn.Contains("TIME")
                Next
            End If
        End Sub

        ''' <summary>宣言が DATETIME などの列。</summary>
        Private Function IsDateColumn(ByVal i As Integer) As Boolean
            LoadColumnTypes()
            Return _dateCols(i)
        End Function

        ''' <summary>保存形式の日付文字列。</summary>
        Private Shared ReadOnly StoredDate As New Regex("^\d{4}/\d{2}/\d{2} \d{2}:\d{2}:\d{2}$")

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return _rd.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return _rd.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _closed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _rd.RecordsAffected
            End Get
        End Property

        Default Public Overloads Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overloads Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Sub Close()
            If Not _closed Then
                _closed = True
                _rd.Close()
                _cmd.Dispose()
            End If
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Function Read() As Boolean
            Return _rd.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            _dateCols = Nothing
            Return _rd.NextResult()
        End Function

        Public Overrides Function GetName(ordinal As Integer) As String
            Return _rd.GetName(ordinal)
        End Function

        ''' <summary>列名から番号（大文字小文字を区別しない。「表.列」は列名で探す）。</summary>
        Public Overrides Function GetOrdinal(name As String) As Integer
            For i As Integer = 0 To _rd.FieldCount - 1
                If String.Equals(_rd.GetName(i), name, StringComparison.Ordinal) Then Return i
            Next
            For i As Integer = 0 To _rd.FieldCount - 1
                If String.Equals(_rd.GetName(i), name, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            ' The "table.column" fallback is extra. The real OleDbDataReader tries only an exact
            ' match and then a case-insensitive match before throwing IndexOutOfRangeException.
            Dim dot As Integer = name.LastIndexOf("."c)
            If dot >= 0 Then
                Dim col As String = name.Substring(dot + 1).Trim("["c, "]"c)
                For i As Integer = 0 To _rd.FieldCount - 1
                    If String.Equals(_rd.GetName(i), col, StringComparison.OrdinalIgnoreCase) Then Return i
                Next
            End If
            Throw New IndexOutOfRangeException(name)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return _rd.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            If IsDateColumn(ordinal) Then Return GetType(DateTime)
            Dim t As Type = _rd.GetFieldType(ordinal)
            If t Is GetType(Long) Then Return GetType(Integer)
            Return t
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return _rd.IsDBNull(ordinal)
        End Function

        Public Overrides Function GetValue(ordinal As Integer) As Object
            If _rd.IsDBNull(ordinal) Then Return DBNull.Value
            If IsDateColumn(ordinal) Then
                Dim raw As Object = RawValue(ordinal)
                Dim d As DateTime
                If JetValue.TryParseDate(raw, d) Then Return d
                ' Text in a date column that TryParseDate cannot read comes back as the stored
                ' string or number, whereas the real Jet provider always returns DateTime for a
                ' date column.
                Return raw
            End If
            Dim v As Object
            Try
                v = _rd.GetValue(ordinal)
            Catch ex As FormatException
                v = RawValue(ordinal)
            End Try
            ' 式の列（MAX(日付) など）でも保存形式の日付なら日付として返す
            If TypeOf v Is String AndAlso Not _declared(ordinal) AndAlso StoredDate.IsMatch(CStr(v)) Then
                Dim d As DateTime
                If JetValue.TryParseDate(v, d) Then Return d
            End If
            Return JetValue.FromStorage(v)
        End Function

        ''' <summary>型変換しない値（日付列の文字列など）。</summary>
        Private Function RawValue(ByVal ordinal As Integer) As Object
            Try
                Return _rd.GetString(ordinal)
            Catch ex As Exception
            End Try
            Try
                Return _rd.GetDouble(ordinal)
            Catch ex As Exception
            End Try
            Return _rd.GetValue(ordinal)
        End Function

        Public Overrides Function GetValues(values() As Object) As Integer
            Dim n As Integer = Math.Min(values.Length, FieldCount)
            For i As Integer = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        ''' <summary>
        ''' These typed getters convert whatever GetValue gives through Convert. The real
        ''' OleDbDataReader throws InvalidCastException when the column's type is not the requested
        ''' one; GetInt32 on a Double column is an example.
        ''' </summary>
        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return Convert.ToBoolean(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return Convert.ToByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Return _rd.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return Convert.ToChar(GetValue(ordinal))
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Return _rd.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As DateTime
            Dim v As Object = GetValue(ordinal)
            Dim d As DateTime
            If JetValue.TryParseDate(v, d) Then Return d
            Throw New InvalidCastException("日付ではありません: " & Convert.ToString(v))
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return Convert.ToDecimal(GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return Convert.ToDouble(GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return Convert.ToSingle(GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return _rd.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return Convert.ToInt16(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return Convert.ToInt32(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return Convert.ToInt64(GetValue(ordinal))
        End Function

        Public Overrides Function GetString(ordinal As Integer) As String
            Dim v As Object = GetValue(ordinal)
            If TypeOf v Is DBNull Then Throw New InvalidCastException("値が Null です。")
            Return Convert.ToString(v)
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Dim t As DataTable = _rd.GetSchemaTable()
            If t IsNot Nothing AndAlso t.Columns.Contains("DataType") Then
                For Each r As DataRow In t.Rows
                    Dim ord As Integer = CInt(r("ColumnOrdinal"))
                    If ord >= 0 AndAlso ord < FieldCount Then r("DataType") = GetFieldType(ord)
                Next
            End If
            Return t
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me, False)
        End Function

    End Class

    ''' <summary>データアダプター。</summary>
    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        ''' <summary>
        ''' Handlers receive the base RowUpdatingEventArgs and RowUpdatedEventArgs, whereas the real
        ''' OleDbDataAdapter raises these events with OleDbRowUpdatingEventArgs and
        ''' OleDbRowUpdatedEventArgs.
        ''' </summary>
        Public Event RowUpdating As EventHandler(Of RowUpdatingEventArgs)
        Public Event RowUpdated As EventHandler(Of RowUpdatedEventArgs)

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Me.SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnectionString As String)
            Me.SelectCommand = New OleDbCommand(selectCommandText, New OleDbConnection(selectConnectionString))
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property

        Protected Overrides Sub OnRowUpdating(value As RowUpdatingEventArgs)
            RaiseEvent RowUpdating(Me, value)
        End Sub

        Protected Overrides Sub OnRowUpdated(value As RowUpdatedEventArgs)
            RaiseEvent RowUpdated(Me, value)
        End Sub

    End Class

    ''' <summary>コマンドビルダー。SELECT の主キーから INSERT/UPDATE/DELETE を作る。</summary>
    Public Class OleDbCommandBuilder
        Inherits DbCommandBuilder

        ''' <summary>
        ''' DbCommandBuilder defaults to CompareAllSearchableValues, so the real OleDbCommandBuilder
        ''' puts every original value in the WHERE clause. Setting OverwriteChanges here means a row
        ''' changed by someone else is overwritten without a concurrency error.
        ''' </summary>
        Public Sub New()
            QuotePrefix = "["
            QuoteSuffix = "]"
            ' 行の特定は主キーで行う（SQLite と Jet で値の表し方が違う列でも更新できるように）
            ConflictOption = ConflictOption.OverwriteChanges
        End Sub

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            Me.New()
            DataAdapter = adapter
        End Sub

        Public Shadows Property DataAdapter As OleDbDataAdapter
            Get
                Return DirectCast(MyBase.DataAdapter, OleDbDataAdapter)
            End Get
            Set(value As OleDbDataAdapter)
                MyBase.DataAdapter = value
            End Set
        End Property

        Public Shadows Function GetInsertCommand() As OleDbCommand
            Return DirectCast(MyBase.GetInsertCommand(), OleDbCommand)
        End Function

        Public Shadows Function GetUpdateCommand() As OleDbCommand
            Return DirectCast(MyBase.GetUpdateCommand(), OleDbCommand)
        End Function

        Public Shadows Function GetDeleteCommand() As OleDbCommand
            Return DirectCast(MyBase.GetDeleteCommand(), OleDbCommand)
        End Function

        ''' <summary>
        ''' Generated parameters get no type, size, precision or scale from the schema row, whereas
        ''' the real OleDbCommandBuilder sets these from the column information.
        ''' </summary>
        Protected Overrides Sub ApplyParameterInfo(parameter As DbParameter, datarow As DataRow, statementType As StatementType, whereClause As Boolean)
        End Sub

        Protected Overrides Function GetParameterName(parameterOrdinal As Integer) As String
            Return "p" & parameterOrdinal.ToString()
        End Function

        Protected Overrides Function GetParameterName(parameterName As String) As String
            Return parameterName
        End Function

        Protected Overrides Function GetParameterPlaceholder(parameterOrdinal As Integer) As String
            Return "?"
        End Function

        Protected Overrides Sub SetRowUpdatingHandler(adapter As DbDataAdapter)
            Dim a As OleDbDataAdapter = DirectCast(adapter, OleDbDataAdapter)
            If a Is Nothing Then Exit Sub
            ' 基底クラスは付け替えの前（外すときは付けたまま）にこれを呼ぶ
            If Object.ReferenceEquals(MyBase.DataAdapter, adapter) Then
                RemoveHandler a.RowUpdating, AddressOf OnAdapterRowUpdating
            Else
                AddHandler a.RowUpdating, AddressOf OnAdapterRowUpdating
            End If
        End Sub

        Private Sub OnAdapterRowUpdating(sender As Object, e As RowUpdatingEventArgs)
            RowUpdatingHandler(e)
        End Sub

    End Class

    ''' <summary>パラメータ（位置で結び付く ? に対応）。</summary>
    Public Class OleDbParameter
        Inherits DbParameter
        Implements ICloneable

        ''' <summary>
        ''' DbType stays Object until it is set, is never inferred from Value, and is never read
        ''' when the command is built, whereas the real OleDbParameter infers its type from the
        ''' value.
        ''' </summary>
        Private _dbType As DbType = DbType.Object
        Private _direction As ParameterDirection = ParameterDirection.Input
        Private _name As String = ""
        Private _source As String = ""
        Private _version As DataRowVersion = DataRowVersion.Current
        Private _value As Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            _name = name
            _value = value
        End Sub

        Public Overrides Property DbType As DbType
            Get
                Return _dbType
            End Get
            Set(value As DbType)
                _dbType = value
            End Set
        End Property

        Public Overrides Property Direction As ParameterDirection
            Get
                Return _direction
            End Get
            Set(value As ParameterDirection)
                _direction = value
            End Set
        End Property

        Public Overrides Property IsNullable As Boolean

        Public Overrides Property ParameterName As String
            Get
                Return _name
            End Get
            Set(value As String)
                _name = If(value, "")
            End Set
        End Property

        Public Overrides Property Size As Integer

        Public Overrides Property SourceColumn As String
            Get
                Return _source
            End Get
            Set(value As String)
                _source = If(value, "")
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping As Boolean

        Public Overrides Property SourceVersion As DataRowVersion
            Get
                Return _version
            End Get
            Set(value As DataRowVersion)
                _version = value
            End Set
        End Property

        Public Overrides Property Value As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                _value = value
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            _dbType = DbType.Object
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            Return MemberwiseClone()
        End Function

    End Class

    ''' <summary>パラメータの集まり。</summary>
    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _list As New List(Of OleDbParameter)
        Private ReadOnly _sync As New Object()

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _list.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _sync
            End Get
        End Property

        Default Public Shadows Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return _list(index)
            End Get
            Set(value As OleDbParameter)
                _list(index) = value
            End Set
        End Property

        ''' <summary>
        ''' An unknown name makes IndexOf return -1, so List indexing throws
        ''' ArgumentOutOfRangeException. The real OleDbParameterCollection throws
        ''' IndexOutOfRangeException naming the parameter.
        ''' </summary>
        Default Public Shadows Property Item(ByVal parameterName As String) As OleDbParameter
            Get
                Return _list(IndexOf(parameterName))
            End Get
            Set(value As OleDbParameter)
                _list(IndexOf(parameterName)) = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing, and a parameter already held by another collection, are both added without a
        ''' check, whereas the real collection throws ArgumentNullException and ArgumentException in
        ''' these cases.
        ''' </summary>
        Public Overloads Function Add(ByVal parameter As OleDbParameter) As OleDbParameter
            _list.Add(parameter)
            Return parameter
        End Function

        Public Overloads Function Add(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        Public Overloads Overrides Function Add(value As Object) As Integer
            _list.Add(DirectCast(value, OleDbParameter))
            Return _list.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            _list.Clear()
        End Sub

        Public Overloads Overrides Function Contains(value As Object) As Boolean
            Return _list.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            DirectCast(_list, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _list.GetEnumerator()
        End Function

        Protected Overloads Overrides Function GetParameter(index As Integer) As DbParameter
            Return _list(index)
        End Function

        Protected Overloads Overrides Function GetParameter(parameterName As String) As DbParameter
            Return _list(IndexOf(parameterName))
        End Function

        Public Overloads Overrides Function IndexOf(value As Object) As Integer
            Return _list.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function IndexOf(parameterName As String) As Integer
            For i As Integer = 0 To _list.Count - 1
                If String.Equals(_list(i).ParameterName, parameterName, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            _list.Insert(index, DirectCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            _list.Remove(DirectCast(value, OleDbParameter))
        End Sub

        Public Overloads Overrides Sub RemoveAt(index As Integer)
            _list.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(parameterName As String)
            _list.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overloads Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _list(index) = DirectCast(value, OleDbParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            _list(IndexOf(parameterName)) = DirectCast(value, OleDbParameter)
        End Sub

    End Class

    ''' <summary>プロバイダーのエラー。</summary>
    Public Class OleDbException
        Inherits DbException

        ''' <summary>
        ''' Only a message and an inner exception are carried, whereas the real OleDbException also
        ''' exposes the provider's Errors collection and an ErrorCode.
        ''' </summary>
        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub

        Public Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub

    End Class

End Namespace
