' Stand-in for ComponentOne C1FlexGrid (C1.Win.C1FlexGrid): layout, scrolling and painting of the grid.
Namespace C1.Win.C1FlexGrid

    Partial Public Class C1FlexGrid

        Private _vScroll As VScrollBar
        Private _hScroll As HScrollBar
        Private _scrollX As Integer
        Private _scrollY As Integer
        Private _layoutDirty As Boolean = True
        Private _rowTop() As Integer = New Integer() {}
        Private _colLeft() As Integer = New Integer() {}
        Private _fixedHeight As Integer
        Private _fixedWidth As Integer
        Private _totalHeight As Integer
        Private _totalWidth As Integer

        Private Sub InitScrollBars()
            _vScroll = New VScrollBar()
            _hScroll = New HScrollBar()
            _vScroll.Visible = False
            _hScroll.Visible = False
            _vScroll.TabStop = False
            _hScroll.TabStop = False
            AddHandler _vScroll.ValueChanged, Sub(s, e)
                                                  _scrollY = _vScroll.Value
                                                  PlaceEditor()
                                                  Invalidate()
                                              End Sub
            AddHandler _hScroll.ValueChanged, Sub(s, e)
                                                  _scrollX = _hScroll.Value
                                                  PlaceEditor()
                                                  Invalidate()
                                              End Sub
            Controls.Add(_vScroll)
            Controls.Add(_hScroll)
        End Sub

        ' 行・列の大きさや数が変わった
        Friend Sub LayoutChanged()
            _layoutDirty = True
            If _updateCount = 0 AndAlso _vScroll IsNot Nothing Then
                UpdateScrollBars()
                PlaceEditor()
                Invalidate()
            End If
        End Sub

        Friend Sub InvalidateCell(ByVal row As Integer, ByVal col As Integer)
            If _updateCount = 0 Then Invalidate()
        End Sub

        Private Sub EnsureLayout()
            If Not _layoutDirty AndAlso _rowTop.Length = _rows.Count + 1 AndAlso _colLeft.Length = _cols.Count + 1 Then Exit Sub
            ReDim _rowTop(_rows.Count)
            Dim y As Integer = 0
            _fixedHeight = 0
            For r As Integer = 0 To _rows.Count - 1
                _rowTop(r) = y
                y += _rows(r).HeightDisplay
                If r < _rows.Fixed Then _fixedHeight = y
            Next
            _rowTop(_rows.Count) = y
            _totalHeight = y
            ReDim _colLeft(_cols.Count)
            Dim x As Integer = 0
            _fixedWidth = 0
            For c As Integer = 0 To _cols.Count - 1
                _colLeft(c) = x
                x += _cols(c).WidthDisplay
                If c < _cols.Fixed Then _fixedWidth = x
            Next
            _colLeft(_cols.Count) = x
            _totalWidth = x
            _layoutDirty = False
        End Sub

        ' スクロールバーを除いた表示域
        Private ReadOnly Property DataArea() As Rectangle
            Get
                Dim w As Integer = ClientSize.Width - If(_vScroll IsNot Nothing AndAlso _vScroll.Visible, _vScroll.Width, 0)
                Dim h As Integer = ClientSize.Height - If(_hScroll IsNot Nothing AndAlso _hScroll.Visible, _hScroll.Height, 0)
                Return New Rectangle(0, 0, Math.Max(w, 0), Math.Max(h, 0))
            End Get
        End Property

        Private Sub UpdateScrollBars()
            EnsureLayout()
            Dim wantV As Boolean = False, wantH As Boolean = False
            For pass As Integer = 1 To 2
                Dim w As Integer = ClientSize.Width - If(wantV, SystemInformation.VerticalScrollBarWidth, 0)
                Dim h As Integer = ClientSize.Height - If(wantH, SystemInformation.HorizontalScrollBarHeight, 0)
                wantV = (_scrollBars And ScrollBars.Vertical) <> 0 AndAlso _totalHeight > h
                wantH = (_scrollBars And ScrollBars.Horizontal) <> 0 AndAlso _totalWidth > w
            Next
            _vScroll.Visible = wantV
            _hScroll.Visible = wantH
            Dim area As Rectangle = DataArea
            If wantV Then
                _vScroll.SetBounds(area.Right, 0, SystemInformation.VerticalScrollBarWidth, area.Height)
                Dim pageH As Integer = Math.Max(area.Height - _fixedHeight, 1)
                _vScroll.Minimum = 0
                _vScroll.Maximum = Math.Max(_totalHeight - _fixedHeight - 1, 0)
                _vScroll.LargeChange = pageH
                _vScroll.SmallChange = Math.Max(_rows.DefaultSize, 1)
                Dim maxY As Integer = Math.Max(_totalHeight - _fixedHeight - pageH, 0)
                If _scrollY > maxY Then _scrollY = maxY
                _vScroll.Value = _scrollY
            Else
                _scrollY = 0
            End If
            If wantH Then
                _hScroll.SetBounds(0, area.Bottom, area.Width, SystemInformation.HorizontalScrollBarHeight)
                Dim pageW As Integer = Math.Max(area.Width - _fixedWidth, 1)
                _hScroll.Minimum = 0
                _hScroll.Maximum = Math.Max(_totalWidth - _fixedWidth - 1, 0)
                _hScroll.LargeChange = pageW
                _hScroll.SmallChange = 20
                Dim maxX As Integer = Math.Max(_totalWidth - _fixedWidth - pageW, 0)
                If _scrollX > maxX Then _scrollX = maxX
                _hScroll.Value = _scrollX
            Else
                _scrollX = 0
            End If
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            LayoutChanged()
        End Sub

        ' 最後の見える列 (ExtendLastCol で右端まで広げる列)
        Private Function LastVisibleCol() As Integer
            For c As Integer = _cols.Count - 1 To 0 Step -1
                If _cols(c)._visible Then Return c
            Next
            Return -1
        End Function

        ' セルの画面上の位置 (スクロール込み、結合は含まない)
        Friend Function CellRect(ByVal row As Integer, ByVal col As Integer) As Rectangle
            EnsureLayout()
            Dim y As Integer = _rowTop(row) - If(row >= _rows.Fixed, _scrollY, 0)
            Dim x As Integer = _colLeft(col) - If(col >= _cols.Fixed, _scrollX, 0)
            Dim w As Integer = _cols(col).WidthDisplay
            If _extendLastCol AndAlso col = LastVisibleCol() Then w = Math.Max(w, DataArea.Width - x)
            Return New Rectangle(x, y, w, _rows(row).HeightDisplay)
        End Function

        ''' <summary>(x, y) にあるセルを返す (無ければ -1)</summary>
        Friend Sub HitTest(ByVal x As Integer, ByVal y As Integer, ByRef row As Integer, ByRef col As Integer)
            EnsureLayout()
            row = -1 : col = -1
            Dim area As Rectangle = DataArea
            If Not area.Contains(x, y) OrElse _rows.Count = 0 OrElse _cols.Count = 0 Then Exit Sub
            For r As Integer = 0 To _rows.Count - 1
                If Not _rows(r)._visible Then Continue For
                Dim top As Integer = _rowTop(r) - If(r >= _rows.Fixed, _scrollY, 0)
                If r >= _rows.Fixed AndAlso top + _rows(r).HeightDisplay <= _fixedHeight Then Continue For
                If y >= top AndAlso y < top + _rows(r).HeightDisplay Then row = r : Exit For
            Next
            For c As Integer = 0 To _cols.Count - 1
                If Not _cols(c)._visible Then Continue For
                Dim rc As Rectangle = CellRect(0, c)
                If c >= _cols.Fixed AndAlso rc.Right <= _fixedWidth Then Continue For
                If x >= rc.Left AndAlso x < rc.Right Then col = c : Exit For
            Next
            If row < 0 OrElse col < 0 Then row = -1 : col = -1
        End Sub

        ''' <summary>セル (row, col) が見えるようにスクロールする</summary>
        Public Sub ShowCell(ByVal row As Integer, ByVal col As Integer)
            If row < 0 OrElse row >= _rows.Count Then Exit Sub
            EnsureLayout()
            If _layoutDirty OrElse _vScroll Is Nothing Then Exit Sub
            Dim area As Rectangle = DataArea
            If row >= _rows.Fixed Then
                Dim top As Integer = _rowTop(row) - _fixedHeight
                Dim bottom As Integer = _rowTop(row + 1) - _fixedHeight
                Dim pageH As Integer = area.Height - _fixedHeight
                Dim y As Integer = _scrollY
                If bottom > y + pageH Then y = bottom - pageH
                If top < y Then y = top
                SetScroll(_scrollX, y)
            End If
            If col >= _cols.Fixed AndAlso col < _cols.Count Then
                Dim left As Integer = _colLeft(col) - _fixedWidth
                Dim right As Integer = _colLeft(col + 1) - _fixedWidth
                Dim pageW As Integer = area.Width - _fixedWidth
                Dim x As Integer = _scrollX
                If right > x + pageW Then x = right - pageW
                If left < x Then x = left
                SetScroll(x, _scrollY)
            End If
        End Sub

        Private Sub SetScroll(ByVal x As Integer, ByVal y As Integer)
            If _vScroll.Visible Then
                y = Math.Max(0, Math.Min(y, _vScroll.Maximum - _vScroll.LargeChange + 1))
                If y <> _vScroll.Value Then _vScroll.Value = y
            End If
            If _hScroll.Visible Then
                x = Math.Max(0, Math.Min(x, _hScroll.Maximum - _hScroll.LargeChange + 1))
                If x <> _hScroll.Value Then _hScroll.Value = x
            End If
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            If _vScroll.Visible Then SetScroll(_scrollX, _scrollY - Math.Sign(e.Delta) * 3 * Math.Max(_rows.DefaultSize, 1))
        End Sub

#Region "描画"

        ' 結合して1つに描くセルの範囲 (AllowMerging と行・列の AllowMerging、同じ文字の隣り合うセル)
        Private Function MergedRange(ByVal row As Integer, ByVal col As Integer) As CellRange
            Dim rng As New CellRange(Me, row, col, row, col)
            ' Free and the Restrict modes all fall through to the same text-based merging here;
            ' the library's Restrict modes also limit a merge by whether the neighbouring cells in
            ' the previous row or column are merged, which this stub never checks.
            If _allowMerging = AllowMergingEnum.None OrElse _allowMerging = AllowMergingEnum.Spill Then Return rng
            Dim isFixed As Boolean = row < _rows.Fixed OrElse col < _cols.Fixed
            If _allowMerging = AllowMergingEnum.FixedOnly AndAlso Not isFixed Then Return rng
            Dim text As String = GetDataDisplay(row, col)
            If text = "" Then Return rng
            If _rows(row)._allowMerging Then
                Do While rng.c1 > 0 AndAlso SameFixedness(row, rng.c1 - 1, isFixed) AndAlso GetDataDisplay(row, rng.c1 - 1) = text
                    rng.c1 -= 1
                Loop
                Do While rng.c2 < _cols.Count - 1 AndAlso SameFixedness(row, rng.c2 + 1, isFixed) AndAlso GetDataDisplay(row, rng.c2 + 1) = text
                    rng.c2 += 1
                Loop
            End If
            If _cols(col)._allowMerging AndAlso rng.c1 = rng.c2 Then
                Do While rng.r1 > 0 AndAlso SameFixedness(rng.r1 - 1, col, isFixed) AndAlso GetDataDisplay(rng.r1 - 1, col) = text
                    rng.r1 -= 1
                Loop
                Do While rng.r2 < _rows.Count - 1 AndAlso SameFixedness(rng.r2 + 1, col, isFixed) AndAlso GetDataDisplay(rng.r2 + 1, col) = text
                    rng.r2 += 1
                Loop
            End If
            Return rng
        End Function

        Private Function SameFixedness(ByVal row As Integer, ByVal col As Integer, ByVal isFixed As Boolean) As Boolean
            Dim f As Boolean = row < _rows.Fixed OrElse col < _cols.Fixed
            If _allowMerging = AllowMergingEnum.FixedOnly AndAlso Not f Then Return False
            Return f = isFixed
        End Function

        Private Function RangeRect(ByVal rng As CellRange) As Rectangle
            Dim a As Rectangle = CellRect(rng.r1, rng.c1)
            Dim b As Rectangle = CellRect(rng.r2, rng.c2)
            Return Rectangle.FromLTRB(a.Left, a.Top, b.Right, b.Bottom)
        End Function

        ' 強調表示するセルか
        Private Function IsHighlighted(ByVal row As Integer, ByVal col As Integer) As Boolean
            ' HighLight.WithFocus is treated like Always here, because focus is never checked; the
            ' library shows the selection highlight in that mode only while the grid has focus.
            If _highLight = HighLightEnum.Never Then Return False
            If row < _rows.Fixed OrElse col < _cols.Fixed Then Return False
            Select Case _selectionMode
                Case SelectionModeEnum.ListBox, SelectionModeEnum.Row
                    Return IsRowSelected(row)
                Case Else
                    If _row < 0 OrElse _col < 0 Then Return False
                    Return Selection.Contains(row, col)
            End Select
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            EnsureLayout()
            Dim g As Graphics = e.Graphics
            Dim area As Rectangle = DataArea
            Using b As New SolidBrush(_styles("EmptyArea").BackColor)
                g.FillRectangle(b, ClientRectangle)
            End Using
            If _rows.Count = 0 OrElse _cols.Count = 0 Then Exit Sub
            Dim scrollArea As Rectangle = Rectangle.FromLTRB(_fixedWidth, _fixedHeight, area.Right, area.Bottom)
            ' 4つの区分 (スクロール部、固定行、固定列、左上) を順に描く
            PaintPart(g, _rows.Fixed, _rows.Count - 1, _cols.Fixed, _cols.Count - 1, scrollArea)
            PaintPart(g, 0, _rows.Fixed - 1, _cols.Fixed, _cols.Count - 1, Rectangle.FromLTRB(_fixedWidth, 0, area.Right, Math.Min(_fixedHeight, area.Bottom)))
            PaintPart(g, _rows.Fixed, _rows.Count - 1, 0, _cols.Fixed - 1, Rectangle.FromLTRB(0, _fixedHeight, Math.Min(_fixedWidth, area.Right), area.Bottom))
            PaintPart(g, 0, _rows.Fixed - 1, 0, _cols.Fixed - 1, Rectangle.FromLTRB(0, 0, Math.Min(_fixedWidth, area.Right), Math.Min(_fixedHeight, area.Bottom)))
            If _vScroll.Visible AndAlso _hScroll.Visible Then
                g.FillRectangle(SystemBrushes.Control, area.Right, area.Bottom, ClientSize.Width - area.Right, ClientSize.Height - area.Bottom)
            End If
            MyBase.OnPaint(e)
        End Sub

        Private Sub PaintPart(ByVal g As Graphics, ByVal rFrom As Integer, ByVal rTo As Integer, ByVal cFrom As Integer, ByVal cTo As Integer, ByVal clip As Rectangle)
            If rFrom > rTo OrElse cFrom > cTo OrElse clip.Width <= 0 OrElse clip.Height <= 0 Then Exit Sub
            Dim saved As Drawing2D.GraphicsState = g.Save()
            g.SetClip(clip)
            Dim done As New HashSet(Of String)
            Dim texts As New List(Of Action)
            For r As Integer = rFrom To rTo
                If Not _rows(r)._visible Then Continue For
                Dim top As Integer = _rowTop(r) - If(r >= _rows.Fixed, _scrollY, 0)
                If top >= clip.Bottom Then Exit For
                If top + _rows(r).HeightDisplay <= clip.Top Then Continue For
                For c As Integer = cFrom To cTo
                    If Not _cols(c)._visible Then Continue For
                    Dim rc As Rectangle = CellRect(r, c)
                    If rc.Left >= clip.Right Then Exit For
                    If rc.Right <= clip.Left Then Continue For
                    Dim rng As CellRange = MergedRange(r, c)
                    If rng.r1 <> rng.r2 OrElse rng.c1 <> rng.c2 Then
                        Dim key As String = rng.r1 & "," & rng.c1 & "," & rng.r2 & "," & rng.c2
                        If done.Contains(key) Then Continue For
                        done.Add(key)
                        rc = RangeRect(rng)
                    End If
                    PaintCell(g, rng.r1, rng.c1, rc, texts)
                Next
            Next
            ' 文字は背景の後に描く (Spill で右の空きセルにはみ出せるように)
            For Each a As Action In texts
                a()
            Next
            g.Restore(saved)
        End Sub

        Private Sub PaintCell(ByVal g As Graphics, ByVal row As Integer, ByVal col As Integer, ByVal rc As Rectangle, ByVal texts As List(Of Action))
            Dim st As CellStyle = GetStyleDisplay(row, col)
            Dim isFixed As Boolean = row < _rows.Fixed OrElse col < _cols.Fixed
            Dim back As Color = st.BackColor
            Dim fore As Color = st.ForeColor
            If IsHighlighted(row, col) Then
                back = _styles.Highlight.BackColor
                fore = _styles.Highlight.ForeColor
            End If
            Using b As New SolidBrush(back)
                g.FillRectangle(b, rc)
            End Using
            ' Grid lines are drawn in fixed colors on the right and bottom edges only, whatever
            ' the cell style holds; the library takes them from each style's Border settings.
            Using p As New Pen(If(isFixed, SystemColors.ControlDark, Color.FromArgb(192, 192, 192)))
                g.DrawLine(p, rc.Left, rc.Bottom - 1, rc.Right - 1, rc.Bottom - 1)
                g.DrawLine(p, rc.Right - 1, rc.Top, rc.Right - 1, rc.Bottom - 1)
            End Using
            ' Every FocusRect value other than None draws the same dotted rectangle here, whereas
            ' the library draws distinct Light, Heavy, Solid, Inset and Raised frames.
            If row = _row AndAlso col = _col AndAlso _focusRect <> FocusRectEnum.None AndAlso Focused Then
                ControlPaint.DrawFocusRectangle(g, Rectangle.FromLTRB(rc.Left, rc.Top, rc.Right - 1, rc.Bottom - 1))
            End If
            If _editing AndAlso row = _editRow AndAlso col = _editCol Then Exit Sub

            Dim value As Object = GetData(row, col)
            Dim textRect As Rectangle = Rectangle.FromLTRB(rc.Left + 2, rc.Top, rc.Right - 3, rc.Bottom - 1)

            ' コンボのボタン
            If Not isFixed AndAlso HasChoices(row, col) AndAlso ShowsButton(row, col) Then
                Dim btn As New Rectangle(rc.Right - 17, rc.Top + 1, 16, rc.Height - 3)
                ControlPaint.DrawComboButton(g, btn, ButtonState.Normal)
                textRect.Width -= 16
            End If

            ' 真偽値はチェックボックス
            If Not isFixed AndAlso (TypeOf value Is Boolean OrElse st.DataType Is GetType(Boolean)) Then
                Dim box As Rectangle = CheckBoxRect(rc)
                ControlPaint.DrawCheckBox(g, box, If(TypeOf value Is Boolean AndAlso CBool(value), ButtonState.Checked Or ButtonState.Flat, ButtonState.Normal Or ButtonState.Flat))
                Exit Sub
            End If

            Dim text As String = GetDataDisplay(row, col)
            If text = "" Then Exit Sub
            ' Spill: 右の空いたセルへはみ出す
            If _allowMerging = AllowMergingEnum.Spill AndAlso Not isFixed Then
                Dim c2 As Integer = col + 1
                Do While c2 < _cols.Count AndAlso (Not _cols(c2)._visible OrElse GetDataDisplay(row, c2) = "")
                    If _cols(c2)._visible Then textRect.Width = CellRect(row, c2).Right - 3 - textRect.Left
                    c2 += 1
                Loop
            End If
            Dim flags As TextFormatFlags = TextFormatFlags.NoPrefix Or TextFormatFlags.PreserveGraphicsClipping
            flags = flags Or If(st.WordWrap, TextFormatFlags.WordBreak, TextFormatFlags.SingleLine)
            Dim align As TextAlignEnum = st.TextAlign
            Dim general As Boolean = align >= TextAlignEnum.GeneralTop
            Dim v As Integer = If(general, CInt(align) - 9, CInt(align) Mod 3)
            Dim h As Integer = If(general, If(value IsNot Nothing AndAlso IsNumber(value), 2, 0), CInt(align) \ 3)
            flags = flags Or If(v = 0, TextFormatFlags.Top, If(v = 1, TextFormatFlags.VerticalCenter, TextFormatFlags.Bottom))
            flags = flags Or If(h = 0, TextFormatFlags.Left, If(h = 1, TextFormatFlags.HorizontalCenter, TextFormatFlags.Right))
            Dim font As Font = st.Font
            Dim tr As Rectangle = textRect
            texts.Add(Sub() TextRenderer.DrawText(g, text, font, tr, fore, flags))

        End Sub

        Private Shared Function CheckBoxRect(ByVal rc As Rectangle) As Rectangle
            Dim size As Integer = Math.Min(13, rc.Height - 2)
            Return New Rectangle(rc.Left + (rc.Width - size) \ 2, rc.Top + (rc.Height - size) \ 2, size, size)
        End Function

        ' コンボのボタンを描くか (ShowButtons)
        Private Function ShowsButton(ByVal row As Integer, ByVal col As Integer) As Boolean
            Select Case _showButtons
                Case ShowButtonsEnum.Always
                    Return True
                Case ShowButtonsEnum.OnFocused
                    Return row = _row AndAlso col = _col AndAlso Focused
                Case Else
                    Return False
            End Select
        End Function

#End Region

    End Class

End Namespace
