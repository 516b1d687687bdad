''' <summary>
''' Options dialog that loads and saves a start time, an end time and a unit time for two settings
''' sections, "Svc11" and "Svc23", through DordaVo.ClassComIni. On load it fills both unit combos
''' with 10, 15, 20 and 30, applies the defaults from KiteiSet, and then replaces each control's
''' value with any non-empty stored value. The default button reapplies KiteiSet without saving.
''' Closing with OK blocks while any of the four time pickers is empty, and otherwise writes the
''' controls' text back to the same keys.
''' </summary>
Public Class FormOption
    ''' <summary>
    ''' 　オプション画面
    ''' 　FormClosingイベント
    ''' 　制御情報ファイルの書き込み
    ''' </summary>
    Private Sub FormOption_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Only an OK close saves or validates anything, so Cancel or the close box discards edits
        ' without checks.
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            ' Or evaluates all four tests, and any single empty picker blocks the save; the combo
            ' text is not checked here.
            If (GcDateKyotakuFrom.Value.HasValue = False) Or _
               (GcDateKyotakuTo.Value.HasValue = False) Or _
               (GcDateNiccyuuFrom.Value.HasValue = False) Or _
               (GcDateNiccyuuTo.Value.HasValue = False) Then
                Call MsgBox("未設定の項目があります。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                ' Cancelling the close keeps the dialog open so the user can fill the gap, and
                ' nothing is written.
                e.Cancel = True
                Exit Sub
            End If

            Dim WK_COMINI As New DordaVo.ClassComIni
            ' The displayed Text is stored, and Load assigns that string back to Value, so the
            ' shown format must convert back to a time.
            WK_COMINI.WriteIniValue("Svc11", "FromTime", GcDateKyotakuFrom.Text)        '開始時間（居宅）
            ' The key "Totime" must match the spelling used in Load, or the saved end time is
            ' never read back.
            WK_COMINI.WriteIniValue("Svc11", "Totime", GcDateKyotakuTo.Text)          '終了時間（居宅）
            WK_COMINI.WriteIniValue("Svc11", "TaniTime", ComboKyotaku.Text)            '単位時間（居宅）
            WK_COMINI.WriteIniValue("Svc23", "FromTime", GcDateNiccyuuFrom.Text)      '開始時間（日中）
            WK_COMINI.WriteIniValue("Svc23", "Totime", GcDateNiccyuuTo.Text)           '終了時間（日中）
            WK_COMINI.WriteIniValue("Svc23", "TaniTime", ComboNiccyuu.Text)            '単位時間（日中）
            WK_COMINI = Nothing
        End If
    End Sub
    ''' <summary>
    ''' 　オプション画面
    ''' 　初期表示時に制御情報ファイルを呼び込む
    ''' </summary>
    Private Sub FormOption_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim WK_Time1 As String
        Dim WK_Tani1 As String
        Dim WK_Time2 As String
        Dim WK_Tani2 As String
        Me.Text = "オプション設定"

        With ComboKyotaku
            .Items.Clear()
            .Items.Add("10")
            .Items.Add("15")
            .Items.Add("20")
            .Items.Add("30")
        End With
        With ComboNiccyuu
            .Items.Clear()
            .Items.Add("10")
            .Items.Add("15")
            .Items.Add("20")
            .Items.Add("30")
        End With
        ' Defaults go in first, so any key that is absent or empty keeps its default, e.g. 09:00
        ' to 11:00 for "Svc11".
        Call KiteiSet()
        Dim WK_COMINI2 As New DordaVo.ClassComIni
        WK_Time1 = WK_COMINI2.ReadIniVaue("Svc11", "FromTime")      '開始時間（居宅）
        If WK_Time1 <> "" Then
            GcDateKyotakuFrom.Value = WK_Time1
        End If
        WK_Time2 = WK_COMINI2.ReadIniVaue("Svc11", "Totime")        '終了時間（居宅）
        If WK_Time2 <> "" Then
            GcDateKyotakuTo.Value = WK_Time2
        End If
        WK_Tani1 = WK_COMINI2.ReadIniVaue("Svc11", "TaniTime")      '単位時間（居宅）
        If WK_Tani1 <> "" Then
            ComboKyotaku.Text = WK_Tani1
        End If
        WK_Time1 = WK_COMINI2.ReadIniVaue("Svc23", "FromTime")      '開始時間（日中）
        If WK_Time1 <> "" Then
            GcDateNiccyuuFrom.Value = WK_Time1
        End If
        WK_Time2 = WK_COMINI2.ReadIniVaue("Svc23", "Totime")        '終了時間（日中）
        If WK_Time2 <> "" Then
            GcDateNiccyuuTo.Value = WK_Time2
        End If
        WK_Tani2 = WK_COMINI2.ReadIniVaue("Svc23", "TaniTime")      '単位時間（日中）
        If WK_Tani2 <> "" Then
            ComboNiccyuu.Text = WK_Tani2
        End If
        WK_COMINI2 = Nothing
    End Sub
    ''' <summary>
    ''' 　オプション画面
    ''' 　規定値セットを実施させる
    ''' </summary>
    Private Sub ButtonKitei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKitei.Click
        ' Resets the controls only; the defaults reach the file only when the dialog is closed
        ' with OK.
        Call KiteiSet()
    End Sub
    ''' <summary>
    ''' 　オプション画面
    ''' 　規定値セットメソッド
    ''' </summary>
    Private Sub KiteiSet()
        ' Both sections default to a 15 unit, ending at 11:00 for "Svc11" and 15:00 for "Svc23".
        GcDateKyotakuFrom.Value = CDate("09:00")      '開始時間（居宅）
        GcDateKyotakuTo.Value = CDate("11:00")          '終了時間（居宅）
        ComboKyotaku.Text = "15"       '単位時間（居宅）
        GcDateNiccyuuFrom.Value = CDate("09:00")       '開始時間（日中）
        GcDateNiccyuuTo.Value = CDate("15:00")        '終了時間（日中）
        ComboNiccyuu.Text = "15"        '単位時間（日中）
    End Sub
End Class
