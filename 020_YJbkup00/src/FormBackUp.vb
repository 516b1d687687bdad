' Backs up or restores the application's data folder and its CSV folder, chosen by two radio
' buttons and run from one execute button. The chosen folder is kept in BackUpPath: it is loaded
' from an ini file at startup and can be changed with the folder browser. It is written back to
' the ini only after a successful backup. BackUp creates a folder named YJ plus year-month plus
' comment under that path, compacts or copies the data files into its Data subfolder, and copies
' the whole CSV folder. ReStore expects BackUpPath to be such a folder, checks that its database
' version equals the installed version in the registry, and then copies Data and CSV back over the
' live folders.
Imports JaldeTro
Imports DordaVo
Imports IxtaTix
Imports System.IO

Public Class FormBackUp

    '①フォームヘッダー宣言
    Private ComEvent As ClassComEvent   '非同期キー制御クラス
    ''' <summary>
    ''' Shared by load, browse, backup and restore; an empty value means no folder is chosen, and
    ''' both operations stop with a message in that case.
    ''' </summary>
    Private BackUpPath As String = ""   'バックアップ先パス

    '■FormClosedイベント
    Private Sub FormBackUp_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        '②非同期制御クラス解放
        ComEvent = Nothing
    End Sub

    '■FormLoadイベント
    Private Sub FormBackUp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim IniCls As ClassComIni

        Me.Text = "ゆう！ケア／支援費・請求　" & Me.Text

        '②非同期制御クラス生成
        ComEvent = New ClassComEvent
        'Enterキー制御の設定（テキストボックスがある時は必要）
        ComEvent.BindControl(Me.TextComment, Color.SandyBrown)

        IniCls = New ClassComIni

        'バックアップ先取得(共通設定を読む)
        BackUpPath = IniCls.ReadIniVaue("Common", "BackupPath")
        ' The common ini key wins; the older section is read only when the common value is empty,
        ' and a successful backup saves under the common key, so the fallback is no longer used
        ' after that.
        If BackUpPath = "" Then
            '旧システムのini情報の取得
            BackUpPath = IniCls.ReadIniVaue("YJtlbkp00", "BackupPath")
        End If

        'クラス解放
        IniCls = Nothing

        LabelPath.Text = BackUpPath

        '初期処理
        RadioBackUp.Checked = True
        TextComment.Text = ""
        LabelShinkou.Text = ""
        ProgressBar1.Value = 0

    End Sub

    '■ラジオコントロール制御
    Private Sub RadioBackUp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioBackUp.CheckedChanged
        '色反転処理
        RadioBackUp.BackColor = System.Drawing.ColorTranslator.FromWin32(&HC0FFC0)
        RadioReStore.BackColor = Drawing.Color.FromKnownColor(Drawing.KnownColor.Control)
        ' Neither radio handler reads its Checked state, so each runs both when its button is
        ' checked and when it is unchecked; the labels and comment box end up as the handler that
        ' ran last set them.
        LabelSetumei.Text = "「ゆう！ケア」データのバックアップを行います。"
        LabelSousa.Text = "データのバックアップ先を指定してください"
        LabelChuui.Text = "注）フロッピーディスクにバックアップを" & vbCrLf _
            & "　　取ることはできません。"
        ' The comment text becomes part of the backup folder name, so it is editable only in
        ' backup mode and greyed out for restore.
        TextComment.Enabled = True
        TextComment.BackColor = Color.White

    End Sub

    '■ラジオコントロール制御
    Private Sub RadioReStore_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioReStore.CheckedChanged
        '色反転処理
        RadioReStore.BackColor = System.Drawing.ColorTranslator.FromWin32(&HC0C0FF)
        RadioBackUp.BackColor = Drawing.Color.FromKnownColor(Drawing.KnownColor.Control)
        LabelSetumei.Text = "バックアップデータを「ゆう！ケア」に戻します。"
        LabelSousa.Text = "バックアップデータのある場所を指定してください"
        LabelChuui.Text = "注）実行後はリストア前の状態に戻す" & vbCrLf _
            & "　　ことはできません。" & vbCrLf _
            & "　　操作は慎重に行ってください。"
        TextComment.Enabled = False
        TextComment.BackColor = Color.LightGray

    End Sub

    '■参照ボタンクリック
    Private Sub ButtonPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPath.Click
        Dim dlg As New FolderBrowserDialog

        With dlg
            .Description = "バックアップ先を指定します。"
            ' The browser starts at the current path; a pick replaces BackUpPath for this session
            ' only, until a successful backup saves it to the ini.
            .SelectedPath = BackUpPath
        End With
        If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            BackUpPath = dlg.SelectedPath
            LabelPath.Text = BackUpPath
        End If

        dlg = Nothing

    End Sub

    '■実行ボタンクリック
    Private Sub ButtonJikkou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJikkou.Click

        ' Disabling the form blocks a second run or a mode switch while the copy runs
        ' synchronously on the UI thread.
        Me.Enabled = False

        If RadioBackUp.Checked = True Then
            BackUp()
        Else
            ReStore()
        End If

        ' Runs after every return from BackUp or ReStore, including their early exits on cancel or
        ' failure that leave the wait cursor and progress values set.
        Me.Cursor = Cursors.Default
        LabelShinkou.Text = ""
        ProgressBar1.Value = 0
        Me.Enabled = True

    End Sub

    '■終了ボタンクリック
    Private Sub ButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEnd.Click

        Me.Close()

    End Sub

    '■バックアップ
    Private Sub BackUp()
        Dim msgRtn As MsgBoxResult
        Dim NewDirName As String
        Dim RegCls As ClassComReg
        Dim YsienDataDir As String
        Dim YsienExeDir As String
        Dim StrInstFullPath As String
        Dim StrSaveDir As String
        Dim DBCls As ClassComDB
        Dim LenFullPath As Integer
        Dim SelDBName As String
        Dim CntFiles As Integer
        Dim DBCnt As Integer
        Dim ProcCls As ClassComProc

        If BackUpPath = "" Then
            MsgBox("バックアップ場所を指定してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        '新規作成ディレクトリ指定（介護保険もあり）
        If InStr(UCase(BackUpPath), "YSHIEN") > 0 Then
            ' Any path containing YSHIEN in any letter case is refused, e.g. D:\yshien_bk.
            MsgBox("不正なパスです。" & vbCrLf _
                & "「YShien」を含むパスは指定できません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        ProcCls = New ClassComProc

        '文字チェック
        If ProcCls.FileNameCheck(TextComment.Text) = False Then
            ' FileNameCheck decides whether the comment may be used in a folder name; on False,
            ' focus goes back to the box and nothing is created.
            TextComment.Focus()
            Exit Sub
        End If

        msgRtn = MsgBox("「ゆう！ケア」データのバックアップを行います。" & vbCrLf _
            & "よろしいですか？", vbOKCancel + vbQuestion, "ゆう！ケア")

        If msgRtn = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        ' Builds path\YJ + six year-month digits + trimmed comment + \. For example, D:\Bk with
        ' comment "a" gives D:\Bk\YJ, then the digits, then a\. The same month with the same
        ' comment yields the same name, which the next check catches.
        NewDirName = BackUpPath
        '最後の文字が”\”でない時
        If Microsoft.VisualBasic.Right(NewDirName, 1) <> "\"c Then
            NewDirName &= "\"c
        End If
        'YjYYYYMM+コメント
        NewDirName &= "YJ" & Format(Now, "yyyyMM") & Trim(TextComment.Text) & "\"

        '同月でバックアップディレクトリが存在した場合（上書き？）
        If My.Computer.FileSystem.DirectoryExists(NewDirName) Then
            msgRtn = MsgBox("すでに当月で同じコメントのバックアップデータが存在しています。" & vbCrLf _
                & "上書きしてもよろしいですか？", vbOKCancel + vbQuestion, "ゆう！ケア")

            If msgRtn <> MsgBoxResult.Ok Then
                Exit Sub
            End If

            ' The old folder is removed before it is recreated, so files from the earlier backup
            ' do not mix with the new ones.
            If ProcCls.DeleteDirectory(NewDirName) = False Then
                Exit Sub
            End If
        End If

        'バックアップディレクトリ作成
        If ProcCls.CreateDirectory(NewDirName) = False Then
            Exit Sub
        End If

        RegCls = New ClassComReg

        'ゆう！ケアのディレクトリを取得
        YsienDataDir = RegCls.ReadRegValue("COMMON", "DataPath")
        ' The source folders come from the registry, not the ini; the CSV folder is copied whole
        ' later.
        YsienExeDir = RegCls.ReadRegValue("COMMON", "CSVPath")

        'レジストリクラス解放
        RegCls = Nothing

        Me.Cursor = Cursors.WaitCursor

        LabelShinkou.Text = "データのバックアップ中です．．．    《Data》"
        LabelShinkou.Refresh()

        '■データをバックアップ
        StrSaveDir = NewDirName & "Data\"
        '保存先新規作成
        If ProcCls.CreateDirectory(StrSaveDir) = False Then
            Exit Sub
        End If

        'ＤＢクラスをインスタンス
        DBCls = New ClassComDB

        ' Mid drops exactly Len(DataPath) characters, so with DataPath C:\D\ the file
        ' C:\D\YJMain.ysd yields YJMain.ysd, the bare name that the Select Case matches.
        LenFullPath = Len(YsienDataDir)
        SelDBName = ""
        DBCnt = 0
        ' The data phase fills the first half of the bar assuming five files; the third file gives
        ' Int(3 / 5 * 50) = 30, and files past the fifth leave the bar unchanged until it is set
        ' to 50 after the loop.
        CntFiles = 5 'ファイル数 

        For Each StrInstFullPath In My.Computer.FileSystem.GetFiles(YsienDataDir)
            SelDBName = Mid(StrInstFullPath, LenFullPath + 1)

            Select Case (SelDBName)
                ' The three known database files go through DBInitSet and DBCompact into the save
                ' folder; every other file goes through FileCopy. Any False result ends the backup
                ' at once.
                Case "YJMain.ysd"
                    DBCls.DBInitSet(ClassComDB.YJDBName.dbMain, "", "", "")
                    If DBCls.DBCompact(StrSaveDir, SelDBName, False) = False Then
                        Exit Sub
                    End If
                Case "YJUser.ysd"
                    DBCls.DBInitSet(ClassComDB.YJDBName.dbUser, "", "", "")
                    If DBCls.DBCompact(StrSaveDir, SelDBName, False) = False Then
                        Exit Sub
                    End If
                Case "YJSvcCD.ysd"
                    DBCls.DBInitSet(ClassComDB.YJDBName.dbSvcCD, "", "", "")
                    If DBCls.DBCompact(StrSaveDir, SelDBName, False) = False Then
                        Exit Sub
                    End If
                Case Else
                    If ProcCls.FileCopy(StrInstFullPath, StrSaveDir & SelDBName, False) = False Then
                        Exit Sub
                    End If
            End Select

            DBCnt += 1
            If DBCnt <= CntFiles Then
                ProgressBar1.Value = Int(DBCnt / CntFiles * 50)
                ProgressBar1.Refresh()
            End If
        Next

        'DBクラスを解放
        DBCls = Nothing

        ProgressBar1.Value = 50
        ProgressBar1.Refresh()

        LabelShinkou.Text = "データのバックアップ中です．．．    《CSV》"
        LabelShinkou.Refresh()

        '■帳票他をバックアップ
        StrSaveDir = NewDirName & "CSV\"
        '保存先新規作成
        If ProcCls.CreateDirectory(StrSaveDir) = False Then
            Exit Sub
        End If

        ' The CSV folder is copied as a whole with the same False flag that the data copies use.
        If ProcCls.CopyDirectory(YsienExeDir, StrSaveDir, False) = False Then
            Exit Sub
        End If

        ProgressBar1.Value = 100
        ProgressBar1.Refresh()

        Me.Cursor = Cursors.Default

        MsgBox("バックアップが完了しました。", MsgBoxStyle.Information, "ゆう！ケア")

        With New ClassComIni
            ' Saved only after the completion message, so a failed or cancelled backup leaves the
            ' remembered path unchanged.
            .WriteIniValue("Common", "BackupPath", BackUpPath)
        End With

        ProcCls = Nothing

    End Sub

    '■リストア
    Private Sub ReStore()
        Dim BkUpDirDB As String
        Dim BkUpDirCsv As String
        Dim DBCls As ClassComDB
        Dim ProcCls As ClassComProc
        Dim DirData As String
        Dim DirCsv As String
        Dim RegCls As ClassComReg
        Dim BkUpVer As Object = New Object
        Dim YJVer As String
        Dim SQL As String
        Dim msgRtn As MsgBoxResult

        If BackUpPath = "" Then
            MsgBox("バックアップ場所を指定してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        If My.Computer.FileSystem.DirectoryExists(BackUpPath) = False Then
            MsgBox("バックアップ場所が不正です。" & vbCrLf _
                & "正しいバックアップ場所を指定してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        ' Restore reads Data\ and CSV\ directly under BackUpPath, so the user must pick the YJ
        ' year-month folder itself, not its parent, as the message below says.
        Dim BkUpDir As String = BackUpPath
        '最後の文字が”\”でない時
        If Microsoft.VisualBasic.Right(BkUpDir, 1) <> "\"c Then
            BkUpDir &= "\"c
        End If
        'バックアップDBのディレクトリ
        BkUpDirDB = BkUpDir & "Data\"
        'バックアップCsvのディレクトリ
        BkUpDirCsv = BkUpDir & "CSV\"

        'バックアップディレクトリを確認
        If My.Computer.FileSystem.DirectoryExists(BkUpDirDB) = False Then
            MsgBox("バックアップが存在しません。" & vbCrLf _
                & "年月フォルダまで正しくバックアップ場所を指定してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        'バックアップデータファイルの存在チェック
        If My.Computer.FileSystem.FileExists(BkUpDirDB & "YJMain.ysd") = False Then
            ' Only YJMain.ysd is required; the other database files are not checked.
            MsgBox("バックアップデータが存在しません。" & vbCrLf _
                & "バックアップ場所を確認してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        ' The registry supplies the installed version and the live Data and CSV folders that the
        ' restore will overwrite.
        RegCls = New ClassComReg

        'ゆう！ケアの情報を取得
        YJVer = RegCls.ReadRegValue("COMMON", "Version")
        DirData = RegCls.ReadRegValue("COMMON", "DataPath")
        DirCsv = RegCls.ReadRegValue("COMMON", "CSVPath")

        'レジストリクラス解放
        RegCls = Nothing

        'バージョン整合性チェック
        DBCls = New ClassComDB

        '旧バックアップDBを指定
        DBCls.DBInitSet(ClassComDB.YJDBName.dbMain, BkUpDirDB, "", "")
        'バックアップDBのバージョンを取得
        SQL = "SELECT Version FROM T000_Version"
        ' The version is read from the backup's own main database, selected by passing BkUpDirDB
        ' to DBInitSet. It must match the registry string exactly; an empty value or any
        ' difference stops the restore before anything is copied.
        If DBCls.GetScalar(SQL, BkUpVer, True) = False Then
            MsgBox("バックアップデータのバージョンを取得できません。" & vbCrLf _
                & "バックアップデータが壊れている可能性があります。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        'DBクラス解放
        DBCls = Nothing

        If BkUpVer.ToString() = "" Then
            MsgBox("バックアップデータのバージョンを取得できません。" & vbCrLf _
                & "バックアップデータが壊れている可能性があります。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        If YJVer <> BkUpVer.ToString() Then
            MsgBox("バックアップデータのバージョンが異なるため、リストアできません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        msgRtn = MsgBox("バックアップを「ゆう！ケア」に戻します。" & vbCrLf _
            & "よろしいですか？", vbOKCancel + vbQuestion, "ゆう！ケア")

        If msgRtn = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        LabelShinkou.Text = "データのリストア中です．．．    《Data》"
        LabelShinkou.Refresh()
        '■データをリストア
        'フォルダコピー（上書き）
        ProcCls = New ClassComProc
        '旧フォルダへの上書き
        If ProcCls.CopyDirectory(BkUpDirDB, DirData, True) = False Then
            Exit Sub
        End If

        ProgressBar1.Value = 50
        ProgressBar1.Refresh()

        LabelShinkou.Text = "データのリストア中です．．．    《CSV》"
        LabelShinkou.Refresh()
        ''■CSVファイルのリトア
        'フォルダコピー（上書き）
        '旧フォルダへの上書き
        If ProcCls.CopyDirectory(BkUpDirCsv, DirCsv, True) = False Then
            Exit Sub
        End If

        ProgressBar1.Value = 100
        ProgressBar1.Refresh()

        '最後にカーソルを戻す
        Me.Cursor = Cursors.Default

        ' Unlike BackUp, a restore does not write BackUpPath to the ini.
        MsgBox("リストアが完了しました。", MsgBoxStyle.Information, "ゆう！ケア")

    End Sub

End Class
