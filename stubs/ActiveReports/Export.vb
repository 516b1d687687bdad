' ActiveReports の代わり (stand-in): PDF export (through PDFsharp) and Excel export (through NPOI) of the document's pages.
Imports System.Text
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf

Namespace DataDynamics.ActiveReports.Export.Pdf

    ''' <summary>
    ''' ページを PDF に書く。線・四角・楕円・画像は PDFsharp で描き、文字は日本語の標準フォント
    ''' (HeiseiMin-W3 / HeiseiKakuGo-W5、UniJIS-UCS2-H、埋め込みなし) で書くので、文字として読み出せる。
    ''' </summary>
    Public Class PdfExport
        Inherits System.ComponentModel.Component

        Public Sub Export(ByVal document As Global.DataDynamics.ActiveReports.Document.Document, ByVal filePath As String)
            If document Is Nothing Then Throw New ArgumentNullException(NameOf(document))
            Dim pdf As New PdfDocument()
            pdf.Info.Title = document.Name
            pdf.Options.CompressContentStreams = False
            Dim fonts As New Dictionary(Of String, PdfDictionary)
            For Each pg As Global.DataDynamics.ActiveReports.Document.Page In document.Pages
                Dim pp As PdfPage = pdf.AddPage()
                pp.Width = XUnit.FromInch(pg.Width)
                pp.Height = XUnit.FromInch(pg.Height)
                Using g As XGraphics = XGraphics.FromPdfPage(pp)
                    DrawShapes(g, pg)
                End Using
                WriteTexts(pdf, pp, pg, fonts)
            Next
            If pdf.PageCount = 0 Then
                Dim blank As PdfPage = pdf.AddPage()
                blank.Width = XUnit.FromInch(8.27) : blank.Height = XUnit.FromInch(11.69)
            End If
            pdf.Save(filePath)
        End Sub

        Private Shared Function Pt(ByVal inch As Single) As Double
            Return inch * 72.0
        End Function

        Private Shared Function MakePen(ByVal it As Global.DataDynamics.ActiveReports.Document.PageItem) As XPen
            Dim p As New XPen(XColor.FromArgb(it.LineColor.ToArgb()), Math.Max(0.5, it.LineWeight * 0.75))
            Select Case it.Dash
                Case Drawing2D.DashStyle.Dash : p.DashStyle = XDashStyle.Dash
                Case Drawing2D.DashStyle.Dot : p.DashStyle = XDashStyle.Dot
                Case Drawing2D.DashStyle.DashDot : p.DashStyle = XDashStyle.DashDot
                Case Drawing2D.DashStyle.DashDotDot : p.DashStyle = XDashStyle.DashDotDot
            End Select
            Return p
        End Function

        Private Shared Sub DrawShapes(ByVal g As XGraphics, ByVal pg As Global.DataDynamics.ActiveReports.Document.Page)
            For Each it As Global.DataDynamics.ActiveReports.Document.PageItem In pg.Items
                Select Case it.Kind
                    Case Global.DataDynamics.ActiveReports.Document.PageItemKind.Line
                        Dim pen As XPen = MakePen(it)
                        If it.DoubleLine Then
                            Dim horizontal As Boolean = Math.Abs(it.Y2 - it.Y) < Math.Abs(it.X2 - it.X)
                            Dim ox As Double = If(horizontal, 0, 0.75), oy As Double = If(horizontal, 0.75, 0)
                            g.DrawLine(pen, Pt(it.X) - ox, Pt(it.Y) - oy, Pt(it.X2) - ox, Pt(it.Y2) - oy)
                            g.DrawLine(pen, Pt(it.X) + ox, Pt(it.Y) + oy, Pt(it.X2) + ox, Pt(it.Y2) + oy)
                        Else
                            g.DrawLine(pen, Pt(it.X), Pt(it.Y), Pt(it.X2), Pt(it.Y2))
                        End If
                    Case Global.DataDynamics.ActiveReports.Document.PageItemKind.Box, Global.DataDynamics.ActiveReports.Document.PageItemKind.Ellipse
                        Dim pen As XPen = If(it.LineColor.A > 0 AndAlso it.LineWeight > 0, MakePen(it), Nothing)
                        Dim brush As XBrush = If(it.FillColor.A > 0, New XSolidBrush(XColor.FromArgb(it.FillColor.ToArgb())), Nothing)
                        If pen Is Nothing AndAlso brush Is Nothing Then Continue For
                        If it.Kind = Global.DataDynamics.ActiveReports.Document.PageItemKind.Box Then
                            If brush IsNot Nothing Then g.DrawRectangle(brush, Pt(it.X), Pt(it.Y), Pt(it.Width), Pt(it.Height))
                            If pen IsNot Nothing Then g.DrawRectangle(pen, Pt(it.X), Pt(it.Y), Pt(it.Width), Pt(it.Height))
                        Else
                            If brush IsNot Nothing Then g.DrawEllipse(brush, Pt(it.X), Pt(it.Y), Pt(it.Width), Pt(it.Height))
                            If pen IsNot Nothing Then g.DrawEllipse(pen, Pt(it.X), Pt(it.Y), Pt(it.Width), Pt(it.Height))
                        End If
                    Case Global.DataDynamics.ActiveReports.Document.PageItemKind.Image
                        Using ms As New System.IO.MemoryStream
                            it.Image.Save(ms, Imaging.ImageFormat.Png)
                            ms.Position = 0
                            Using xi As XImage = XImage.FromStream(ms)
                                g.DrawImage(xi, Pt(it.X), Pt(it.Y), Pt(it.Width), Pt(it.Height))
                            End Using
                        End Using
                End Select
            Next
        End Sub

        ''' <summary>日本語の標準フォント (埋め込みなし) の辞書</summary>
        Private Shared Function FontFor(ByVal pdf As PdfDocument, ByVal baseFont As String, ByVal fonts As Dictionary(Of String, PdfDictionary)) As PdfDictionary
            Dim f As PdfDictionary = Nothing
            If fonts.TryGetValue(baseFont, f) Then Return f

            Dim info As New PdfDictionary(pdf)
            info.Elements.SetString("/Registry", "Adobe")
            info.Elements.SetString("/Ordering", "Japan1")
            info.Elements.SetInteger("/Supplement", 2)

            Dim desc As New PdfDictionary(pdf)
            desc.Elements.SetName("/Type", "/FontDescriptor")
            desc.Elements.SetName("/FontName", "/" & baseFont)
            ' 明朝は Serif (2) + Symbolic (4)、ゴシックは Symbolic (4)
            desc.Elements.SetInteger("/Flags", If(baseFont.StartsWith("HeiseiMin"), 6, 4))
            desc.Elements("/FontBBox") = New PdfArray(pdf, New PdfInteger(0), New PdfInteger(-141), New PdfInteger(1000), New PdfInteger(859))
            desc.Elements.SetInteger("/ItalicAngle", 0)
            desc.Elements.SetInteger("/Ascent", 859)
            desc.Elements.SetInteger("/Descent", -141)
            desc.Elements.SetInteger("/CapHeight", 709)
            desc.Elements.SetInteger("/StemV", 69)
            pdf.Internals.AddObject(desc)

            Dim cid As New PdfDictionary(pdf)
            cid.Elements.SetName("/Type", "/Font")
            cid.Elements.SetName("/Subtype", "/CIDFontType0")
            cid.Elements.SetName("/BaseFont", "/" & baseFont)
            cid.Elements("/CIDSystemInfo") = info
            cid.Elements.SetReference("/FontDescriptor", desc)
            cid.Elements.SetInteger("/DW", 1000)
            ' 半角の英数字とかなは半分の幅
            cid.Elements("/W") = New PdfArray(pdf, New PdfInteger(1), New PdfInteger(95), New PdfInteger(500), New PdfInteger(231), New PdfInteger(632), New PdfInteger(500))
            pdf.Internals.AddObject(cid)

            f = New PdfDictionary(pdf)
            f.Elements.SetName("/Type", "/Font")
            f.Elements.SetName("/Subtype", "/Type0")
            f.Elements.SetName("/BaseFont", "/" & baseFont)
            f.Elements.SetName("/Encoding", "/UniJIS-UCS2-H")
            f.Elements("/DescendantFonts") = New PdfArray(pdf, cid.Reference)
            pdf.Internals.AddObject(f)
            fonts.Add(baseFont, f)
            Return f
        End Function

        ''' <summary>半角なら 0.5、全角なら 1 (文字の幅、em 単位)</summary>
        Private Shared Function CharWidth(ByVal c As Char) As Double
            If AscW(c) < &H80 OrElse (AscW(c) >= &HFF61 AndAlso AscW(c) <= &HFF9F) Then Return 0.5
            Return 1.0
        End Function

        Private Shared Function TextWidth(ByVal s As String) As Double
            Dim w As Double = 0
            For Each c As Char In s
                w += CharWidth(c)
            Next
            Return w
        End Function

        ''' <summary>枠の幅に合わせて行に分ける (折り返しなしなら改行だけで分ける)</summary>
        Private Shared Function SplitLines(ByVal text As String, ByVal widthEm As Double, ByVal wrap As Boolean) As List(Of String)
            Dim lines As New List(Of String)
            For Each raw As String In text.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Split(CChar(vbLf))
                If Not wrap OrElse widthEm <= 0 Then
                    lines.Add(raw)
                    Continue For
                End If
                Dim cur As New StringBuilder
                Dim w As Double = 0
                For Each c As Char In raw
                    If w + CharWidth(c) > widthEm + 0.01 AndAlso cur.Length > 0 Then
                        lines.Add(cur.ToString())
                        cur.Clear() : w = 0
                    End If
                    cur.Append(c) : w += CharWidth(c)
                Next
                lines.Add(cur.ToString())
            Next
            Return lines
        End Function

        Private Shared Function Num(ByVal d As Double) As String
            Return d.ToString("0.###", Globalization.CultureInfo.InvariantCulture)
        End Function

        Private Shared Sub WriteTexts(ByVal pdf As PdfDocument, ByVal pp As PdfPage, ByVal pg As Global.DataDynamics.ActiveReports.Document.Page, ByVal fonts As Dictionary(Of String, PdfDictionary))
            Dim sb As New StringBuilder
            Dim used As New Dictionary(Of String, PdfDictionary)
            Dim pageH As Double = Pt(pg.Height)
            sb.Append("q" & vbLf)
            For Each it As Global.DataDynamics.ActiveReports.Document.PageItem In pg.Items
                If it.Kind <> Global.DataDynamics.ActiveReports.Document.PageItemKind.Text OrElse String.IsNullOrEmpty(it.Text) Then Continue For
                Dim st As TextStyle = it.Style
                ' Every font family falls to one of two unembedded faces by a name test (ゴシック,
                ' gothic or sans gives the Gothic face, anything else Mincho); ActiveReports
                ' renders with the control's own font instead.
                Dim gothic As Boolean = st.FontFamily.Contains("ゴシック") OrElse st.FontFamily.ToLowerInvariant().Contains("gothic") OrElse st.FontFamily.ToLowerInvariant().Contains("sans")
                Dim baseFont As String = If(gothic, "HeiseiKakuGo-W5", "HeiseiMin-W3")
                Dim resName As String = If(gothic, "/FJ2", "/FJ1")
                used(resName) = FontFor(pdf, baseFont, fonts)
                Dim size As Double = st.FontSize
                Dim x0 As Double = Pt(it.X + st.PadLeft), y0 As Double = Pt(it.Y + st.PadTop)
                Dim w As Double = Pt(it.Width - st.PadLeft - st.PadRight), h As Double = Pt(it.Height - st.PadTop - st.PadBottom)
                Dim lines As List(Of String) = SplitLines(it.Text, w / size, st.Wrap)
                Dim lineH As Double = size * 1.15
                Dim blockH As Double = lineH * lines.Count
                Dim top As Double
                Select Case st.VAlign
                    Case VerticalTextAlignment.Middle : top = y0 + (h - blockH) / 2
                    Case VerticalTextAlignment.Bottom : top = y0 + h - blockH
                    Case Else : top = y0
                End Select
                Dim c As Color = it.LineColor
                sb.Append("BT" & vbLf)
                sb.Append(Num(c.R / 255.0) & " " & Num(c.G / 255.0) & " " & Num(c.B / 255.0) & " rg" & vbLf)
                ' Bold is imitated by filling and stroking the glyph outlines (render mode 2) in
                ' the text colour with a line width of size/30, e.g. 0.3 pt at 9 pt, instead of
                ' switching to a bold face as ActiveReports does.
                If st.Bold Then
                    sb.Append(Num(c.R / 255.0) & " " & Num(c.G / 255.0) & " " & Num(c.B / 255.0) & " RG " & Num(size / 30.0) & " w 2 Tr" & vbLf)
                Else
                    sb.Append("0 Tr" & vbLf)
                End If
                sb.Append(resName & " " & Num(size) & " Tf" & vbLf)
                For i As Integer = 0 To lines.Count - 1
                    Dim s As String = lines(i)
                    If s = "" Then Continue For
                    Dim tw As Double = TextWidth(s) * size
                    Dim x As Double
                    Select Case st.HAlign
                        Case TextAlignment.Center : x = x0 + (w - tw) / 2
                        Case TextAlignment.Right : x = x0 + w - tw
                        Case Else : x = x0
                    End Select
                    Dim baseline As Double = top + lineH * i + size * 0.88
                    sb.Append("1 0 0 1 " & Num(x) & " " & Num(pageH - baseline) & " Tm" & vbLf)
                    sb.Append("<")
                    For Each ch As Char In s
                        sb.Append(AscW(ch).ToString("X4"))
                    Next
                    sb.Append("> Tj" & vbLf)
                Next
                sb.Append("ET" & vbLf)
            Next
            sb.Append("Q" & vbLf)
            If used.Count = 0 Then Exit Sub

            Dim fontRes As PdfDictionary = pp.Resources.Elements.GetDictionary("/Font")
            If fontRes Is Nothing Then
                fontRes = New PdfDictionary(pdf)
                pp.Resources.Elements("/Font") = fontRes
            End If
            For Each kv As KeyValuePair(Of String, PdfDictionary) In used
                fontRes.Elements.SetReference(kv.Key, kv.Value)
            Next
            Dim content As PdfSharp.Pdf.Advanced.PdfContent = pp.Contents.AppendContent()
            content.CreateStream(Encoding.ASCII.GetBytes(sb.ToString()))
        End Sub
    End Class

End Namespace

Namespace DataDynamics.ActiveReports.Export.Xls

    Public Enum TweakOptions
        None = 0
    End Enum

    ''' <summary>
    ''' ページを Excel (.xls) に書く (NPOI)。ページの文字を、その位置から作った行と列のセルに入れる。
    ''' ページは一枚のシートに上から順に並べる。
    ''' </summary>
    Public Class XlsExport
        Inherits System.ComponentModel.Component

        Public Property Tweak As TweakOptions = TweakOptions.None

        ''' <summary>位置を丸める単位 (インチ)</summary>
        Private Const Grid As Double = 0.02

        Private Shared Function Snap(ByVal v As Single) As Integer
            Return CInt(Math.Round(v / Grid))
        End Function

        ''' <summary>
        ''' Only non-empty text items reach the sheet, as plain values sharing one top-aligned
        ''' style; lines, boxes, images, fonts and colours on the page are dropped, while
        ''' ActiveReports' Excel export carries formatting and pictures across.
        ''' </summary>
        Public Sub Export(ByVal document As Global.DataDynamics.ActiveReports.Document.Document, ByVal filePath As String)
            If document Is Nothing Then Throw New ArgumentNullException(NameOf(document))
            Dim wb As New NPOI.HSSF.UserModel.HSSFWorkbook()
            Dim sheetName As String = If(String.IsNullOrEmpty(document.Name), "Sheet1", document.Name)
            For Each bad As Char In "[]:*?/\"
                sheetName = sheetName.Replace(bad, "_"c)
            Next
            If sheetName.Length > 31 Then sheetName = sheetName.Substring(0, 31)
            Dim sh As NPOI.SS.UserModel.ISheet = wb.CreateSheet(sheetName)

            ' 列: 全ページの文字の左端 (丸めたもの) をそろえて列にする
            Dim xs As New SortedSet(Of Integer)
            For Each pg As Global.DataDynamics.ActiveReports.Document.Page In document.Pages
                For Each it As Global.DataDynamics.ActiveReports.Document.PageItem In pg.Items
                    If it.Kind = Global.DataDynamics.ActiveReports.Document.PageItemKind.Text AndAlso it.Text <> "" Then xs.Add(Snap(it.X))
                Next
            Next
            Dim colOf As New Dictionary(Of Integer, Integer)
            Dim xList As List(Of Integer) = xs.ToList()
            For i As Integer = 0 To xList.Count - 1
                colOf(xList(i)) = i
                Dim nextX As Double = If(i + 1 < xList.Count, xList(i + 1) * Grid, xList(i) * Grid + 1.0)
                Dim widthInch As Double = Math.Max(Grid, nextX - xList(i) * Grid)
                ' 列幅は 1/256 文字単位、1 インチ ≒ 12 文字として
                sh.SetColumnWidth(i, Math.Min(255 * 256, Math.Max(256, CInt(widthInch * 12 * 256))))
            Next

            Dim style As NPOI.SS.UserModel.ICellStyle = wb.CreateCellStyle()
            style.VerticalAlignment = NPOI.SS.UserModel.VerticalAlignment.Top
            ' セルに入れた文字 (数にしたセルも印刷したとおりの文字で): 同じセルに来た文字はこれにつなぐ
            Dim shown As New Dictionary(Of NPOI.SS.UserModel.ICell, String)
            Dim rowBase As Integer = 0
            For Each pg As Global.DataDynamics.ActiveReports.Document.Page In document.Pages
                Dim texts As List(Of Global.DataDynamics.ActiveReports.Document.PageItem) =
                    pg.Items.Where(Function(i) i.Kind = Global.DataDynamics.ActiveReports.Document.PageItemKind.Text AndAlso i.Text <> "").ToList()
                Dim ys As List(Of Integer) = texts.Select(Function(i) Snap(i.Y)).Distinct().OrderBy(Function(v) v).ToList()
                Dim rowOf As New Dictionary(Of Integer, Integer)
                For i As Integer = 0 To ys.Count - 1
                    rowOf(ys(i)) = rowBase + i
                    Dim row As NPOI.SS.UserModel.IRow = If(sh.GetRow(rowBase + i), sh.CreateRow(rowBase + i))
                    Dim nextY As Double = If(i + 1 < ys.Count, ys(i + 1) * Grid, ys(i) * Grid + 0.2)
                    row.HeightInPoints = CSng(Math.Min(409, Math.Max(6, (nextY - ys(i) * Grid) * 72)))
                Next
                For Each it As Global.DataDynamics.ActiveReports.Document.PageItem In texts.OrderBy(Function(i) i.X)
                    Dim row As NPOI.SS.UserModel.IRow = sh.GetRow(rowOf(Snap(it.Y)))
                    Dim col As Integer = colOf(Snap(it.X))
                    Dim cell As NPOI.SS.UserModel.ICell = If(row.GetCell(col), row.CreateCell(col))
                    Dim text As String = it.Text
                    If shown.ContainsKey(cell) Then text = shown(cell) & " " & text
                    shown(cell) = text
                    Dim d As Double
                    If Double.TryParse(text, Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, d) AndAlso Not text.StartsWith("0") OrElse text = "0" Then
                        cell.SetCellValue(d)
                    Else
                        cell.SetCellValue(text)
                    End If
                    cell.CellStyle = style
                Next
                ' ページの間に一行あける
                rowBase += ys.Count + 1
            Next
            Using fs As New System.IO.FileStream(filePath, System.IO.FileMode.Create, System.IO.FileAccess.Write)
                wb.Write(fs)
            End Using
            wb.Close()
        End Sub
    End Class

End Namespace

Namespace DataDynamics.ActiveReports.DataSources
    ''' <summary>名前空間だけ (Imports で名指しされる)</summary>
    Friend Class NamespaceHolder
    End Class
End Namespace
