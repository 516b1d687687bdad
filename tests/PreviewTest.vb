Imports System.IO
Imports System.Reflection
Imports System.Text

''' <summary>
''' 001 YJComPreview: FormPreview shows a report of the project (030 ZenleRex's 利用者負担額一覧表,
''' AReportFJ511, run from the program's start on a CSV and a database made here) and writes it as
''' PDF (tool 101) and Excel (tool 102) through its own tool handler and save dialog. Without the
''' preview flag the same program prints, which here writes the pages as PNG files into TempPath.
''' </summary>
Public Class PreviewTest

    Private Const RecipientName As String = "山田　太郎"
    Private Const OfficeTo As String = "提出先事業所"
    Private Const OfficeName As String = "ゆうケア事業所"

    ''' <summary>The office, recipient and service rows the report reads, in the test's YJMain.ysd.</summary>
    Private Shared Sub MakeMainDb(ByVal env As TestEnv)
        Sql(env, "YJMain",
            "INSERT INTO T071_OtherJgy (JgyNo, JgyMei, JgkFlg, SvcFlg) VALUES ('1310000002', '" & OfficeTo & "', 1, 0);" &
            "INSERT INTO T001_JgyBase (JgyNo, FromDay, ToDay, JgyMei, PostCD, Address, Telephone) VALUES ('1310000001', 20240101, 20241231, '" & OfficeName & "', '1000001', '東京都千代田区一番町１', '03-1234-5678');" &
            "INSERT INTO T022_JkyBase (JkyID, FromDay, ToDay, ShicyousonCD, JkySei, JkyNa, JidouFlg) VALUES (1, 20240101, 20241231, '131016', '山田', '太郎', 0);" &
            "INSERT INTO T024_Shikyuu (ShikyuuKanriID, FromDay, ToDay, JkyID, ShicyousonCD, JkyNo) VALUES (1, 20240101, 20241231, 1, '131016', '0000123456');" &
            "DELETE FROM T902_SvcSyuruiList; INSERT INTO T902_SvcSyuruiList (SvcSyuruiCD, SvcSyuruiMei, SvcSyuruiRyakusyou) VALUES ('11', '居宅介護', '居宅');")
    End Sub

    ''' <summary>The files 011 YJrftd00 leaves for ZenleRex: the CSV, YJPrtInfo.txt and YJJkySel.txt (line 1 chosen).</summary>
    Private Shared Sub WriteInputs(ByVal env As TestEnv, ByVal preview As Boolean)
        Dim temp As String = env.Folder("Temp")
        Dim csv As String = Path.Combine(env.Root, "Temp", "20240405090807.tmp")
        Dim items() As String = {"J511", "202404", "1310000002", "1310000001", "1", OfficeName, "0000123456", "131016", "ﾔﾏﾀﾞ", "ﾀﾛｳ", "12345", "3700", "11", "", ""}
        File.WriteAllText(csv, """" & String.Join(""",""", items) & """" & vbCrLf, Encoding.Default)
        File.WriteAllLines(temp & "YJPrtInfo.txt", {csv, If(preview, "True", "False"), "False,1,True", "20240405"}, Encoding.Default)
        File.WriteAllLines(temp & "YJJkySel.txt", {"1"}, Encoding.Default)
    End Sub

    ''' <summary>Runs ZenleRex from its Sub Main, as the menu's ProcessStart would with "YJmenu00".</summary>
    Private Shared Sub RunZenleRex()
        Dim asm As Assembly = Assembly.Load("ZenleRex")
        Dim main As MethodInfo = asm.GetType("ZenleRex.ModuleZenleRex").GetMethod("Main", BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static)
        main.Invoke(Nothing, New Object() {New String() {"YJmenu00"}})
    End Sub

    ''' <summary>Mono's save dialog: types the path into its file name box and presses its save button.</summary>
    Private Shared Sub AnswerSaveDialog(ByVal preview As Form, ByVal fileName As String)
        Dim dlg As Object = preview.GetType().GetField("_SaveFileDialog1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(preview)
        Dim t As Type = GetType(FileDialog)
        Dim box As ComboBox = CType(t.GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg), ComboBox)
        Dim save As Button = CType(t.GetField("openSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg), Button)
        box.Text = fileName
        save.PerformClick()
    End Sub

    Private Shared Function IsSaveDialog(ByVal f As Form) As Boolean
        Return f.GetType().Name = "DialogForm" AndAlso f.Visible
    End Function

    ''' <summary>Presses the viewer's toolbar button of this tool Id, as the user would.</summary>
    Private Shared Sub PressTool(ByVal preview As Form, ByVal id As Integer)
        Dim viewer As DataDynamics.ActiveReports.Viewer.Viewer = CType(Ctl(preview, "Viewer1"), DataDynamics.ActiveReports.Viewer.Viewer)
        For Each item As ToolStripItem In viewer.ToolStrip.Items
            Dim tool As DataDynamics.ActiveReports.Toolbar.Tool = TryCast(item.Tag, DataDynamics.ActiveReports.Toolbar.Tool)
            If tool IsNot Nothing AndAlso tool.Id = id Then
                Assert.True(item.Visible)
                item.PerformClick()
                Return
            End If
        Next
        Throw New InvalidOperationException("no tool " & id)
    End Sub

    ''' <summary>Text as the PDF export writes it: UTF-16 code units in hex, one string per line of text.</summary>
    Private Shared Function PdfHex(ByVal s As String) As String
        Dim sb As New StringBuilder("<")
        For Each c As Char In s
            sb.Append(AscW(c).ToString("X4"))
        Next
        Return sb.Append(">").ToString()
    End Function

    Private Shared Function XlsTexts(ByVal file As String) As List(Of String)
        Dim texts As New List(Of String)
        Using fs As New FileStream(file, FileMode.Open, FileAccess.Read)
            Dim wb As New NPOI.HSSF.UserModel.HSSFWorkbook(fs)
            Dim sh As NPOI.SS.UserModel.ISheet = wb.GetSheetAt(0)
            For r As Integer = sh.FirstRowNum To sh.LastRowNum
                Dim row As NPOI.SS.UserModel.IRow = sh.GetRow(r)
                If row Is Nothing Then Continue For
                For Each cell As NPOI.SS.UserModel.ICell In row.Cells
                    If cell.CellType = NPOI.SS.UserModel.CellType.Numeric Then
                        texts.Add(cell.NumericCellValue.ToString())
                    Else
                        texts.Add(cell.StringCellValue)
                    End If
                Next
            Next
        End Using
        Return texts
    End Function

    <Fact>
    Public Sub PreviewShowsZenleRexReportAndExportsPdfAndExcel()
        Using env As New TestEnv
            MakeMainDb(env)
            WriteInputs(env, True)
            Dim pdf As String = Path.Combine(env.Root, "CSV", "ichiran.pdf")
            Dim xls As String = Path.Combine(env.Root, "CSV", "ichiran.xls")
            Dim shownPages As Integer = -1
            Dim shownTexts As New List(Of String)
            Dim docName As String = Nothing
            Dim preview As Form = Nothing

            RunUi(Sub()
                      Using drv As New Driver
                          drv.OnForm("FormPreview",
                                     Sub(f)
                                         preview = f
                                         Dim viewer As DataDynamics.ActiveReports.Viewer.Viewer = CType(Ctl(f, "Viewer1"), DataDynamics.ActiveReports.Viewer.Viewer)
                                         shownPages = viewer.Document.Pages.Count
                                         docName = viewer.Document.Name
                                         shownTexts.AddRange(viewer.Document.Pages(0).Texts)
                                         Assert.NotNull(viewer.PageImage)
                                         PressTool(f, 101)
                                     End Sub)
                          drv.OnForm(AddressOf IsSaveDialog, Sub(d) AnswerSaveDialog(preview, pdf))
                          drv.OnForm("FormPreview", Sub(f) PressTool(f, 102))
                          drv.OnForm(AddressOf IsSaveDialog, Sub(d) AnswerSaveDialog(preview, xls))
                          drv.OnForm("FormPreview", Sub(f) f.Close())
                          RunZenleRex()
                          drv.WaitDone(30)
                          Assert.Empty(drv.Unexpected)
                      End Using
                  End Sub)

            ' One selected row makes one page: the title, the addressee from T071, the own office
            ' from the CSV, and the row's recipient (T022/T024) and service name (T902).
            Assert.Equal(1, shownPages)
            Assert.Equal("利用者負担額一覧表", docName)
            Assert.Contains("利用者負担額一覧表", shownTexts)
            Assert.Contains(OfficeTo, shownTexts)
            Assert.Contains(OfficeName, shownTexts)
            Assert.Contains(RecipientName, shownTexts)
            Assert.Contains("居宅", shownTexts)

            Assert.True(File.Exists(pdf), "no PDF written")
            Dim pdfText As String = Encoding.ASCII.GetString(File.ReadAllBytes(pdf))
            Assert.StartsWith("%PDF-", pdfText)
            ' A PDF reader opens it: one A4 portrait page.
            Using doc As PdfSharp.Pdf.PdfDocument = PdfSharp.Pdf.IO.PdfReader.Open(pdf, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import)
                Assert.Equal(1, doc.PageCount)
                Assert.InRange(doc.Pages(0).Width.Point, 590, 600)
                Assert.InRange(doc.Pages(0).Height.Point, 838, 846)
            End Using
            For Each v As String In {"利用者負担額一覧表", OfficeTo, OfficeName, RecipientName}
                Assert.Contains(PdfHex(v), pdfText)
            Next

            Assert.True(File.Exists(xls), "no Excel file written")
            Dim cells As List(Of String) = XlsTexts(xls)
            For Each v As String In {"利用者負担額一覧表", OfficeTo, OfficeName, RecipientName, "居宅"}
                Assert.Contains(v, cells)
            Next
        End Using
    End Sub

    ''' <summary>
    ''' 018 YJrsky02's 請求書 (type 5) written to Excel from its preview: the circled labels ① and ③
    ''' share their left and top with 市町村請求額 and 利用者負担額, and their cells keep both, the
    ''' amounts as the report printed them.
    ''' </summary>
    <Fact>
    Public Sub ExcelKeepsYJrsky02sAmountsBesideTheLabelsInTheirCells()
        Using env As New TestEnv
            ' What 033 YJrsky00 leaves for the program: the office, the print settings and one claim.
            Dim temp As String = env.Folder("Temp")
            File.WriteAllLines(temp & "YJJigyoSel.txt", {"1310000001", OfficeName, "1000001", "東京都千代田区一番町１", "03-1234-5678", "代表", "管理　一郎"}, Encoding.Default)
            File.WriteAllLines(temp & "YJPrtInfo.txt", {"202404", "20240510", "5", "True", "False", "1", "請求書"}, Encoding.Default)
            File.WriteAllLines(temp & "YJJkySel.txt", {"11,0000123456," & RecipientName & ",131016,千代田区,120000,111000,0,0,0,9000,0,0,0,0,0,0,0,1,2,100-0002,千代田区皇居外苑2-2,03-3333-4444"}, Encoding.Default)
            Dim xls As String = Path.Combine(env.Root, "CSV", "seikyu.xls")
            Dim preview As Form = Nothing

            RunUi(Sub()
                      Using drv As New Driver
                          drv.OnForm("FormPreview",
                                     Sub(f)
                                         preview = f
                                         PressTool(f, 102)
                                     End Sub)
                          drv.OnForm(AddressOf IsSaveDialog, Sub(d) AnswerSaveDialog(preview, xls))
                          drv.OnForm("FormPreview", Sub(f) f.Close())
                          ' The module lets go of its report and office at the end of a run, as another test's run may have.
                          Dim m As Type = Assembly.Load("YJrsky02").GetType("YJrsky02.ModuleYJrsky02")
                          m.GetField("rptMain").SetValue(Nothing, New DataDynamics.ActiveReports.ActiveReport)
                          m.GetField("ComSelJg").SetValue(Nothing, New DordaVo.ClassComSelJgInfo)
                          m.GetMethod("Main").Invoke(Nothing, New Object() {New String() {"YJmenu00"}})
                          drv.WaitDone(30)
                          Assert.Empty(drv.Unexpected)
                      End Using
                  End Sub)

            Dim cells As List(Of String) = XlsTexts(xls)
            Assert.Contains("111,000 ①", cells)
            Assert.Contains("9,000 ③", cells)
        End Using
    End Sub

    <Fact>
    Public Sub ZenleRexWithoutPreviewPrintsPagesIntoTempPath()
        Using env As New TestEnv
            MakeMainDb(env)
            WriteInputs(env, False)
            ' The program keeps its report and wait window in module fields and drops them at the
            ' end, so it runs as its own process here, started by ProcessStart from the ExePath that
            ' setup.sh writes, as the menu starts it.
            YJKit.Reg("ExePath", SetupTest.SetupExePath(env.Root))
            ' Mono keeps registry writes in memory for a while; the child reads the file.
            Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SoftWare\ELVEMEX\YShien2\COMMON", True)
                key.Flush()
            End Using
            Using p As Process = New DordaVo.ClassComProc().ProcessStart("ZenleRex", "YJmenu00")
                Assert.True(p.WaitForExit(120000), "ZenleRex did not end")
                Assert.True(p.ExitCode = 0, "ZenleRex ended with " & p.ExitCode)
            End Using
            ' No printer here: the one page lands in TempPath as a PNG named after the document.
            Dim pngs() As String = Directory.GetFiles(Path.Combine(env.Root, "Temp"), "利用者負担額一覧表_*.png")
            Assert.True(pngs.Length = 1, String.Join(", ", Directory.GetFiles(Path.Combine(env.Root, "Temp"))))
            Using img As Image = Image.FromFile(pngs(0))
                ' A4 portrait at 150 dpi.
                Assert.True(img.Height > img.Width)
                Assert.InRange(img.Width, 1200, 1280)
            End Using
        End Using
    End Sub

End Class
