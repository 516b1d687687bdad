' Stand-in for GrapeCity InputMan: GcMask, a masked editor (postcode, telephone) over a plain Windows Forms TextBox.
Imports System.Text
Imports GrapeCity.Win.Editors.Fields

Namespace Global.GrapeCity.Win.Editors

    ''' <summary>
    ''' Masked editor built of pattern and literal fields. Value is what was typed into the
    ''' pattern fields (no literals); Text is the whole text with the literals between the
    ''' typed parts, or "" when nothing is typed. Typed characters that do not fit the
    ''' pattern are refused; on Leave the text is laid out again over the fields.
    ''' </summary>
    Public Class GcMask
        Inherits FieldsEditorControl

        Private _fields As FieldCollection(Of MaskField)
        Private _updating As Boolean

        Public Sub New()
            MyBase.New()
            _fields = New FieldCollection(Of MaskField)(Nothing)
        End Sub

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
            _fields = New FieldCollection(Of MaskField)(Nothing)
        End Sub

        ''' <summary>The fields, in the order they are shown.</summary>
        Public ReadOnly Property Fields As FieldCollection(Of MaskField)
            Get
                Return _fields
            End Get
        End Property

        ''' <summary>The field the caret starts in (kept).</summary>
        Public Property DefaultActiveField As MaskField

        ''' <summary>What is selected on entry.</summary>
        Public Property HighlightText As HighlightText

        Protected Overrides ReadOnly Property SelectAllOnEnter As Boolean
            Get
                Return HighlightText <> HighlightText.None
            End Get
        End Property

        ''' <summary>What was typed into the pattern fields, without literals.</summary>
        Public Property Value As String
            Get
                Return String.Concat(SplitText(MyBase.Text))
            End Get
            Set(ByVal v As String)
                LayOut(SplitSequential(If(v, "")))
            End Set
        End Property

        ''' <summary>The typed parts and the literals between them; "" when nothing is typed.</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal s As String)
                If _updating OrElse _fields Is Nothing OrElse _fields.Count = 0 Then
                    MyBase.Text = s
                    Return
                End If
                LayOut(SplitText(If(s, "")))
            End Set
        End Property

        Private Function PatternFields() As List(Of MaskPatternField)
            Dim list As New List(Of MaskPatternField)()
            For Each f As MaskField In _fields
                If TypeOf f Is MaskPatternField Then list.Add(DirectCast(f, MaskPatternField))
            Next
            Return list
        End Function

        Private Function IsLiteralChar(ByVal c As Char) As Boolean
            For Each f As MaskField In _fields
                Dim lit As MaskLiteralField = TryCast(f, MaskLiteralField)
                If lit IsNot Nothing AndAlso lit.Text.IndexOf(c) >= 0 Then Return True
            Next
            Return False
        End Function

        ''' <summary>The typed parts of a text: split at the literals, or filled field by field when it has none.</summary>
        Private Function SplitText(ByVal s As String) As List(Of String)
            Dim pats As List(Of MaskPatternField) = PatternFields()
            Dim hasLiteral As Boolean = False
            For Each c As Char In s
                If IsLiteralChar(c) Then hasLiteral = True
            Next
            If Not hasLiteral OrElse pats.Count = 0 Then Return SplitSequential(s)
            Dim parts As New List(Of String)()
            Dim cur As New StringBuilder()
            For Each c As Char In s
                If IsLiteralChar(c) Then
                    parts.Add(cur.ToString())
                    cur.Clear()
                ElseIf Not Char.IsWhiteSpace(c) Then
                    cur.Append(c)
                End If
            Next
            parts.Add(cur.ToString())
            ' More parts than fields: the rest goes into the last field.
            While parts.Count > pats.Count AndAlso parts.Count > 1
                parts(parts.Count - 2) &= parts(parts.Count - 1)
                parts.RemoveAt(parts.Count - 1)
            End While
            Return parts
        End Function

        ''' <summary>Characters (without literals) filled into the fields in turn, each up to its MaxLength.</summary>
        Private Function SplitSequential(ByVal s As String) As List(Of String)
            Dim chars As New StringBuilder()
            For Each c As Char In s
                If Not IsLiteralChar(c) AndAlso Not Char.IsWhiteSpace(c) Then chars.Append(c)
            Next
            Dim all As String = chars.ToString()
            Dim pats As List(Of MaskPatternField) = PatternFields()
            Dim parts As New List(Of String)()
            Dim pos As Integer = 0
            For i As Integer = 0 To pats.Count - 1
                Dim take As Integer = Math.Min(Math.Max(pats(i).MaxLength, 1), all.Length - pos)
                If i = pats.Count - 1 Then take = all.Length - pos
                parts.Add(all.Substring(pos, Math.Max(take, 0)))
                pos += Math.Max(take, 0)
            Next
            If pats.Count = 0 Then parts.Add(all)
            Return parts
        End Function

        ''' <summary>Shows the typed parts with the literals between them.</summary>
        Private Sub LayOut(ByVal parts As List(Of String))
            Dim sb As New StringBuilder()
            Dim any As Boolean = False
            For Each p As String In parts
                If p <> "" Then any = True
            Next
            If any AndAlso PatternFields().Count = 0 Then
                sb.Append(String.Concat(parts))
            ElseIf any Then
                Dim k As Integer = 0
                Dim pending As New StringBuilder()
                For Each f As MaskField In _fields
                    Dim lit As MaskLiteralField = TryCast(f, MaskLiteralField)
                    If lit IsNot Nothing Then
                        pending.Append(lit.Text)
                    Else
                        Dim part As String = If(k < parts.Count, parts(k), "")
                        k += 1
                        If part <> "" Then
                            If sb.Length > 0 Then sb.Append(pending.ToString())
                            sb.Append(part)
                        End If
                        pending.Clear()
                    End If
                Next
            End If
            _updating = True
            Try
                MyBase.Text = sb.ToString()
            Finally
                _updating = False
            End Try
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If Not Char.IsControl(e.KeyChar) AndAlso Not Me.ReadOnly Then
                Dim c As Char = e.KeyChar
                If c >= ChrW(&HFF01) AndAlso c <= ChrW(&HFF5E) Then c = ChrW(AscW(c) - &HFEE0)
                Dim ok As Boolean = IsLiteralChar(c)
                If Not ok Then
                    For Each p As MaskPatternField In PatternFields()
                        If p.Accepts(c) Then ok = True
                    Next
                    If PatternFields().Count = 0 Then ok = True
                End If
                If Not ok Then
                    e.Handled = True
                    Return
                End If
                e.KeyChar = c
            End If
            MyBase.OnKeyPress(e)
        End Sub

        Protected Friend Overrides Sub CommitInput()
            If _fields.Count > 0 AndAlso Not _updating Then LayOut(SplitText(MyBase.Text))
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            CommitInput()
            MyBase.OnLeave(e)
        End Sub

    End Class

End Namespace
