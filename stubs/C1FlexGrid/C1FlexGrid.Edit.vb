' Stand-in for ComponentOne C1FlexGrid (C1.Win.C1FlexGrid): mouse, keyboard and cell editing (text, combo list, check box).
'
' Order of events:
'   click on a cell : MouseDown, BeforeRowColChange, BeforeSelChange, AfterRowColChange, AfterSelChange, MouseUp, Click
'   editing         : BeforeEdit (may cancel), StartEdit (may cancel; Editor is already set), ChangeEdit on each change,
'                     then on Enter / moving away: ValidateEdit (may cancel), LeaveEdit (Editor still holds the new text,
'                     the cell the old value), the cell gets the value (CellChanged), AfterEdit.
'   check box cell  : BeforeEdit, StartEdit, the value flips (CellChanged), AfterEdit.
Namespace C1.Win.C1FlexGrid

    Partial Public Class C1FlexGrid

        ''' <summary>セルを編集できるか問う (Cancel で編集させない)</summary>
        Public Event BeforeEdit As RowColEventHandler
        ''' <summary>編集を始める (Editor は用意済み、Cancel で取りやめ)</summary>
        Public Event StartEdit As RowColEventHandler
        ''' <summary>エディタの文字が変わった</summary>
        Public Event ChangeEdit As EventHandler
        ''' <summary>編集の確定前 (Cancel で編集を続ける)</summary>
        Public Event ValidateEdit As ValidateEditEventHandler
        ''' <summary>エディタを離れる (セルにはまだ元の値)</summary>
        Public Event LeaveEdit As RowColEventHandler
        ''' <summary>編集が終わり、値がセルに入った後</summary>
        Public Event AfterEdit As RowColEventHandler

        Private _textEditor As TextBox
        Private _comboEditor As ComboBox
        Private _activeEditor As Control
        Private _editing As Boolean
        Private _finishing As Boolean
        Private _editRow As Integer = -1
        Private _editCol As Integer = -1
        Private _editStartText As String = ""
        Private _lastEditText As String = ""
        Private _mouseRow As Integer = -1
        Private _mouseCol As Integer = -1
        Private ReadOnly _hookedEditors As New HashSet(Of Control)

        Private Sub InitEditors()
            _textEditor = New GridTextBox()
            _textEditor.BorderStyle = BorderStyle.None
            _textEditor.Visible = False
            _comboEditor = New GridComboBox()
            _comboEditor.Visible = False
            _comboEditor.IntegralHeight = False
            Controls.Add(_textEditor)
            Controls.Add(_comboEditor)
            HookEditor(_textEditor)
            HookEditor(_comboEditor)
            AddHandler _comboEditor.SelectedIndexChanged, AddressOf Editor_Changed
        End Sub

        Private Sub HookEditor(ByVal ed As Control)
            If _hookedEditors.Contains(ed) Then Exit Sub
            _hookedEditors.Add(ed)
            AddHandler ed.TextChanged, AddressOf Editor_Changed
            AddHandler ed.KeyDown, AddressOf Editor_KeyDown
            AddHandler ed.Leave, AddressOf Editor_Leave
        End Sub

        ''' <summary>編集中のコントロール (編集中でなければ Nothing)</summary>
        <System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Editor() As Control
            Get
                Return _activeEditor
            End Get
        End Property

        ''' <summary>選択肢のあるセルの編集に使うコンボボックス</summary>
        <System.ComponentModel.Browsable(False)>
        Public ReadOnly Property ComboBoxEditor() As ComboBox
            Get
                Return _comboEditor
            End Get
        End Property

        ''' <summary>マウスの下の行 (-1 はなし)</summary>
        <System.ComponentModel.Browsable(False)>
        Public ReadOnly Property MouseRow() As Integer
            Get
                Return _mouseRow
            End Get
        End Property

        ''' <summary>マウスの下の列 (-1 はなし)</summary>
        <System.ComponentModel.Browsable(False)>
        Public ReadOnly Property MouseCol() As Integer
            Get
                Return _mouseCol
            End Get
        End Property

#Region "マウス"

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            HitTest(e.X, e.Y, _mouseRow, _mouseCol)
            If Not Focused AndAlso CanFocus Then Focus()
            If _editing AndAlso Not FinishEditing(False) Then Exit Sub
            MyBase.OnMouseDown(e)
            If e.Button <> MouseButtons.Left Then Exit Sub
            Dim r As Integer = _mouseRow, c As Integer = _mouseCol
            If r < 0 OrElse c < 0 Then Exit Sub
            If r < _rows.Fixed Then
                ' 見出しのクリックで並べ替え
                If _allowSorting <> AllowSortingEnum.None AndAlso c >= _cols.Fixed Then
                    Dim flags As SortFlags = If(_cols(c)._sort = SortFlags.Ascending, SortFlags.Descending, SortFlags.Ascending)
                    _cols(c)._sort = flags
                    Sort(flags, c)
                End If
                Exit Sub
            End If
            If c < _cols.Fixed Then c = Math.Min(_cols.Fixed, _cols.Count - 1)
            Dim shift As Boolean = (ModifierKeys And Keys.Shift) <> 0
            Dim ctrl As Boolean = (ModifierKeys And Keys.Control) <> 0
            If _selectionMode = SelectionModeEnum.ListBox Then
                ' クリックでその行だけ、Ctrl で印の切替、Shift で前の行からの範囲
                MoveTo(r, c, r, c, If(ctrl, ListMark.Toggle, If(shift, ListMark.FromAnchor, ListMark.Only)), _row)
                Exit Sub
            End If
            If shift AndAlso _row >= 0 Then
                MoveTo(_row, _col, r, c)
                Exit Sub
            End If
            If Not MoveTo(r, c, r, c) Then Exit Sub
            ' チェックボックス・コンボのボタンのクリック
            Dim rc As Rectangle = CellRect(r, c)
            Dim value As Object = GetData(r, c)
            If TypeOf value Is Boolean OrElse GetStyleDisplay(r, c).DataType Is GetType(Boolean) Then
                If CheckBoxRect(rc).Contains(e.Location) Then ToggleCheck(r, c)
            ElseIf HasChoices(r, c) AndAlso ShowsButton(r, c) AndAlso e.X >= rc.Right - 17 Then
                If StartEditing(r, c) AndAlso _activeEditor Is _comboEditor Then _comboEditor.DroppedDown = True
            End If
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            HitTest(e.X, e.Y, _mouseRow, _mouseCol)
            MyBase.OnMouseMove(e)
            ' ドラッグで範囲を広げる (セル選択のみ)
            If e.Button = MouseButtons.Left AndAlso _mouseRow >= _rows.Fixed AndAlso _mouseCol >= _cols.Fixed AndAlso _row >= 0 AndAlso _
               (_selectionMode = SelectionModeEnum.Default OrElse _selectionMode = SelectionModeEnum.Cell) AndAlso Not _editing Then
                If _mouseRow <> _rowSel OrElse _mouseCol <> _colSel Then MoveTo(_row, _col, _mouseRow, _mouseCol)
            End If
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            _mouseRow = -1
            _mouseCol = -1
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnDoubleClick(ByVal e As EventArgs)
            MyBase.OnDoubleClick(e)
            If _editing OrElse _mouseRow < _rows.Fixed OrElse _mouseCol < _cols.Fixed Then Exit Sub
            If _mouseRow = _row AndAlso _mouseCol = _col Then
                Dim value As Object = GetData(_row, _col)
                If Not (TypeOf value Is Boolean OrElse GetStyleDisplay(_row, _col).DataType Is GetType(Boolean)) Then StartEditing(_row, _col)
            End If
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            MyBase.OnGotFocus(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
            MyBase.OnLostFocus(e)
            Invalidate()
        End Sub

#End Region

#Region "キー"

        Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean
            Select Case keyData And Keys.KeyCode
                Case Keys.Up, Keys.Down, Keys.Left, Keys.Right, Keys.PageUp, Keys.PageDown, Keys.Home, Keys.End
                    Return True
                Case Keys.Enter
                    Return _keyActionEnter <> KeyActionEnum.None
            End Select
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled OrElse _rows.Count <= _rows.Fixed Then Exit Sub
            Dim r As Integer = Math.Max(_row, _rows.Fixed - 1)
            Dim c As Integer = If(_col < _cols.Fixed, _cols.Fixed, _col)
            Select Case e.KeyCode
                Case Keys.Up : r = NextRow(r, -1)
                Case Keys.Down : r = NextRow(r, 1)
                Case Keys.PageUp : r = NextRow(r, -PageRows())
                Case Keys.PageDown : r = NextRow(r, PageRows())
                Case Keys.Home : If e.Control Then r = NextRow(_rows.Fixed - 1, 1) Else c = NextCol(_cols.Fixed - 1, 1)
                Case Keys.End : If e.Control Then r = NextRow(_rows.Count, -1) Else c = NextCol(_cols.Count, -1)
                Case Keys.Left : c = NextCol(c, -1)
                Case Keys.Right : c = NextCol(c, 1)
                Case Keys.Enter
                    EnterMove()
                    e.Handled = True
                    Exit Sub
                Case Keys.F2
                    If _row >= 0 AndAlso _col >= 0 Then StartEditing(_row, _col)
                    e.Handled = True
                    Exit Sub
                Case Keys.Space
                    If _row >= _rows.Fixed AndAlso _col >= _cols.Fixed AndAlso _
                       (TypeOf GetData(_row, _col) Is Boolean OrElse GetStyleDisplay(_row, _col).DataType Is GetType(Boolean)) Then
                        ToggleCheck(_row, _col)
                        e.Handled = True
                    End If
                    Exit Sub
                Case Else
                    Exit Sub
            End Select
            e.Handled = True
            If r < _rows.Fixed OrElse r >= _rows.Count Then Exit Sub
            If e.Shift AndAlso _row >= 0 AndAlso _selectionMode <> SelectionModeEnum.ListBox Then
                MoveTo(_row, _col, r, c)
            Else
                MoveTo(r, c, r, c, If(e.Control, ListMark.None, ListMark.Only))
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse _editing OrElse Char.IsControl(e.KeyChar) OrElse e.KeyChar = " "c Then Exit Sub
            If _row < _rows.Fixed OrElse _col < _cols.Fixed Then Exit Sub
            If StartEditing(_row, _col) Then
                If _activeEditor Is _textEditor Then
                    _textEditor.Text = e.KeyChar.ToString()
                    _textEditor.SelectionStart = _textEditor.TextLength
                End If
                e.Handled = True
            End If
        End Sub

        ' 次の見える行 (見つからなければ今の行)
        Private Function NextRow(ByVal r As Integer, ByVal delta As Integer) As Integer
            Dim stepDir As Integer = Math.Sign(delta)
            Dim count As Integer = Math.Abs(delta)
            Dim result As Integer = r
            Dim i As Integer = r
            Do While count > 0
                i += stepDir
                If i < _rows.Fixed OrElse i >= _rows.Count Then Exit Do
                If _rows(i)._visible Then
                    result = i
                    count -= 1
                End If
            Loop
            Return result
        End Function

        Private Function NextCol(ByVal c As Integer, ByVal delta As Integer) As Integer
            Dim i As Integer = c
            Do
                i += delta
                If i < _cols.Fixed OrElse i >= _cols.Count Then Return c
                If _cols(i)._visible Then Return i
            Loop
        End Function

        Private Function PageRows() As Integer
            Return Math.Max(1, (DataArea.Height - _fixedHeight) \ Math.Max(_rows.DefaultSize, 1) - 1)
        End Function

        ' Enter キーの移動 (KeyActionEnter)
        Private Sub EnterMove()
            If _row < _rows.Fixed Then Exit Sub
            Select Case _keyActionEnter
                Case KeyActionEnum.MoveDown
                    Dim r As Integer = NextRow(_row, 1)
                    If r <> _row Then MoveTo(r, _col, r, _col)
                Case KeyActionEnum.MoveAcross
                    Dim c As Integer = NextCol(_col, 1)
                    If c <> _col Then
                        MoveTo(_row, c, _row, c)
                    Else
                        Dim r As Integer = NextRow(_row, 1)
                        If r <> _row Then
                            Dim c0 As Integer = NextCol(_cols.Fixed - 1, 1)
                            MoveTo(r, c0, r, c0)
                        End If
                    End If
            End Select
        End Sub

#End Region

#Region "編集"

        ' セルに選択肢 (ComboList か DataMap) があるか
        Private Function HasChoices(ByVal row As Integer, ByVal col As Integer) As Boolean
            If _cols(col)._dataMap IsNot Nothing Then Return True
            Dim list As String = GetStyleDisplay(row, col).ComboList
            Return list <> "" AndAlso list <> "|" AndAlso list <> "..."
        End Function

        ' セルを編集できるか (BeforeEdit で問う)
        Private Function CanEdit(ByVal row As Integer, ByVal col As Integer) As Boolean
            If Not _allowEditing OrElse Not Enabled Then Return False
            If row < _rows.Fixed OrElse col < _cols.Fixed OrElse row >= _rows.Count OrElse col >= _cols.Count Then Return False
            If Not _rows(row)._allowEditing OrElse Not _cols(col)._allowEditing Then Return False
            If Not _rows(row)._visible OrElse Not _cols(col)._visible Then Return False
            Dim e As New RowColEventArgs(row, col)
            RaiseEvent BeforeEdit(Me, e)
            Return Not e.Cancel
        End Function

        ''' <summary>セル (row, col) の編集を始める</summary>
        Friend Function StartEditing(ByVal row As Integer, ByVal col As Integer) As Boolean
            If _editing AndAlso Not FinishEditing(False) Then Return False
            If Not CanEdit(row, col) Then Return False
            ShowCell(row, col)

            Dim custom As Control = _cols(col)._editor
            Dim ed As Control
            If custom IsNot Nothing Then
                ed = custom
                HookEditor(custom)
                Try
                    custom.Text = GetDataDisplay(row, col)
                Catch ex As FormatException
                    ' 読めない文字は渡さず、エディタの今の値から編集する
                End Try
            ElseIf HasChoices(row, col) Then
                FillCombo(row, col)
                ed = _comboEditor
            Else
                _textEditor.MaxLength = 32767
                _textEditor.Text = GetDataDisplay(row, col)
                ed = _textEditor
            End If
            _editStartText = ed.Text
            _lastEditText = ed.Text
            _activeEditor = ed
            _editRow = row
            _editCol = col
            Dim se As New RowColEventArgs(row, col)
            RaiseEvent StartEdit(Me, se)
            If se.Cancel Then
                _activeEditor = Nothing
                Return False
            End If
            _editing = True
            If custom Is Nothing Then
                ' 既定のエディタはセルの書式で表示する (独自エディタは自分の書式のまま)
                Dim st As CellStyle = GetStyleDisplay(row, col)
                ed.Font = st.Font
                ed.BackColor = st.BackColor
                ed.ForeColor = st.ForeColor
            End If
            If ed.Parent IsNot Me Then ed.Parent = Me
            PlaceEditor()
            ed.Visible = True
            ed.BringToFront()
            ed.Focus()
            If ed Is _textEditor Then _textEditor.SelectAll()
            Invalidate()
            Return True
        End Function

        ' コンボに選択肢を入れ、今の値を選ぶ
        Private Sub FillCombo(ByVal row As Integer, ByVal col As Integer)
            _comboEditor.BeginUpdate()
            _comboEditor.Items.Clear()
            Dim map As IDictionary = _cols(col)._dataMap
            Dim current As String = GetDataDisplay(row, col)
            If map IsNot Nothing Then
                _comboEditor.DropDownStyle = ComboBoxStyle.DropDownList
                For Each de As DictionaryEntry In map
                    _comboEditor.Items.Add(If(de.Value Is Nothing, "", de.Value.ToString()))
                Next
            Else
                Dim list As String = GetStyleDisplay(row, col).ComboList
                Dim free As Boolean = list.StartsWith("|")
                If free Then list = list.Substring(1)
                _comboEditor.DropDownStyle = If(free, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
                For Each item As String In list.Split("|"c)
                    _comboEditor.Items.Add(item)
                Next
            End If
            _comboEditor.EndUpdate()
            _comboEditor.SelectedIndex = _comboEditor.Items.IndexOf(current)
            If _comboEditor.DropDownStyle = ComboBoxStyle.DropDown Then _comboEditor.Text = current
        End Sub

        ' エディタをセルの位置に置く
        Private Sub PlaceEditor()
            If Not _editing OrElse _activeEditor Is Nothing Then Exit Sub
            If _editRow >= _rows.Count OrElse _editCol >= _cols.Count Then Exit Sub
            Dim rc As Rectangle = CellRect(_editRow, _editCol)
            If _activeEditor Is _textEditor Then
                _textEditor.SetBounds(rc.Left + 2, rc.Top + Math.Max(0, (rc.Height - _textEditor.PreferredHeight) \ 2) + 1, Math.Max(rc.Width - 4, 1), Math.Min(rc.Height - 2, _textEditor.PreferredHeight))
            Else
                _activeEditor.SetBounds(rc.Left, rc.Top, rc.Width - 1, rc.Height - 1)
            End If
        End Sub

        ''' <summary>編集を確定する。ValidateEdit で取りやめられたら False (force なら取りやめない)。</summary>
        Friend Function FinishEditing(ByVal force As Boolean) As Boolean
            ' Here force = True commits the editor's text even when ValidateEdit sets Cancel; this
            ' differs from the public C1FlexGrid FinishEditing, whose True argument discards the
            ' pending edit instead.
            If Not _editing OrElse _finishing Then Return True
            _finishing = True
            Try
                Dim r As Integer = _editRow, c As Integer = _editCol
                Dim ve As New ValidateEditEventArgs(r, c)
                RaiseEvent ValidateEdit(Me, ve)
                If ve.Cancel AndAlso Not force Then
                    _activeEditor.Focus()
                    Return False
                End If
                Dim ed As Control = _activeEditor
                RaiseEvent LeaveEdit(Me, New RowColEventArgs(r, c))
                Dim changed As Boolean = (ed.Text <> _editStartText)
                Dim newValue As Object = Nothing
                If ed Is _comboEditor AndAlso _cols(c)._dataMap IsNot Nothing Then
                    Dim idx As Integer = _comboEditor.SelectedIndex
                    If idx >= 0 Then
                        Dim k As Integer = 0
                        For Each de As DictionaryEntry In _cols(c)._dataMap
                            If k = idx Then newValue = de.Key : Exit For
                            k += 1
                        Next
                    End If
                Else
                    ' テキスト・コンボ・独自エディタ (日付など) はどれも表示の文字を値にする
                    newValue = ed.Text
                End If
                EndEditor()
                If changed AndAlso r < _rows.Count AndAlso c < _cols.Count Then SetData(r, c, newValue)
                RaiseEvent AfterEdit(Me, New RowColEventArgs(r, c))
                Return True
            Finally
                _finishing = False
            End Try
        End Function

        ''' <summary>編集を取りやめる (セルは元の値のまま)</summary>
        Friend Sub CancelEditing()
            If Not _editing OrElse _finishing Then Exit Sub
            _finishing = True
            Try
                _activeEditor.Text = _editStartText
                RaiseEvent LeaveEdit(Me, New RowColEventArgs(_editRow, _editCol))
                EndEditor()
            Finally
                _finishing = False
            End Try
        End Sub

        Private Sub EndEditor()
            Dim ed As Control = _activeEditor
            _editing = False
            _activeEditor = Nothing
            If ed IsNot Nothing Then
                Dim hadFocus As Boolean = ed.ContainsFocus
                If ed Is _comboEditor Then _comboEditor.DroppedDown = False
                If hadFocus Then Focus()
                ed.Visible = False
            End If
            Invalidate()
        End Sub

        ' 真偽値のセルを切り替える
        Private Sub ToggleCheck(ByVal row As Integer, ByVal col As Integer)
            If Not CanEdit(row, col) Then Exit Sub
            Dim se As New RowColEventArgs(row, col)
            RaiseEvent StartEdit(Me, se)
            If se.Cancel Then Exit Sub
            Dim value As Object = GetData(row, col)
            SetData(row, col, Not (TypeOf value Is Boolean AndAlso CBool(value)))
            RaiseEvent AfterEdit(Me, New RowColEventArgs(row, col))
        End Sub

        Private Sub Editor_Changed(ByVal sender As Object, ByVal e As EventArgs)
            If Not _editing OrElse sender IsNot _activeEditor OrElse _finishing Then Exit Sub
            ' コンボは選択と文字の両方で通知が来るので、文字が変わったときだけ知らせる
            If _activeEditor.Text = _lastEditText Then Exit Sub
            _lastEditText = _activeEditor.Text
            RaiseEvent ChangeEdit(Me, EventArgs.Empty)
        End Sub

        Private Sub Editor_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            If Not _editing OrElse sender IsNot _activeEditor Then Exit Sub
            Select Case e.KeyCode
                Case Keys.Escape
                    CancelEditing()
                    e.Handled = True
                Case Keys.Enter
                    If FinishEditing(False) Then EnterMove()
                    e.Handled = True
                    e.SuppressKeyPress = True
                Case Keys.Up, Keys.Down
                    If sender Is _textEditor AndAlso FinishEditing(False) Then
                        Dim r As Integer = NextRow(_row, If(e.KeyCode = Keys.Up, -1, 1))
                        If r <> _row Then MoveTo(r, _col, r, _col)
                        e.Handled = True
                    End If
                Case Keys.Tab
                    FinishEditing(False)
            End Select
        End Sub

        Private Sub Editor_Leave(ByVal sender As Object, ByVal e As EventArgs)
            If _editing AndAlso sender Is _activeEditor AndAlso Not _finishing Then FinishEditing(True)
        End Sub

#End Region

    End Class

    ' セル編集用のテキストボックス: Enter・Esc・上下キーをフォーム (AcceptButton など) に渡さずグリッドで扱う
    Friend Class GridTextBox
        Inherits TextBox

        Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean
            Select Case keyData And Keys.KeyCode
                Case Keys.Enter, Keys.Escape, Keys.Up, Keys.Down
                    Return True
            End Select
            Return MyBase.IsInputKey(keyData)
        End Function

    End Class

    ' セル編集用のコンボボックス: Enter・Esc をグリッドで扱う
    Friend Class GridComboBox
        Inherits ComboBox

        Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean
            Select Case keyData And Keys.KeyCode
                Case Keys.Enter, Keys.Escape
                    Return True
            End Select
            Return MyBase.IsInputKey(keyData)
        End Function

    End Class

End Namespace
