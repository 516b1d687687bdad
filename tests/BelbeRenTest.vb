Imports System.IO
Imports System.Reflection
Imports System.Text

''' <summary>
''' 036 BelbeRen 居住系サービス提供票: 028's FormSelect writes YJPrtInfo.txt and YJJkySel.txt for the
''' checked recipients and starts BelbeRen; the program reads them, opens the databases, runs
''' AReportHxSvcList once per recipient and previews the pages. Here the list and the expansion
''' run on 028's real screens, the start of the program is refused (ExePath without it), and the
''' program is then run from its Sub Main in this process, as ProcessStart would start it.
''' </summary>
Public Class BelbeRenTest

    ''' <summary>Runs BelbeRen from its Sub Main with the launcher's name as first argument.</summary>
    Private Shared Sub RunBelbeRen()
        Dim asm As Assembly = Assembly.Load("BelbeRen")
        Dim main As MethodInfo = asm.GetType("BelbeRen.ModuleBelbeRen").GetMethod("Main", BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static)
        main.Invoke(Nothing, New Object() {New String() {"YJmenu00"}})
    End Sub

    ''' <summary>Shows BelbeRen's preview and gives the texts of each page; the preview is closed.</summary>
    Private Shared Function PreviewPages(ByRef docName As String) As List(Of List(Of String))
        Dim pages As New List(Of List(Of String))
        Dim name As String = Nothing
        YJKit.RunUi(
            Sub()
                Using drv As New YJKit.Driver
                    drv.OnForm("FormPreview",
                               Sub(f)
                                   Dim viewer As DataDynamics.ActiveReports.Viewer.Viewer = CType(YJKit.Ctl(f, "Viewer1"), DataDynamics.ActiveReports.Viewer.Viewer)
                                   name = viewer.Document.Name
                                   For Each p As DataDynamics.ActiveReports.Document.Page In viewer.Document.Pages
                                       pages.Add(p.Texts.ToList())
                                   Next
                                   f.Close()
                               End Sub)
                    RunBelbeRen()
                    drv.WaitDone(60)
                    Assert.Empty(drv.Unexpected)
                End Using
            End Sub)
        docName = name
        Return pages
    End Function

    <Fact>
    Public Sub TeikyoHyoForTwoRecipientsShowsTheirDaysAndAdditions()
        Using env As New TestEnv
            QuaroViaTest.Seed(env)
            ' The program is not found where ExePath points, so FormSelect's start is refused.
            Dim exe As String = env.Folder("Exe")
            Directory.CreateDirectory(exe)
            YJKit.Reg("ExePath", exe)
            Dim msgs = QuaroViaTest.OnInput(QuaroVia.ClassSvcInput.ServiceType.Kyojyu, Nothing,
                onList:=Sub(f, drv)
                            YJKit.Click(f, "ButtonAllSelect")
                            drv.OnForm("FormTenkai", Sub(t) YJKit.Click(t, "ButtonOK"))
                            YJKit.Click(f, "ButtonSvcTenkai")
                            YJKit.Click(f, "ButtonAllSelect")
                            YJKit.Click(f, "ButtonTeikyoPrint")
                        End Sub)
            Assert.Equal("展開が完了しました。", msgs(0))
            Assert.Contains("起動エラー", msgs(1))
            Dim temp As String = env.Folder("Temp")
            Assert.Equal({"True", "202404", "1", "32", "みどり寮"}, File.ReadAllLines(temp & "YJPrtInfo.txt", Encoding.Default))
            Assert.Equal({"12,佐藤　花子,1000000012", "11,山田　太郎,1000000011"}, File.ReadAllLines(temp & "YJJkySel.txt", Encoding.Default))

            Dim docName As String = Nothing
            Dim pages = PreviewPages(docName)
            Assert.Equal("サービス提供票", docName)
            ' One page per recipient, in the order of YJJkySel.txt.
            Assert.Equal(2, pages.Count)
            Dim sato As List(Of String) = pages(0), yamada As List(Of String) = pages(1)
            Assert.Contains("佐藤　花子", sato)
            Assert.Contains("山田　太郎", yamada)
            Assert.Contains("みどり寮", sato)
            ' The recipient number one digit per box.
            Assert.Equal("1000000012", String.Join("", sato.Skip(sato.FindIndex(Function(t) t.StartsWith("受給者証")) + 1).Take(10)))
            ' The additions of the service kind head their columns, one character a line.
            Assert.Contains("入" & vbCrLf & "院" & vbCrLf & "外" & vbCrLf & "泊", sato)
            Assert.Contains("長" & vbCrLf & "期" & vbCrLf & "入" & vbCrLf & "院", yamada)
            ' 佐藤 from 4/10: 21 days in the facility, no additions, no meals; 4/1/2024 was a Monday.
            Assert.Equal({" 1", "月", " 2", "火"}, sato.Skip(sato.IndexOf(" 1")).Take(4))
            Assert.Equal(21, sato.Where(Function(t) t = "在").Count())
            Assert.Equal(0, sato.Where(Function(t) t = "○").Count())
            Assert.Equal({"31", "合計", "8,400", "0"}, sato.Skip(sato.Count - 4))
            ' 山田 the whole month: the 長期入院 addition and the four meal/utility marks each day.
            Assert.Equal(30, yamada.Where(Function(t) t = "在").Count())
            Assert.Equal(150, yamada.Where(Function(t) t = "○").Count())
            Assert.Equal({"合計", "12,000", "2,280", "30", "30", "30", "30", "30"}, yamada.Skip(yamada.Count - 8))
        End Using
    End Sub

End Class
