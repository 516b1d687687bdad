' ActiveReports の代わり (stand-in): report sections, page settings, fields and style sheet.
Imports System.ComponentModel

Namespace DataDynamics.ActiveReports

    ''' <summary>セクションの基底 (高さはインチ)</summary>
    Public MustInherit Class Section
        Inherits Component

        Private ReadOnly _controls As ControlCollection

        Public Sub New()
            _controls = New ControlCollection(Me)
        End Sub

        Public Property Name As String = ""
        Public Property Height As Single
        Public Property Visible As Boolean = True
        Public Property CanGrow As Boolean = True
        Public Property KeepTogether As Boolean
        Public Property NewPage As NewPage = NewPage.None
        Public Property BackColor As Color = Color.Transparent

        ''' <summary>このセクションに置かれたコントロール</summary>
        Public ReadOnly Property Controls As ControlCollection
            Get
                Return _controls
            End Get
        End Property

        ''' <summary>
        ''' Only Format and BeforePrint are declared here; the ActiveReports section also has an
        ''' AfterPrint event, which this stub lacks.
        ''' </summary>
        Public Event Format As EventHandler
        Public Event BeforePrint As EventHandler

        Friend Sub RaiseFormat()
            RaiseEvent Format(Me, EventArgs.Empty)
        End Sub

        Friend Sub RaiseBeforePrint()
            RaiseEvent BeforePrint(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class Detail
        Inherits Section
        Public Property ColumnCount As Integer = 1
        Public Property ColumnSpacing As Single
    End Class

    Public Class PageHeader
        Inherits Section
    End Class

    Public Class PageFooter
        Inherits Section
    End Class

    Public Class GroupHeader
        Inherits Section
        ''' <summary>
        ''' Only DataField is declared here, while the ActiveReports group header also has grouping
        ''' settings such as GroupKeepTogether and RepeatStyle.
        ''' </summary>
        Public Property DataField As String = ""
    End Class

    Public Class GroupFooter
        Inherits Section
    End Class

    ''' <summary>レポートのセクション一覧 (並び順が印刷の順)</summary>
    Public Class SectionCollection
        Inherits ObjectModel.Collection(Of Section)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Section
            Get
                For Each s As Section In Me
                    If String.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase) Then Return s
                Next
                Return Nothing
            End Get
        End Property
    End Class

    ''' <summary>余白 (インチ)</summary>
    Public Class Margins
        Public Property Top As Single = 1
        Public Property Bottom As Single = 1
        Public Property Left As Single = 1
        Public Property Right As Single = 1
    End Class

    ''' <summary>用紙と余白の設定</summary>
    Public Class PageSettings
        Private _paperKind As Printing.PaperKind = Printing.PaperKind.Custom
        Private _kindSet As Boolean

        Public Property Margins As New Margins
        Public Property PaperHeight As Single = 11
        Public Property PaperWidth As Single = 8.5F
        Public Property Orientation As Document.PageOrientation = Document.PageOrientation.Default

        Public Property PaperKind As Printing.PaperKind
            Get
                Return _paperKind
            End Get
            Set(ByVal value As Printing.PaperKind)
                _paperKind = value
                _kindSet = True
            End Set
        End Property

        Friend ReadOnly Property PaperKindSet As Boolean
            Get
                Return _kindSet
            End Get
        End Property
    End Class

    ''' <summary>非連結のデータフィールド</summary>
    Public Class Field
        Public Property Name As String = ""
        Public Property Value As Object
        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class FieldCollection
        Inherits ObjectModel.KeyedCollection(Of String, Field)

        Public Sub New()
            MyBase.New(StringComparer.OrdinalIgnoreCase)
        End Sub

        Protected Overrides Function GetKeyForItem(ByVal item As Field) As String
            Return item.Name
        End Function

        Public Overloads Function Add(ByVal name As String) As Field
            If Contains(name) Then Return Me(name)
            Dim f As New Field(name)
            MyBase.Add(f)
            Return f
        End Function
    End Class

    ''' <summary>スタイルシート (名前付きの書式)</summary>
    Public Class StyleSheet
        Inherits ObjectModel.Collection(Of Global.DDCssLib.StyleSheetRule)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Global.DDCssLib.StyleSheetRule
            Get
                For Each r As Global.DDCssLib.StyleSheetRule In Me
                    If String.Equals(r.Name, name, StringComparison.OrdinalIgnoreCase) Then Return r
                Next
                Return Nothing
            End Get
        End Property
    End Class

End Namespace

Namespace DDCssLib

    ''' <summary>スタイルシートの一つの規則 (書式の文字列、名前、親の名前)</summary>
    Public Class StyleSheetRule
        Public Property Name As String = ""
        Public Property ParentName As String = ""
        Public Property Style As String = ""

        Public Sub New(ByVal style As String, ByVal name As String)
            Me.Style = If(style, "")
            Me.Name = If(name, "")
        End Sub

        Public Sub New(ByVal style As String, ByVal name As String, ByVal parentName As String)
            Me.New(style, name)
            Me.ParentName = If(parentName, "")
        End Sub
    End Class

End Namespace
