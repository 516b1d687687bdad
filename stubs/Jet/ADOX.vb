' Stand-in: ADOX (Catalog, Tables, Table, Properties), Jet linked tables and JRO's CompactDatabase over SQLite files.
Option Strict Off
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.OleDb

    ''' <summary>
    ''' Jet のリンクテーブル。リンクはデータベース内の表 MSysJetLinks に残し、接続を開くたびに
    ''' リンク先のファイルを ATTACH して同じ名前の一時ビューを作る。
    ''' </summary>
    Friend NotInheritable Class JetLinks

        Public Const TableName As String = "MSysJetLinks"

        Private Sub New()
        End Sub

        Private Shared Function Scalar(ByVal con As SqliteConnection, ByVal sql As String, ByVal ParamArray args As Object()) As Object
            Using cmd As SqliteCommand = con.CreateCommand()
                cmd.CommandText = sql
                For Each a As Object In args
                    cmd.Parameters.Add(New SqliteParameter() With {.Value = a})
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Private Shared Sub Exec(ByVal con As SqliteConnection, ByVal sql As String, ByVal ParamArray args As Object())
            Using cmd As SqliteCommand = con.CreateCommand()
                cmd.CommandText = sql
                For Each a As Object In args
                    cmd.Parameters.Add(New SqliteParameter() With {.Value = a})
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Public Shared Function HasLinkTable(ByVal con As SqliteConnection) As Boolean
            Return Convert.ToInt64(Scalar(con, "SELECT COUNT(*) FROM main.sqlite_master WHERE type='table' AND name=?", TableName)) > 0
        End Function

        ''' <summary>リンクの一覧（名前、ファイル、元の表名）。</summary>
        Public Shared Function List(ByVal con As SqliteConnection) As List(Of String())
            Dim result As New List(Of String())
            If Not HasLinkTable(con) Then Return result
            Using cmd As SqliteCommand = con.CreateCommand()
                cmd.CommandText = "SELECT Name, Datasource, RemoteName FROM main." & TableName & " ORDER BY Name"
                Using rd As SqliteDataReader = cmd.ExecuteReader()
                    While rd.Read()
                        result.Add(New String() {rd.GetString(0), rd.GetString(1), rd.GetString(2)})
                    End While
                End Using
            End Using
            Return result
        End Function

        ''' <summary>開いた接続にすべてのリンクを張る（リンク先が無いものは飛ばす）。</summary>
        Public Shared Sub AttachAll(ByVal con As SqliteConnection)
            For Each l As String() In List(con)
                Try
                    AttachOne(con, l(0), l(1), l(2))
                Catch ex As SqliteException
                End Try
            Next
        End Sub

        Private Shared Function SchemaName(ByVal con As SqliteConnection, ByVal file As String) As String
            ' 同じファイルは一度だけ ATTACH する
            Using cmd As SqliteCommand = con.CreateCommand()
                cmd.CommandText = "PRAGMA database_list"
                Using rd As SqliteDataReader = cmd.ExecuteReader()
                    While rd.Read()
                        If Not rd.IsDBNull(2) AndAlso String.Equals(Path.GetFullPath(rd.GetString(2)), Path.GetFullPath(file), StringComparison.Ordinal) AndAlso
                           rd.GetString(1) <> "main" Then
                            Return rd.GetString(1)
                        End If
                    End While
                End Using
            End Using
            Dim n As Integer = 1
            Do
                Dim name As String = "jetlink" & n.ToString()
                If Convert.ToInt64(Scalar(con, "SELECT COUNT(*) FROM pragma_database_list WHERE name=?", name)) = 0 Then
                    Exec(con, "ATTACH DATABASE ? AS " & name, file)
                    Return name
                End If
                n += 1
            Loop
        End Function

        Private Shared Sub AttachOne(ByVal con As SqliteConnection, ByVal name As String, ByVal datasource As String, ByVal remote As String)
            Dim file As String = JetPath.Resolve(datasource)
            If Not IO.File.Exists(file) Then
                Throw New OleDbException("ファイル '" & datasource & "' が見つかりませんでした。")
            End If
            Dim schema As String = SchemaName(con, file)
            If Convert.ToInt64(Scalar(con, "SELECT COUNT(*) FROM " & schema & ".sqlite_master WHERE type IN ('table','view') AND name=? COLLATE NOCASE", remote)) = 0 Then
                Throw New OleDbException("リンク先にテーブル '" & remote & "' がありません。")
            End If
            Exec(con, "DROP VIEW IF EXISTS temp.[" & name & "]")
            Exec(con, "CREATE TEMP VIEW [" & name & "] AS SELECT * FROM " & schema & ".[" & remote & "]")
        End Sub

        ''' <summary>リンクを作る（同じ名前の表があればエラー）。</summary>
        Public Shared Sub Create(ByVal con As SqliteConnection, ByVal name As String, ByVal datasource As String, ByVal remote As String)
            If Exists(con, name) Then
                Throw New OleDbException("テーブル '" & name & "' は既に存在します。")
            End If
            AttachOne(con, name, datasource, remote)
            Exec(con, "CREATE TABLE IF NOT EXISTS main." & TableName & " (Name TEXT PRIMARY KEY COLLATE NOCASE, Datasource TEXT, RemoteName TEXT)")
            Exec(con, "INSERT INTO main." & TableName & " (Name, Datasource, RemoteName) VALUES (?, ?, ?)", name, datasource, remote)
        End Sub

        Public Shared Function IsLink(ByVal con As SqliteConnection, ByVal name As String) As Boolean
            If Not HasLinkTable(con) Then Return False
            Return Convert.ToInt64(Scalar(con, "SELECT COUNT(*) FROM main." & TableName & " WHERE Name=?", name)) > 0
        End Function

        Public Shared Function Exists(ByVal con As SqliteConnection, ByVal name As String) As Boolean
            If IsLink(con, name) Then Return True
            Return Convert.ToInt64(Scalar(con, "SELECT COUNT(*) FROM main.sqlite_master WHERE type IN ('table','view') AND name=? COLLATE NOCASE", name)) > 0
        End Function

        ''' <summary>表を消す（リンクならリンクだけ、ローカルの表なら表ごと）。</summary>
        Public Shared Sub Delete(ByVal con As SqliteConnection, ByVal name As String)
            If IsLink(con, name) Then
                Exec(con, "DELETE FROM main." & TableName & " WHERE Name=?", name)
                Exec(con, "DROP VIEW IF EXISTS temp.[" & name & "]")
            ElseIf Exists(con, name) Then
                Exec(con, "DROP TABLE main.[" & name & "]")
            Else
                Throw New OleDbException("テーブル '" & name & "' が見つかりません。")
            End If
        End Sub

        ''' <summary>表の名前（システム表を除く）とリンクの名前。</summary>
        Public Shared Function TableNames(ByVal con As SqliteConnection) As List(Of String)
            Dim result As New List(Of String)
            Using cmd As SqliteCommand = con.CreateCommand()
                cmd.CommandText = "SELECT name FROM main.sqlite_master WHERE type='table' AND name NOT LIKE 'sqlite%' AND name <> '" & TableName & "' ORDER BY name"
                Using rd As SqliteDataReader = cmd.ExecuteReader()
                    While rd.Read()
                        result.Add(rd.GetString(0))
                    End While
                End Using
            End Using
            For Each l As String() In List(con)
                result.Add(l(0))
            Next
            Return result
        End Function

    End Class

End Namespace

Namespace Global.ADOX

    ''' <summary>ADOX のカタログ。ActiveConnection は接続文字列（または開いた OleDbConnection）を受け、読むと接続を返す。</summary>
    Public Class Catalog

        Private _connStr As String = ""
        Private _tables As Tables

        Public Property ActiveConnection As Object
            Get
                ' 本物の ADOX と同じく、読むと接続（Close を持つ）を返す。操作ごとに開いて閉じるので Close は何もしない。
                Return If(_connStr = "", Nothing, New Global.OleDb.OleDbConnection(_connStr))
            End Get
            Set(value As Object)
                If TypeOf value Is Global.OleDb.OleDbConnection Then
                    _connStr = DirectCast(value, Global.OleDb.OleDbConnection).ConnectionString
                Else
                    _connStr = Convert.ToString(value)
                End If
                _tables = Nothing
            End Set
        End Property

        Public ReadOnly Property Tables As Tables
            Get
                If _tables Is Nothing Then _tables = New Tables(Me)
                Return _tables
            End Get
        End Property

        ''' <summary>この カタログの データベースを開いて処理する。</summary>
        Friend Function Run(Of T)(ByVal work As Func(Of SqliteConnection, T)) As T
            If _connStr = "" Then Throw New InvalidOperationException("ActiveConnection が設定されていません。")
            Using con As New Global.OleDb.OleDbConnection(_connStr)
                con.Open()
                Return work(con.Inner)
            End Using
        End Function

    End Class

    ''' <summary>カタログの表の集まり。</summary>
    Public Class Tables
        Implements IEnumerable

        Private ReadOnly _cat As Catalog

        Friend Sub New(ByVal cat As Catalog)
            _cat = cat
        End Sub

        Private Function Load() As List(Of Table)
            Dim names As List(Of String) = _cat.Run(Function(con) Global.OleDb.JetLinks.TableNames(con))
            Dim result As New List(Of Table)
            For Each n As String In names
                Dim t As New Table()
                t.Name = n
                t.ParentCatalog = _cat
                result.Add(t)
            Next
            Return result
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return Load().Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Object) As Table
            Get
                Dim list As List(Of Table) = Load()
                If TypeOf index Is String Then
                    For Each t As Table In list
                        If String.Equals(t.Name, CStr(index), StringComparison.OrdinalIgnoreCase) Then Return t
                    Next
                    Throw New ArgumentException("テーブル '" & CStr(index) & "' が見つかりません。")
                End If
                Return list(CInt(index))
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Load().GetEnumerator()
        End Function

        ''' <summary>表を加える。Jet OLEDB:Create Link が True ならリンクテーブル。</summary>
        Public Sub Append(ByVal item As Object)
            Dim tbl As Table = DirectCast(item, Table)
            If tbl.Name = "" Then Throw New ArgumentException("テーブル名がありません。")
            Dim isLink As Boolean = False
            Dim p As [Property] = tbl.Properties.Find("Jet OLEDB:Create Link")
            If p IsNot Nothing AndAlso p.Value IsNot Nothing Then isLink = CBool(p.Value)
            ' Unlike ADOX, where Append also creates an ordinary local table, this stub appends
            ' only tables whose Jet OLEDB:Create Link property is True and throws for the rest.
            If Not isLink Then
                Throw New NotSupportedException("リンクでない表の作成はこのスタンドインにはありません。")
            End If
            Dim src As String = Convert.ToString(tbl.Properties("Jet OLEDB:Link Datasource").Value)
            Dim remote As String = Convert.ToString(tbl.Properties("Jet OLEDB:Remote Table Name").Value)
            If remote = "" Then remote = tbl.Name
            _cat.Run(Function(con)
                         Global.OleDb.JetLinks.Create(con, tbl.Name, src, remote)
                         Return True
                     End Function)
            tbl.ParentCatalog = _cat
        End Sub

        ''' <summary>表を消す（リンクはリンクだけ）。</summary>
        Public Sub Delete(ByVal item As Object)
            Dim name As String = If(TypeOf item Is Table, DirectCast(item, Table).Name, Convert.ToString(item))
            _cat.Run(Function(con)
                         Global.OleDb.JetLinks.Delete(con, name)
                         Return True
                     End Function)
        End Sub

        ''' <summary>
        ''' Refresh is empty in this stub because Count, Item and enumeration each call Load, which
        ''' re-reads the table names from the database every time. In ADOX, Refresh re-reads the
        ''' collection from the provider.
        ''' </summary>
        Public Sub Refresh()
        End Sub

    End Class

    ''' <summary>表。</summary>
    Public Class Table

        Private _props As New Properties()

        Public Property Name As String = ""

        Public Property ParentCatalog As Catalog

        Public ReadOnly Property Properties As Properties
            Get
                Return _props
            End Get
        End Property

        ''' <summary>"TABLE" か "LINK"。</summary>
        Public ReadOnly Property Type As String
            Get
                ' In this stub Type is only ever "TABLE" or "LINK", and a table without a
                ' ParentCatalog reports "TABLE". ADOX also reports kinds such as "VIEW" and
                ' "SYSTEM TABLE", while here TableNames leaves system tables out.
                If ParentCatalog Is Nothing Then Return "TABLE"
                Dim n As String = Name
                Return ParentCatalog.Run(Function(con) If(Global.OleDb.JetLinks.IsLink(con, n), "LINK", "TABLE"))
            End Get
        End Property

    End Class

    ''' <summary>表のプロパティ（名前で引く。無い名前は作る）。</summary>
    Public Class Properties
        Implements IEnumerable

        Private ReadOnly _list As New List(Of [Property])

        Friend Function Find(ByVal name As String) As [Property]
            For Each p As [Property] In _list
                If String.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase) Then Return p
            Next
            Return Nothing
        End Function

        Default Public ReadOnly Property Item(ByVal index As Object) As [Property]
            Get
                If TypeOf index Is String Then
                    Dim p As [Property] = Find(CStr(index))
                    If p Is Nothing Then
                        ' Asking for a name that is not in the list adds an empty property under
                        ' that name. ADOX instead raises an error for a property name the provider
                        ' does not expose.
                        p = New [Property](CStr(index))
                        _list.Add(p)
                    End If
                    Return p
                End If
                Return _list(CInt(index))
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _list.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _list.GetEnumerator()
        End Function

    End Class

    ''' <summary>プロパティ一つ。</summary>
    Public Class [Property]

        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name As String

        Public Property Value As Object

    End Class

End Namespace

Namespace Global.JRO

    ''' <summary>JRO の JetEngine。CompactDatabase は SQLite の VACUUM INTO で詰めた写しを作る。</summary>
    Public Class JetEngineClass

        ''' <summary>SourceConnection のデータベースを詰めて DestConnection のファイルに書く（書き先が既にあればエラー）。</summary>
        Public Sub CompactDatabase(ByVal SourceConnection As String, ByVal DestConnection As String)
            Dim src As String = Global.OleDb.OleDbConnection.ParseDataSource(SourceConnection)
            ' Only the Data Source of DestConnection is used here. Other JRO destination settings,
            ' such as Jet OLEDB:Engine Type or Jet OLEDB:Encrypt Database, are ignored by this
            ' stub.
            Dim dst As String = Global.OleDb.OleDbConnection.ParseDataSource(DestConnection)
            If dst = "" Then Throw New ArgumentException("書き先がありません。")
            Dim dstPath As String = Global.OleDb.JetPath.Resolve(dst)
            If File.Exists(dstPath) Then
                Throw New Global.OleDb.OleDbException("データベース '" & dst & "' は既に存在します。")
            End If
            Using con As New Global.OleDb.OleDbConnection(SourceConnection)
                con.Open()
                Using cmd As SqliteCommand = con.Inner.CreateCommand()
                    ' WAL の内容を本体に戻してから写す
                    cmd.CommandText = "PRAGMA wal_checkpoint(TRUNCATE)"
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "VACUUM INTO ?"
                    cmd.Parameters.Add(New SqliteParameter() With {.Value = dstPath})
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            ' 写しは WAL でない普通のファイルにする
            Using c As New SqliteConnection("Data Source=" & dstPath & ";Version=3;FailIfMissing=True;Pooling=False")
                c.Open()
                Using cmd As SqliteCommand = c.CreateCommand()
                    cmd.CommandText = "PRAGMA journal_mode=DELETE"
                    cmd.ExecuteScalar()
                End Using
            End Using
        End Sub

    End Class

End Namespace
