' Stand-in for ComponentOne C1FlexGrid (C1.Win.C1FlexGrid): the grid control - cells, rows, columns, cursor, sort, XML.
'
' ColumnInfo (e.g. resources "FGridMain.ColumnInfo") is text of this stand-in's own:
'   <count>,<fixed>[,0,0,0,<defaultWidth>],Columns:<entry><entry>...
'     count        number of columns (fixed ones included)
'     fixed        number of fixed (header) columns on the left
'     defaultWidth width in pixels of a column that names none (optional, 6th number)
'   then one entry per column that needs settings, entries split by TAB or line breaks:
'     <index>{Key:Value;Key:Value;...}
'   Keys: Caption       heading text shown in fixed row 0 (in double quotes when it holds ";")
'         Width         width in pixels
'         Visible       True / False
'         AllowEditing  True / False (the grid's AllowEditing must be True as well)
'         AllowMerging  True / False
'         DataType, TextAlign, ComboList, Format   as in StyleInfo (see CellStyle.vb)
'         Style         "<StyleInfo keys>" in double quotes, e.g. Style:"DataType:System.String;TextAlign:CenterCenter;"
'   Unknown keys are ignored. The number of fixed rows is the grid's Rows.Fixed (default 1), not part of ColumnInfo.
'   Example: 3,0,0,0,0,80,Columns:0{Width:60;Caption:"コード";}	1{Width:200;Caption:"名称";}	2{Caption:"区分";Visible:False;DataType:System.Boolean;}
Imports System.ComponentModel
Imports System.Globalization
Imports System.Xml

Namespace C1.Win.C1FlexGrid

    ''' <summary>一覧グリッド (C1FlexGrid の代わり)</summary>
    Partial Public Class C1FlexGrid
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _styles As CellStyleCollection
        Private ReadOnly _rows As RowCollection
        Private ReadOnly _cols As ColumnCollection
        Private _row As Integer = -1
        Private _col As Integer = -1
        Private _rowSel As Integer = -1
        Private _colSel As Integer = -1

        Private _allowEditing As Boolean = True
        Private _allowDragging As AllowDraggingEnum = AllowDraggingEnum.Columns
        Private _allowSorting As AllowSortingEnum = AllowSortingEnum.Default
        Private _allowResizing As AllowResizingEnum = AllowResizingEnum.Columns
        Private _allowMerging As AllowMergingEnum = AllowMergingEnum.None
        Private _extendLastCol As Boolean
        Private _focusRect As FocusRectEnum = FocusRectEnum.Light
        Private _highLight As HighLightEnum = HighLightEnum.Always
        Private _selectionMode As SelectionModeEnum = SelectionModeEnum.Default
        Private _keyActionEnter As KeyActionEnum = KeyActionEnum.MoveDown
        Private _showButtons As ShowButtonsEnum = ShowButtonsEnum.OnFocused
        Private _scrollBars As ScrollBars = ScrollBars.Both
        Private _columnInfo As String = ""
        Private _styleInfo As String = ""
        Private _updateCount As Integer

        ''' <summary>カーソル・選択が変わる前 (Cancel で取りやめ)</summary>
        Public Event BeforeRowColChange As RangeEventHandler
        ''' <summary>カーソルが変わった後</summary>
        Public Event AfterRowColChange As RangeEventHandler
        ''' <summary>選択範囲が変わる前 (Cancel で取りやめ)</summary>
        Public Event BeforeSelChange As RangeEventHandler
        ''' <summary>選択範囲が変わった後</summary>
        Public Event AfterSelChange As RangeEventHandler
        ''' <summary>セルの値が変わった</summary>
        Public Event CellChanged As RowColEventHandler

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer Or _
                     ControlStyles.ResizeRedraw Or ControlStyles.Selectable Or ControlStyles.StandardClick Or _
                     ControlStyles.StandardDoubleClick, True)
            _styles = New CellStyleCollection(Me)
            _rows = New RowCollection(Me)
            _cols = New ColumnCollection(Me)
            _cols.Count = 10
            _rows.Count = 50
            _row = 1 : _rowSel = 1
            _col = 1 : _colSel = 1
            InitScrollBars()
            InitEditors()
        End Sub

#Region "設計時の設定"

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _updateCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _updateCount > 0 Then _updateCount -= 1
            LayoutChanged()
        End Sub

        Public ReadOnly Property Rows() As RowCollection
            Get
                Return _rows
            End Get
        End Property

        Public ReadOnly Property Cols() As ColumnCollection
            Get
                Return _cols
            End Get
        End Property

        Public ReadOnly Property Styles() As CellStyleCollection
            Get
                Return _styles
            End Get
        End Property

        ''' <summary>列の設定 (書式はこのファイルの先頭)</summary>
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property ColumnInfo() As String
            Get
                ' Gives back the string last assigned, not one rebuilt from the columns, unlike
                ' ComponentOne's grid, which builds ColumnInfo from its columns' current settings;
                ' widths changed later through Cols or AutoSizeCols do not show in this stub's
                ' value.
                Return _columnInfo
            End Get
            Set(ByVal value As String)
                _columnInfo = If(value, "")
                ParseColumnInfo(_columnInfo)
            End Set
        End Property

        ''' <summary>名前付き書式の設定 (書式は CellStyle.vb の先頭)</summary>
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property StyleInfo() As String
            Get
                Return _styleInfo
            End Get
            Set(ByVal value As String)
                _styleInfo = If(value, "")
                _styles.Parse(_styleInfo)
                Invalidate()
            End Set
        End Property

        ''' <summary>スクロール可能なセルの背景色 (Styles.Normal)</summary>
        Public Overrides Property BackColor() As Color
            Get
                If _styles Is Nothing Then Return MyBase.BackColor
                Return _styles.Normal.BackColor
            End Get
            Set(ByVal value As Color)
                If _styles Is Nothing Then
                    MyBase.BackColor = value
                Else
                    _styles.Normal.BackColor = value
                End If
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

        Public Property AllowDragging() As AllowDraggingEnum
            Get
                Return _allowDragging
            End Get
            Set(ByVal value As AllowDraggingEnum)
                _allowDragging = value
            End Set
        End Property

        Public Property AllowSorting() As AllowSortingEnum
            Get
                Return _allowSorting
            End Get
            Set(ByVal value As AllowSortingEnum)
                _allowSorting = value
            End Set
        End Property

        Public Property AllowResizing() As AllowResizingEnum
            Get
                Return _allowResizing
            End Get
            Set(ByVal value As AllowResizingEnum)
                _allowResizing = value
            End Set
        End Property

        Public Property AllowMerging() As AllowMergingEnum
            Get
                Return _allowMerging
            End Get
            Set(ByVal value As AllowMergingEnum)
                _allowMerging = value
                Invalidate()
            End Set
        End Property

        ''' <summary>最後の列をグリッドの右端まで広げる</summary>
        Public Property ExtendLastCol() As Boolean
            Get
                Return _extendLastCol
            End Get
            Set(ByVal value As Boolean)
                _extendLastCol = value
                LayoutChanged()
            End Set
        End Property

        Public Property FocusRect() As FocusRectEnum
            Get
                Return _focusRect
            End Get
            Set(ByVal value As FocusRectEnum)
                _focusRect = value
                Invalidate()
            End Set
        End Property

        Public Property HighLight() As HighLightEnum
            Get
                Return _highLight
            End Get
            Set(ByVal value As HighLightEnum)
                _highLight = value
                Invalidate()
            End Set
        End Property

        Public Property SelectionMode() As SelectionModeEnum
            Get
                Return _selectionMode
            End Get
            Set(ByVal value As SelectionModeEnum)
                _selectionMode = value
                Invalidate()
            End Set
        End Property

        Public Property KeyActionEnter() As KeyActionEnum
            Get
                Return _keyActionEnter
            End Get
            Set(ByVal value As KeyActionEnum)
                _keyActionEnter = value
            End Set
        End Property

        Public Property ShowButtons() As ShowButtonsEnum
            Get
                Return _showButtons
            End Get
            Set(ByVal value As ShowButtonsEnum)
                _showButtons = value
                Invalidate()
            End Set
        End Property

        Public Property ScrollBars() As ScrollBars
            Get
                Return _scrollBars
            End Get
            Set(ByVal value As ScrollBars)
                _scrollBars = value
                LayoutChanged()
            End Set
        End Property

#End Region

#Region "セルの値"

        ''' <summary>セルの値</summary>
        Default Public Property Item(ByVal row As Integer, ByVal col As Integer) As Object
            Get
                Return GetData(row, col)
            End Get
            Set(ByVal value As Object)
                SetData(row, col, value)
            End Set
        End Property

        Friend Function GetData(ByVal row As Integer, ByVal col As Integer) As Object
            Dim v As Object = Nothing
            _rows(row)._cells.TryGetValue(_cols(col), v)
            Return v
        End Function

        ''' <summary>セルに値を置く (列の DataType があればその型にする)。CellChanged を起こす。</summary>
        Public Function SetData(ByVal row As Integer, ByVal col As Integer, ByVal value As Object) As Boolean
            Dim r As Row = _rows(row)
            Dim c As Column = _cols(col)
            Dim t As Type = GetStyleDisplay(row, col).DataType
            If t IsNot Nothing AndAlso value IsNot Nothing AndAlso Not TypeOf value Is DBNull AndAlso Not t.IsInstanceOfType(value) Then
                Try
                    If TypeOf value Is String AndAlso CStr(value) = "" AndAlso t IsNot GetType(String) Then
                        value = Nothing
                    Else
                        value = Convert.ChangeType(value, t, CultureInfo.CurrentCulture)
                    End If
                Catch ex As Exception
                    ' 型に合わない値はそのまま置く
                End Try
            End If
            If value Is Nothing Then
                r._cells.Remove(c)
            Else
                r._cells(c) = value
            End If
            InvalidateCell(row, col)
            RaiseEvent CellChanged(Me, New RowColEventArgs(row, col))
            Return True
        End Function

        Public Function GetUserData(ByVal row As Integer, ByVal col As Integer) As Object
            Dim v As Object = Nothing
            _rows(row)._cellUserData.TryGetValue(_cols(col), v)
            Return v
        End Function

        Public Sub SetUserData(ByVal row As Integer, ByVal col As Integer, ByVal value As Object)
            If value Is Nothing Then
                _rows(row)._cellUserData.Remove(_cols(col))
            Else
                _rows(row)._cellUserData(_cols(col)) = value
            End If
        End Sub

        Public Function GetCellRange(ByVal row As Integer, ByVal col As Integer) As CellRange
            Return New CellRange(Me, row, col, row, col)
        End Function

        Public Function GetCellRange(ByVal row1 As Integer, ByVal col1 As Integer, ByVal row2 As Integer, ByVal col2 As Integer) As CellRange
            Return New CellRange(Me, row1, col1, row2, col2)
        End Function

        Friend Function GetCellStyle(ByVal row As Integer, ByVal col As Integer) As CellStyle
            Dim s As CellStyle = Nothing
            _rows(row)._cellStyles.TryGetValue(_cols(col), s)
            Return s
        End Function

        Friend Sub SetCellStyle(ByVal row As Integer, ByVal col As Integer, ByVal style As CellStyle)
            If style Is Nothing Then
                _rows(row)._cellStyles.Remove(_cols(col))
            Else
                _rows(row)._cellStyles(_cols(col)) = style
            End If
            InvalidateCell(row, col)
        End Sub

        ''' <summary>セルに実際に使われる書式: 既定 (Normal/Fixed/Alternate) に列・行・セルの書式を重ねたもの</summary>
        Friend Function GetStyleDisplay(ByVal row As Integer, ByVal col As Integer) As CellStyle
            Dim baseStyle As CellStyle
            If row < _rows.Fixed OrElse col < _cols.Fixed Then
                baseStyle = _styles.Fixed
            ElseIf (row - _rows.Fixed) Mod 2 = 1 Then
                baseStyle = _styles("Alternate")
            Else
                baseStyle = _styles.Normal
            End If
            ' 名前は一番細かい書式 (セル、行、列、既定の順) のもの
            Dim name As String = baseStyle.Name
            Dim c As Column = _cols(col)
            Dim r As Row = If(row >= 0 AndAlso row < _rows.Count, _rows(row), Nothing)
            Dim cs As CellStyle = Nothing
            If r IsNot Nothing Then r._cellStyles.TryGetValue(c, cs)
            ' 列の書式は見出し行には使わない
            Dim colStyle As CellStyle = If(row >= _rows.Fixed, c._style, Nothing)
            If cs IsNot Nothing Then
                name = cs.Name
            ElseIf r IsNot Nothing AndAlso r._style IsNot Nothing Then
                name = r._style.Name
            ElseIf colStyle IsNot Nothing Then
                name = colStyle.Name
            End If
            Dim result As New CellStyle(name, _styles, baseStyle)
            If row >= _rows.Fixed Then c._colStyle.OverlayOnto(result)
            If colStyle IsNot Nothing Then colStyle.OverlayOnto(result)
            If r IsNot Nothing AndAlso r._style IsNot Nothing Then r._style.OverlayOnto(result)
            If cs IsNot Nothing Then cs.OverlayOnto(result)
            Return result
        End Function

        ''' <summary>セルに表示する文字 (DataMap・Format を通したもの)</summary>
        Friend Function GetDataDisplay(ByVal row As Integer, ByVal col As Integer) As String
            Dim v As Object = GetData(row, col)
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return ""
            Dim map As IDictionary = _cols(col)._dataMap
            If map IsNot Nothing AndAlso row >= _rows.Fixed Then
                If map.Contains(v) Then
                    Dim m As Object = map(v)
                    Return If(m Is Nothing, "", m.ToString())
                End If
                ' 型の違うキー (数値と文字) でも文字として一致すれば使う
                For Each de As DictionaryEntry In map
                    If de.Key IsNot Nothing AndAlso de.Key.ToString() = v.ToString() Then Return If(de.Value Is Nothing, "", de.Value.ToString())
                Next
            End If
            Dim fmt As String = GetStyleDisplay(row, col).Format
            If fmt <> "" AndAlso TypeOf v Is IFormattable Then Return CType(v, IFormattable).ToString(fmt, CultureInfo.CurrentCulture)
            Return v.ToString()
        End Function

#End Region

#Region "カーソルと選択"

        ''' <summary>カーソルの行 (-1 はなし)。変えると BeforeRowColChange / AfterRowColChange を起こす。</summary>
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(False)>
        Public Property Row() As Integer
            Get
                Return _row
            End Get
            Set(ByVal value As Integer)
                Dim c As Integer = _col
                If value >= 0 AndAlso c < 0 Then c = Math.Min(_cols.Fixed, _cols.Count - 1)
                ' A cursor taken off the grid (-1) also drops the ListBox marks.
                MoveTo(value, c, value, c, If(value < 0, ListMark.Only, ListMark.None))
            End Set
        End Property

        ''' <summary>カーソルの列 (-1 はなし)</summary>
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(False)>
        Public Property Col() As Integer
            Get
                Return _col
            End Get
            Set(ByVal value As Integer)
                MoveTo(_row, value, _row, value)
            End Set
        End Property

        ''' <summary>カーソルをセル (row, col) に置く</summary>
        Public Sub [Select](ByVal row As Integer, ByVal col As Integer)
            MoveTo(row, col, row, col)
        End Sub

        ''' <summary>カーソルを (row1, col1) に置き、(row2, col2) までを選ぶ</summary>
        Public Sub [Select](ByVal row1 As Integer, ByVal col1 As Integer, ByVal row2 As Integer, ByVal col2 As Integer)
            ' ListBox では範囲の行に選択の印を付ける (他の行の印は消す)
            MoveTo(row1, col1, row2, col2, ListMark.Only)
        End Sub

        ' ListBox: 行 a から b までだけを選ぶ
        Friend Sub SetListSelection(ByVal a As Integer, ByVal b As Integer)
            For i As Integer = 0 To _rows.Count - 1
                _rows(i)._selected = (i >= _rows.Fixed AndAlso i >= Math.Min(a, b) AndAlso i <= Math.Max(a, b))
            Next
            Invalidate()
        End Sub

        ''' <summary>選択範囲</summary>
        Friend ReadOnly Property Selection() As CellRange
            Get
                Return New CellRange(Me, _row, _col, _rowSel, _colSel)
            End Get
        End Property

        ' ListBox の行の印の付け方
        Friend Enum ListMark
            None = 0
            Only = 1        ' row から rowSel までだけに印
            Toggle = 2      ' row の印を切り替える
            FromAnchor = 3  ' anchor から row までだけに印
        End Enum

        ' カーソル・選択を動かす。Before で取りやめられたら False。
        ' ListBox の印 (mark) は After の通知より前に付ける。
        Friend Function MoveTo(ByVal row As Integer, ByVal col As Integer, ByVal rowSel As Integer, ByVal colSel As Integer,
                               Optional ByVal mark As ListMark = ListMark.None, Optional ByVal anchor As Integer = -1) As Boolean
            If row >= _rows.Count Then row = _rows.Count - 1
            If col >= _cols.Count Then col = _cols.Count - 1
            If rowSel >= _rows.Count Then rowSel = _rows.Count - 1
            If colSel >= _cols.Count Then colSel = _cols.Count - 1
            ' Row は1行だけ、Cell は1セルだけを選ぶ
            If _selectionMode = SelectionModeEnum.Row Then rowSel = row
            If _selectionMode = SelectionModeEnum.Cell Then rowSel = row : colSel = col
            If row < -1 Then row = -1
            If col < -1 Then col = -1
            If rowSel < -1 Then rowSel = -1
            If colSel < -1 Then colSel = -1
            If _selectionMode <> SelectionModeEnum.ListBox Then mark = ListMark.None
            Dim oldRange As New CellRange(Me, _row, _col, _rowSel, _colSel)
            Dim newRange As New CellRange(Me, row, col, rowSel, colSel)
            Dim cursorMoves As Boolean = (row <> _row OrElse col <> _col)
            Dim selMoves As Boolean = cursorMoves OrElse rowSel <> _rowSel OrElse colSel <> _colSel OrElse mark <> ListMark.None
            If Not selMoves Then Return True

            ' 編集中なら先に確定する (確定できなければ動かない)
            If _editing AndAlso Not FinishEditing(False) Then Return False

            If cursorMoves Then
                Dim e As New RangeEventArgs(oldRange, newRange)
                RaiseEvent BeforeRowColChange(Me, e)
                If e.Cancel Then Return False
            End If
            Dim es As New RangeEventArgs(oldRange, newRange)
            RaiseEvent BeforeSelChange(Me, es)
            If es.Cancel Then Return False

            _row = row : _col = col : _rowSel = rowSel : _colSel = colSel
            Select Case mark
                Case ListMark.Only : SetListSelection(row, rowSel)
                Case ListMark.FromAnchor : SetListSelection(If(anchor >= _rows.Fixed, anchor, row), row)
                Case ListMark.Toggle : If row >= _rows.Fixed Then _rows(row)._selected = Not _rows(row)._selected
            End Select
            If _row >= 0 AndAlso _col >= 0 Then ShowCell(_row, _col)
            Invalidate()
            If cursorMoves Then RaiseEvent AfterRowColChange(Me, New RangeEventArgs(oldRange, newRange))
            RaiseEvent AfterSelChange(Me, New RangeEventArgs(oldRange, newRange))
            Return True
        End Function

        ''' <summary>行が選ばれているか (ListBox では行の印、行選択では選択範囲)</summary>
        Friend Function IsRowSelected(ByVal index As Integer) As Boolean
            If index < 0 OrElse index >= _rows.Count Then Return False
            If _rows(index)._selected Then Return True
            If _selectionMode = SelectionModeEnum.ListBox Then Return False
            If _row < 0 Then Return False
            If index < Math.Min(_row, _rowSel) OrElse index > Math.Max(_row, _rowSel) Then Return False
            If _selectionMode = SelectionModeEnum.Row Then Return True
            ' セル選択では列全体にかかっているときだけ
            Return Math.Min(_col, _colSel) <= _cols.Fixed AndAlso Math.Max(_col, _colSel) >= _cols.Count - 1
        End Function

        ' 行数が変わった: カーソルを範囲に収める (イベントは起こさない)
        Friend Sub RowsChanged()
            If _row >= _rows.Count Then _row = _rows.Count - 1
            If _row >= 0 AndAlso _row < _rows.Fixed Then _row = -1
            If _rowSel >= _rows.Count OrElse _row < 0 Then _rowSel = _row
            If _editing AndAlso _editRow >= _rows.Count Then CancelEditing()
            LayoutChanged()
        End Sub

        Friend Sub ColsChanged()
            If _col >= _cols.Count Then _col = _cols.Count - 1
            If _colSel >= _cols.Count Then _colSel = _col
            If _editing AndAlso _editCol >= _cols.Count Then CancelEditing()
            LayoutChanged()
        End Sub

#End Region

#Region "行の操作・並べ替え"

        ''' <summary>最後の行を除く</summary>
        Public Sub RemoveItem()
            If _rows.Count > 0 Then RemoveItem(_rows.Count - 1)
        End Sub

        ''' <summary>行 index を除く</summary>
        Public Sub RemoveItem(ByVal index As Integer)
            If _editing AndAlso _editRow = index Then CancelEditing()
            _rows.RemoveAt(index)
        End Sub

        Public Sub BeginUpdate()
            _updateCount += 1
        End Sub

        Public Sub EndUpdate()
            If _updateCount > 0 Then _updateCount -= 1
            If _updateCount = 0 Then LayoutChanged()
        End Sub

        ''' <summary>スクロール行を列 col で並べ替える</summary>
        Public Sub Sort(ByVal flags As SortFlags, ByVal col As Integer)
            Sort(flags, col, col)
        End Sub

        ''' <summary>スクロール行を列 col1 から col2 までの値で並べ替える (前の列が優先)</summary>
        Public Sub Sort(ByVal flags As SortFlags, ByVal col1 As Integer, ByVal col2 As Integer)
            If _editing Then FinishEditing(True)
            Dim first As Integer = _rows.Fixed
            If _rows.Count - first < 2 Then Exit Sub
            Dim cursorRow As Row = If(_row >= first, _rows(_row), Nothing)
            Dim cols As New List(Of Column)
            Dim dirs As New List(Of Integer)
            For c As Integer = Math.Min(col1, col2) To Math.Max(col1, col2)
                Dim f As SortFlags = flags
                If (flags And SortFlags.UseColSort) <> 0 Then f = _cols(c)._sort
                If (f And (SortFlags.Ascending Or SortFlags.Descending)) = 0 Then Continue For
                cols.Add(_cols(c))
                dirs.Add(If((f And SortFlags.Descending) <> 0, -1, 1))
            Next
            If cols.Count = 0 Then Exit Sub
            Dim body As List(Of Row) = _rows._list.GetRange(first, _rows.Count - first)
            Dim order As New Dictionary(Of Row, Integer)
            For i As Integer = 0 To body.Count - 1
                order(body(i)) = i
            Next
            body.Sort(Function(a As Row, b As Row)
                          For k As Integer = 0 To cols.Count - 1
                              Dim va As Object = Nothing, vb As Object = Nothing
                              a._cells.TryGetValue(cols(k), va)
                              b._cells.TryGetValue(cols(k), vb)
                              Dim cmp As Integer = CompareValues(va, vb)
                              If cmp <> 0 Then Return cmp * dirs(k)
                          Next
                          Return order(a).CompareTo(order(b))
                      End Function)
            _rows._list.RemoveRange(first, body.Count)
            _rows._list.InsertRange(first, body)
            ' カーソルは同じ行 (データ) についていく
            If cursorRow IsNot Nothing Then
                _row = _rows.IndexOf(cursorRow)
                _rowSel = _row
            End If
            Invalidate()
        End Sub

        Private Shared Function CompareValues(ByVal a As Object, ByVal b As Object) As Integer
            Dim aEmpty As Boolean = a Is Nothing OrElse TypeOf a Is DBNull
            Dim bEmpty As Boolean = b Is Nothing OrElse TypeOf b Is DBNull
            If aEmpty OrElse bEmpty Then Return If(aEmpty, 0, 1) - If(bEmpty, 0, 1)
            If IsNumber(a) AndAlso IsNumber(b) Then Return Convert.ToDouble(a).CompareTo(Convert.ToDouble(b))
            If TypeOf a Is DateTime AndAlso TypeOf b Is DateTime Then Return CDate(a).CompareTo(CDate(b))
            If TypeOf a Is Boolean AndAlso TypeOf b Is Boolean Then Return CBool(a).CompareTo(CBool(b))
            Return String.Compare(a.ToString(), b.ToString(), StringComparison.CurrentCulture)
        End Function

        Private Shared Function IsNumber(ByVal v As Object) As Boolean
            Select Case Type.GetTypeCode(v.GetType())
                Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32, _
                     TypeCode.Int64, TypeCode.UInt64, TypeCode.Single, TypeCode.Double, TypeCode.Decimal
                    Return True
            End Select
            Return False
        End Function

        ''' <summary>見える列の幅を中身に合わせる</summary>
        Public Sub AutoSizeCols()
            Using g As Graphics = CreateGraphics()
                For c As Integer = 0 To _cols.Count - 1
                    If Not _cols(c)._visible Then Continue For
                    Dim w As Integer = 0
                    For r As Integer = 0 To _rows.Count - 1
                        If Not _rows(r)._visible Then Continue For
                        Dim text As String = GetDataDisplay(r, c)
                        If text = "" Then Continue For
                        Dim size As Size = TextRenderer.MeasureText(g, text, GetStyleDisplay(r, c).Font)
                        w = Math.Max(w, size.Width + 6)
                    Next
                    If w > 0 Then _cols(c)._width = w
                Next
            End Using
            LayoutChanged()
        End Sub

#End Region

#Region "保存と読込 (WriteXml / ReadXml)"

        ''' <summary>行・列・セルの値・ユーザーデータをXMLファイルに書く</summary>
        Public Sub WriteXml(ByVal fileName As String)
            Dim settings As New XmlWriterSettings
            settings.Indent = True
            Using w As XmlWriter = XmlWriter.Create(fileName, settings)
                w.WriteStartElement("C1FlexGrid")
                w.WriteAttributeString("Rows", _rows.Count.ToString(CultureInfo.InvariantCulture))
                w.WriteAttributeString("FixedRows", _rows.Fixed.ToString(CultureInfo.InvariantCulture))
                w.WriteAttributeString("Cols", _cols.Count.ToString(CultureInfo.InvariantCulture))
                w.WriteAttributeString("FixedCols", _cols.Fixed.ToString(CultureInfo.InvariantCulture))
                For c As Integer = 0 To _cols.Count - 1
                    w.WriteStartElement("Col")
                    w.WriteAttributeString("Width", _cols(c)._width.ToString(CultureInfo.InvariantCulture))
                    w.WriteAttributeString("Visible", _cols(c)._visible.ToString())
                    WriteValue(w, "UserData", _cols(c)._userData)
                    w.WriteEndElement()
                Next
                For r As Integer = 0 To _rows.Count - 1
                    Dim rw As Row = _rows(r)
                    w.WriteStartElement("Row")
                    w.WriteAttributeString("Visible", rw._visible.ToString())
                    w.WriteAttributeString("Height", rw._height.ToString(CultureInfo.InvariantCulture))
                    If rw._style IsNot Nothing AndAlso rw._style.Name <> "" Then w.WriteAttributeString("Style", rw._style.Name)
                    WriteValue(w, "UserData", rw._userData)
                    For c As Integer = 0 To _cols.Count - 1
                        Dim v As Object = Nothing, u As Object = Nothing
                        rw._cells.TryGetValue(_cols(c), v)
                        rw._cellUserData.TryGetValue(_cols(c), u)
                        If v Is Nothing AndAlso u Is Nothing Then Continue For
                        w.WriteStartElement("Cell")
                        w.WriteAttributeString("Col", c.ToString(CultureInfo.InvariantCulture))
                        WriteValue(w, "Data", v)
                        WriteValue(w, "UserData", u)
                        w.WriteEndElement()
                    Next
                    w.WriteEndElement()
                Next
                w.WriteEndElement()
            End Using
        End Sub

        ''' <summary>WriteXml で書いたファイルから行・列・セルを戻す</summary>
        Public Sub ReadXml(ByVal fileName As String)
            If _editing Then CancelEditing()
            Dim doc As New XmlDocument
            doc.Load(fileName)
            Dim root As XmlElement = doc.DocumentElement
            _rows._list.Clear()
            _cols.Count = Integer.Parse(root.GetAttribute("Cols"), CultureInfo.InvariantCulture)
            _cols.Fixed = Integer.Parse(root.GetAttribute("FixedCols"), CultureInfo.InvariantCulture)
            Dim ci As Integer = 0
            For Each x As XmlElement In root.SelectNodes("Col")
                Dim c As Column = _cols(ci)
                c._width = Integer.Parse(x.GetAttribute("Width"), CultureInfo.InvariantCulture)
                c._visible = Boolean.Parse(x.GetAttribute("Visible"))
                c._userData = ReadValue(x, "UserData")
                ci += 1
            Next
            For Each x As XmlElement In root.SelectNodes("Row")
                Dim rw As New Row(Me)
                rw._visible = Boolean.Parse(x.GetAttribute("Visible"))
                rw._height = Integer.Parse(x.GetAttribute("Height"), CultureInfo.InvariantCulture)
                If x.HasAttribute("Style") Then rw._style = _styles(x.GetAttribute("Style"))
                rw._userData = ReadValue(x, "UserData")
                For Each cx As XmlElement In x.SelectNodes("Cell")
                    Dim c As Column = _cols(Integer.Parse(cx.GetAttribute("Col"), CultureInfo.InvariantCulture))
                    Dim v As Object = ReadValue(cx, "Data")
                    Dim u As Object = ReadValue(cx, "UserData")
                    If v IsNot Nothing Then rw._cells(c) = v
                    If u IsNot Nothing Then rw._cellUserData(c) = u
                Next
                _rows._list.Add(rw)
            Next
            _rows.Fixed = Integer.Parse(root.GetAttribute("FixedRows"), CultureInfo.InvariantCulture)
            RowsChanged()
        End Sub

        Private Shared Sub WriteValue(ByVal w As XmlWriter, ByVal name As String, ByVal v As Object)
            If v Is Nothing Then Exit Sub
            w.WriteStartElement(name)
            If TypeOf v Is DBNull Then
                w.WriteAttributeString("Type", "System.DBNull")
            Else
                w.WriteAttributeString("Type", v.GetType().FullName)
                Dim conv As TypeConverter = TypeDescriptor.GetConverter(v.GetType())
                w.WriteString(conv.ConvertToInvariantString(v))
            End If
            w.WriteEndElement()
        End Sub

        Private Shared Function ReadValue(ByVal parent As XmlElement, ByVal name As String) As Object
            Dim x As XmlElement = TryCast(parent.SelectSingleNode(name), XmlElement)
            If x Is Nothing Then Return Nothing
            Dim typeName As String = x.GetAttribute("Type")
            If typeName = "System.DBNull" Then Return DBNull.Value
            Dim t As Type = Type.GetType(typeName, False)
            If t Is Nothing OrElse t Is GetType(String) Then Return x.InnerText
            Return TypeDescriptor.GetConverter(t).ConvertFromInvariantString(x.InnerText)
        End Function

#End Region

#Region "ColumnInfo"

        ' ColumnInfo を読む (書式はこのファイルの先頭)
        Private Sub ParseColumnInfo(ByVal info As String)
            If info.Trim() = "" Then Exit Sub
            Dim pos As Integer = info.IndexOf("Columns:", StringComparison.OrdinalIgnoreCase)
            Dim header As String = If(pos >= 0, info.Substring(0, pos), info)
            Dim nums() As String = header.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)
            If nums.Length >= 1 Then _cols.Count = Integer.Parse(nums(0).Trim(), CultureInfo.InvariantCulture)
            If nums.Length >= 2 Then _cols.Fixed = Integer.Parse(nums(1).Trim(), CultureInfo.InvariantCulture)
            If nums.Length >= 6 Then _cols.DefaultSize = Integer.Parse(nums(5).Trim(), CultureInfo.InvariantCulture)
            If pos < 0 Then Exit Sub
            Dim i As Integer = pos + "Columns:".Length
            Do While i < info.Length
                Dim open As Integer = info.IndexOf("{"c, i)
                If open < 0 Then Exit Do
                Dim index As Integer = Integer.Parse(info.Substring(i, open - i).Trim(ControlChars.Tab, ControlChars.Cr, ControlChars.Lf, " "c), CultureInfo.InvariantCulture)
                Dim close As Integer = CellStyleCollection.FindClose(info, open + 1)
                If index >= 0 AndAlso index < _cols.Count Then ApplyColumnProps(_cols(index), info.Substring(open + 1, close - open - 1))
                i = close + 1
            Loop
            LayoutChanged()
        End Sub

        Private Sub ApplyColumnProps(ByVal c As Column, ByVal body As String)
            For Each kv As KeyValuePair(Of String, String) In CellStyle.SplitProps(body)
                Dim v As String = kv.Value
                Try
                    Select Case kv.Key.Trim().ToLowerInvariant()
                        Case "caption" : c.Caption = v
                        Case "width" : c._width = Integer.Parse(v.Trim(), CultureInfo.InvariantCulture)
                        Case "visible" : c._visible = Boolean.Parse(v.Trim())
                        Case "allowediting" : c._allowEditing = Boolean.Parse(v.Trim())
                        Case "allowmerging" : c._allowMerging = Boolean.Parse(v.Trim())
                        Case "style" : c._colStyle.ParseProps(v)
                        Case Else : c._colStyle.ApplyProp(kv.Key, v)
                    End Select
                Catch ex As Exception When Not ex.Message.StartsWith("C1FlexGrid")
                    Throw New FormatException(String.Format("C1FlexGrid ColumnInfo: 列 {0} の {1}:{2} が読めません ({3})", c.Index, kv.Key, v, ex.Message), ex)
                End Try
            Next
        End Sub

#End Region

    End Class

End Namespace
