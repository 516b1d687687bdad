' Stand-in for GrapeCity InputMan: EditBase and FieldsEditorControl, the bases of the editors, over a plain Windows Forms TextBox.
Namespace Global.GrapeCity.Win.Editors

    ''' <summary>
    ''' Base of every editor: a TextBox with alignment, a back colour for the disabled state,
    ''' insert/overwrite typing, side buttons and the keys a GcShortcut gives it.
    ''' </summary>
    Public Class EditBase
        Inherits TextBox
        Implements ISupportInitialize

        Private _normalBackColor As Color
        Private _disabledBackColor As Color
        Private _contentAlignment As ContentAlignment
        Private _sideButtons As SideButtonCollection
        Private _dropDown As DropDown
        Private _initCount As Integer
        Private _shortcuts As Dictionary(Of Keys, String)

        Public Sub New()
            MyBase.New()
            _contentAlignment = ContentAlignment.MiddleLeft
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>Drop-down (drag and drop) settings.</summary>
        Public ReadOnly Property DropDown As DropDown
            Get
                If _dropDown Is Nothing Then _dropDown = New DropDown()
                Return _dropDown
            End Get
        End Property

        ''' <summary>Buttons shown at the right edge (drop-down calendar, spin).</summary>
        Public ReadOnly Property SideButtons As SideButtonCollection
            Get
                If _sideButtons Is Nothing Then _sideButtons = New SideButtonCollection(Me)
                Return _sideButtons
            End Get
        End Property

        ''' <summary>Insert or overwrite typing.</summary>
        Public Property EditMode As EditMode

        ''' <summary>Horizontal alignment of the text (the vertical part is ignored).</summary>
        Public Property ContentAlignment As ContentAlignment
            Get
                Return _contentAlignment
            End Get
            Set(ByVal value As ContentAlignment)
                _contentAlignment = value
                Select Case value
                    Case ContentAlignment.TopCenter, ContentAlignment.MiddleCenter, ContentAlignment.BottomCenter
                        TextAlign = HorizontalAlignment.Center
                    Case ContentAlignment.TopRight, ContentAlignment.MiddleRight, ContentAlignment.BottomRight
                        TextAlign = HorizontalAlignment.Right
                    Case Else
                        TextAlign = HorizontalAlignment.Left
                End Select
            End Set
        End Property

        ''' <summary>Back colour while Enabled is False.</summary>
        Public Property DisabledBackColor As Color
            Get
                Return _disabledBackColor
            End Get
            Set(ByVal value As Color)
                _disabledBackColor = value
                ApplyBackColor()
            End Set
        End Property

        ''' <summary>Back colour while enabled; the disabled colour is applied on its own.</summary>
        Public Overrides Property BackColor As Color
            Get
                If _normalBackColor.IsEmpty Then Return MyBase.BackColor
                Return _normalBackColor
            End Get
            Set(ByVal value As Color)
                _normalBackColor = value
                ApplyBackColor()
            End Set
        End Property

        Private Sub ApplyBackColor()
            If Not Enabled AndAlso Not _disabledBackColor.IsEmpty Then
                MyBase.BackColor = _disabledBackColor
            ElseIf Not _normalBackColor.IsEmpty Then
                MyBase.BackColor = _normalBackColor
            End If
        End Sub

        Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)
            ApplyBackColor()
            MyBase.OnEnabledChanged(e)
        End Sub

        ''' <summary>True between BeginInit and EndInit (the designer's InitializeComponent).</summary>
        Protected ReadOnly Property Initializing As Boolean
            Get
                Return _initCount > 0
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _initCount > 0 Then _initCount -= 1
            If _initCount = 0 Then OnInitialized()
        End Sub

        ''' <summary>Called once the designer has set every property.</summary>
        Protected Overridable Sub OnInitialized()
        End Sub

        ''' <summary>Whether the whole text is selected when the control gets the focus.</summary>
        Protected Overridable ReadOnly Property SelectAllOnEnter As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            MyBase.OnEnter(e)
            If SelectAllOnEnter Then
                SelectAll()
                ' A mouse click places the caret after Enter; select again once it has.
                If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf SelectAllIfFocused))
            End If
        End Sub

        Private Sub SelectAllIfFocused()
            If Focused Then SelectAll()
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Me.ReadOnly Then Return
            If Char.IsControl(e.KeyChar) Then Return
            If EditMode = EditMode.Overwrite AndAlso SelectionLength = 0 AndAlso SelectionStart < TextLength Then
                SelectionLength = 1
            End If
        End Sub

        ''' <summary>Registers a key and what it does ("NextFieldThenControl", ...); used by GcShortcut.</summary>
        Friend Sub SetShortcut(ByVal key As Keys, ByVal action As String)
            If _shortcuts Is Nothing Then _shortcuts = New Dictionary(Of Keys, String)()
            _shortcuts(key) = action
        End Sub

        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
            Dim action As String = Nothing
            If _shortcuts IsNot Nothing AndAlso _shortcuts.TryGetValue(keyData, action) Then
                If RunShortcut(action) Then Return True
            End If
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function

        ''' <summary>Carries out a shortcut action; False if the action is not known.</summary>
        Friend Function RunShortcut(ByVal action As String) As Boolean
            Dim forward As Boolean
            Select Case action
                Case "NextFieldThenControl", "NextControl", "NextField"
                    forward = True
                Case "PreviousFieldThenControl", "PreviousControl", "PreviousField"
                    forward = False
                Case Else
                    Return False
            End Select
            CommitInput()
            Dim container As Control = If(CType(FindForm(), Control), Parent)
            If container IsNot Nothing Then container.SelectNextControl(Me, forward, True, True, True)
            Return True
        End Function

        ''' <summary>Takes the typed text into the value (overridden by the editors that hold one).</summary>
        Protected Friend Overridable Sub CommitInput()
        End Sub

        ''' <summary>Called by a DropDownButton.</summary>
        Protected Friend Overridable Sub OnDropDownButtonClick()
        End Sub

        ''' <summary>Called by a SpinButton: +1 up, -1 down.</summary>
        Protected Friend Overridable Sub OnSpin(ByVal direction As Integer)
        End Sub

        ''' <summary>Adds the control of a side button.</summary>
        Friend Sub AttachSideButton(ByVal button As SideButtonBase)
            Dim c As Control = button.CreateButtonControl(Me)
            Controls.Add(c)
            c.BringToFront()
        End Sub

    End Class

    ''' <summary>An editor made of fields (date, mask): Tab may walk the fields; empty fields show PromptChar.</summary>
    Public Class FieldsEditorControl
        Inherits EditBase

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        ''' <summary>What Tab moves. Fields are typed as one text here, so Tab always moves to the next control.</summary>
        Public Property TabAction As TabAction

        ''' <summary>Character shown for a place not yet typed.</summary>
        Public Property PromptChar As Char = "_"c

    End Class

End Namespace
