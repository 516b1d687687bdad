' Stand-in for ComponentOne C1FlexGrid (C1.Win.C1FlexGrid): CellRange and the event argument types.
Namespace C1.Win.C1FlexGrid

    ''' <summary>セルの範囲 (r1,c1)-(r2,c2)</summary>
    Public Class CellRange

        ''' <summary>
        ''' CellRange is a class in this stub, while C1FlexGrid declares it as a structure.
        ''' Assigning one here therefore shares a single object instead of copying it, so later
        ''' changes to r1, c1, r2 or c2 show through every holder, and a variable of this type can
        ''' be Nothing.
        ''' </summary>
        Friend _grid As C1FlexGrid
        Public r1 As Integer
        Public c1 As Integer
        Public r2 As Integer
        Public c2 As Integer

        Friend Sub New(ByVal grid As C1FlexGrid, ByVal row1 As Integer, ByVal col1 As Integer, ByVal row2 As Integer, ByVal col2 As Integer)
            _grid = grid
            r1 = row1 : c1 = col1 : r2 = row2 : c2 = col2
        End Sub

        ''' <summary>
        ''' TopRow, BottomRow, LeftCol, RightCol and Contains are Friend in this stub but public on
        ''' C1FlexGrid's CellRange, so code outside this assembly cannot call them here.
        ''' </summary>
        Friend ReadOnly Property TopRow() As Integer
            Get
                Return Math.Min(r1, r2)
            End Get
        End Property

        Friend ReadOnly Property BottomRow() As Integer
            Get
                Return Math.Max(r1, r2)
            End Get
        End Property

        Friend ReadOnly Property LeftCol() As Integer
            Get
                Return Math.Min(c1, c2)
            End Get
        End Property

        Friend ReadOnly Property RightCol() As Integer
            Get
                Return Math.Max(c1, c2)
            End Get
        End Property

        Friend Function Contains(ByVal row As Integer, ByVal col As Integer) As Boolean
            Return row >= TopRow AndAlso row <= BottomRow AndAlso col >= LeftCol AndAlso col <= RightCol
        End Function

        ''' <summary>左上セルの値 (設定は範囲の全セル)</summary>
        Public Property Data() As Object
            Get
                Return _grid.GetData(r1, c1)
            End Get
            Set(ByVal value As Object)
                For r As Integer = TopRow To BottomRow
                    For c As Integer = LeftCol To RightCol
                        _grid.SetData(r, c, value)
                    Next
                Next
            End Set
        End Property

        ''' <summary>左上セルの書式 (設定は範囲の全セル、Nothing で解除)</summary>
        Public Property Style() As CellStyle
            Get
                Return _grid.GetCellStyle(r1, c1)
            End Get
            Set(ByVal value As CellStyle)
                For r As Integer = TopRow To BottomRow
                    For c As Integer = LeftCol To RightCol
                        _grid.SetCellStyle(r, c, value)
                    Next
                Next
            End Set
        End Property

        ''' <summary>左上セルに実際に使われる書式 (セル・行・列・既定の順)</summary>
        Public ReadOnly Property StyleDisplay() As CellStyle
            Get
                Return _grid.GetStyleDisplay(r1, c1)
            End Get
        End Property

    End Class

    Public Delegate Sub RangeEventHandler(ByVal sender As Object, ByVal e As RangeEventArgs)
    Public Delegate Sub RowColEventHandler(ByVal sender As Object, ByVal e As RowColEventArgs)
    Public Delegate Sub ValidateEditEventHandler(ByVal sender As Object, ByVal e As ValidateEditEventArgs)

    ''' <summary>カーソル・選択の移動 (Cancel で取りやめ)</summary>
    Public Class RangeEventArgs
        Inherits EventArgs

        Private ReadOnly _old As CellRange
        Private ReadOnly _new As CellRange
        Public Cancel As Boolean

        Friend Sub New(ByVal oldRange As CellRange, ByVal newRange As CellRange)
            _old = oldRange
            _new = newRange
        End Sub

        Public ReadOnly Property OldRange() As CellRange
            Get
                Return _old
            End Get
        End Property

        Public ReadOnly Property NewRange() As CellRange
            Get
                Return _new
            End Get
        End Property

    End Class

    ''' <summary>セル (Row, Col) についての通知 (Cancel で取りやめ)</summary>
    Public Class RowColEventArgs
        Inherits EventArgs

        Private ReadOnly _row As Integer
        Private ReadOnly _col As Integer
        Public Cancel As Boolean

        Friend Sub New(ByVal row As Integer, ByVal col As Integer)
            _row = row
            _col = col
        End Sub

        Public ReadOnly Property Row() As Integer
            Get
                Return _row
            End Get
        End Property

        Public ReadOnly Property Col() As Integer
            Get
                Return _col
            End Get
        End Property

    End Class

    ''' <summary>編集の確定前の検査 (Cancel で編集を続ける)</summary>
    Public Class ValidateEditEventArgs
        Inherits RowColEventArgs

        Friend Sub New(ByVal row As Integer, ByVal col As Integer)
            MyBase.New(row, col)
        End Sub

    End Class

End Namespace
