' Stand-in for GrapeCity InputMan: GcShortcut, keys that move the focus out of an editor.
Namespace Global.GrapeCity.Win.Editors

    ''' <summary>Keys of a control and the action each runs ("NextFieldThenControl", "PreviousFieldThenControl").</summary>
    Public Class ShortcutCollection
        Public ReadOnly Property Keys As Keys()
        Public ReadOnly Property Targets As Object()
        Public ReadOnly Property Actions As String()

        Public Sub New(ByVal keys As Keys(), ByVal targets As Object(), ByVal actions As String())
            Me.Keys = If(keys, New Keys() {})
            Me.Targets = If(targets, New Object() {})
            Me.Actions = If(actions, New String() {})
        End Sub
    End Class

    ''' <summary>Gives editors keys that move to the next or previous control.</summary>
    Public Class GcShortcut
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>Sets the keys of a control.</summary>
        Public Sub SetShortcuts(ByVal control As Control, ByVal shortcuts As ShortcutCollection)
            If control Is Nothing OrElse shortcuts Is Nothing Then Return
            For i As Integer = 0 To Math.Min(shortcuts.Keys.Length, shortcuts.Actions.Length) - 1
                Dim target As EditBase = TryCast(If(i < shortcuts.Targets.Length, shortcuts.Targets(i), control), EditBase)
                If target Is Nothing Then target = TryCast(control, EditBase)
                If target IsNot Nothing Then target.SetShortcut(shortcuts.Keys(i), shortcuts.Actions(i))
            Next
        End Sub

    End Class

End Namespace
