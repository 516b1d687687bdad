Imports System.IO
Imports System.Text

''' <summary>
''' 013 YJrcpt00 レセプトメニュー (FormRcptMenu, opened by the main menu's ButtonRecept): it lists the
''' offices of T001_JgyBase, writes the chosen one into TempPath\YJJigyoSel.txt and opens each claims
''' screen modally while it hides.
''' </summary>
Public Class YJrcpt00Test

    ''' <summary>
    ''' A second office is registered beside ClaimsKit's, and the test chooses it at combo index 1
    ''' so every screen must follow the choice.
    ''' </summary>
    Private Const OtherNo As String = "1310000002"
    Private Const OtherMei As String = "あおば事業所"

    ''' <summary>Every button of the menu and the screen it opens.</summary>
    Private Shared ReadOnly Screens As String()() = {
        New String() {"ButtonJisseki", "SytaRix.FormJisseki"},
        New String() {"ButtonKeikaku", "YJpskd00.FormPlanSeikyu"},
        New String() {"ButtonKeiyaku", "ContractReport.FormKeiyaku"},
        New String() {"ButtonSeikyuInput", "TorroTec.FormSelect"},
        New String() {"ButtonSeikyuInput2", "TorroTec.FormSelect"},
        New String() {"ButtonSeikyuInput3", "TorroTec.FormSelect"},
        New String() {"ButtonFutanList", "YJrftd00.FormSelect"},
        New String() {"ButtonTasyaFutan", "YJtrfn00.FormSelect"},
        New String() {"ButtonJogenKanri", "YJgkrn00.FormSelect"},
        New String() {"ButtonJogenKekka", "YJgkrd00.FormSelect"},
        New String() {"ButtonKyufuSeikyu", "YJskyd00.FormSeikyu"},
        New String() {"ButtonCSV", "YJcsvp00.FormCSVMain"}}

    <Fact>
    Public Sub MenuOpensEachScreenForTheChosenOffice()
        Using env As New TestEnv
            ' The combo lists offices in insertion order, so index 0 is ClaimsKit's office and
            ' index 1 is this one.
            ClaimsKit.Office(env)
            ClaimsKit.Office(env, OtherNo, OtherMei)
            ' What the screens read while they load: an other provider and a city.
            ClaimsKit.Sql(env,
                "INSERT INTO T071_OtherJgy VALUES ('" & ClaimsKit.ToJgyNo & "', '" & ClaimsKit.ToJgyMei & "', 1, 1);" &
                "INSERT INTO T011_Shicyouson (ShicyousonCD, FukushiCD, SMeiKanji, PostCD, Address) VALUES ('131016', '0', '千代田区', '1008111', '東京都千代田区九段南１－２－１');")
            ' These lists are filled on the UI thread and only asserted after RunUi returns.
            Dim offices As New List(Of String)
            Dim opened As New List(Of String)
            Dim officeShown As New List(Of String)
            Dim menuHidden As New List(Of Boolean)
            Dim jgFile() As String = Nothing
            YJKit.RunUi(
                Sub()
                    Using drv As New YJKit.Driver
                        Using menu As New YJrcpt00.FormRcptMenu
                            drv.OnForm(Function(x) x Is menu AndAlso x.Visible,
                                Sub(x)
                                    Dim combo As ComboBox = CType(YJKit.Ctl(menu, "ComboJigyoMei"), ComboBox)
                                    offices.AddRange(combo.Items.Cast(Of String))
                                    Assert.Equal(ClaimsKit.JgyNo, YJKit.Ctl(menu, "LabelJigyoCD").Text)
                                    ' Changing the selection updates LabelJigyoCD, and each screen
                                    ' opened afterwards is expected to show OtherNo.
                                    combo.SelectedIndex = 1
                                    Assert.Equal(OtherNo, YJKit.Ctl(menu, "LabelJigyoCD").Text)
                                    For Each s In Screens
                                        ' The handler is queued before the click because the click
                                        ' shows the screen modally and returns only once the
                                        ' handler closes it. Message boxes are excluded so a
                                        ' warning is not taken for the screen.
                                        drv.OnForm(Function(w) w IsNot menu AndAlso w.Visible AndAlso Not YJKit.IsMessageBox(w),
                                            Sub(w)
                                                opened.Add(w.GetType().FullName)
                                                ' Records that the menu is hidden while its screen
                                                ' is open.
                                                menuHidden.Add(Not menu.Visible)
                                                Dim lbl() As Control = w.Controls.Find("LabelJigyoCD", True)
                                                ' Not every screen has LabelJigyoCD, so only the
                                                ' screens that do add to officeShown.
                                                If lbl.Length > 0 Then officeShown.Add(lbl(0).Text)
                                                w.Close()
                                            End Sub)
                                        YJKit.Click(menu, s(0))
                                        ' Once the modal screen closes, the menu must be visible
                                        ' again before the next button is clicked.
                                        Assert.True(menu.Visible)
                                    Next
                                    ' The office file is read only after every screen has opened,
                                    ' and it must still hold the chosen office.
                                    jgFile = File.ReadAllLines(Path.Combine(env.Root, "Temp", "YJJigyoSel.txt"), Encoding.Default)
                                    YJKit.Click(menu, "ButtonEnd")
                                End Sub)
                            ' ShowDialog returns when ButtonEnd closes the menu, and WaitDone then
                            ' waits up to 60 for the queued handlers.
                            menu.ShowDialog()
                            drv.WaitDone(60)
                        End Using
                    End Using
                End Sub)
            Assert.Equal({ClaimsKit.JgyMei, OtherMei}, offices)
            Assert.Equal(Screens.Select(Function(s) s(1)).ToArray(), opened.ToArray())
            Assert.DoesNotContain(False, menuHidden)
            ' Each screen that shows the office shows the chosen one.
            Assert.NotEmpty(officeShown)
            Assert.All(officeShown, Sub(o) Assert.Equal(OtherNo, o))
            ' The office file: number, name, postcode, address, phone, manager's post and name.
            Assert.Equal({OtherNo, OtherMei, "1000001", "東京都千代田区一番町１", "03-1234-5678", "管理者", "山田太郎"}, jgFile)
        End Using
    End Sub

    ''' <summary>
    ''' With no row in T001 the menu shows one message and closes itself, without writing
    ''' YJJigyoSel.txt.
    ''' </summary>
    <Fact>
    Public Sub MenuWithoutOfficeCloses()
        Using env As New TestEnv
            Dim msgs As New List(Of String)
            YJKit.RunUi(
                Sub()
                    Using drv As New YJKit.Driver
                        Using menu As New YJrcpt00.FormRcptMenu
                            menu.ShowDialog()
                            drv.WaitDone()
                        End Using
                        msgs.AddRange(drv.Messages)
                    End Using
                End Sub)
            Assert.Equal({"事業者が登録されていません。" & vbCrLf & "先に事業者を登録してください。"}, msgs)
            Assert.False(File.Exists(Path.Combine(env.Root, "Temp", "YJJigyoSel.txt")))
        End Using
    End Sub

End Class
