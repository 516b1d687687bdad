' ActiveReports の代わり (stand-in): the document of laid-out pages (texts, lines, boxes), its printer and page drawing.
Imports System.Drawing.Drawing2D

Namespace DataDynamics.ActiveReports.Document

    Public Enum PageOrientation
        [Default] = 0
        Portrait = 1
        Landscape = 2
    End Enum

    ''' <summary>ページに置かれたものの種類</summary>
    Friend Enum PageItemKind
        Text
        Line
        Box
        Ellipse
        Image
    End Enum

    ''' <summary>ページに置かれた一つのもの (位置と大きさはインチ、ページの左上から)</summary>
    Friend Class PageItem
        Public Kind As PageItemKind
        Public Name As String = ""
        Public X As Single
        Public Y As Single
        Public Width As Single
        Public Height As Single
        Public X2 As Single
        Public Y2 As Single
        Public Text As String = ""
        Public Style As TextStyle
        Public LineColor As Color = Color.Black
        Public FillColor As Color = Color.Empty
        ''' <summary>線の太さ (1/96 インチ)</summary>
        Public LineWeight As Single = 1
        Public Dash As DashStyle = DashStyle.Solid
        Public DoubleLine As Boolean
        Public Image As Image
        Public SizeMode As SizeModes = SizeModes.Clip

        Public Function Clone() As PageItem
            Return DirectCast(MemberwiseClone(), PageItem)
        End Function
    End Class

    ''' <summary>一枚のページ</summary>
    Public Class Page
        Private ReadOnly _items As New List(Of PageItem)

        Public Sub New(ByVal width As Single, ByVal height As Single)
            Me.Width = width
            Me.Height = height
        End Sub

        ''' <summary>用紙の幅と高さ (インチ)</summary>
        Public Property Width As Single
        Public Property Height As Single
        Public Property BackColor As Color = Color.Transparent

        ''' <summary>本文のセクションが置かれたか (改ページの判断に使う)</summary>
        Friend Property HasBody As Boolean

        Friend ReadOnly Property Items As List(Of PageItem)
            Get
                Return _items
            End Get
        End Property

        ''' <summary>ページ上の文字をすべて (置いた順に)</summary>
        Public ReadOnly Property Texts As IEnumerable(Of String)
            Get
                Return _items.Where(Function(i) i.Kind = PageItemKind.Text AndAlso i.Text <> "").Select(Function(i) i.Text)
            End Get
        End Property

        ''' <summary>楕円を描く (インチ)</summary>
        Public Sub DrawEllipse(ByVal x As Single, ByVal y As Single, ByVal width As Single, ByVal height As Single)
            AddEllipse(x, y, width, height, Color.Black, If(BackColor.A > 0, BackColor, Color.Empty), 1, "")
        End Sub

        Friend Sub AddText(ByVal x As Single, ByVal y As Single, ByVal w As Single, ByVal h As Single, ByVal text As String, ByVal st As TextStyle, ByVal name As String)
            If String.IsNullOrEmpty(text) Then Exit Sub
            _items.Add(New PageItem With {.Kind = PageItemKind.Text, .X = x, .Y = y, .Width = w, .Height = h, .Text = text, .Style = st, .Name = name, .LineColor = st.ForeColor})
        End Sub

        Friend Sub AddLine(ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single, ByVal style As BorderLineStyle, ByVal color As Color, ByVal name As String)
            Dim it As New PageItem With {.Kind = PageItemKind.Line, .X = x1, .Y = y1, .X2 = x2, .Y2 = y2, .LineColor = color, .Name = name}
            Select Case style
                Case BorderLineStyle.Dash : it.Dash = DashStyle.Dash
                Case BorderLineStyle.ShortDash : it.Dash = DashStyle.Dash
                Case BorderLineStyle.Dot, BorderLineStyle.Dotted : it.Dash = DashStyle.Dot
                Case BorderLineStyle.Double, BorderLineStyle.DoubleLine : it.DoubleLine = True
                Case BorderLineStyle.ThickSolid : it.LineWeight = 2
                Case BorderLineStyle.ExtraThickSolid : it.LineWeight = 3
            End Select
            _items.Add(it)
        End Sub

        Friend Sub AddLineItem(ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single, ByVal weight As Single, ByVal style As LineStyle, ByVal color As Color, ByVal name As String)
            Dim it As New PageItem With {.Kind = PageItemKind.Line, .X = x1, .Y = y1, .X2 = x2, .Y2 = y2, .LineColor = color, .LineWeight = weight, .Name = name}
            Select Case style
                Case LineStyle.Dash : it.Dash = DashStyle.Dash
                Case LineStyle.Dot : it.Dash = DashStyle.Dot
            End Select
            _items.Add(it)
        End Sub

        Friend Sub AddBox(ByVal x As Single, ByVal y As Single, ByVal w As Single, ByVal h As Single, ByVal line As Color, ByVal fill As Color, ByVal weight As Single, ByVal name As String)
            _items.Add(New PageItem With {.Kind = PageItemKind.Box, .X = x, .Y = y, .Width = w, .Height = h, .LineColor = line, .FillColor = fill, .LineWeight = weight, .Name = name})
        End Sub

        Friend Sub AddEllipse(ByVal x As Single, ByVal y As Single, ByVal w As Single, ByVal h As Single, ByVal line As Color, ByVal fill As Color, ByVal weight As Single, ByVal name As String)
            _items.Add(New PageItem With {.Kind = PageItemKind.Ellipse, .X = x, .Y = y, .Width = w, .Height = h, .LineColor = line, .FillColor = fill, .LineWeight = weight, .Name = name})
        End Sub

        Friend Sub AddImage(ByVal x As Single, ByVal y As Single, ByVal w As Single, ByVal h As Single, ByVal img As Image, ByVal mode As SizeModes, ByVal name As String)
            _items.Add(New PageItem With {.Kind = PageItemKind.Image, .X = x, .Y = y, .Width = w, .Height = h, .Image = img, .SizeMode = mode, .Name = name})
        End Sub

        ''' <summary>別のページ (サブレポート) のものをずらして写す</summary>
        Friend Sub AddPageItems(ByVal src As Page, ByVal dx As Single, ByVal dy As Single)
            For Each it As PageItem In src.Items
                Dim c As PageItem = it.Clone()
                c.X += dx : c.Y += dy : c.X2 += dx : c.Y2 += dy
                _items.Add(c)
            Next
        End Sub

        ''' <summary>その名前のコントロールが置いた文字を入れ替える (総ページ数をあとから入れる)</summary>
        Friend Sub ReplaceText(ByVal name As String, ByVal value As String)
            For Each it As PageItem In _items
                If it.Kind = PageItemKind.Text AndAlso it.Name = name Then it.Text = value
            Next
        End Sub

        ''' <summary>このページを描く (dpi: 1 インチあたりの画素数)</summary>
        Friend Sub Render(ByVal g As Graphics, ByVal dpi As Single)
            g.PageUnit = GraphicsUnit.Pixel
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
            g.FillRectangle(Brushes.White, 0, 0, Width * dpi, Height * dpi)
            For Each it As PageItem In _items
                Select Case it.Kind
                    Case PageItemKind.Box, PageItemKind.Ellipse
                        Dim r As New RectangleF(it.X * dpi, it.Y * dpi, it.Width * dpi, it.Height * dpi)
                        If it.FillColor.A > 0 Then
                            Using b As New SolidBrush(it.FillColor)
                                If it.Kind = PageItemKind.Box Then g.FillRectangle(b, r) Else g.FillEllipse(b, r)
                            End Using
                        End If
                        If it.LineColor.A > 0 AndAlso it.LineWeight > 0 Then
                            Using p As New Pen(it.LineColor, Math.Max(1.0F, it.LineWeight * dpi / 96.0F))
                                If it.Kind = PageItemKind.Box Then g.DrawRectangle(p, r.X, r.Y, r.Width, r.Height) Else g.DrawEllipse(p, r)
                            End Using
                        End If
                    Case PageItemKind.Line
                        Using p As New Pen(it.LineColor, Math.Max(1.0F, it.LineWeight * dpi / 96.0F))
                            p.DashStyle = it.Dash
                            If it.DoubleLine Then
                                Dim gap As Single = Math.Max(1.5F, dpi / 48.0F)
                                Dim horizontal As Boolean = Math.Abs(it.Y2 - it.Y) < Math.Abs(it.X2 - it.X)
                                Dim ox As Single = If(horizontal, 0, gap / 2)
                                Dim oy As Single = If(horizontal, gap / 2, 0)
                                g.DrawLine(p, it.X * dpi - ox, it.Y * dpi - oy, it.X2 * dpi - ox, it.Y2 * dpi - oy)
                                g.DrawLine(p, it.X * dpi + ox, it.Y * dpi + oy, it.X2 * dpi + ox, it.Y2 * dpi + oy)
                            Else
                                g.DrawLine(p, it.X * dpi, it.Y * dpi, it.X2 * dpi, it.Y2 * dpi)
                            End If
                        End Using
                    Case PageItemKind.Text
                        DrawText(g, it, dpi)
                    Case PageItemKind.Image
                        Dim r As New RectangleF(it.X * dpi, it.Y * dpi, it.Width * dpi, it.Height * dpi)
                        If it.SizeMode = SizeModes.Zoom AndAlso it.Image.Width > 0 AndAlso it.Image.Height > 0 Then
                            Dim k As Single = Math.Min(r.Width / it.Image.Width, r.Height / it.Image.Height)
                            Dim w As Single = it.Image.Width * k, h As Single = it.Image.Height * k
                            g.DrawImage(it.Image, r.X + (r.Width - w) / 2, r.Y + (r.Height - h) / 2, w, h)
                        ElseIf it.SizeMode = SizeModes.Stretch Then
                            g.DrawImage(it.Image, r)
                        Else
                            Dim st As GraphicsState = g.Save()
                            g.SetClip(r)
                            g.DrawImage(it.Image, r.X, r.Y, it.Image.Width * dpi / Math.Max(1.0F, it.Image.HorizontalResolution), it.Image.Height * dpi / Math.Max(1.0F, it.Image.VerticalResolution))
                            g.Restore(st)
                        End If
                End Select
            Next
        End Sub

        Private Shared Sub DrawText(ByVal g As Graphics, ByVal it As PageItem, ByVal dpi As Single)
            Dim st As TextStyle = it.Style
            Dim r As New RectangleF((it.X + st.PadLeft) * dpi, (it.Y + st.PadTop) * dpi,
                                    Math.Max(1.0F, (it.Width - st.PadLeft - st.PadRight) * dpi), Math.Max(1.0F, (it.Height - st.PadTop - st.PadBottom) * dpi))
            Using f As Font = st.CreateFont(1), f2 As New Font(f.FontFamily, Math.Max(1.0F, st.FontSize * dpi / 72.0F), f.Style, GraphicsUnit.Pixel),
                  b As New SolidBrush(it.LineColor), sf As New StringFormat
                Select Case st.HAlign
                    Case TextAlignment.Center : sf.Alignment = StringAlignment.Center
                    Case TextAlignment.Right : sf.Alignment = StringAlignment.Far
                    Case Else : sf.Alignment = StringAlignment.Near
                End Select
                Select Case st.VAlign
                    Case VerticalTextAlignment.Middle : sf.LineAlignment = StringAlignment.Center
                    Case VerticalTextAlignment.Bottom : sf.LineAlignment = StringAlignment.Far
                    Case Else : sf.LineAlignment = StringAlignment.Near
                End Select
                sf.FormatFlags = StringFormatFlags.NoClip
                If Not st.Wrap Then sf.FormatFlags = sf.FormatFlags Or StringFormatFlags.NoWrap
                sf.Trimming = StringTrimming.None
                g.DrawString(it.Text, f2, b, r, sf)
            End Using
        End Sub

        ''' <summary>このページの画像 (dpi 指定)</summary>
        Friend Function ToBitmap(ByVal dpi As Single) As Bitmap
            Dim bmp As New Bitmap(Math.Max(1, CInt(Math.Ceiling(Width * dpi))), Math.Max(1, CInt(Math.Ceiling(Height * dpi))))
            bmp.SetResolution(dpi, dpi)
            Using g As Graphics = Graphics.FromImage(bmp)
                Render(g, dpi)
            End Using
            Return bmp
        End Function
    End Class

    ''' <summary>ページの一覧</summary>
    Public Class PagesCollection
        Inherits ObjectModel.Collection(Of Page)

        Public Sub AddRange(ByVal pages As IEnumerable(Of Page))
            For Each p As Page In pages.ToList()
                Add(p)
            Next
        End Sub
    End Class

    ''' <summary>印刷範囲など</summary>
    Public Class PrinterSettings
        Public Property FromPage As Integer
        Public Property ToPage As Integer
    End Class

    ''' <summary>印刷先 (ここにはプリンターが無いので、用紙の大きさを持つだけ)</summary>
    Public Class Printer
        Private _paperKind As Printing.PaperKind = Printing.PaperKind.A4
        Private _landscape As Boolean
        Private _customWidth As Single = 8.27F
        Private _customHeight As Single = 11.69F

        Public ReadOnly Property PrinterSettings As New PrinterSettings

        Public Property PaperKind As Printing.PaperKind
            Get
                Return _paperKind
            End Get
            Set(ByVal value As Printing.PaperKind)
                _paperKind = value
            End Set
        End Property

        Public Property Landscape As Boolean
            Get
                Return _landscape
            End Get
            Set(ByVal value As Boolean)
                _landscape = value
            End Set
        End Property

        ''' <summary>用紙の縦置きの幅と高さ (インチ)</summary>
        Private Function PortraitSize() As SizeF
            Select Case _paperKind
                Case Printing.PaperKind.A3 : Return New SizeF(11.69F, 16.54F)
                Case Printing.PaperKind.A4, Printing.PaperKind.A4Small : Return New SizeF(8.27F, 11.69F)
                Case Printing.PaperKind.A5 : Return New SizeF(5.83F, 8.27F)
                Case Printing.PaperKind.B4 : Return New SizeF(9.84F, 13.9F)
                Case Printing.PaperKind.B5 : Return New SizeF(6.93F, 9.84F)
                Case Printing.PaperKind.Letter : Return New SizeF(8.5F, 11.0F)
                Case Printing.PaperKind.Legal : Return New SizeF(8.5F, 14.0F)
                Case Printing.PaperKind.Custom : Return New SizeF(_customWidth, _customHeight)
                Case Else : Return New SizeF(8.27F, 11.69F)
            End Select
        End Function

        ''' <summary>用紙の幅 (インチ、用紙の縦置きのまま。横置きでもページの高さになるだけで入れ替わらない)</summary>
        Public Property PaperWidth As Single
            Get
                Return PortraitSize().Width
            End Get
            Set(ByVal value As Single)
                _paperKind = Printing.PaperKind.Custom
                _customWidth = value
            End Set
        End Property

        ''' <summary>用紙の高さ (インチ、用紙の縦置きのまま)</summary>
        Public Property PaperHeight As Single
            Get
                Return PortraitSize().Height
            End Get
            Set(ByVal value As Single)
                _paperKind = Printing.PaperKind.Custom
                _customHeight = value
            End Set
        End Property

        ''' <summary>レポートの用紙設定 (向き、用紙の種類) を受け取る</summary>
        Friend Sub TakePageSettings(ByVal ps As PageSettings)
            If ps.Orientation = PageOrientation.Landscape Then _landscape = True
            If ps.Orientation = PageOrientation.Portrait Then _landscape = False
            If ps.PaperKindSet Then
                _paperKind = ps.PaperKind
                If _paperKind = Printing.PaperKind.Custom Then
                    _customWidth = ps.PaperWidth : _customHeight = ps.PaperHeight
                End If
            End If
        End Sub
    End Class

    ''' <summary>レポートの文書 (ページの集まり)</summary>
    Public Class Document
        Private ReadOnly _pages As New PagesCollection
        Private ReadOnly _printer As New Printer

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public Property Name As String = "ARNet Document"

        Public ReadOnly Property Pages As PagesCollection
            Get
                Return _pages
            End Get
        End Property

        Public ReadOnly Property Printer As Printer
            Get
                Return _printer
            End Get
        End Property

        ''' <summary>
        ''' 印刷。ここにはプリンターが無いので、ページを PNG ファイルにして TempPath のフォルダーへ書く。
        ''' </summary>
        Public Function Print(ByVal showPrintDialog As Boolean, ByVal showStatusDialog As Boolean, ByVal usePrintingThread As Boolean) As Boolean
            ' Unlike the ActiveReports document, which sends its pages to a printer, this stub
            ' ignores all three arguments, shows no dialog and always returns True; it renders
            ' pages FromPage to ToPage at a fixed 150 dpi, where 0 means the first or last page
            ' and ToPage is capped at the page count, so with 5 pages and ToPage 9 it writes pages
            ' 1 to 5 as files ending _001.png to _005.png.
            Dim folder As String = ""
            Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SoftWare\ELVEMEX\YShien2\COMMON")
                If key IsNot Nothing Then folder = CStr(key.GetValue("TempPath", ""))
            End Using
            If String.IsNullOrEmpty(folder) Then folder = IO.Path.GetTempPath()
            folder = folder.Replace("\"c, IO.Path.DirectorySeparatorChar)
            IO.Directory.CreateDirectory(folder)
            Dim fromPage As Integer = If(_printer.PrinterSettings.FromPage > 0, _printer.PrinterSettings.FromPage, 1)
            Dim toPage As Integer = If(_printer.PrinterSettings.ToPage > 0, Math.Min(_printer.PrinterSettings.ToPage, _pages.Count), _pages.Count)
            Dim baseName As String = SafeName(Name) & "_" & DateTime.Now.ToString("yyyyMMddHHmmss")
            For i As Integer = fromPage To toPage
                Using bmp As Bitmap = _pages(i - 1).ToBitmap(150)
                    bmp.Save(IO.Path.Combine(folder, baseName & "_" & i.ToString("000") & ".png"), Imaging.ImageFormat.Png)
                End Using
            Next
            Return True
        End Function

        Private Shared Function SafeName(ByVal s As String) As String
            If String.IsNullOrEmpty(s) Then Return "Document"
            For Each c As Char In IO.Path.GetInvalidFileNameChars()
                s = s.Replace(c, "_"c)
            Next
            Return s.Replace("\"c, "_"c).Replace("/"c, "_"c)
        End Function
    End Class

End Namespace
