' Sets up the service-information edit form when it loads: it fills the combo boxes, sets the
' controls for the current EditMode, binds focus-colour handlers to input controls, and loads the
' history of service periods into the grid. Load calls ControlBackColorSet first and then
' ItiranShow, which fills dsService and writes one grid row for each dataset row. The first grid
' row is selected and the Save button is enabled only if that read succeeds. ComEvent,
' ComKanaEvent and the two datasets are form state shared by these methods and released in
' FormClosed. FormClosing decides from DialogResult and SaveFlg whether the close may go ahead.
Option Strict Off
Option Explicit On

Imports JaldeTro
Imports DordaVo

Partial Public Class FormService
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

#End Region

    '選択しているサービス種類コード

    '選択しているサービス種類名称

    'フリガナ入力コントロール（カスタムイベント）

    '入力コントロールイベント


    'データセット（サービス種類）

    'データセット（本体施設）


    Private Sub FormService_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        'フリガナ入力コントロールのイベント（解放）
        ComKanaEvent = Nothing

        '入力コントロールのイベント（解放）
        For intI As Integer = 0 To ComEvent.Length - 1
            ' Each slot filled by ControlBackColorSet is cleared, so the handler objects no longer
            ' hold references to the form's controls.
            ComEvent(intI) = Nothing
        Next

        'データセット破棄
        If dsService IsNot Nothing Then dsService.Dispose()
        ' Both datasets are checked for Nothing before disposal, so closing works even if one was
        ' never created.
        If dsHontaiSisetu IsNot Nothing Then dsHontaiSisetu.Dispose()

    End Sub

    Private Sub FormService_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' An OK result does not close the form by itself: while SaveFlg is False the close is
        ' cancelled and the form stays open.
        If Me.DialogResult = System.Windows.Forms.DialogResult.OK Then
            If SaveFlg = False Then
                e.Cancel = True
            End If
        Else
            ' Any other close asks for confirmation that unsaved edits will be discarded.
            ' DefaultButton2 makes Cancel the default answer, so pressing Enter keeps the form
            ' open.
            Select Case MsgBox("編集内容を保存せずにこの画面を閉じます。" & vbCrLf & _
                   "よろしいですか？", MsgBoxStyle.OkCancel Or MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.Question, "ゆう！ケア")
                Case MsgBoxResult.Cancel
                    e.Cancel = True
                ' OK leaves e.Cancel untouched, so the form closes and the edits are discarded.
                Case Else
            End Select
        End If

    End Sub

    ''' <summary>
    ''' The order matters here: the controls are configured before ItiranShow runs, and grid
    ''' selection and saving follow only a successful read.
    ''' </summary>
    Private Sub FormService_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'キャプション設定
        Me.Text = "ゆう！ケア／支援費・請求　事業者サービス情報"

        'コントロールの配色設定
        ControlBackColorSet()

        'コンボボックス設定
        With ComboEiyouHaiti.Items
            ' Clearing first keeps the items from being duplicated if Load runs again. Index 0,
            ' "なし", is the default selection in every combo.
            .Clear()
            .Add("なし")
            .Add("その他栄養士")
            .Add("常勤栄養士")
            .Add("常勤管理栄養士")
        End With
        ComboEiyouHaiti.SelectedIndex = 0

        With ComboTokuteiJigyo.Items
            .Clear()
            .Add("なし")
            .Add("加算Ⅰ")
            .Add("加算Ⅱ")
            .Add("加算Ⅲ")
        End With
        ComboTokuteiJigyo.SelectedIndex = 0

        With ComboFukusiSenmon.Items
            .Clear()
            .Add("なし")
            .Add("加算Ⅰ")
            .Add("加算Ⅱ")
        End With
        ComboFukusiSenmon.SelectedIndex = 0

        With ComboSyoguuKaizen.Items
            .Clear()
            .Add("なし")
            .Add("あり")
        End With
        ComboSyoguuKaizen.SelectedIndex = 0

        ' ADD opens a single new period, so the grid and the add and delete buttons are disabled
        ' and the service-type radios can be chosen. CORRECT edits an existing history, so the
        ' grid is enabled and the service type is locked.
        Select Case EditMode

            Case EditType.ADD

                LabelMode.Text = "新規作成"
                FGridMain.Enabled = False
                ButtonAdd.Enabled = False
                ButtonDelete.Enabled = False
                Me.RadioService11.Enabled = True
                Me.RadioService12.Enabled = True
                Me.RadioService13.Enabled = True
                Me.RadioService15.Enabled = True
                Me.RadioService22.Enabled = True
                Me.RadioService24.Enabled = True
                Me.RadioService31.Enabled = True
                Me.RadioService32.Enabled = True
                Me.RadioService33.Enabled = True
                Me.RadioService41.Enabled = True
                Me.RadioService43.Enabled = True
                Me.RadioService46.Enabled = True
                Me.RadioService52.Enabled = True

                'サービス種類別表示切替
                SvcSyuruiShowChange(CInt(Now.ToString("yyyyMM01")))

                ' A new record starts with service code 11 and its matching name. ItiranShow
                ' copies both into the initial row, so they must be set before it runs.
                SelectServiceCD = "11"
                SelectServiceName = "居宅介護"

            Case EditType.CORRECT

                LabelMode.Text = "変更"
                FGridMain.Enabled = True
                ButtonAdd.Enabled = True
                ButtonDelete.Enabled = True
                Me.RadioService11.Enabled = False
                Me.RadioService12.Enabled = False
                Me.RadioService13.Enabled = False
                Me.RadioService22.Enabled = False
                Me.RadioService23.Enabled = False
                Me.RadioService24.Enabled = False
                Me.RadioService31.Enabled = False
                Me.RadioService32.Enabled = False
                Me.RadioService33.Enabled = False
                Me.RadioService34.Enabled = False
                Me.RadioService41.Enabled = False
                Me.RadioService42.Enabled = False
                Me.RadioService43.Enabled = False
                Me.RadioService44.Enabled = False
                Me.RadioService45.Enabled = False
                Me.RadioService46.Enabled = False
                Me.RadioService51.Enabled = False
                Me.RadioService81.Enabled = False
                Me.RadioService82.Enabled = False
                Me.RadioService83.Enabled = False
                Me.RadioService84.Enabled = False
                Me.RadioService85.Enabled = False
                Me.RadioService86.Enabled = False
                Me.RadioService91.Enabled = False
                Me.RadioService92.Enabled = False
                Me.RadioService93.Enabled = False
                Me.RadioService94.Enabled = False
                Me.RadioService95.Enabled = False
                Me.RadioService15.Enabled = False
                Me.RadioService52.Enabled = False


                ' CORRECT mode takes the service code and name passed in by the caller, with no
                ' default.
                SelectServiceCD = EditServiceCD
                SelectServiceName = EditServiceName

        End Select

        '事業所名称設定
        Me.LabelJigyosyaName.Text = EditJigyoName

        ' If the read fails, Load stops here. No grid row is selected, Save stays as it was, and
        ' FormSizeInitialize is not called.
        If ItiranShow() = False Then Exit Sub

        '一覧表示
        FGridMain.Row = -1  'クリックイベントが発生するように
        ' Row 0 is the header, so row 1 is the newest period, because the query sorts by FromDay
        ' descending.
        FGridMain.Row = 1
        ButtonSave.Enabled = True

        'フォームの編集可能状態設定
        Dim ClsControl As New ClassComProc
        With ClsControl
            ' Called last, after every control has been enabled or disabled for the current mode.
            Call .FormSizeInitialize(Me)
            ClsControl = Nothing
        End With

    End Sub

    ' *************************************************************************************
    '	機能：入力コントロールの配色設定（フォーカス時の背景色）
    '	引数：なし
    '	戻値：なし
    '	機能：ComEvent に入力コントロールを順に結び付け、事業者名称とカナを
    '	      ComKanaEvent に結び付ける（FormJigyosya_Load と同じ色）
    '	備考：選択時に自分で背景色を変えるサービス種類・食費・光熱水費の
    '	      ラジオボタンは除く
    ' *************************************************************************************
    Private Sub ControlBackColorSet()

        ' i counts only the controls that receive a colour, and it is also the next free ComEvent
        ' slot.
        Dim i As Integer = 0
        Dim Ctrl As Control
        Dim Pending As New System.Collections.Generic.Queue(Of Control)

        'フリガナ入力コントロール
        ComKanaEvent.BindControl(GcIme1, GcTextJigyosyaName, GcTextJigyosyaKana, Color.SandyBrown)

        '入力コントロール
        Pending.Enqueue(Me)
        ' A queue walks the control tree breadth-first, so controls inside panels and group boxes
        ' are reached as well as the top-level ones.
        While Pending.Count > 0
            For Each Ctrl In Pending.Dequeue().Controls
                Pending.Enqueue(Ctrl)

                Dim SetColor As Color = Color.Empty
                If TypeOf Ctrl Is CheckBox Then
                    SetColor = Color.LightCoral
                ElseIf TypeOf Ctrl Is RadioButton Then
                    If Ctrl.Name Like "RadioSvc*" Then SetColor = Color.LightCoral
                ElseIf TypeOf Ctrl Is GrapeCity.Win.Editors.GcDate OrElse TypeOf Ctrl Is GrapeCity.Win.Editors.GcNumber _
                    OrElse TypeOf Ctrl Is GrapeCity.Win.Editors.GcMask OrElse TypeOf Ctrl Is ComboBox _
                    OrElse TypeOf Ctrl Is NumericUpDown Then
                    SetColor = Color.SandyBrown
                End If
                ' Controls left with Color.Empty are skipped without using a ComEvent slot.
                If SetColor.IsEmpty Then Continue For

                If i > ComEvent.Length - 1 Then
                    ' The array grows one slot at a time when it is full. For example, if ComEvent
                    ' has length 3, the fourth coloured control resizes it to upper bound 3.
                    ReDim Preserve ComEvent(i)
                End If
                ComEvent(i) = New ClassComEvent
                ComEvent(i).BindControl(Ctrl, SetColor)
                i += 1
            Next
        End While

    End Sub

    ' *************************************************************************************
    '	機能：履歴一覧を表示する
    '	引数：なし
    '	戻値：True --- 正常、False --- 読込エラー
    '	機能：EditJgySvcID の T003_JgySvc を開始日の降順で dsService に読み込み、
    '	      新規作成の場合は初期値の行を１行作る
    '	備考：列 0 開始日、1 ～、2 終了日、3 dsService の行番号、4 登録済は○
    ' *************************************************************************************
    Private Function ItiranShow() As Boolean

        '一覧の初期化
        FGridMain.Rows.Count = 1

        ' The ? placeholder is filled from the parameter array passed to DataFill, which here
        ' holds EditJgySvcID.
        Dim strSql As String = "SELECT * FROM T003_JgySvc"
        strSql &= " WHERE JgySvcKanriID = ?"
        strSql &= " ORDER BY FromDay DESC"

        ' The dataset is cleared before filling, so rows from an earlier read are not kept
        ' alongside the new ones.
        dsService.Clear()
        If ComDB.DataFill(dsService, strSql, "T003", New Object() {EditJgySvcID}) = False Then
            Return False
        End If

        Dim i As Integer

        ' In ADD mode an unsaved row is appended with RowState Added, and default values are
        ' written to Rows(0).
        If EditMode = EditType.ADD Then
            dsService.Tables(0).Rows.Add()
            With (dsService.Tables(0).Rows(0))
                .Item("JgySvcKanriID") = EditJgySvcID
                ' The start date is the first day of the current month as a yyyyMM01 string, and
                ' ToDay 99999999 is written as the end date.
                .Item("FromDay") = Now.ToString("yyyyMM01")
                .Item("ToDay") = 99999999
                .Item("JgyNo") = EditJigyoNo
                .Item("PublicOrg") = 0
                .Item("ShiteiKbn") = 0
                .Item("SvcJgyMei") = EditJigyoName
                .Item("SvcJgyMeiKana") = EditJigyoKana
                .Item("Telephone") = EditTel
                .Item("SvcSyuruiCD") = SelectServiceCD
                .Item("SvcSyuruiMei") = SelectServiceName
                .Item("TeiCyou") = 1
                .Item("JinKetsu") = 1
                .Item("Eiyou") = 1
                .Item("ShiCyoukakuShien") = 1
                .Item("Hkf_SyhFlg") = 2
                .Item("Hkf_Syh_Brf") = 0
                .Item("Hkf_Syh_Lnc") = 0
                .Item("Hkf_Syh_Spr") = 0
                .Item("Hkf_Syh_Day") = 1578
                .Item("Hkf_KnsFlg") = 2
                .Item("Hkf_Kns_Day") = 0
                .Item("Hkf_Kns_Month") = 10000
                .Item("Hkf_Rent") = 0
                .Item("Gekihen80") = 0
                .Item("Gekihen90") = 0
                .Item("SisetuKbn") = ""
                .Item("JininHaitiKbn") = ""
                .Item("TeiinKbn") = ""
                .Item("KiboFrom") = 1
                .Item("KiboTo") = 999
                .Item("TokuteiJigyo") = 1
                .Item("FukusiSenmon") = 1
                .Item("YakanSienRiyo") = 0
                .Item("SvcRiyoTeiin") = 21
                .Item("TankiKbn") = 2
                .Item("TankiHontaiSvc") = DBNull.Value
                .Item("IkouAntei") = 0
                .Item("SyoguKaizen") = 1
                .Item("SyoguGensan") = 0
            End With
        End If

        ' EventFlg is held False only while the row count changes, and it is set back to True
        ' before the cells are filled.
        EventFlg = False
        ' The grid has one header row plus one row for each dataset row, so dataset row i appears
        ' on grid row i + 1.
        FGridMain.Rows.Count = dsService.Tables(0).Rows.Count + 1
        EventFlg = True

        Dim ComProc As New DordaVo.ClassComProc

        For i = 0 To dsService.Tables(0).Rows.Count - 1

            With dsService.Tables(0).Rows(i)
                ' The start and end dates are shown in Japanese-era format through
                ' ClassComProc.LongDateToString.
                FGridMain(i + 1, 0) = ComProc.LongDateToString(.Item("FromDay"), DordaVo.ClassComProc.DateFormat.WaReki, True, False)
                FGridMain(i + 1, 1) = "～"
                FGridMain(i + 1, 2) = ComProc.LongDateToString(.Item("ToDay"), DordaVo.ClassComProc.DateFormat.WaReki, True, False)
                ' Column 3 keeps the dataset row index, so a grid row can be mapped back to
                ' dsService. For example, grid row 1 holds 0.
                FGridMain(i + 1, 3) = i
                ' 追加した行（未登録）は空欄：削除ボタンがデータセットの行番号を詰める
                FGridMain(i + 1, 4) = IIf(.RowState = DataRowState.Added, "", "○")
            End With
        Next i

        ComProc = Nothing

        ' Reaching this point means the read succeeded and the grid matches dsService row for row.
        Return True

    End Function

End Class
