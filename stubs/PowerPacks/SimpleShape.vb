' Stand-in for Microsoft.VisualBasic.PowerPacks.SimpleShape: a shape with bounds, anchoring and a fill colour.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks

    ''' <summary>
    ''' This stub fills only with BackColor and is sized only through Location, Size, Left and
    ''' Width, while PowerPacks' SimpleShape also has FillColor, FillStyle and gradient fills, and
    ''' Top, Height, Right and Bottom.
    ''' </summary>
    Public MustInherit Class SimpleShape
        Inherits Shape

        Private _Bounds As New Rectangle(0, 0, 75, 23)
        Private _BackColor As Color = SystemColors.Control
        Private _BackStyle As BackStyle = BackStyle.Transparent

        Public Property Anchor As AnchorStyles = AnchorStyles.Top Or AnchorStyles.Left

        Public Property Location As Point
            Get
                Return _Bounds.Location
            End Get
            Set(ByVal value As Point)
                SetBounds(New Rectangle(value, _Bounds.Size))
            End Set
        End Property

        Public Property Size As Size
            Get
                Return _Bounds.Size
            End Get
            Set(ByVal value As Size)
                SetBounds(New Rectangle(_Bounds.Location, value))
            End Set
        End Property

        Public Property Left As Integer
            Get
                Return _Bounds.X
            End Get
            Set(ByVal value As Integer)
                SetBounds(New Rectangle(value, _Bounds.Y, _Bounds.Width, _Bounds.Height))
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _Bounds.Width
            End Get
            Set(ByVal value As Integer)
                SetBounds(New Rectangle(_Bounds.X, _Bounds.Y, value, _Bounds.Height))
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return _BackColor
            End Get
            Set(ByVal value As Color)
                _BackColor = value
                Invalidate()
            End Set
        End Property

        Public Property BackStyle As BackStyle
            Get
                Return _BackStyle
            End Get
            Set(ByVal value As BackStyle)
                _BackStyle = value
                Invalidate()
            End Set
        End Property

        Friend ReadOnly Property Bounds As Rectangle
            Get
                Return _Bounds
            End Get
        End Property

        Private Sub SetBounds(ByVal r As Rectangle)
            If r.Width < 0 Then r.Width = 0
            If r.Height < 0 Then r.Height = 0
            _Bounds = r
            Invalidate()
        End Sub

        Friend Overrides Sub ScaleShape(ByVal factor As SizeF)
            SetBounds(New Rectangle(CInt(Math.Round(_Bounds.X * factor.Width)), CInt(Math.Round(_Bounds.Y * factor.Height)),
                                    CInt(Math.Round(_Bounds.Width * factor.Width)), CInt(Math.Round(_Bounds.Height * factor.Height))))
        End Sub

        ' アンカーのとおりに位置・大きさをコンテナの増減に合わせる
        Friend Overrides Sub OnContainerResized(ByVal dx As Integer, ByVal dy As Integer)
            Dim r As Rectangle = _Bounds
            Dim a As AnchorStyles = Anchor
            If (a And AnchorStyles.Right) <> 0 Then
                If (a And AnchorStyles.Left) <> 0 Then r.Width += dx Else r.X += dx
            ElseIf (a And AnchorStyles.Left) = 0 Then
                r.X += dx \ 2
            End If
            If (a And AnchorStyles.Bottom) <> 0 Then
                If (a And AnchorStyles.Top) <> 0 Then r.Height += dy Else r.Y += dy
            ElseIf (a And AnchorStyles.Top) = 0 Then
                r.Y += dy \ 2
            End If
            SetBounds(r)
        End Sub

    End Class

End Namespace
