' Stand-in for Microsoft.VisualBasic.PowerPacks.ShapeContainer: a control filling its parent behind the other controls that holds and paints its shapes.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks

    Public Class ShapeContainer
        Inherits Control

        Private ReadOnly _Shapes As ShapeCollection
        ' アンカーの基準にする大きさ（ハンドルができてから追う）
        Private _LastSize As Size = Size.Empty
        Private _Scaling As Boolean

        Public Sub New()
            _Shapes = New ShapeCollection(Me)
            Dock = DockStyle.Fill
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            SetStyle(ControlStyles.Selectable, False)
        End Sub

        Public ReadOnly Property Shapes As ShapeCollection
            Get
                Return _Shapes
            End Get
        End Property

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            _LastSize = Size
        End Sub

        Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
            ' 形のアンカーは親のレイアウト中（Resize イベントより前）に効かせる
            If IsHandleCreated AndAlso Not _LastSize.IsEmpty AndAlso Not _Scaling Then
                Dim dx As Integer = Width - _LastSize.Width
                Dim dy As Integer = Height - _LastSize.Height
                If dx <> 0 OrElse dy <> 0 Then
                    For Each s As Shape In _Shapes
                        s.OnContainerResized(dx, dy)
                    Next
                End If
            End If
            If IsHandleCreated Then _LastSize = Size
            MyBase.OnSizeChanged(e)
        End Sub

        ' フォームの自動スケーリング：形もコントロールと同じ倍率で動かす（アンカーの増減とは別）
        Protected Overrides Sub ScaleControl(ByVal factor As SizeF, ByVal specified As BoundsSpecified)
            _Scaling = True
            Try
                MyBase.ScaleControl(factor, specified)
                For Each s As Shape In _Shapes
                    s.ScaleShape(factor)
                Next
                If IsHandleCreated Then _LastSize = Size
            Finally
                _Scaling = False
            End Try
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            ' 先頭の形がいちばん上に見えるよう、後ろから描く
            For i As Integer = _Shapes.Count - 1 To 0 Step -1
                If _Shapes(i).Visible Then _Shapes(i).Paint(e.Graphics)
            Next
        End Sub

    End Class

End Namespace
