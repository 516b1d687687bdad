' Stand-in for GrapeCity InputMan: GcIme (reading output). With no IME dictionary here, the reading is the kana the user types.
Namespace Global.GrapeCity.Win.Editors

    ''' <summary>Where the reading of a control's input goes.</summary>
    Public Class ReadingStringOutput
        Public Property Control As Control
        Public Property Mode As ReadingStringOutputMode

        Public Sub New(ByVal control As Control, ByVal mode As ReadingStringOutputMode)
            Me.Control = control
            Me.Mode = mode
        End Sub
    End Class

    ''' <summary>
    ''' Copies the reading of what is typed into a control into another control. There is no
    ''' IME conversion here, so the reading is the kana typed into the control (hiragana turn
    ''' into katakana, and into half-width when the kana control is a GcTextBox with Format "H");
    ''' kanji that arrive by other ways (paste, code) add nothing.
    ''' </summary>
    Public Class GcIme
        Inherits Component

        Private ReadOnly _outputs As New Dictionary(Of Control, ReadingStringOutput)()
        Private ReadOnly _lastText As New Dictionary(Of Control, String)()

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>Sends the reading of what is typed into control to output.Control.</summary>
        Public Sub SetReadingStringOutput(ByVal control As Control, ByVal output As ReadingStringOutput)
            If control Is Nothing Then Return
            If _outputs.ContainsKey(control) Then
                RemoveHandler control.TextChanged, AddressOf Control_TextChanged
                _outputs.Remove(control)
            End If
            If output Is Nothing OrElse output.Control Is Nothing Then Return
            _outputs(control) = output
            _lastText(control) = control.Text
            AddHandler control.TextChanged, AddressOf Control_TextChanged
        End Sub

        Private Sub Control_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
            Dim ctrl As Control = DirectCast(sender, Control)
            Dim oldText As String = Nothing
            If Not _lastText.TryGetValue(ctrl, oldText) Then oldText = ""
            Dim newText As String = ctrl.Text
            _lastText(ctrl) = newText
            ' Only what the user types has a reading.
            If Not ctrl.Focused Then Return
            Dim output As ReadingStringOutput = Nothing
            If Not _outputs.TryGetValue(ctrl, output) Then Return

            ' The inserted part: what lies between the common start and the common end.
            Dim pre As Integer = 0
            While pre < oldText.Length AndAlso pre < newText.Length AndAlso oldText(pre) = newText(pre)
                pre += 1
            End While
            Dim suf As Integer = 0
            While suf < oldText.Length - pre AndAlso suf < newText.Length - pre AndAlso
                  oldText(oldText.Length - 1 - suf) = newText(newText.Length - 1 - suf)
                suf += 1
            End While
            Dim inserted As String = newText.Substring(pre, newText.Length - pre - suf)
            If inserted = "" Then Return
            For Each c As Char In inserted
                If Not KanaConv.IsKana(c) AndAlso Not Char.IsWhiteSpace(c) Then Return
            Next

            Dim reading As String = KanaConv.ToKatakana(inserted)
            Dim kanaBox As GcTextBox = TryCast(output.Control, GcTextBox)
            If kanaBox IsNot Nothing Then
                reading = kanaBox.ConvertText(reading)
            End If
            Dim target As Control = output.Control
            Dim text As String = target.Text & reading
            Dim box As TextBoxBase = TryCast(target, TextBoxBase)
            If box IsNot Nothing AndAlso box.MaxLength > 0 AndAlso text.Length > box.MaxLength Then text = text.Substring(0, box.MaxLength)
            target.Text = text
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                For Each c As Control In _outputs.Keys
                    RemoveHandler c.TextChanged, AddressOf Control_TextChanged
                Next
                _outputs.Clear()
            End If
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
