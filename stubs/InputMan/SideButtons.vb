' Stand-in for GrapeCity InputMan: side buttons (drop-down and spin) drawn as plain Windows Forms buttons at the right edge of an editor.
Namespace Global.GrapeCity.Win.Editors

    ''' <summary>A button at the side of an editor.</summary>
    Public MustInherit Class SideButtonBase
        Inherits Component

        Public Property Name As String

        ''' <summary>Makes the control that shows this button in the given editor.</summary>
        Friend MustOverride Function CreateButtonControl(ByVal owner As EditBase) As Control
    End Class

    ''' <summary>Opens the editor's drop-down (the calendar of a GcDate).</summary>
    Public Class DropDownButton
        Inherits SideButtonBase

        Friend Overrides Function CreateButtonControl(ByVal owner As EditBase) As Control
            Return New DropControl(owner)
        End Function

        Private Class DropControl
            Inherits Control

            Private ReadOnly _owner As EditBase

            Public Sub New(ByVal owner As EditBase)
                _owner = owner
                Width = 16
                Dock = DockStyle.Right
                TabStop = False
                Cursor = Cursors.Default
                SetStyle(ControlStyles.Selectable, False)
            End Sub

            Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
                MyBase.OnPaint(e)
                Dim g As Graphics = e.Graphics
                g.FillRectangle(SystemBrushes.Control, ClientRectangle)
                ControlPaint.DrawBorder3D(g, ClientRectangle, Border3DStyle.Raised)
                Dim cx As Integer = Width \ 2
                Dim cy As Integer = Height \ 2
                Dim brush As Brush = If(_owner.Enabled, SystemBrushes.ControlText, SystemBrushes.GrayText)
                g.FillPolygon(brush, New Point() {New Point(cx - 4, cy - 2), New Point(cx + 5, cy - 2), New Point(cx, cy + 3)})
            End Sub

            Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
                MyBase.OnMouseDown(e)
                If e.Button <> MouseButtons.Left OrElse Not _owner.Enabled OrElse _owner.ReadOnly Then Return
                _owner.OnDropDownButtonClick()
            End Sub
        End Class
    End Class

    ''' <summary>Up/down buttons: the upper half counts up, the lower half down.</summary>
    Public Class SpinButton
        Inherits SideButtonBase

        Friend Overrides Function CreateButtonControl(ByVal owner As EditBase) As Control
            Return New SpinControl(owner)
        End Function

        Private Class SpinControl
            Inherits Control

            Private ReadOnly _owner As EditBase

            Public Sub New(ByVal owner As EditBase)
                _owner = owner
                Width = 14
                Dock = DockStyle.Right
                TabStop = False
                Cursor = Cursors.Default
                SetStyle(ControlStyles.Selectable, False)
            End Sub

            Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
                MyBase.OnPaint(e)
                Dim half As Integer = Height \ 2
                Dim g As Graphics = e.Graphics
                g.FillRectangle(SystemBrushes.Control, ClientRectangle)
                ControlPaint.DrawBorder3D(g, New Rectangle(0, 0, Width, half), Border3DStyle.Raised)
                ControlPaint.DrawBorder3D(g, New Rectangle(0, half, Width, Height - half), Border3DStyle.Raised)
                Dim cx As Integer = Width \ 2
                Dim brush As Brush = If(Enabled, SystemBrushes.ControlText, SystemBrushes.GrayText)
                g.FillPolygon(brush, New Point() {New Point(cx - 3, half - 3), New Point(cx + 4, half - 3), New Point(cx, half - 7)})
                g.FillPolygon(brush, New Point() {New Point(cx - 3, half + 3), New Point(cx + 4, half + 3), New Point(cx, half + 7)})
            End Sub

            Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
                MyBase.OnMouseDown(e)
                If e.Button <> MouseButtons.Left OrElse Not _owner.Enabled OrElse _owner.ReadOnly Then Return
                If Not _owner.Focused Then _owner.Focus()
                _owner.OnSpin(If(e.Y < Height \ 2, 1, -1))
            End Sub
        End Class
    End Class

    ''' <summary>The side buttons of an editor.</summary>
    Public Class SideButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of SideButtonBase)

        Private ReadOnly _owner As EditBase

        Friend Sub New(ByVal owner As EditBase)
            _owner = owner
        End Sub

        Public Sub AddRange(ByVal buttons As SideButtonBase())
            If buttons Is Nothing Then Return
            For Each b As SideButtonBase In buttons
                Add(b)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As SideButtonBase)
            MyBase.InsertItem(index, item)
            If item IsNot Nothing Then _owner.AttachSideButton(item)
        End Sub
    End Class

End Namespace
