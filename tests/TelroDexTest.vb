Imports System.IO
Imports System.Reflection
Imports System.Text
Imports C1.Win.C1FlexGrid

''' <summary>
''' 014 TelroDex 上限額管理結果票: the cap management of three recipients (040, one of each result
''' class), listed by 012 YJgkrd00, whose preview and print start TelroDex on the J41 file it makes;
''' TelroDex runs from its Sub Main and makes one page (AReportRJ411, 様式２) per recipient.
''' </summary>
Public Class TelroDexTest

    ''' <summary>Runs the cap management of recipients 1 to 3 on the 040 screen.</summary>
    Private Shared Sub ManageCaps(ByVal env As TestEnv)
        JogenKit.Prepare(env)
        JogenKit.OtherAmounts(env)
        JogenKit.OnScreen("ButtonJogenKanri",
            Sub(f, drv)
                JogenKit.ShowMonth(f)
                ClaimsKit.Press(f, "TButtonAllSelect")
                ClaimsKit.Press(f, "TButtonExec")
            End Sub)
    End Sub

    ''' <summary>On the 012 result list for April 2024, ticks every row and presses this button; gives the program started.</summary>
    Private Shared Function PressOnResultList(ByVal button As String) As Process
        Dim proc As Process = Nothing
        JogenKit.OnScreen("ButtonJogenKekka",
            Sub(f, drv)
                For Each n As String In {"GcDateSvcFrom", "GcDateSvcTo"}
                    CType(ClaimsKit.Ctl(f, n), GrapeCity.Win.Editors.GcDate).Value = New DateTime(2024, 4, 1)
                Next
                CType(ClaimsKit.Ctl(f, "GcDateRecept"), GrapeCity.Win.Editors.GcDate).Value = New DateTime(2024, 5, 10)
                YJKit.Click(f, "ButtonShow")
                Assert.Equal(4, JogenKit.Grid(f).Rows.Count)
                ClaimsKit.Press(f, "TButtonAllSelect")
                ClaimsKit.Press(f, button)
                proc = CType(f.GetType().GetField("hPrintProc", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Process)
                ' The screen refuses to close while its program runs: the preview (which waits for a
                ' user) is ended, the print is waited for.
                If button = "TButtonPreview" Then
                    ClaimsKit.EndReport(proc)
                Else
                    Assert.True(proc.WaitForExit(110000), "TelroDex did not end")
                End If
            End Sub)
        Assert.NotNull(proc)
        Assert.EndsWith("TelroDex.exe", proc.StartInfo.FileName)
        Return proc
    End Function

    <Fact>
    Public Sub PreviewShowsOneResultPagePerRecipient()
        Using env As New TestEnv
            ManageCaps(env)
            ClaimsKit.Flush()
            PressOnResultList("TButtonPreview")
            Dim info() As String = File.ReadAllLines(env.Folder("Temp") & "YJPrtInfo.txt", Encoding.Default)
            Assert.Equal({"True", "False,1,True"}, info.Skip(1).ToArray())
            ' The header of the file it reads carries the chosen processing month, as the CSV output does.
            Assert.Equal("202405", File.ReadLines(info(0), Encoding.Default).First().Replace("""", "").Split(","c)(9))

            Dim doc As DataDynamics.ActiveReports.Document.Document = ClaimsKit.RunReport("TelroDex", "TelroDex.ModuleTelroDex")
            Assert.Equal("上限管理結果票", doc.Name)
            Assert.Equal(3, doc.Pages.Count)
            Dim byName As New Dictionary(Of String, Integer)
            For i As Integer = 0 To doc.Pages.Count - 1
                byName(ClaimsKit.Named(doc.Pages(i), "fldJkyMei")) = i
                Assert.Contains("利用者負担上限額管理結果票", doc.Pages(i).Texts)
                Assert.Equal(ClaimsKit.JgyMei, ClaimsKit.Named(doc.Pages(i), "fldJgyMeiS"))
            Next
            Assert.Equal(3, byName.Count)
            ' Result class and cap of each page; the providers in Kouban order with their managed amounts.
            Dim p1 = doc.Pages(byName("山田　一郎")), p2 = doc.Pages(byName("佐藤　二郎")), p3 = doc.Pages(byName("鈴木　三郎"))
            Assert.Equal({"１", "２", "３"}, {p1, p2, p3}.Select(Function(p) ClaimsKit.Named(p, "fldJgkRet")))
            Assert.Equal({ClaimsKit.JgyNo, JogenKit.OtherB, JogenKit.OtherA}, {"fldJgyNo01", "fldJgyNo02", "fldJgyNo03"}.Select(Function(n) ClaimsKit.Named(p3, n)))
            Assert.Equal({ClaimsKit.JgyMei, "他社Ｂ", "他社Ａ"}, {"fldJgyMei01", "fldJgyMei02", "fldJgyMei03"}.Select(Function(n) ClaimsKit.Named(p3, n)))
            Dim boxes = Function(p As DataDynamics.ActiveReports.Document.Page, prefix As String) String.Concat(Enumerable.Range(1, 6).Select(Function(k) ClaimsKit.Named(p, prefix & k.ToString("00")))).Replace(" ", "")
            Assert.Equal({"37200", "20000", "10000", "7200", "37200", "450000"},
                         {"fldRyoFtnJgn_0", "fldJgkRyoFtn01_", "fldJgkRyoFtn02_", "fldJgkRyoFtn03_", "fldJgkRyoFtnSum_", "fldSvcGakuSum_"}.Select(
                             Function(n) If(n = "fldRyoFtnJgn_0", String.Concat(Enumerable.Range(1, 5).Select(Function(k) ClaimsKit.Named(p3, n & k))).Replace(" ", ""), boxes(p3, n))))
            Assert.Equal({"9300", "0"}, {"fldJgkRyoFtn01_", "fldJgkRyoFtn02_"}.Select(Function(n) boxes(p1, n)))
            Assert.Equal({"3000", "2000", "5000"}, {"fldJgkRyoFtn01_", "fldJgkRyoFtn02_", "fldJgkRyoFtnSum_"}.Select(Function(n) boxes(p2, n)))
        End Using
    End Sub

    <Fact>
    Public Sub PrintWritesThePagesIntoTempPath()
        Using env As New TestEnv
            ManageCaps(env)
            ClaimsKit.Flush()
            Dim proc As Process = PressOnResultList("TButtonPrint")
            Assert.Equal(0, proc.ExitCode)
            ' No printer here: each page lands in TempPath as a PNG named after the document.
            Dim pngs() As String = Directory.GetFiles(Path.Combine(env.Root, "Temp"), "上限管理結果票_*.png")
            Assert.True(pngs.Length = 3, String.Join(", ", Directory.GetFiles(Path.Combine(env.Root, "Temp"))))
            Using img As Image = Image.FromFile(pngs(0))
                Assert.True(img.Height > img.Width)
            End Using
        End Using
    End Sub

End Class
