' Stand-in for ComponentOne C1FlexGrid (C1.Win.C1FlexGrid): rows, columns and their collections.
Namespace C1.Win.C1FlexGrid

    ''' <summary>行と列に共通の項目</summary>
    Public MustInherit Class RowCol

        Friend _grid As C1FlexGrid
        Friend _visible As Boolean = True
        Friend _userData As Object
        Friend _style As CellStyle
        Friend _allowMerging As Boolean
        Friend _allowEditing As Boolean = True

        Friend Sub New(ByVal grid As C1FlexGrid)
            _grid = grid
        End Sub

        Public MustOverride ReadOnly Property Index() As Integer

        Public Property Visible() As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                If _visible = value Then Exit Property
                _visible = value
                _grid.LayoutChanged()
            End Set
        End Property

        Public Property UserData() As Object
            Get
                Return _userData
            End Get
            Set(ByVal value As Object)
                _userData = value
            End Set
        End Property

        Public Property Style() As CellStyle
            Get
                Return _style
            End Get
            Set(ByVal value As CellStyle)
                _style = value
                _grid.Invalidate()
            End Set
        End Property

        Public Property AllowMerging() As Boolean
            Get
                Return _allowMerging
            End Get
            Set(ByVal value As Boolean)
                _allowMerging = value
                _grid.Invalidate()
            End Set
        End Property

        Public Property AllowEditing() As Boolean
            Get
                Return _allowEditing
            End Get
            Set(ByVal value As Boolean)
                _allowEditing = value
            End Set
        End Property

    End Class

    ''' <summary>グリッドの1行 (セルの値・ユーザーデータ・書式を持つ)</summary>
    Public Class Row
        Inherits RowCol

        Friend ReadOnly _cells As New Dictionary(Of Column, Object)
        Friend ReadOnly _cellUserData As New Dictionary(Of Column, Object)
        Friend ReadOnly _cellStyles As New Dictionary(Of Column, CellStyle)
        Friend _height As Integer = -1
        Friend _selected As Boolean

        Friend Sub New(ByVal grid As C1FlexGrid)
            MyBase.New(grid)
        End Sub

        Public Overrides ReadOnly Property Index() As Integer
            Get
                Return _grid.Rows.IndexOf(Me)
            End Get
        End Property

        ''' <summary>行の高さ (-1 は既定の高さ)</summary>
        Public Property Height() As Integer
            Get
                Return _height
            End Get
            Set(ByVal value As Integer)
                _height = value
                _grid.LayoutChanged()
            End Set
        End Property

        Friend ReadOnly Property HeightDisplay() As Integer
            Get
                If Not _visible Then Return 0
                Dim h As Integer = If(_height < 0, _grid.Rows.DefaultSize, _height)
                Return Math.Max(h, _grid.Rows.MinSize)
            End Get
        End Property

        ''' <summary>ListBox 選択での行の選択状態</summary>
        Public Property Selected() As Boolean
            Get
                Return _grid.IsRowSelected(Index)
            End Get
            Set(ByVal value As Boolean)
                _selected = value
                _grid.Invalidate()
            End Set
        End Property

        Default Public Property Item(ByVal col As Integer) As Object
            Get
                Return _grid.GetData(Index, col)
            End Get
            Set(ByVal value As Object)
                _grid.SetData(Index, col, value)
            End Set
        End Property

    End Class

    ''' <summary>グリッドの1列</summary>
    Public Class Column
        Inherits RowCol

        Friend _caption As String
        Friend _width As Integer = -1
        Friend _dataMap As IDictionary
        Friend _sort As SortFlags = SortFlags.None
        Friend _editor As Control
        Friend ReadOnly _colStyle As CellStyle

        Friend Sub New(ByVal grid As C1FlexGrid)
            MyBase.New(grid)
            _colStyle = New CellStyle("", grid.Styles, Nothing)
        End Sub

        Public Overrides ReadOnly Property Index() As Integer
            Get
                Return _grid.Cols.IndexOf(Me)
            End Get
        End Property

        ''' <summary>見出し (0行目のセル)</summary>
        Public Property Caption() As String
            Get
                If _grid.Rows.Count > 0 Then
                    Dim v As Object = _grid.GetData(0, Index)
                    Return If(v Is Nothing, "", v.ToString())
                End If
                Return If(_caption, "")
            End Get
            Set(ByVal value As String)
                _caption = value
                If _grid.Rows.Count > 0 Then
                    _grid.Rows(0)._cells(Me) = value
                    _grid.Invalidate()
                End If
            End Set
        End Property

        ''' <summary>列幅 (-1 は既定の幅)</summary>
        Public Property Width() As Integer
            Get
                Return _width
            End Get
            Set(ByVal value As Integer)
                _width = value
                _grid.LayoutChanged()
            End Set
        End Property

        Friend ReadOnly Property WidthDisplay() As Integer
            Get
                If Not _visible Then Return 0
                Return If(_width < 0, _grid.Cols.DefaultSize, _width)
            End Get
        End Property

        ''' <summary>値と表示文字の対応 (セルにはキーを置き、表示と選択肢は値)</summary>
        Public Property DataMap() As IDictionary
            Get
                Return _dataMap
            End Get
            Set(ByVal value As IDictionary)
                _dataMap = value
                _grid.Invalidate()
            End Set
        End Property

        Public Property TextAlign() As TextAlignEnum
            Get
                Return _colStyle.TextAlign
            End Get
            Set(ByVal value As TextAlignEnum)
                _colStyle.TextAlign = value
            End Set
        End Property

        Public Property ComboList() As String
            Get
                Return _colStyle.ComboList
            End Get
            Set(ByVal value As String)
                _colStyle.ComboList = value
            End Set
        End Property

        ''' <summary>SortFlags.UseColSort で並べ替えるときのこの列の向き</summary>
        Public Property Sort() As SortFlags
            Get
                Return _sort
            End Get
            Set(ByVal value As SortFlags)
                _sort = value
            End Set
        End Property

        ''' <summary>この列の編集に使うコントロール (Nothing は既定のテキスト・コンボ)</summary>
        Public Property Editor() As Control
            Get
                Return _editor
            End Get
            Set(ByVal value As Control)
                _editor = value
                If value IsNot Nothing Then value.Visible = False
            End Set
        End Property

    End Class

    ''' <summary>行の集まり</summary>
    Public Class RowCollection

        Private ReadOnly _grid As C1FlexGrid
        Friend ReadOnly _list As New List(Of Row)
        Private _fixed As Integer = 1
        Private _defaultSize As Integer = 17
        Private _minSize As Integer = 0

        Friend Sub New(ByVal grid As C1FlexGrid)
            _grid = grid
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Row
            Get
                Return _list(index)
            End Get
        End Property

        Public Property Count() As Integer
            Get
                Return _list.Count
            End Get
            Set(ByVal value As Integer)
                If value < 0 Then value = 0
                Do While _list.Count > value
                    _list.RemoveAt(_list.Count - 1)
                Loop
                Do While _list.Count < value
                    _list.Add(NewRow())
                Loop
                _grid.RowsChanged()
            End Set
        End Property

        ''' <summary>固定 (見出し) 行の数</summary>
        Public Property Fixed() As Integer
            Get
                Return _fixed
            End Get
            Set(ByVal value As Integer)
                _fixed = value
                If Count < value Then Count = value
                _grid.RowsChanged()
            End Set
        End Property

        Public Property DefaultSize() As Integer
            Get
                Return _defaultSize
            End Get
            Set(ByVal value As Integer)
                _defaultSize = value
                _grid.LayoutChanged()
            End Set
        End Property

        Public Property MinSize() As Integer
            Get
                Return _minSize
            End Get
            Set(ByVal value As Integer)
                _minSize = value
                _grid.LayoutChanged()
            End Set
        End Property

        ''' <summary>行を末尾に加える</summary>
        Public Function Add() As Row
            Dim r As Row = NewRow()
            _list.Add(r)
            _grid.RowsChanged()
            Return r
        End Function

        ''' <summary>選ばれている行 (ListBox では選んだ行、行選択では選択範囲の行)</summary>
        Public ReadOnly Property Selected() As List(Of Row)
            Get
                Dim result As New List(Of Row)
                For i As Integer = _fixed To _list.Count - 1
                    If _grid.IsRowSelected(i) Then result.Add(_list(i))
                Next
                Return result
            End Get
        End Property

        Friend Function IndexOf(ByVal r As Row) As Integer
            Return _list.IndexOf(r)
        End Function

        ''' <summary>
        ''' RemoveAt is Friend in this stub but public on C1FlexGrid's row collection, so outside
        ''' code cannot remove a row this way here.
        ''' </summary>
        Friend Sub RemoveAt(ByVal index As Integer)
            _list.RemoveAt(index)
            _grid.RowsChanged()
        End Sub

        Private Function NewRow() As Row
            Dim r As New Row(_grid)
            ' 見出し行が新しくできたときは列の見出しを入れる
            If _list.Count = 0 Then
                For Each c As Column In _grid.Cols._list
                    If c._caption IsNot Nothing Then r._cells(c) = c._caption
                Next
            End If
            Return r
        End Function

    End Class

    ''' <summary>列の集まり</summary>
    Public Class ColumnCollection

        Private ReadOnly _grid As C1FlexGrid
        Friend ReadOnly _list As New List(Of Column)
        Private _fixed As Integer = 1
        Private _defaultSize As Integer = 75

        Friend Sub New(ByVal grid As C1FlexGrid)
            _grid = grid
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Column
            Get
                Return _list(index)
            End Get
        End Property

        Public Property Count() As Integer
            Get
                Return _list.Count
            End Get
            Set(ByVal value As Integer)
                If value < 0 Then value = 0
                Do While _list.Count > value
                    Dim c As Column = _list(_list.Count - 1)
                    _list.RemoveAt(_list.Count - 1)
                    For Each r As Row In _grid.Rows._list
                        r._cells.Remove(c)
                        r._cellUserData.Remove(c)
                        r._cellStyles.Remove(c)
                    Next
                Loop
                Do While _list.Count < value
                    _list.Add(New Column(_grid))
                Loop
                _grid.ColsChanged()
            End Set
        End Property

        ''' <summary>固定 (見出し) 列の数</summary>
        Friend Property Fixed() As Integer
            Get
                ' Cols.Fixed is Friend in this stub, unlike C1FlexGrid, where it is public.
                ' Outside code can neither read nor change the number of fixed columns here.
                Return _fixed
            End Get
            Set(ByVal value As Integer)
                _fixed = value
                If Count < value Then Count = value
                _grid.ColsChanged()
            End Set
        End Property

        ''' <summary>
        ''' Cols.DefaultSize is Friend in this stub but public in C1FlexGrid, so outside code cannot
        ''' change the default column width here.
        ''' </summary>
        Friend Property DefaultSize() As Integer
            Get
                Return _defaultSize
            End Get
            Set(ByVal value As Integer)
                _defaultSize = value
                _grid.LayoutChanged()
            End Set
        End Property

        Friend Function IndexOf(ByVal c As Column) As Integer
            Return _list.IndexOf(c)
        End Function

    End Class

End Namespace
