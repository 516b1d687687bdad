''' <summary>
''' Main menu form that opens the other screens of the application and tidies up data when it
''' closes. Its first-level buttons reveal grouped panels, either on hover through the MouseMove
''' handlers or on click. Most second-level buttons hide this form, run another screen modally and
''' show the menu again once that call returns. Panel positions are computed in the Resize handler
''' relative to PanelMenu. On closing, the user may compact the main database, and every file
''' directly in the registry-configured temp folder is then deleted.
''' </summary>
Public Class FormMainMenu

    Private Sub FormMainMenu_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim rRes As MsgBoxResult
        Dim TempPath As String
        Dim FileName As String

        ' OkCancel (1) Or AbortRetryIgnore (2) gives style value 3, the same as YesNoCancel, so
        ' the dialog offers Yes, No and Cancel. Yes means compact and then close, No means close
        ' without compacting, and Cancel keeps the form open.
        rRes = MsgBox("データの最適化を行います。よろしいですか？", MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question, "ゆう！ケア")
        If rRes = MsgBoxResult.Cancel Then
            e.Cancel = True
            Exit Sub
        End If

        ' The temp folder comes from the registry. If it is empty, the form still closes, but no
        ' compaction or file deletion happens.
        With New DordaVo.ClassComReg
            TempPath = .ReadRegValue("COMMON", "TempPath")
        End With

        If TempPath = "" Then
            Exit Sub
        End If

        If rRes = MsgBoxResult.Yes Then

            DataCompact(TempPath)
        End If

        ' GetFiles with no search option lists only the top level of the folder. The files are
        ' removed, but subfolders such as the backup folder created by DataCompact are left in
        ' place.
        For Each FileName In My.Computer.FileSystem.GetFiles(TempPath)
            My.Computer.FileSystem.DeleteFile(FileName)
        Next

    End Sub

    Private Sub FormMainMenu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The registry can supply a version string to show in LabelVersion. When the value is
        ' empty, the label keeps its designer text.
        Dim Version As String

        Text = "ゆう！ケア／支援費・請求　" & Text

        With New DordaVo.ClassComReg
            Version = .ReadRegValue("COMMON", "Version")
            If Version <> "" Then
                LabelVersion.Text = "Version " & Version
            End If
        End With

        ' Every sub-menu panel starts hidden. They only appear when a first-level button is
        ' hovered or clicked.
        GroupService.Visible = False
        GroupKyotakuService.Visible = False
        GroupNiccyuuService.Visible = False
        GroupKyojuuService.Visible = False
        GroupSeikyu.Visible = False
        GroupMaster.Visible = False

        With New DordaVo.ClassComProc
            .FormSizeInitialize(Me)
        End With


    End Sub

    Private Sub FormMainMenu_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

        ' The three service sub-panels all sit at the same spot, to the right of GroupService, so
        ' they overlap. ButtonService_MouseMove makes sure only one of them is visible at a time.
        GroupService.Top = PanelMenu.Top
        GroupService.Left = PanelMenu.Left + PanelMenu.Width + 5

        GroupKyotakuService.Top = PanelMenu.Top
        GroupKyotakuService.Left = GroupService.Left + GroupService.Width + 5

        GroupNiccyuuService.Top = PanelMenu.Top
        GroupNiccyuuService.Left = GroupService.Left + GroupService.Width + 5

        GroupKyojuuService.Top = PanelMenu.Top
        GroupKyojuuService.Left = GroupService.Left + GroupService.Width + 5

        ' GroupSeikyu is placed 83 pixels below GroupService. GroupMaster takes the same position
        ' as GroupService, and MenuButton_MouseMove never shows both at once.
        GroupSeikyu.Top = GroupService.Top + 83
        GroupSeikyu.Left = GroupService.Left

        GroupMaster.Top = GroupService.Top
        GroupMaster.Left = GroupService.Left

        Me.StartPosition = FormStartPosition.CenterScreen

    End Sub

    ''' <summary>
    ''' Moving the pointer over the form's background puts the link back to its resting style, blue
    ''' and bold. This undoes the hover style that LabelLink_MouseMove applies.
    ''' </summary>
    Private Sub FormMainMenu_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

        LabelLink.ForeColor = Color.Blue
        LabelLink.Font = New Font(LabelLink.Font, FontStyle.Bold)

    End Sub

    Private Sub LabelLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelLink.Click

        Dim str As String

        str = "http://www.vendor.example/"
        ' Process.Start with a URL asks the shell to open it, normally in the default browser.
        System.Diagnostics.Process.Start(str)

    End Sub

    Private Sub LabelLink_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelLink.MouseMove

        LabelLink.ForeColor = Color.Magenta
        LabelLink.Font = New Font(LabelLink.Font, FontStyle.Bold Or FontStyle.Italic)

    End Sub

    Private Sub ButtonService_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonService.Click

        GroupService.Visible = True

    End Sub

    ''' <summary>
    ''' One handler serves four service buttons, telling them apart by sender identity. The Else
    ''' branch covers ButtonChiikiSien.
    ''' </summary>
    Private Sub ButtonServiceMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
               Handles ButtonKyotaku.Click, ButtonKyojuu.Click, ButtonNiccyuu.Click, ButtonChiikiSien.Click

        ' The menu is hidden while the chosen screen runs. It is shown again once the modal dialog
        ' or service call returns.
        Me.Hide()

        If sender Is ButtonKyotaku Then
            Using f As New QuateVo.FormSelect
                f.ShowDialog()
            End Using

        ElseIf sender Is ButtonNiccyuu Then
            With New QuaroVia.ClassSvcInput
                .ServiceInput(QuaroVia.ClassSvcInput.ServiceType.Niccyu)
            End With

        ElseIf sender Is ButtonKyojuu Then
            With New QuaroVia.ClassSvcInput
                .ServiceInput(QuaroVia.ClassSvcInput.ServiceType.Kyojyu)
            End With

        Else
            Using f As New YJcsvn00.FormSelect
                f.ShowDialog()
            End Using
        End If

        Me.Show()

    End Sub

    Private Sub ButtonRecept_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRecept.Click

        Me.Hide()

        Using f As New YJrcpt00.FormRcptMenu
            f.ShowDialog()
        End Using

        Me.Show()

    End Sub

    Private Sub ButtonSeikyu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSeikyu.Click
        GroupSeikyu.Visible = True
    End Sub

    ''' <summary>
    ''' ButtonIryouKoujo falls through to the Else branch.
    ''' </summary>
    Private Sub ButtonSeikyuMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRiyoSeikyu.Click, ButtonDairiJuryou.Click, ButtonIryouKoujo.Click

        Me.Hide()

        If sender Is ButtonRiyoSeikyu Then
            Using f As New YJrsky00.FormSelect
                f.ShowDialog()
            End Using
        ElseIf sender Is ButtonDairiJuryou Then
            Using f As New YJdrjt00.FormSelect
                f.ShowDialog()
            End Using
        Else
            Using f As New YJiryk00.FormSelect
                f.ShowDialog()
            End Using
        End If

        Me.Show()

    End Sub

    Private Sub ButtonMaster_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMaster.Click
        GroupMaster.Visible = True
    End Sub

    Private Sub ButtonOption_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOption.Click

        ' This uses the default form instance. Unlike the other screens, the menu stays visible
        ' behind this dialog.
        FormOption.ShowDialog()

    End Sub
    Private Sub ButtonEnd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonEnd.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Hovering one first-level button shows only its own panel. Any other button in the list, such
    ''' as Recept, Option or End, hides all three panels. The service sub-panels are hidden in every
    ''' case, so a stale second-level panel never stays open.
    ''' </summary>
    Private Sub MenuButton_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
                Handles ButtonService.MouseMove, ButtonSeikyu.MouseMove, ButtonMaster.MouseMove, _
                        ButtonRecept.MouseMove, ButtonOption.MouseMove, ButtonEnd.MouseMove

        If sender Is ButtonService Then
            GroupService.Visible = True
            GroupSeikyu.Visible = False
            GroupMaster.Visible = False

        ElseIf sender Is ButtonSeikyu Then
            GroupSeikyu.Visible = True
            GroupService.Visible = False
            GroupMaster.Visible = False

        ElseIf sender Is ButtonMaster Then
            GroupMaster.Visible = True
            GroupService.Visible = False
            GroupSeikyu.Visible = False

        Else
            GroupService.Visible = False
            GroupSeikyu.Visible = False
            GroupMaster.Visible = False

        End If

        GroupKyotakuService.Visible = False
        GroupNiccyuuService.Visible = False
        GroupKyojuuService.Visible = False

    End Sub

    ''' <summary>
    ''' Works like MenuButton_MouseMove one level down: the hovered service button shows only its
    ''' own sub-panel. ButtonChiikiSien has no sub-panel, so hovering it hides all three.
    ''' </summary>
    Private Sub ButtonService_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
                Handles ButtonKyotaku.MouseMove, ButtonNiccyuu.MouseMove, ButtonKyojuu.MouseMove, ButtonChiikiSien.MouseMove

        If sender Is ButtonKyotaku Then
            GroupKyotakuService.Visible = True
            GroupNiccyuuService.Visible = False
            GroupKyojuuService.Visible = False

        ElseIf sender Is ButtonNiccyuu Then
            GroupNiccyuuService.Visible = True
            GroupKyotakuService.Visible = False
            GroupKyojuuService.Visible = False

        ElseIf sender Is ButtonKyojuu Then
            GroupKyojuuService.Visible = True
            GroupKyotakuService.Visible = False
            GroupNiccyuuService.Visible = False

        Else
            GroupKyotakuService.Visible = False
            GroupNiccyuuService.Visible = False
            GroupKyojuuService.Visible = False

        End If

    End Sub

    Private Sub ButtonJigyosya_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonJigyosya.Click

        Me.Hide()

        Using f As New WelriNex.FormMain
            f.ShowDialog()
        End Using

        Me.Show()

    End Sub

    Private Sub ButtonCityMaster_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCityMaster.Click

        Me.Hide()

        Using f As New YJctym00.FormMain
            f.ShowDialog()
        End Using

        Me.Show()

    End Sub

    Private Sub ButtonJukyusya_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonJukyusya.Click

        Me.Hide()

        With New CydaTia.ClassCydaTia
            .JukyuMain()
        End With

        Me.Show()

    End Sub

    Private Sub ButtonOtherJigyo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOtherJigyo.Click

        Me.Hide()

        Using f As New YJtjgm00.FormMain
            f.ShowDialog()
        End Using

        Me.Show()

    End Sub

    Private Sub ButtonPassword_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPassword.Click

        ' The password editor opens modally without hiding the menu.
        Using f As New YJpswd00.FormEditPassword
            f.ShowDialog()
        End Using

    End Sub

    Private Sub ButtonChiikiTanka_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonChiikiTanka.Click

        Me.Hide()

        Using f As New YJctkm00.FormMain
            f.ShowDialog()
        End Using

        Me.Show()

    End Sub

    Private Sub ButtonHiyou_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonHiyou.Click

        Me.Hide()

        Using f As New YJhyom00.FormMain
            f.ShowDialog()
        End Using

        Me.Show()

    End Sub

    Private Sub ButtonHelper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelper.Click

        Me.Hide()

        Using f As New RallaTor.FormMain
            f.ShowDialog()
        End Using

        Me.Show()

    End Sub

    ''' <summary>
    ''' Compacts the main database into a fresh backup folder below TempPath. It is called only from
    ''' FormClosing, after the user chose Yes.
    ''' </summary>
    Private Sub DataCompact(ByVal TempPath As String)

        Dim BackupPath As String
        Dim YJDB As IxtaTix.ClassComDB

        ' Plain concatenation, so TempPath needs a trailing separator. For example, "C:\Temp\"
        ' gives "C:\Temp\YJBackUp\".
        BackupPath = TempPath & "YJBackUp\"

        With New DordaVo.ClassComProc
            ' Deleting and then recreating the folder means the compaction always writes into an
            ' empty directory, whatever an earlier run left behind.
            Call .DeleteDirectory(BackupPath)
            Call .CreateDirectory(BackupPath)
        End With

        YJDB = New IxtaTix.ClassComDB
        YJDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbMain, "", "", "")

        ' DBCompact reports success as a Boolean, and either outcome only produces a message. The
        ' form closes in both cases because FormClosing does not check the result.
        If YJDB.DBCompact(BackupPath, "YJMain.ysd", True) = False Then
            MsgBox("最適化でエラーが発生しました。データが壊れている可能性があります。" & vbCrLf & vbCrLf & _
                    "お問い合わせください。", MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical, "ゆう！ケア")
        Else
            MsgBox("最適化が完了しました。" & vbCrLf & _
                "『ゆう！ケア／支援費・請求Ⅱ』を終了します。", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ゆう！ケア")
        End If

        YJDB = Nothing


    End Sub


End Class
