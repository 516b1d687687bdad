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
            ComEvent(intI) = Nothing
        Next

        'データセット破棄
        If dsService IsNot Nothing Then dsService.Dispose()
        ' Each data set is disposed only if it was created. Either one may still be Nothing when
        ' the form closes.
        If dsHontaiSisetu IsNot Nothing Then dsHontaiSisetu.Dispose()

    End Sub

    Private Sub FormService_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' An OK close goes through only once SaveFlg is True; until then the close is cancelled
        ' and the form stays open.
        If Me.DialogResult = System.Windows.Forms.DialogResult.OK Then
            If SaveFlg = False Then
                e.Cancel = True
            End If
        Else
            ' Every close without an OK result asks first. DefaultButton2 makes Cancel the
            ' default, so pressing Enter keeps the form open.
            Select Case MsgBox("編集内容を保存せずにこの画面を閉じます。" & vbCrLf & _
                   "よろしいですか？", MsgBoxStyle.OkCancel Or MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.Question, "ゆう！ケア")
                Case MsgBoxResult.Cancel
                    ' Cancelling here keeps the form open with its edits. OK falls through to Case
                    ' Else, and the close goes ahead without saving.
                    e.Cancel = True
                Case Else
            End Select
        End If

    End Sub

    Private Sub FormService_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'キャプション設定
        Me.Text = "ゆう！ケア／支援費・請求　事業者サービス情報"

        'コントロールの配色設定
        ControlBackColorSet()

        'コンボボックス設定
        With ComboEiyouHaiti.Items
            .Clear()
            ' Each list puts なし at index 0, so the SelectedIndex = 0 that follows makes "none" the
            ' starting choice.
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

        ' For any other mode, the labels, buttons and selected service are left as they are.
        Select Case EditMode

            Case EditType.ADD

                LabelMode.Text = "新規作成"
                ' A new entry has no list to work on yet, so the grid and its add and delete
                ' buttons stay off.
                FGridMain.Enabled = False
                ButtonAdd.Enabled = False
                ButtonDelete.Enabled = False
                ' Only these types are enabled for a new entry. The other radios keep the state
                ' they already have, and the call below may still change what is shown.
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

                ' These starting values are the selection until the user picks another type.
                SelectServiceCD = "11"
                SelectServiceName = "居宅介護"

            Case EditType.CORRECT

                LabelMode.Text = "変更"
                ' In change mode the list and its add and delete buttons are usable, but every
                ' service type radio is disabled, so the type of an existing entry cannot be
                ' changed.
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


                ' In change mode, the service type comes from the entry being edited instead of
                ' the default.
                SelectServiceCD = EditServiceCD
                SelectServiceName = EditServiceName

        End Select

        '事業所名称設定
        Me.LabelJigyosyaName.Text = EditJigyoName

        ' If the list cannot be shown, the rest of Load is skipped. The save button is not enabled
        ' here, and the form sizing is not applied.
        If ItiranShow() = False Then Exit Sub

        '一覧表示
        FGridMain.Row = -1  'クリックイベントが発生するように
        ' Row is set to -1 first, so moving to 1 always counts as a row change, even when row 1
        ' was already current.
        FGridMain.Row = 1
        ButtonSave.Enabled = True

        'フォームの編集可能状態設定
        Dim ClsControl As New ClassComProc
        With ClsControl
            Call .FormSizeInitialize(Me)
            ClsControl = Nothing
        End With

    End Sub

End Class
