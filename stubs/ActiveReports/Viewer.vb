' ActiveReports の代わり (stand-in): the viewer control that draws the document's pages, with its toolbar.
Imports System.Windows.Forms

Namespace DataDynamics.ActiveReports.Toolbar

    Public Enum ButtonStyle
        Icon = 0
        Text
        TextAndIcon
    End Enum

    ''' <summary>ツールバーの項目の基底</summary>
    Public Class Tool
        Private _visible As Boolean = True
        Private _caption As String = ""

        ''' <summary>一覧に入っているとき、変更を一覧へ知らせる</summary>
        Friend Owner As ToolsCollection

        Public Property Id As Integer
        Public Property ToolTip As String = ""

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = If(value, "")
                If Owner IsNot Nothing Then Owner.NotifyChanged()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                If Owner IsNot Nothing Then Owner.NotifyChanged()
            End Set
        End Property

        Public Property ImageIndex As Integer = -1
    End Class

    Public Class Button
        Inherits Tool
        Public Property ButtonStyle As ButtonStyle = ButtonStyle.Icon
    End Class

    Public Class Separator
        Inherits Tool
    End Class

    ''' <summary>ページ番号を入れる欄 (ビューワーの標準の項目)</summary>
    Friend Class TextBoxTool
        Inherits Tool
    End Class

    Public Class ToolClickEventArgs
        Inherits EventArgs
        Private ReadOnly _tool As Tool
        Public Sub New(ByVal tool As Tool)
            _tool = tool
        End Sub
        Public ReadOnly Property Tool As Tool
            Get
                Return _tool
            End Get
        End Property
    End Class

    Public Delegate Sub ToolClickEventHandler(ByVal sender As Object, ByVal e As ToolClickEventArgs)

    ''' <summary>ツールバーの項目の一覧 (変わるとビューワーが作り直す)</summary>
    Public Class ToolsCollection
        Inherits ObjectModel.Collection(Of Tool)

        Friend Event Changed As EventHandler

        Friend Sub NotifyChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Tool)
            If item IsNot Nothing Then item.Owner = Me
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As Tool)
            If item IsNot Nothing Then item.Owner = Me
            MyBase.SetItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>ビューワーのツールバー</summary>
    Public Class ViewerToolbar
        Public Property Font As Font = Control.DefaultFont
        Public ReadOnly Property Tools As New ToolsCollection
    End Class

End Namespace

Namespace DataDynamics.ActiveReports.Viewer

    Public Enum ViewType
        Normal = 0
    End Enum

    ''' <summary>標準の道具の Id (ToolClick で見分ける)</summary>
    Friend Enum ToolIds
        TableOfContents = 1
        Print = 2
        Copy = 3
        Find = 4
        SinglePage = 5
        MultiPage = 6
        ZoomOut = 7
        ZoomIn = 8
        Zoom = 9
        FirstPage = 10
        PreviousPage = 11
        PageNumber = 12
        NextPage = 13
        LastPage = 14
        Back = 15
        Forward = 16
        Annotations = 17
    End Enum

    Public Class ReportViewerSettings
        Friend Owner As Viewer
        Private _currentPage As Integer
        ''' <summary>
        ''' Nothing in this viewer reads MultiplePageCols, MultiplePageRows or ViewType, and
        ''' ViewType offers only Normal, so the stub always shows one page at a time, unlike the
        ''' ActiveReports viewer, which can lay out several pages at once.
        ''' </summary>
        Public Property MultiplePageCols As Integer = 3
        Public Property MultiplePageRows As Integer = 2
        Public Property ViewType As ViewType = ViewType.Normal
        Friend Property Zoom As Single = 1

        ''' <summary>表示中のページ (0 から)</summary>
        Public Property CurrentPage As Integer
            Get
                Return _currentPage
            End Get
            Set(ByVal value As Integer)
                _currentPage = Math.Max(0, value)
                If Owner IsNot Nothing Then Owner.ShowPage()
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Text and Width are only stored here; this viewer has no table-of-contents pane, while the
    ''' ActiveReports viewer shows one beside the pages.
    ''' </summary>
    Public Class TableOfContentsSettings
        Public Property Text As String = ""
        Public Property Width As Integer = 200
    End Class

    ''' <summary>ページを描くビューワー</summary>
    Public Class Viewer
        Inherits UserControl

        Private _document As Global.DataDynamics.ActiveReports.Document.Document
        Private ReadOnly _toolbar As New Global.DataDynamics.ActiveReports.Toolbar.ViewerToolbar
        Private ReadOnly _reportViewer As New ReportViewerSettings
        Private ReadOnly _toc As New TableOfContentsSettings
        Private ReadOnly _strip As New ToolStrip
        Private ReadOnly _panel As New Panel
        Private ReadOnly _pageBox As New PictureBox
        Private _pageLabel As ToolStripLabel

        Public Event ToolClick As Global.DataDynamics.ActiveReports.Toolbar.ToolClickEventHandler

        Public Sub New()
            _reportViewer.Owner = Me
            _panel.Dock = DockStyle.Fill
            _panel.AutoScroll = True
            _panel.BackColor = SystemColors.AppWorkspace
            _pageBox.SizeMode = PictureBoxSizeMode.AutoSize
            _pageBox.Location = New Point(10, 10)
            _panel.Controls.Add(_pageBox)
            _strip.Dock = DockStyle.Top
            _strip.GripStyle = ToolStripGripStyle.Hidden
            Controls.Add(_panel)
            Controls.Add(_strip)
            AddStockTools()
            AddHandler _toolbar.Tools.Changed, AddressOf ToolsChanged
            BuildStrip()
        End Sub

        ''' <summary>標準の道具 (0-23)。呼び出し側は位置で隠したり間に入れたりする</summary>
        Private Sub AddStockTools()
            Dim t As Global.DataDynamics.ActiveReports.Toolbar.ToolsCollection = _toolbar.Tools
            Dim sep As Func(Of Global.DataDynamics.ActiveReports.Toolbar.Tool) = Function() New Global.DataDynamics.ActiveReports.Toolbar.Separator()
            Dim btn As Func(Of ToolIds, String, Global.DataDynamics.ActiveReports.Toolbar.Tool) =
                Function(id, cap) New Global.DataDynamics.ActiveReports.Toolbar.Button With {.Id = id, .Caption = cap, .ToolTip = cap, .ButtonStyle = Global.DataDynamics.ActiveReports.Toolbar.ButtonStyle.Text}
            t.Add(btn(ToolIds.TableOfContents, "目次"))      ' 0
            t.Add(sep())                                    ' 1
            t.Add(btn(ToolIds.Print, "印刷"))               ' 2
            t.Add(sep())                                    ' 3
            t.Add(btn(ToolIds.Copy, "コピー"))              ' 4
            t.Add(btn(ToolIds.Find, "検索"))                ' 5
            t.Add(sep())                                    ' 6
            t.Add(btn(ToolIds.SinglePage, "1ページ"))       ' 7
            t.Add(btn(ToolIds.MultiPage, "複数ページ"))     ' 8
            t.Add(sep())                                    ' 9
            t.Add(btn(ToolIds.ZoomOut, "縮小"))             ' 10
            t.Add(btn(ToolIds.ZoomIn, "拡大"))              ' 11
            t.Add(btn(ToolIds.Zoom, "100%"))                ' 12
            t.Add(sep())                                    ' 13
            t.Add(btn(ToolIds.FirstPage, "|<"))             ' 14
            t.Add(btn(ToolIds.PreviousPage, "<"))           ' 15
            t.Add(New Global.DataDynamics.ActiveReports.Toolbar.TextBoxTool With {.Id = ToolIds.PageNumber}) ' 16
            t.Add(btn(ToolIds.NextPage, ">"))               ' 17
            t.Add(btn(ToolIds.LastPage, ">|"))              ' 18
            t.Add(sep())                                    ' 19
            t.Add(btn(ToolIds.Back, "戻る"))                ' 20
            t.Add(btn(ToolIds.Forward, "進む"))             ' 21
            t.Add(btn(ToolIds.Annotations, "注釈"))         ' 22
            t.Add(sep())                                    ' 23
        End Sub

        Public Property Document As Global.DataDynamics.ActiveReports.Document.Document
            Get
                Return _document
            End Get
            Set(ByVal value As Global.DataDynamics.ActiveReports.Document.Document)
                _document = value
                _reportViewer.CurrentPage = 0
            End Set
        End Property

        Public ReadOnly Property Toolbar As Global.DataDynamics.ActiveReports.Toolbar.ViewerToolbar
            Get
                Return _toolbar
            End Get
        End Property

        Public ReadOnly Property ReportViewer As ReportViewerSettings
            Get
                Return _reportViewer
            End Get
        End Property

        Public ReadOnly Property TableOfContents As TableOfContentsSettings
            Get
                Return _toc
            End Get
        End Property

        Public Property TabTitleLength As Integer = 35

        ''' <summary>表示中のページの画像 (表示のために描いたもの)</summary>
        Public ReadOnly Property PageImage As Image
            Get
                Return _pageBox.Image
            End Get
        End Property

        ''' <summary>ツールバーの項目 (表示されたもの) の画面上のボタン</summary>
        Public ReadOnly Property ToolStrip As ToolStrip
            Get
                Return _strip
            End Get
        End Property

        Private Sub ToolsChanged(ByVal sender As Object, ByVal e As EventArgs)
            BuildStrip()
        End Sub

        ''' <summary>ツールバーを項目の一覧から作り直す (Visible の変更も反映する)</summary>
        Private Sub BuildStrip()
            _strip.Items.Clear()
            _strip.Font = _toolbar.Font
            _pageLabel = Nothing
            For Each tool As Global.DataDynamics.ActiveReports.Toolbar.Tool In _toolbar.Tools
                Dim item As ToolStripItem
                If TypeOf tool Is Global.DataDynamics.ActiveReports.Toolbar.Separator Then
                    item = New ToolStripSeparator()
                ElseIf TypeOf tool Is Global.DataDynamics.ActiveReports.Toolbar.TextBoxTool Then
                    ' The page-number tool becomes a read-only label showing "current / count", or
                    ' "0 / 0" with no document, whereas the ActiveReports viewer has an editable
                    ' box for typing a page to jump to.
                    _pageLabel = New ToolStripLabel()
                    item = _pageLabel
                Else
                    Dim b As New ToolStripButton(tool.Caption)
                    b.ToolTipText = tool.ToolTip
                    b.DisplayStyle = ToolStripItemDisplayStyle.Text
                    AddHandler b.Click, AddressOf StripButtonClick
                    item = b
                End If
                item.Tag = tool
                item.Visible = tool.Visible
                _strip.Items.Add(item)
            Next
            UpdatePageLabel()
        End Sub

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            BuildStrip()
            ShowPage()
        End Sub

        Private Sub StripButtonClick(ByVal sender As Object, ByVal e As EventArgs)
            Dim tool As Global.DataDynamics.ActiveReports.Toolbar.Tool = DirectCast(DirectCast(sender, ToolStripItem).Tag, Global.DataDynamics.ActiveReports.Toolbar.Tool)
            RunTool(tool)
        End Sub

        ''' <summary>道具を押したときの働き (標準の道具) と ToolClick</summary>
        Private Sub RunTool(ByVal tool As Global.DataDynamics.ActiveReports.Toolbar.Tool)
            Dim count As Integer = If(_document Is Nothing, 0, _document.Pages.Count)
            ' Only Print, the three zoom tools and the four page-moving tools act in this stub.
            ' TableOfContents, Copy, Find, SinglePage, MultiPage, Back, Forward and Annotations
            ' only raise ToolClick, while the ActiveReports viewer carries out those actions
            ' itself.
            Select Case CType(tool.Id, ToolIds)
                Case ToolIds.Print
                    If _document IsNot Nothing Then _document.Print(True, True, False)
                Case ToolIds.ZoomIn
                    _reportViewer.Zoom = Math.Min(4.0F, _reportViewer.Zoom * 1.25F) : ShowPage()
                Case ToolIds.ZoomOut
                    _reportViewer.Zoom = Math.Max(0.25F, _reportViewer.Zoom / 1.25F) : ShowPage()
                Case ToolIds.Zoom
                    _reportViewer.Zoom = 1 : ShowPage()
                Case ToolIds.FirstPage
                    _reportViewer.CurrentPage = 0
                Case ToolIds.PreviousPage
                    If _reportViewer.CurrentPage > 0 Then _reportViewer.CurrentPage -= 1
                Case ToolIds.NextPage
                    If _reportViewer.CurrentPage < count - 1 Then _reportViewer.CurrentPage += 1
                Case ToolIds.LastPage
                    _reportViewer.CurrentPage = Math.Max(0, count - 1)
            End Select
            RaiseEvent ToolClick(Me, New Global.DataDynamics.ActiveReports.Toolbar.ToolClickEventArgs(tool))
        End Sub

        Private Sub UpdatePageLabel()
            If _pageLabel Is Nothing Then Exit Sub
            Dim count As Integer = If(_document Is Nothing, 0, _document.Pages.Count)
            _pageLabel.Text = If(count = 0, "0 / 0", (_reportViewer.CurrentPage + 1).ToString() & " / " & count.ToString())
        End Sub

        ''' <summary>表示中のページを描き直す</summary>
        Friend Sub ShowPage()
            Dim old As Image = _pageBox.Image
            _pageBox.Image = Nothing
            If old IsNot Nothing Then old.Dispose()
            If _document IsNot Nothing AndAlso _document.Pages.Count > 0 Then
                Dim i As Integer = Math.Min(_reportViewer.CurrentPage, _document.Pages.Count - 1)
                _pageBox.Image = _document.Pages(i).ToBitmap(96.0F * _reportViewer.Zoom)
            End If
            UpdatePageLabel()
        End Sub

    End Class

End Namespace
