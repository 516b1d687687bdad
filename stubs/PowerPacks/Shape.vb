' Stand-in for Microsoft.VisualBasic.PowerPacks.Shape: the base of every shape, with its border and the container it is drawn in.
Imports System.Drawing
Imports System.Drawing.Drawing2D

Namespace Microsoft.VisualBasic.PowerPacks

    ''' <summary>
    ''' This stub raises no events, unlike PowerPacks' Shape, which raises Click, MouseDown and
    ''' other mouse events.
    ''' </summary>
    Public MustInherit Class Shape
        Inherits System.ComponentModel.Component

        Private _Parent As ShapeContainer
        Private _Visible As Boolean = True
        Private _BorderColor As Color = SystemColors.WindowText
        Private _BorderStyle As DashStyle = DashStyle.Solid
        Private _BorderWidth As Integer = 1

        Public Property Name As String = ""
        Public Property Enabled As Boolean = True

        Public Property Visible As Boolean
            Get
                Return _Visible
            End Get
            Set(ByVal value As Boolean)
                _Visible = value
                Invalidate()
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return _BorderColor
            End Get
            Set(ByVal value As Color)
                _BorderColor = value
                Invalidate()
            End Set
        End Property

        Public Property BorderStyle As DashStyle
            Get
                Return _BorderStyle
            End Get
            Set(ByVal value As DashStyle)
                _BorderStyle = value
                Invalidate()
            End Set
        End Property

        Public Property BorderWidth As Integer
            Get
                Return _BorderWidth
            End Get
            Set(ByVal value As Integer)
                _BorderWidth = value
                Invalidate()
            End Set
        End Property

        ' 形を描くコンテナ（ShapeContainer.Shapes に加えたときに決まる）
        Friend ReadOnly Property Parent As ShapeContainer
            Get
                Return _Parent
            End Get
        End Property

        Friend Sub SetParent(ByVal container As ShapeContainer)
            _Parent = container
            Invalidate()
        End Sub

        Friend Sub Invalidate()
            If _Parent IsNot Nothing Then _Parent.Invalidate()
        End Sub

        ' 枠の線を引くペン（幅 0 以下は枠なし）
        Friend Function CreateBorderPen() As Pen
            If _BorderWidth <= 0 OrElse _BorderStyle = DashStyle.Custom Then Return Nothing
            Dim p As New Pen(_BorderColor, _BorderWidth)
            p.DashStyle = _BorderStyle
            Return p
        End Function

        ' コンテナの大きさが変わったとき（アンカーのある形が従う）
        Friend Overridable Sub OnContainerResized(ByVal dx As Integer, ByVal dy As Integer)
        End Sub

        ' フォームの自動スケーリングに合わせて位置・大きさを変える
        Friend MustOverride Sub ScaleShape(ByVal factor As SizeF)

        Friend MustOverride Sub Paint(ByVal g As Graphics)

    End Class

End Namespace
