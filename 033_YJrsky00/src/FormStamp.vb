''' <summary>
''' Lets the user choose, clear and save a stamp image kept in the data folder. On load, the form
''' shows the stamp named by the StampFile setting in the YJmnrsk00 section. Select or Clear changes
''' the picture box and puts the source path, or an empty string, in its Tag. Either one enables OK.
''' OK copies the chosen file into DataPath as YJStamp plus its extension, records that name in the
''' setting, deletes copies with the other extensions, then closes the form.
''' </summary>
Public Class FormStamp

    Private Const STAMP_FILE As String = "YJStamp"

    Private Sub FormStamp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ComIni As DordaVo.ClassComIni
        Dim stampFile As String
        ComIni = New DordaVo.ClassComIni
        stampFile = ComIni.ReadIniVaue("YJmnrsk00", "StampFile")
        ComIni = Nothing

        PictureStamp.Image = Nothing
        ' An empty setting means no stamp is saved, so the picture box stays blank.
        If stampFile <> "" Then
            ' Read through the file system (DataPath ends with "\"), not by the picture box itself.
            PictureStamp.Image = Image.FromStream(New IO.MemoryStream(My.Computer.FileSystem.ReadAllBytes(DataPath & stampFile)))
        End If
        'OKボタンは押せない状態にする
        ButtonOK.Enabled = False
    End Sub

    Private Sub ButtonSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelect.Click
        Dim openFileName As String
        openFileName = ""
        Using ofd As New OpenFileDialog()
            ofd.Filter = "ピクチャ (*.bmp;*.jpg)|*.bmp;*.jpg"
            ' Cancelling leaves the current picture, Tag and OK state unchanged.
            If ofd.ShowDialog() = DialogResult.Cancel Then
                Return
            End If
            openFileName = ofd.FileName
        End Using
        ' The OK step overwrites and deletes stamp copies in the data folder, so a source file
        ' there could be overwritten or deleted.
        If InStr(openFileName, DataPath) > 0 Then
            MsgBox("指定したフォルダ配下のファイルは選択できません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If
        'ピクチャボックスにロードする
        PictureStamp.Load(openFileName)
        ' The OK handler reads the source path from Tag, and an empty Tag there means the stamp
        ' was cleared.
        PictureStamp.Tag = openFileName
        'OKボタンは押せる状態にする
        ButtonOK.Enabled = True
    End Sub

    Private Sub ButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear.Click
        PictureStamp.Image = Nothing
        PictureStamp.Tag = ""
        'OKボタンは押せる状態にする
        ButtonOK.Enabled = True
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Dim ComProc As DordaVo.ClassComProc
        Dim ComIni As DordaVo.ClassComIni
        Dim fileName As String
        Dim fullName As String
        Dim stampFile As String
        Dim ext As String
        Dim extArray() As String = {".bmp", ".jpg", ".gif"}
        ComProc = New DordaVo.ClassComProc()
        stampFile = DataPath & STAMP_FILE

        ' OK is enabled only after Select or Clear, so Tag is always set by this point.
        fullName = PictureStamp.Tag
        ' The extension is the last four characters, so "C:\img\logo.jpg" gives ".jpg" and a copy
        ' at DataPath & "YJStamp.jpg".
        ext = Microsoft.VisualBasic.Right(fullName, 4)
        fileName = ""
        If fullName <> "" Then
            'データフォルダにコピーする
            If ComProc.FileCopy(fullName, stampFile & ext, True) = False Then
                ' When the copy fails, the setting and the old files stay untouched and the form
                ' stays open.
                Exit Sub
            End If
            fileName = STAMP_FILE & ext
        End If
        ComIni = New DordaVo.ClassComIni()
        ' After Clear this writes an empty value.
        ComIni.WriteIniValue("YJmnrsk00", "StampFile", fileName)
        ComIni = Nothing

        'コピー先の同名の全パターンファイルを削除する
        For i As Integer = 0 To 2
            ' Runs after the settings name the new file; the copy just made is kept.
            If fileName <> "" AndAlso String.Equals(extArray(i), ext, StringComparison.OrdinalIgnoreCase) Then
                Continue For
            End If
            ' With ".jpg" saved, YJStamp.bmp and YJStamp.gif are deleted, and after Clear all
            ' three are deleted. A failed delete keeps the form open with the new setting already
            ' written.
            If ComProc.DeleteFile(stampFile & extArray(i)) = False Then
                Exit Sub
            End If
        Next
        ComProc = Nothing
        Me.Close()
    End Sub

End Class
