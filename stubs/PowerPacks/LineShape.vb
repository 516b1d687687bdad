' Stand-in for Microsoft.VisualBasic.PowerPacks.LineShape: a line from (X1, Y1) to (X2, Y2) drawn with the border pen.
Imports System.Drawing

Namespace Microsoft.VisualBasic.PowerPacks

    ''' <summary>
    ''' Its ends are set only through X1, Y1, X2 and Y2 in this stub, while PowerPacks' LineShape
    ''' also has StartPoint and EndPoint properties.
    ''' </summary>
    Public Class LineShape
        Inherits Shape

        Private _X1, _Y1, _X2, _Y2 As Integer

        Public Property X1 As Integer
            Get
                Return _X1
            End Get
            Set(ByVal value As Integer)
                _X1 = value
                Invalidate()
            End Set
        End Property

        Public Property Y1 As Integer
            Get
                Return _Y1
            End Get
            Set(ByVal value As Integer)
                _Y1 = value
                Invalidate()
            End Set
        End Property

        Public Property X2 As Integer
            Get
                Return _X2
            End Get
            Set(ByVal value As Integer)
                _X2 = value
                Invalidate()
            End Set
        End Property

        Public Property Y2 As Integer
            Get
                Return _Y2
            End Get
            Set(ByVal value As Integer)
                _Y2 = value
                Invalidate()
            End Set
        End Property

        Friend Overrides Sub ScaleShape(ByVal factor As SizeF)
            _X1 = CInt(Math.Round(_X1 * factor.Width))
            _X2 = CInt(Math.Round(_X2 * factor.Width))
            _Y1 = CInt(Math.Round(_Y1 * factor.Height))
            _Y2 = CInt(Math.Round(_Y2 * factor.Height))
            Invalidate()
        End Sub

        Friend Overrides Sub Paint(ByVal g As Graphics)
            Using p As Pen = CreateBorderPen()
                If p IsNot Nothing Then g.DrawLine(p, _X1, _Y1, _X2, _Y2)
            End Using
        End Sub

    End Class

End Namespace
