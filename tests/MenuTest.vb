Imports System.IO
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' 009 YJmenu00: the menu opens each screen from its button, FormOption keeps the service times in
''' the INI, and closing the menu compacts YJMain.ysd and empties TempPath.
''' </summary>
Public Class MenuTest

    ' Every menu button, the menu buttons that show its group, and the screen it opens.
    Public Shared ReadOnly Property Screens As IEnumerable(Of Object())
        Get
            ' Each row feeds the theory's three parameters in order: the group button to click
            ' first, the button that opens the screen, and the screen's full type name. An empty
            ' group, as in the ButtonRecept and ButtonOption rows, means the button is on the menu
            ' itself and no group click is made. Two rows open QuaroVia.FormSelect from different
            ' buttons, so the type name alone does not tell which button opened it.
            Return New List(Of Object()) From {
                New Object() {"ButtonService", "ButtonKyotaku", "QuateVo.FormSelect"},
                New Object() {"ButtonService", "ButtonNiccyuu", "QuaroVia.FormSelect"},
                New Object() {"ButtonService", "ButtonKyojuu", "QuaroVia.FormSelect"},
                New Object() {"ButtonService", "ButtonChiikiSien", "YJcsvn00.FormSelect"},
                New Object() {"", "ButtonRecept", "YJrcpt00.FormRcptMenu"},
                New Object() {"ButtonSeikyu", "ButtonRiyoSeikyu", "YJrsky00.FormSelect"},
                New Object() {"ButtonSeikyu", "ButtonDairiJuryou", "YJdrjt00.FormSelect"},
                New Object() {"ButtonSeikyu", "ButtonIryouKoujo", "YJiryk00.FormSelect"},
                New Object() {"ButtonMaster", "ButtonJigyosya", "WelriNex.FormMain"},
                New Object() {"ButtonMaster", "ButtonCityMaster", "YJctym00.FormMain"},
                New Object() {"ButtonMaster", "ButtonJukyusya", "CydaTia.FormKihon"},
                New Object() {"ButtonMaster", "ButtonOtherJigyo", "YJtjgm00.FormMain"},
                New Object() {"ButtonMaster", "ButtonPassword", "YJpswd00.FormEditPassword"},
                New Object() {"ButtonMaster", "ButtonChiikiTanka", "YJctkm00.FormMain"},
                New Object() {"ButtonMaster", "ButtonHiyou", "YJhyom00.FormMain"},
                New Object() {"ButtonMaster", "ButtonHelper", "RallaTor.FormMain"},
                New Object() {"", "ButtonOption", "YJmenu00.FormOption"}}
        End Get
    End Property

    ''' <summary>
    ''' The theory runs once per row of Screens, 17 cases, each in its own TestEnv.
    ''' </summary>
    <Theory>
    <MemberData(NameOf(Screens))>
    Public Sub MenuButtonOpensItsScreen(ByVal groupButton As String, ByVal button As String, ByVal screen As String)
        ' Each case gets its own environment, so rows inserted here never reach another case.
        Using env As New TestEnv
            ' One city and one provider: some screens close at once without them.
            YJKit.Sql(env, "YJMain", "INSERT INTO T011_Shicyouson (ShicyousonCD, FukushiCD, SMeiKanji) VALUES ('131016', '0', '千代田区');" &
                      "INSERT INTO T001_JgyBase (JgyNo, FromDay, ToDay, JgyMei) VALUES ('1310100001', 20060401, 99999999, 'ゆうケア事業所');")
            YJKit.RunUi(
                Sub()
                    ' The driver and the menu are both disposed at the end of this block, after
                    ' the menu has been hidden.
                    Using drv As New YJKit.Driver, menu As New YJmenu00.FormMainMenu
                        menu.Show()
                        ' The group button is clicked first so that the target button is shown
                        ' before it is clicked.
                        If groupButton <> "" Then YJKit.Click(menu, groupButton)
                        ' The screen is closed as soon as it shows (a screen may also close itself at
                        ' start for want of data; it has opened all the same).
                        drv.OnForm(Function(f) f.GetType().FullName = screen AndAlso f.Visible, AddressOf YJKit.CloseScreen)
                        ' The handler was registered before this click so that it is already in
                        ' place when the screen appears during the click.
                        YJKit.Click(menu, button)
                        ' The check is on the full type name recorded by the driver, so a screen
                        ' that closed itself at start still passes.
                        Assert.Contains(screen, drv.FormsSeen)
                        ' The menu comes back once the screen is closed.
                        Assert.True(menu.Visible)
                        ' Hide is used rather than Close, because closing the menu raises the
                        ' compaction question tested in the last case.
                        menu.Hide()
                    End Using
                End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' This case runs three FormOption sessions in order (save, reload and restore, cancel), and
    ''' each session starts from the INI file that the previous one left.
    ''' </summary>
    <Fact>
    Public Sub OptionSavesReloadsAndRestoresDefaults()
        Using env As New TestEnv
            ' ExePath is set to the test root; the INI is then read from env.Root after the first
            ' save.
            YJKit.Reg("ExePath", env.Root & "\")
            YJKit.RunUi(
                Sub()
                    Using drv As New YJKit.Driver
                        ' The handler runs once FormOption is shown; ShowDialog below does not
                        ' return until ButtonSet closes the form with OK.
                        drv.OnForm("FormOption",
                                   Sub(f)
                                       ' The defaults stand while the INI is empty.
                                       Assert.Equal(New TimeSpan(9, 0, 0), DateValueOf(f, "GcDateKyotakuFrom").TimeOfDay)
                                       ' The unit combo shows 15 when no INI exists, matching the
                                       ' 9:00 start time.
                                       Assert.Equal("15", YJKit.Ctl(f, "ComboNiccyuu").Text)
                                       ' SetTime keeps today's date and changes only the time, so
                                       ' each check compares only TimeOfDay.
                                       SetTime(f, "GcDateKyotakuFrom", 10, 30)
                                       SetTime(f, "GcDateNiccyuuTo", 16, 0)
                                       YJKit.Ctl(f, "ComboKyotaku").Text = "30"
                                       YJKit.Click(f, "ButtonSet")
                                   End Sub)
                        Using f As New YJmenu00.FormOption
                            ' The dialog is modal, so the handler registered above is what drives
                            ' it; OK shows that Set closed it.
                            Assert.Equal(DialogResult.OK, f.ShowDialog())
                        End Using
                        drv.WaitDone()
                    End Using
                    ' The file exists only because Set wrote it; the refusal case below shows that
                    ' no file exists before a save.
                    Dim ini As String = File.ReadAllText(Path.Combine(env.Root, "YJIni.ini"))
                    ' Both sections are written; Svc11 holds the values edited in the Kyotaku
                    ' boxes, as the read-back at the end confirms.
                    Assert.Contains("[Svc11]", ini)
                    Assert.Contains("[Svc23]", ini)

                    ' A new screen reads the saved values back; Kitei puts the defaults back.
                    Using drv As New YJKit.Driver
                        drv.OnForm("FormOption",
                                   Sub(f)
                                       ' A new form reads 10:30, 16:00 and 30, the values typed in
                                       ' the first session, so they come from the file and not
                                       ' from the form's defaults.
                                       Assert.Equal(New TimeSpan(10, 30, 0), DateValueOf(f, "GcDateKyotakuFrom").TimeOfDay)
                                       Assert.Equal(New TimeSpan(16, 0, 0), DateValueOf(f, "GcDateNiccyuuTo").TimeOfDay)
                                       Assert.Equal("30", YJKit.Ctl(f, "ComboKyotaku").Text)
                                       ' Kitei resets every field at once: Kyotaku 9:00 to 11:00,
                                       ' Niccyuu to 15:00 and unit 15. Set then saves these
                                       ' defaults so that the cancel session starts from them.
                                       YJKit.Click(f, "ButtonKitei")
                                       Assert.Equal(New TimeSpan(9, 0, 0), DateValueOf(f, "GcDateKyotakuFrom").TimeOfDay)
                                       Assert.Equal(New TimeSpan(11, 0, 0), DateValueOf(f, "GcDateKyotakuTo").TimeOfDay)
                                       Assert.Equal(New TimeSpan(15, 0, 0), DateValueOf(f, "GcDateNiccyuuTo").TimeOfDay)
                                       Assert.Equal("15", YJKit.Ctl(f, "ComboKyotaku").Text)
                                       YJKit.Click(f, "ButtonSet")
                                   End Sub)
                        Using f As New YJmenu00.FormOption
                            Assert.Equal(DialogResult.OK, f.ShowDialog())
                        End Using
                        drv.WaitDone()
                    End Using

                    ' Cancel leaves the file as it is.
                    Using drv As New YJKit.Driver
                        drv.OnForm("FormOption",
                                   Sub(f)
                                       ' The third session opens on 9:00 because the second
                                       ' session saved the defaults.
                                       Assert.Equal(New TimeSpan(9, 0, 0), DateValueOf(f, "GcDateKyotakuFrom").TimeOfDay)
                                       SetTime(f, "GcDateKyotakuFrom", 8, 0)
                                       ' 8:00 is typed and then cancelled, so the file must still
                                       ' say 9:00.
                                       YJKit.Click(f, "ButtonCancel")
                                   End Sub)
                        Using f As New YJmenu00.FormOption
                            Assert.Equal(DialogResult.Cancel, f.ShowDialog())
                        End Using
                        drv.WaitDone()
                    End Using
                    ' The INI is read through ClassComIni and not through the form. FromTime 9:00
                    ' with unit 15 proves that Cancel wrote nothing.
                    With New DordaVo.ClassComIni
                        Assert.Equal(New TimeSpan(9, 0, 0), CDate(.ReadIniVaue("Svc11", "FromTime")).TimeOfDay)
                        Assert.Equal("15", .ReadIniVaue("Svc11", "TaniTime"))
                    End With
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub OptionRefusesAnEmptyItem()
        Using env As New TestEnv
            YJKit.Reg("ExePath", env.Root & "\")
            YJKit.RunUi(
                Sub()
                    Using drv As New YJKit.Driver
                        Dim stillOpen As Boolean = False
                        drv.OnForm("FormOption",
                                   Sub(f)
                                       ' Clearing one time box is enough for Set to refuse the
                                       ' whole form.
                                       CType(YJKit.Ctl(f, "GcDateNiccyuuFrom"), GrapeCity.Win.Editors.GcDate).Value = Nothing
                                       YJKit.Click(f, "ButtonSet")
                                   End Sub)
                        ' Answers the one message box that Set raises for the empty item.
                        drv.Answer("OK")
                        ' The second handler sees the form again after the message. It records
                        ' whether the form is visible, and the assertion is made after the dialog
                        ' returns.
                        drv.OnForm("FormOption",
                                   Sub(f)
                                       stillOpen = f.Visible
                                       YJKit.Click(f, "ButtonCancel")
                                   End Sub)
                        ' Cancel is the only way out here, because Set refused to close the form.
                        Using f As New YJmenu00.FormOption
                            Assert.Equal(DialogResult.Cancel, f.ShowDialog())
                        End Using
                        drv.WaitDone()
                        Assert.True(stillOpen)
                        ' Exactly one message is shown, the empty-item warning.
                        Assert.Equal("未設定の項目があります。", drv.Messages.Single())
                    End Using
                    ' No INI file exists at all, so the refused Set wrote nothing.
                    Assert.False(File.Exists(Path.Combine(env.Root, "YJIni.ini")))
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ClosingWithCancelKeepsTheMenuAndYesCompactsAndEmptiesTemp()
        Using env As New TestEnv
            ' The registry Version value is what the menu shows in LabelVersion.
            YJKit.Reg("Version", "2.3.4")
            ' A helper row is inserted so the check at the end can prove that the data survives
            ' compaction.
            YJKit.Sql(env, "YJMain", "INSERT INTO T006_Helper (HelperNo, SeiKanji, NaKanji) VALUES ('0001', '山田', '花子');")
            YJKit.RunUi(
                Sub()
                    Using drv As New YJKit.Driver
                        Dim menu As New YJmenu00.FormMainMenu
                        menu.Show()
                        Assert.Equal("Version 2.3.4", YJKit.Ctl(menu, "LabelVersion").Text)

                        ' A temp file is written before the cancelled close to show that Cancel
                        ' leaves TempPath alone.
                        File.WriteAllText(Path.Combine(env.Root, "Temp", "YJJkySel.txt"), "z")
                        ' The answer is queued before Close, because Close asks its question while
                        ' it runs.
                        drv.Answer("Cancel")
                        menu.Close()
                        drv.WaitDone()
                        ' With Cancel the close is abandoned: the form is neither disposed nor
                        ' hidden, and no backup folder is made.
                        Assert.False(menu.IsDisposed)
                        Assert.True(menu.Visible)
                        Assert.False(Directory.Exists(Path.Combine(env.Root, "Temp", "YJBackUp")))
                        ' Cancel leaves the temp files alone.
                        Assert.True(File.Exists(Path.Combine(env.Root, "Temp", "YJJkySel.txt")))

                        ' Two more temp files are written so that the emptying covers more than
                        ' one file.
                        File.WriteAllText(Path.Combine(env.Root, "Temp", "YJJigyoSel.txt"), "x")
                        File.WriteAllText(Path.Combine(env.Root, "Temp", "YJPrtInfo.txt"), "y")

                        ' Yes answers the compaction question and OK answers the completion
                        ' message, in that order.
                        drv.Answer("Yes")
                        drv.Answer("OK")
                        menu.Close()
                        drv.WaitDone()
                        ' A close that completes disposes the menu.
                        Assert.True(menu.IsDisposed)
                        Assert.Equal("データの最適化を行います。よろしいですか？", drv.Messages(0))
                        ' Messages(0) is the question and Messages(2) is the completion message;
                        ' Messages(1) is not checked.
                        Assert.StartsWith("最適化が完了しました。", drv.Messages(2))
                    End Using
                End Sub)
            ' GetFiles lists files only, so the YJBackUp subfolder can remain while every temp
            ' file is gone.
            Assert.Empty(Directory.GetFiles(Path.Combine(env.Root, "Temp")))
            ' Compaction leaves a copy of YJMain.ysd under Temp\YJBackUp.
            Assert.True(File.Exists(Path.Combine(env.Root, "Temp", "YJBackUp", "YJMain.ysd")))
            ' The helper row inserted at the start reads back unchanged after compaction.
            Assert.Equal("山田花子", YJKit.Sql(env, "YJMain", "SELECT SeiKanji || NaKanji FROM T006_Helper;"))
            ' The database's version row stays 1.0.0, separate from the 2.3.4 written to the
            ' registry.
            Assert.Equal("1.0.0", YJKit.Sql(env, "YJMain", "SELECT Version FROM T000_Version;"))
        End Using
    End Sub

    Private Shared Function DateValueOf(ByVal f As Form, ByVal name As String) As Date
        ' GcDate.Value is a nullable Date, so this throws when the box is empty.
        Return CType(YJKit.Ctl(f, name), GrapeCity.Win.Editors.GcDate).Value.Value
    End Function

    Private Shared Sub SetTime(ByVal f As Form, ByVal name As String, ByVal h As Integer, ByVal m As Integer)
        ' The date part is today's date; only the hour and minute matter to the form's time boxes.
        CType(YJKit.Ctl(f, name), GrapeCity.Win.Editors.GcDate).Value = Date.Today.Add(New TimeSpan(h, m, 0))
    End Sub

End Class

