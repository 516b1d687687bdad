' Handles the screen events of a form that picks a municipality, a service-month range and a
' processing month, lists the matching records, and writes a CSV transmission file. Load binds
' colour helpers to the inputs and reads the CSV and temp paths from the registry. It also loads
' the business info and the city master into dsCity, with EventOff holding back the date handlers
' while it does so. Changing the city or the service months clears the file name and calls
' ToolButtonEnabled(False), so ButtonShow must list again and rebuild the default name, whose yyMM
' part follows the processing month. The CSV button checks the name, writes the file, updates the
' creation dates, records the file info and lists again, while FormClosing refuses to close while
' ReportProcCheck on hPrintProc fails.
Partial Public Class FormJisseki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Formを閉じる時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FormJisseki_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' dsCity is filled only in Load after the business info is read, so it can still be
        ' Nothing if Load closed the form early.
        If dsCity IsNot Nothing Then
            dsCity.Dispose()
            dsCity = Nothing
        End If

        ComDB = Nothing

        Dim intni As Integer

        ' Only the slots created in Load are cleared; the array keeps its length.
        For intni = 0 To ComEvent.Length - 1
            ComEvent(intni) = Nothing
        Next

    End Sub


    ''' <summary>
    ''' Formが閉じられる前のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FormJisseki_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        'クラスのインスタンス作成
        Dim cnCLS As New DordaVo.ClassComProc

        ' A False result from ReportProcCheck for hPrintProc cancels the close through e.Cancel,
        ' so the form stays open.
        If cnCLS.ReportProcCheck(hPrintProc) = False Then
            cnCLS = Nothing
            e.Cancel = True
            Return
        End If

        cnCLS = Nothing

    End Sub


    ''' <summary>
    ''' フォームロード時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FormJisseki_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim intni As Integer

        ' With EventOff set, the service-month ValueChanged handlers return at once while the
        ' controls get their first values below; it is reset at the end of Load.
        EventOff = True

        Me.Text = "ゆう！ケア／支援費・請求" + "　" + Me.Text

        ' Slots 0 to 7 are bound below, so ComEvent must hold at least eight entries, and each
        ' needs a new instance before BindControl.
        For intni = 0 To ComEvent.Length - 1
            ComEvent(intni) = New JaldeTro.ClassComEvent
        Next
        ComEvent(0).BindControl(ComboCityMei, System.Drawing.Color.SandyBrown)
        ComEvent(1).BindControl(GcDateSvcFrom, System.Drawing.Color.SandyBrown)
        ComEvent(2).BindControl(GcDateSvcTo, System.Drawing.Color.SandyBrown)
        ComEvent(3).BindControl(GcDateRecept, System.Drawing.Color.SandyBrown)
        ComEvent(4).BindControl(GcTextCSVTitle, System.Drawing.Color.SandyBrown)
        ComEvent(5).BindControl(RadioKeikaku, System.Drawing.Color.LightCoral)
        ComEvent(6).BindControl(RadioJisseki, System.Drawing.Color.LightCoral)
        ComEvent(7).BindControl(CheckHelper, System.Drawing.Color.LightCoral)

        ComDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbMain, "", "", "")

        'レジストリ読み込み
        Dim cn As New DordaVo.ClassComReg

        ' CSVPath is later joined straight to SelJigyoCD and "\", with no separator added between
        ' them.
        CSVPath = cn.ReadRegValue("COMMON", "CsvPath")
        TempPath = cn.ReadRegValue("COMMON", "TempPath")

        'クラス解放
        cn = Nothing

        'クラスのインスタンス作成
        Dim cnCMS As New DordaVo.ClassComSelJgInfo

        'コンボボックスに事業情報をセット
        If cnCMS.InputJgInfo = False Then
            ' Load ends here after closing, so no later setup runs for a form without business
            ' info.
            Me.Close()
            cnCMS = Nothing
            Return
        End If

        LabelJigyoCD.Text = cnCMS.JgyNo
        LabelJigyoMei.Text = cnCMS.JgyMei

        'クラス解放
        cnCMS = Nothing

        ' SelJigyoCD names the CSV subfolder and is the business key passed to CSVInfoSet.
        SelJigyoCD = LabelJigyoCD.Text

        'クラスのインスタンス作成
        Dim cnCD As New IxtaTix.ClassComData

        If cnCD.CityMasterRead(dsCity, "City") = False Then
            Me.Close()
            cnCD = Nothing
            Return
        End If

        'クラス解放
        cnCD = Nothing

        '市町村名入力コンボボックスセット
        ComboCityMei.Items.Add("（すべて）")
        ' Item 0 is "（すべて）", so combo item n matches row n-1 of dsCity.Tables(0); the city handler
        ' relies on this offset.
        For intni = 0 To dsCity.Tables(0).Rows.Count - 1
            ComboCityMei.Items.Add(dsCity.Tables(0).Rows(intni).Item("SMeiKanji"))
        Next
        ComboCityMei.SelectedIndex = 0

        ' Both service months default to the previous month and the processing month to the
        ' current one; EventOff keeps the service-month handlers from reacting.
        GcDateSvcFrom.Value = DateAdd(DateInterval.Month, -1, Now)
        GcDateSvcTo.Value = GcDateSvcFrom.Value
        GcDateRecept.Value = Now

        '表示部
        FGridList.Rows.Count = 1

        Dim cstyleM As C1.Win.C1FlexGrid.CellStyle
        ' Named grid styles "M" (black) and "W" (red, for warnings) are added so cells can take
        ' them by name.
        cstyleM = FGridList.Styles.Add("M")
        cstyleM.ForeColor = Color.Black

        '警告メッセージ
        Dim cstyleW As C1.Win.C1FlexGrid.CellStyle
        cstyleW = FGridList.Styles.Add("W")
        cstyleW.ForeColor = Color.Red

        'クラスのインスタンス作成
        Dim cnFRMID As New DordaVo.ClassComProc

        '「ゆうポート」レイアウト読込
        cnFRMID.FormSizeInitialize(Me)

        'クラス解放
        cnFRMID = Nothing

        EventOff = False

    End Sub


    ''' <summary>
    ''' 市町村名指定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ComboCityMei_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboCityMei.SelectedIndexChanged

        Dim stCityCD As String

        stCityCD = ""

        ' Index 0 leaves the code empty, meaning every city; index 3, for example, reads row 2.
        If ComboCityMei.SelectedIndex > 0 Then
            stCityCD = dsCity.Tables(0).Rows(ComboCityMei.SelectedIndex - 1).Item("ShicyousonCD")
        End If

        LabelCityCD.Text = stCityCD
        ' A new city makes the last listing stale, so the name is cleared and the toolbar buttons
        ' are switched off until ButtonShow runs again.
        GcTextCSVTitle.Text = ""

        ToolButtonEnabled(False)

    End Sub


    ''' <summary>
    ''' サービス年月FROM
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub GcDateSvcFrom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcDateSvcFrom.ValueChanged

        ' The handler is skipped during Load and while the other month handler is adjusting this
        ' control.
        If EventOff = True Then
            Return
        End If

        GcTextCSVTitle.Text = ""
        ToolButtonEnabled(False)

        ' EventOff is set before GcDateSvcTo is changed, so GcDateSvcTo_ValueChanged does not run
        ' in reply.
        EventOff = True

        If GcDateSvcFrom.Value.ToString <> "" And _
            GcDateSvcTo.Value.ToString <> "" Then
            ' A From month later than To pulls To up to it; From June with To April gives To June.
            If GcDateSvcFrom.Value > GcDateSvcTo.Value Then                     'サービス終了年月を合わせる
                GcDateSvcTo.Value = GcDateSvcFrom.Value
            End If
        End If

        EventOff = False

    End Sub


    ''' <summary>
    ''' サービス年月TO
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub GcDateSvcTo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcDateSvcTo.ValueChanged

        If EventOff = True Then
            Return
        End If

        GcTextCSVTitle.Text = ""
        ToolButtonEnabled(False)

        EventOff = True

        If GcDateSvcFrom.Value.ToString <> "" And _
            GcDateSvcTo.Value.ToString <> "" Then
            ' The mirror case: a To month earlier than From pulls From down to it.
            If GcDateSvcTo.Value < GcDateSvcFrom.Value Then                     'サービス開始年月を合わせる
                GcDateSvcFrom.Value = GcDateSvcTo.Value
            End If
        End If

        EventOff = False

    End Sub


    ''' <summary>
    ''' 処理年月
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub GcDateRecept_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcDateRecept.ValueChanged

        Dim stFName As String
        Dim stYM As String

        If GcDateRecept.Value.ToString = "" Then
            Return
        End If

        stFName = GcTextCSVTitle.Text
        stYM = Format(GcDateRecept.Value, "yyMM")

        If stFName <> "" Then
            ' The yyMM part is replaced only when characters 2 to 5 are numeric; "J" + old four
            ' digits + "_00_…" keeps its first character and everything from position 6, and takes
            ' the new yyMM.
            If IsNumeric(Mid(stFName, 2, 4)) = True Then
                stFName = Mid(stFName, 1, 1) + stYM + Mid(stFName, 6)
                GcTextCSVTitle.Text = stFName
            End If
        End If

    End Sub


    ''' <summary>
    ''' 対象者抽出
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ButtonShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShow.Click

        ' When ShowList returns False, the file name is left unchanged.
        If ShowList() = False Then
            Return
        End If

        Dim stYM As String
        Dim stWork As String

        stYM = ""

        stWork = ""

        If GcDateRecept.Value.ToString = "" Then
            ' The current month is used when no processing month is set.
            stYM = Format(Now, "yyMM")
        Else
            stYM = Format(GcDateRecept.Value, "yyMM")
        End If

        If LabelCityCD.Text <> "" Then
            stWork = "_" + LabelCityCD.Text
        End If

        ' For city 012345 this gives "J"+yyMM+"_00_012345", and for all cities "J"+yyMM+"_00". The
        ' digits sit at positions 2 to 5, which is what GcDateRecept_ValueChanged rewrites.
        GcTextCSVTitle.Text = "J" + stYM + "_00" + stWork

    End Sub


    ''' <summary>
    ''' 伝送用ファイルCSV出力
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TButtonCSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonCSV.Click

        Me.Enabled = True

        Dim stCityCD As String

        stCityCD = LabelCityCD.Text

        ' "000000" stands for all cities in the CSV info record.
        If stCityCD = "" Then
            stCityCD = "000000"
        End If

        Dim stYMSvcFrom As String
        Dim stYMSvcTo As String
        Dim stYMReceipt As String
        Dim stName As String

        ' The months stored with the file use six-digit yyyyMM, unlike the yyMM in the file name.
        stYMSvcFrom = Format(GcDateSvcFrom.Value, "yyyyMM")
        stYMSvcTo = Format(GcDateSvcTo.Value, "yyyyMM")

        If GcDateRecept.Value.ToString = "" Then
            MsgBox("処理年月を指定してください。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            Return
        Else
            stYMReceipt = Format(GcDateRecept.Value, "yyyyMM")
        End If

        Dim cnCLS As DordaVo.ClassComProc

        HelperMeiOn = False

        cnCLS = New DordaVo.ClassComProc

        ' The result of RemoveSQLErrString is written back, so the name shown is the one used; if
        ' it comes back empty, the export stops.
        GcTextCSVTitle.Text = cnCLS.RemoveSQLErrString(GcTextCSVTitle.Text)
        If GcTextCSVTitle.Text = "" Then
            MsgBox("ファイル名を入力してください。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            Return
        End If

        stName = GcTextCSVTitle.Text

        'ファイル名のチェック
        If cnCLS.FileNameCheck(stName) = False Then
            Return
        End If

        'CSVファイルパス名取得

        Dim stCSVFile As String

        ' Each business code has its own subfolder under CSVPath.
        stCSVFile = CSVPath + SelJigyoCD + "\"

        If cnCLS.CreateDirectory(stCSVFile) = False Then
            Return
        End If

        stCSVFile = stCSVFile + stName + ".csv"

        ' Cancelling the overwrite prompt stops before anything is written.
        If My.Computer.FileSystem.FileExists(stCSVFile) = True Then
            If MsgBox("同名のファイルが存在します。" + vbCrLf + "上書きしますか？", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "ゆう！ケア") = MsgBoxResult.Cancel Then
                Return
            End If
        End If

        'クラス解放
        cnCLS = Nothing

        'データCSV出力
        If MakeJissekiCSV(stYMReceipt, stCSVFile) = False Then
            Return
        End If

        If UpdateCSVMakeDate() = False Then      'CSV作成年月日更新
            Return
        End If

        'クラスのインスタンス作成
        Dim cnCD As New IxtaTix.ClassComData

        ' The record is stored as type JissekiKiroku, together with the service range and the
        ' processing month.
        If cnCD.CSVInfoSet(SelJigyoCD, stCityCD, stName, IxtaTix.ClassComData.CSVType.JissekiKiroku, stYMSvcFrom, stYMSvcTo, stYMReceipt) = False Then
            Return
        End If

        'クラス解放
        cnCD = Nothing

        '完了メッセージ
        MsgBox("伝送用ファイルの作成が完了しました。", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "ゆう！ケア")

        '請求管理データリスト表示
        ShowList()

        Me.Enabled = True

    End Sub


End Class
