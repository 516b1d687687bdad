' ActiveReports の代わり (stand-in): the report and its runner (Run lays the sections out into Document.Pages).
Imports System.ComponentModel

Namespace DataDynamics.ActiveReports

    ''' <summary>
    ''' レポート。Run で ReportStart, DataInitialize, FetchData (EOF まで) を起こし、
    ''' 各セクションの Format/BeforePrint のあとコントロールの値をページへ置く。
    ''' </summary>
    Public Class ActiveReport
        Inherits Component
        Implements ISupportInitialize

        ''' <summary>FetchData の引数 (EOF = True でデータの終わり)</summary>
        Public Class FetchEventArgs
            Inherits EventArgs
            Public Property EOF As Boolean = True
        End Class

        Public Delegate Sub FetchEventHandler(ByVal sender As Object, ByVal eArgs As FetchEventArgs)

        Public Event ReportStart As EventHandler
        Public Event ReportEnd As EventHandler
        Public Event DataInitialize As EventHandler
        Public Event FetchData As FetchEventHandler

        Private _document As Global.DataDynamics.ActiveReports.Document.Document
        Private ReadOnly _sections As New SectionCollection
        Private ReadOnly _fields As New FieldCollection
        Private ReadOnly _styleSheet As New StyleSheet
        Private ReadOnly _pageSettings As New PageSettings

        Public Property MasterReport As Boolean = True
        Public Property PrintWidth As Single = 6.5F
        Public Property ScriptLanguage As String = "VB.NET"

        ' 実行中の状態
        Private _page As Global.DataDynamics.ActiveReports.Document.Page
        Private _runPages As List(Of Global.DataDynamics.ActiveReports.Document.Page)
        Private _curY As Single
        Private _bodyTop As Single
        Private _bodyBottom As Single
        Private _column As Integer
        Private _pageNumber As Integer
        Private _newPagePending As Boolean
        Private _pageHeader As PageHeader
        Private _pageFooter As PageFooter
        Private _detail As Detail
        Private _groupHeaders As List(Of GroupHeader)
        Private _groupFooters As List(Of GroupFooter)
        Private _groupValues As List(Of Object)
        Private _openCross As List(Of OpenCross)
        Private _running As Boolean

        ''' <summary>ヘッダーで始まりフッターで終わる線・四角</summary>
        Private Class OpenCross
            Public Control As CrossSectionControl
            Public StartSection As Section
            Public Top As Single
            Public X As Single
        End Class

        Public ReadOnly Property Document As Global.DataDynamics.ActiveReports.Document.Document
            Get
                If _document Is Nothing Then _document = New Global.DataDynamics.ActiveReports.Document.Document("ARNet Document")
                Return _document
            End Get
        End Property

        Public ReadOnly Property Sections As SectionCollection
            Get
                Return _sections
            End Get
        End Property

        Public ReadOnly Property Fields As FieldCollection
            Get
                Return _fields
            End Get
        End Property

        Public ReadOnly Property StyleSheet As StyleSheet
            Get
                Return _styleSheet
            End Get
        End Property

        Public ReadOnly Property PageSettings As PageSettings
            Get
                Return _pageSettings
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>レポートを実行して Document.Pages を作る</summary>
        Public Sub Run()
            If _running Then Exit Sub
            _running = True
            Try
                RunCore()
            Finally
                _running = False
            End Try
        End Sub

        Private Sub RunCore()
            Dim doc As Global.DataDynamics.ActiveReports.Document.Document = Document
            doc.Pages.Clear()
            doc.Printer.TakePageSettings(_pageSettings)
            _runPages = New List(Of Global.DataDynamics.ActiveReports.Document.Page)
            _page = Nothing
            _pageNumber = 0
            _newPagePending = False
            _openCross = New List(Of OpenCross)
            CollectSections()
            ResetSummaries(SummaryType.GrandTotal)
            ResetSummaries(SummaryType.PageTotal)
            ResetSummaries(SummaryType.SubTotal)

            RaiseEvent ReportStart(Me, EventArgs.Empty)
            RaiseEvent DataInitialize(Me, EventArgs.Empty)

            Dim first As Boolean = True
            Do
                Dim e As New FetchEventArgs
                RaiseEvent FetchData(Me, e)
                If e.EOF Then
                    If first AndAlso FetchDataEvent Is Nothing Then
                        ' データもFetchDataも無いレポートは明細を一度だけ印刷する
                        PrintRecord(True)
                        first = False
                    End If
                    Exit Do
                End If
                PrintRecord(first)
                first = False
            Loop

            If first Then
                EnsurePage()
                OpenGroups(0)
            End If
            CloseGroups(0)
            If _page IsNot Nothing Then EndPage()

            ' 総ページ数の欄は、各ページに置いた文字を総ページ数にする
            Dim total As Integer = _runPages.Count
            For Each t As TextBox In _sections.SelectMany(Function(s) s.Controls.OfType(Of TextBox)()).Where(Function(b) b.SummaryType = SummaryType.PageCount AndAlso b.SummaryRunning = SummaryRunning.None)
                t.Value = total
                For Each p As Global.DataDynamics.ActiveReports.Document.Page In _runPages
                    p.ReplaceText(t.Name, t.Text)
                Next
            Next
            RaiseEvent ReportEnd(Me, EventArgs.Empty)
        End Sub

        Private Sub CollectSections()
            _pageHeader = Nothing : _pageFooter = Nothing : _detail = Nothing
            _groupHeaders = New List(Of GroupHeader)
            _groupFooters = New List(Of GroupFooter)
            _groupValues = New List(Of Object)
            Dim footers As New List(Of GroupFooter)
            For Each s As Section In _sections
                If TypeOf s Is PageHeader Then
                    _pageHeader = DirectCast(s, PageHeader)
                ElseIf TypeOf s Is PageFooter Then
                    _pageFooter = DirectCast(s, PageFooter)
                ElseIf TypeOf s Is Detail Then
                    _detail = DirectCast(s, Detail)
                ElseIf TypeOf s Is GroupHeader Then
                    _groupHeaders.Add(DirectCast(s, GroupHeader))
                    _groupValues.Add(Nothing)
                ElseIf TypeOf s Is GroupFooter Then
                    footers.Add(DirectCast(s, GroupFooter))
                End If
            Next
            ' スタイルシートの "Normal" を各コントロールの書式の下地にする
            Dim normal As Global.DDCssLib.StyleSheetRule = _styleSheet("Normal")
            For Each s As Section In _sections
                For Each c As ARControl In s.Controls
                    Dim t As TextControlBase = TryCast(c, TextControlBase)
                    If t IsNot Nothing Then t.BaseStyle = If(normal IsNot Nothing, normal.Style, "")
                Next
            Next
            ' フッターは内側から並ぶので、見出しと同じ順 (外側から) にそろえる
            footers.Reverse()
            For i As Integer = 0 To _groupHeaders.Count - 1
                _groupFooters.Add(If(i < footers.Count, footers(i), Nothing))
            Next
        End Sub

        Private Function FieldValue(ByVal name As String) As Object
            If String.IsNullOrEmpty(name) OrElse Not _fields.Contains(name) Then Return Nothing
            Return _fields(name).Value
        End Function

        ''' <summary>一件分: グループの切れ目、明細、集計</summary>
        Private Sub PrintRecord(ByVal first As Boolean)
            If first Then
                EnsurePage()
                For i As Integer = 0 To _groupHeaders.Count - 1
                    _groupValues(i) = FieldValue(_groupHeaders(i).DataField)
                Next
                OpenGroups(0)
            Else
                For i As Integer = 0 To _groupHeaders.Count - 1
                    Dim v As Object = FieldValue(_groupHeaders(i).DataField)
                    If _groupHeaders(i).DataField <> "" AndAlso Not Object.Equals(v, _groupValues(i)) Then
                        CloseGroups(i)
                        For j As Integer = i To _groupHeaders.Count - 1
                            _groupValues(j) = FieldValue(_groupHeaders(j).DataField)
                        Next
                        OpenGroups(i)
                        Exit For
                    End If
                Next
            End If
            If _detail IsNot Nothing Then
                If PrintSection(_detail, True) Then AddToSummaries()
            End If
        End Sub

        Private Sub OpenGroups(ByVal fromLevel As Integer)
            For i As Integer = fromLevel To _groupHeaders.Count - 1
                ResetSubTotals(i)
                PrintSection(_groupHeaders(i), False)
            Next
        End Sub

        Private Sub CloseGroups(ByVal toLevel As Integer)
            For i As Integer = _groupHeaders.Count - 1 To toLevel Step -1
                Dim f As GroupFooter = _groupFooters(i)
                If f IsNot Nothing Then PrintSection(f, False)
                CloseCross(_groupHeaders(i), f)
            Next
        End Sub

        Private Sub ResetSubTotals(ByVal level As Integer)
            Dim footer As GroupFooter = If(level < _groupFooters.Count, _groupFooters(level), Nothing)
            For Each sec As Section In New Section() {_groupHeaders(level), footer}
                If sec Is Nothing Then Continue For
                For Each c As ARControl In sec.Controls
                    Dim t As TextBox = TryCast(c, TextBox)
                    If t IsNot Nothing AndAlso (t.SummaryType = SummaryType.SubTotal OrElse t.SummaryRunning = SummaryRunning.Group) Then
                        t.SummaryTotal = 0 : t.SummaryCount = 0
                    End If
                Next
            Next
        End Sub

        Private Iterator Function SummaryBoxes() As IEnumerable(Of TextBox)
            For Each s As Section In _sections
                For Each c As ARControl In s.Controls
                    Dim t As TextBox = TryCast(c, TextBox)
                    If t IsNot Nothing AndAlso t.SummaryType <> SummaryType.None AndAlso t.SummaryType <> SummaryType.PageCount Then Yield t
                Next
            Next
        End Function

        Private Sub ResetSummaries(ByVal kind As SummaryType)
            For Each t As TextBox In SummaryBoxes()
                If t.SummaryType = kind Then t.SummaryTotal = 0 : t.SummaryCount = 0
            Next
        End Sub

        ''' <summary>明細を置いたあと、集計欄へ値を足す</summary>
        Private Sub AddToSummaries()
            For Each t As TextBox In SummaryBoxes()
                If t.Parent Is _detail Then Continue For
                Dim v As Object = Nothing
                If _fields.Contains(t.DataField) Then
                    v = _fields(t.DataField).Value
                ElseIf _detail IsNot Nothing Then
                    For Each c As ARControl In _detail.Controls
                        If c.DataField <> "" AndAlso String.Equals(c.DataField, t.DataField, StringComparison.OrdinalIgnoreCase) AndAlso TypeOf c Is TextBox Then
                            v = DirectCast(c, TextBox).Value
                            Exit For
                        End If
                    Next
                End If
                t.SummaryCount += 1
                If v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso IsNumeric(v) Then t.SummaryTotal += CDbl(v)
            Next
        End Sub

        ''' <summary>セクションのコントロールへ、Field の値、集計、ページ番号を入れる</summary>
        Private Sub BindSection(ByVal sec As Section)
            For Each c As ARControl In sec.Controls
                Dim t As TextBox = TryCast(c, TextBox)
                If t IsNot Nothing AndAlso t.SummaryType = SummaryType.PageCount Then
                    ' 総ページ数の欄 (SummaryRunning.None) も、実行中に読めばここまでのページ数
                    t.Value = _pageNumber
                ElseIf t IsNot Nothing AndAlso t.SummaryType <> SummaryType.None AndAlso sec IsNot _detail Then
                    If t.SummaryFunc = SummaryFunc.Count Then
                        t.Value = t.SummaryCount
                    Else
                        t.Value = t.SummaryTotal
                    End If
                ElseIf c.DataField <> "" AndAlso _fields.Contains(c.DataField) Then
                    c.SetBoundValue(_fields(c.DataField).Value)
                End If
            Next
        End Sub

        ''' <summary>一つのセクションを書式設定してページへ置く。置いたら True</summary>
        Private Function PrintSection(ByVal sec As Section, ByVal isDetail As Boolean) As Boolean
            EnsurePage()
            If sec.NewPage = NewPage.Before OrElse sec.NewPage = NewPage.BeforeAfter Then
                If _page.HasBody Then NextPage()
            End If
            BindSection(sec)
            sec.RaiseFormat()
            If Not sec.Visible Then Return False
            ' The section's height is used exactly as it stands after Format, so in this stub a
            ' section never grows to fit its contents, unlike ActiveReports, where a section whose
            ' CanGrow is set can grow taller when printed.
            Dim h As Single = sec.Height
            Dim colOffset As Single = 0
            Dim cols As Integer = If(isDetail AndAlso _detail.ColumnCount > 1, _detail.ColumnCount, 1)
            If _curY + h > _bodyBottom + 0.0001F AndAlso _page.HasBody Then
                If cols > 1 AndAlso _column < cols - 1 Then
                    _column += 1
                    _curY = _bodyTop
                Else
                    NextPage()
                End If
            End If
            If cols > 1 Then
                Dim colWidth As Single = (PrintWidth - _detail.ColumnSpacing * (cols - 1)) / cols
                colOffset = _column * (colWidth + _detail.ColumnSpacing)
            ElseIf Not isDetail Then
                _column = 0
            End If
            sec.RaiseBeforePrint()
            PlaceSection(sec, _pageSettings.Margins.Left + colOffset, _curY)
            _curY += h
            _page.HasBody = True
            If sec.NewPage = NewPage.After OrElse sec.NewPage = NewPage.BeforeAfter Then _newPagePending = True
            Return True
        End Function

        Private Sub PlaceSection(ByVal sec As Section, ByVal x As Single, ByVal y As Single)
            If sec.BackColor.A > 0 Then _page.AddBox(x, y, PrintWidth, sec.Height, Color.Empty, sec.BackColor, 0, sec.Name)
            For Each c As ARControl In sec.Controls
                If c Is Nothing OrElse Not c.Visible Then Continue For
                Dim cross As CrossSectionControl = TryCast(c, CrossSectionControl)
                If cross IsNot Nothing Then
                    _openCross.Add(New OpenCross With {.Control = cross, .StartSection = sec, .Top = y + cross.Top, .X = x})
                Else
                    c.Place(_page, x, y)
                End If
            Next
        End Sub

        ''' <summary>始まりのセクションに対応する終わりのセクションで、線・四角を閉じる</summary>
        Private Sub CloseCross(ByVal startSec As Section, ByVal endSec As Section)
            If _openCross Is Nothing OrElse _page Is Nothing Then Exit Sub
            Dim endTop As Single = _curY - If(endSec IsNot Nothing AndAlso endSec.Visible, endSec.Height, 0)
            For Each oc As OpenCross In _openCross.ToArray()
                If oc.StartSection Is startSec Then
                    Dim yb As Single = If(endSec IsNot Nothing AndAlso endSec.Visible, endTop + oc.Control.Bottom, _curY)
                    oc.Control.PlaceSpan(_page, oc.X, oc.Top, Math.Max(oc.Top, yb))
                    _openCross.Remove(oc)
                End If
            Next
        End Sub

        Private Sub EnsurePage()
            If _page Is Nothing Then
                StartPage()
            ElseIf _newPagePending Then
                _newPagePending = False
                NextPage()
            End If
        End Sub

        Private Sub NextPage()
            _newPagePending = False
            EndPage()
            StartPage()
        End Sub

        Private Sub StartPage()
            Dim pr As Global.DataDynamics.ActiveReports.Document.Printer = Document.Printer
            ' 横置きではページの幅と高さが用紙の高さと幅になる
            _page = New Global.DataDynamics.ActiveReports.Document.Page(If(pr.Landscape, pr.PaperHeight, pr.PaperWidth), If(pr.Landscape, pr.PaperWidth, pr.PaperHeight))
            _runPages.Add(_page)
            Document.Pages.Add(_page)
            _pageNumber += 1
            _column = 0
            ResetSummaries(SummaryType.PageTotal)
            _curY = _pageSettings.Margins.Top
            ' 前のページから続くグループの線・四角は本文の先頭から続ける
            Dim carried As List(Of OpenCross) = _openCross.Where(Function(o) Not TypeOf o.StartSection Is PageHeader).ToList()
            _openCross.RemoveAll(Function(o) TypeOf o.StartSection Is PageHeader)
            If _pageHeader IsNot Nothing Then
                BindSection(_pageHeader)
                _pageHeader.RaiseFormat()
                If _pageHeader.Visible Then
                    _pageHeader.RaiseBeforePrint()
                    PlaceSection(_pageHeader, _pageSettings.Margins.Left, _curY)
                    _curY += _pageHeader.Height
                End If
            End If
            For Each oc As OpenCross In carried
                oc.Top = _curY
            Next
            _bodyTop = _curY
            _bodyBottom = _page.Height - _pageSettings.Margins.Bottom - If(_pageFooter IsNot Nothing AndAlso _pageFooter.Visible, _pageFooter.Height, 0)
        End Sub

        Private Sub EndPage()
            If _page Is Nothing Then Exit Sub
            ' グループの線・四角はページの本文の下で一度切る
            For Each oc As OpenCross In _openCross
                If Not TypeOf oc.StartSection Is PageHeader Then
                    oc.Control.PlaceSpan(_page, oc.X, oc.Top, Math.Max(oc.Top, _curY))
                End If
            Next
            If _pageFooter IsNot Nothing Then
                BindSection(_pageFooter)
                _pageFooter.RaiseFormat()
                If _pageFooter.Visible Then
                    Dim y As Single = _page.Height - _pageSettings.Margins.Bottom - _pageFooter.Height
                    If y < _curY Then y = _curY
                    _pageFooter.RaiseBeforePrint()
                    PlaceSection(_pageFooter, _pageSettings.Margins.Left, y)
                    _curY = y + _pageFooter.Height
                End If
            End If
            If _pageHeader IsNot Nothing Then CloseCross(_pageHeader, If(_pageFooter IsNot Nothing AndAlso _pageFooter.Visible, _pageFooter, Nothing))
        End Sub

    End Class

End Namespace
