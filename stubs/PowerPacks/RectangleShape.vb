' Stand-in for Microsoft.VisualBasic.PowerPacks.RectangleShape: a rectangle, corners rounded by CornerRadius, filled when BackStyle is Opaque.
Imports System.Drawing
Imports System.Drawing.Drawing2D

Namespace Microsoft.VisualBasic.PowerPacks

    Public Class RectangleShape
        Inherits SimpleShape

        Private _CornerRadius As Integer

        Public Property CornerRadius As Integer
            Get
                Return _CornerRadius
            End Get
            Set(ByVal value As Integer)
                _CornerRadius = Math.Max(0, value)
                Invalidate()
            End Set
        End Property

        Friend Overrides Sub Paint(ByVal g As Graphics)
            ' 枠の線が形の中に収まるよう、線幅の半分だけ内側を通す
            Dim inset As Single = If(BorderWidth > 0, BorderWidth / 2.0F, 0.0F)
            Dim r As New RectangleF(Bounds.X + inset, Bounds.Y + inset, Bounds.Width - 1 - 2 * inset + If(BorderWidth > 0, 1, 0), Bounds.Height - 1 - 2 * inset + If(BorderWidth > 0, 1, 0))
            If r.Width <= 0 OrElse r.Height <= 0 Then Exit Sub

            Using path As GraphicsPath = Outline(r)
                If BackStyle = BackStyle.Opaque Then
                    Using b As New SolidBrush(BackColor)
                        g.FillPath(b, path)
                    End Using
                End If
                Using p As Pen = CreateBorderPen()
                    If p IsNot Nothing Then g.DrawPath(p, path)
                End Using
            End Using
        End Sub

        Private Function Outline(ByVal r As RectangleF) As GraphicsPath
            Dim path As New GraphicsPath
            Dim d As Single = Math.Min(2.0F * _CornerRadius, Math.Min(r.Width, r.Height))
            If d < 1 Then
                path.AddRectangle(r)
            Else
                path.AddArc(r.X, r.Y, d, d, 180, 90)
                path.AddArc(r.Right - d, r.Y, d, d, 270, 90)
                path.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
                path.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
                path.CloseFigure()
            End If
            Return path
        End Function

    End Class

End Namespace
