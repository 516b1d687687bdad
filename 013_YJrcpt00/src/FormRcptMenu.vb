' Serves as a launcher menu for a set of billing screens. On load it reads the office master into
' dsJigyo, adds each office name to ComboJigyoMei and selects the first one. Every launch button
' first calls SelectJigyoInfoSet, which copies the selected row into a ClassComSelJgInfo and calls
' its OutputJgInfo. Only when that returns True does the handler hide the menu, show the target
' form modally, dispose it and show the menu again. Each combo item's index is also the row index
' into dsJigyo.Tables(0), so items must be added in the table's row order. dsJigyo lives as long
' as the form and is disposed in FormClosed.
Imports IxtaTix.ClassComData
Imports DordaVo.ClassComSelJgInfo
Imports DordaVo.ClassComProc

Public Class FormRcptMenu

    ''' <summary>
    ''' Holds the office master rows loaded in Load. The selection handler and SelectJigyoInfoSet
    ''' index Tables(0) by the combo's SelectedIndex, so this DataSet must stay filled and in the
    ''' same row order while the form is open.
    ''' </summary>
    Private dsJigyo As New DataSet

#Region "フォーム イベント"
    ''' <summary>
    ''' FormRcptMenu_FormClosed イベント・プロシージャ
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>フォームを閉じるときは、使用したデータセットを破棄する</remarks>
    Private Sub FormRcptMenu_FormClosed(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Disposes the form-lifetime DataSet after the form has closed. The Nothing check skips
        ' disposal when the field has already been cleared.
        If Not (dsJigyo Is Nothing) Then
            ' 使用したデータセットを破棄する
            dsJigyo.Dispose()
            dsJigyo = Nothing
        End If
    End Sub

    ''' <summary>
    ''' FormRcptMenu_Load イベント・プロシージャ
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>フォームロード時の処理</remarks>
    Private Sub FormRcptMenu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim clsComData As IxtaTix.ClassComData                    ' 共通処理（データアクセス関連）クラス
        Dim clsComProc As DordaVo.ClassComProc
        Dim intCnt As Integer = 0
        Dim dtJigyo As DataTable
        Dim sTitle As String                                        ' フォームタイトル用

        ' フォームタイトルを設定
        sTitle = Me.Text
        ' Adds a fixed caption in front of the title set in the designer, so the designer text
        ' ends up at the end of the window title.
        Me.Text = "ゆう！ケア／支援費・請求　" & sTitle

        ' 事業者名称の読み込み
        clsComData = New IxtaTix.ClassComData
        ' The optional arguments keep their defaults, and dsJigyo is the DataSet being filled. The
        ' last argument names the table, but later code reads Tables(0) by position. A False
        ' result closes the menu and leaves Load before the combo is filled.
        If clsComData.JigyoMasterRead(dsJigyo, , , "JgyBase") = False Then
            Me.Close()
            clsComData = Nothing
            Exit Sub
        Else
            clsComData = Nothing
        End If
        ' データセット（Ｔａｂｌｅ名は'JgyBase'(事業所マスタ)）から
        ' データテーブルを生成
        ' 表示コントロールに指定されているコンボボックスへ表示する
        dtJigyo = dsJigyo.Tables(0)
        ' Items are added in row order, so combo item i always matches Rows(i). Both the selection
        ' handler and SelectJigyoInfoSet depend on this.
        For intCnt = 0 To dtJigyo.Rows.Count - 1
            ComboJigyoMei.Items.Add(CType(dtJigyo.Rows(intCnt)("JgyMei"), String))
        Next intCnt
        ' Setting SelectedIndex to 0 just below raises SelectedIndexChanged, which fills
        ' LabelJigyoCD with the first office's number before the form is shown.
        dtJigyo = Nothing
        ' コンボボックスの最初の要素を選択状態にする
        ' （コンボボックスの最初の要素が表示された状態になる）。
        ComboJigyoMei.SelectedIndex = 0

        ' フォームサイズの初期化
        clsComProc = New DordaVo.ClassComProc
        ' Runs last in Load, after the combo is populated, and passes the form itself to the
        ' shared helper.
        clsComProc.FormSizeInitialize(Me)
        clsComProc = Nothing
    End Sub

    ''' <summary>
    ''' FormRcptMenu_Resize イベント・プロシージャ
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub FormRcptMenu_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

        ' Keeps each rectangle shape 25 pixels to the left of its button, so the two move together
        ' when the layout shifts on resize.
        RectangleShape1.Left = ButtonSeikyuInput2.Left - 25
        RectangleShape2.Left = ButtonSeikyuInput3.Left - 25

        GroupJisseki.Left = GroupKaigoKunren.Left
        ' Splits GroupKaigoKunren's width into three columns with 4-pixel gaps. Each of the first
        ' two columns gets a third of the width, truncated, minus 2. For a width of 600, Int(200)
        ' - 2 gives 198, so GroupKeikaku starts at Left + 202 and GroupKeiyaku at Left + 404.
        GroupJisseki.Width = CInt(Int(GroupKaigoKunren.Width / 3) - 2)
        GroupKeikaku.Left = GroupJisseki.Left + GroupJisseki.Width + 4
        GroupKeikaku.Width = GroupJisseki.Width
        GroupKeiyaku.Left = GroupKeikaku.Left + GroupKeikaku.Width + 4
        ' The last group takes whatever width remains, so its right edge lines up with
        ' GroupKaigoKunren's. With a width of 600 that is 600 - 404 = 196. With 601 it is 197,
        ' because the leftover from truncation lands here.
        GroupKeiyaku.Width = GroupKaigoKunren.Left + GroupKaigoKunren.Width - GroupKeiyaku.Left
    End Sub

#End Region

#Region "コントロール イベント"
    ''' <summary>
    ''' ComboJigyoMei_SelectedIndexChanged イベント・プロシージャ
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>コンボボックスでの選択が変更されたとき、事業所番号ラベルの内容を変更する</remarks>
    Private Sub ComboJigyoMei_SelectedIndexChanged(ByVal sender As System.Object, _
                ByVal e As System.EventArgs) Handles ComboJigyoMei.SelectedIndexChanged
        ' Shows the JgyNo of the row at the same position as the selected item. This relies on the
        ' combo and Tables(0) sharing the same row order.
        LabelJigyoCD.Text = dsJigyo.Tables(0).Rows(ComboJigyoMei.SelectedIndex)("JgyNo").ToString
    End Sub

#Region "実績記録票"
    ''' <summary>
    ''' ButtonJisseki_Click イベント・プロシージャ
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>実績記録票作成画面へ引き渡すデータを指定して、実績記録票作成画面を開く</remarks>
    Private Sub ButtonJisseki_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJisseki.Click
        ' 指定事業所情報をクラスに保存する
        If SelectJigyoInfoSet() = False Then
            ' When the office information could not be stored, nothing is opened and the menu
            ' stays visible.
            Exit Sub
        End If

        ' 実績記録票作成画面をモーダルで表示
        Me.Hide()                                                   ' メニュー画面を隠す
        ' ShowDialog blocks here until the child form closes. A form shown modally is only hidden
        ' when closed, not disposed, so Dispose is called explicitly before the menu is shown
        ' again.
        Dim frmJissekiMain As New SytaRix.FormJisseki()            ' 実績記録票作成画面クラス
        frmJissekiMain.ShowDialog()                                 ' 実績記録票作成画面を開く
        frmJissekiMain.Dispose()
        frmJissekiMain = Nothing                                    ' インスタンスの解放
        Me.Show()                                                   ' メニュー画面の表示
    End Sub
#End Region

#Region "計画作成費請求書"
    ''' <summary>
    ''' ButtonKeikaku_Click イベント・プロシージャ
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>計画作成費請求書作成画面へ引き渡すデータを指定して、計画作成費請求書作成画面を開く</remarks>
    Private Sub ButtonKeikaku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKeikaku.Click
        ' 指定事業所情報をクラスに保存する
        If SelectJigyoInfoSet() = False Then
            Exit Sub
        End If

        ' 計画作成費請求書作成画面をモーダルで表示
        Me.Hide()                                                   ' メニュー画面を隠す
        ' Uses the same hide, modal show, dispose and reshow sequence as the other launch buttons,
        ' here for the plan-cost billing form.
        Dim frmKeikakuMain As New YJpskd00.FormPlanSeikyu()            ' 計画作成費請求書作成画面クラス
        frmKeikakuMain.ShowDialog()                                 ' 計画作成費請求書作成画面を開く
        frmKeikakuMain.Dispose()
        frmKeikakuMain = Nothing                                    ' インスタンスの解放
        Me.Show()                                                   ' メニュー画面の表示
    End Sub
#End Region

#Region "契約報告書"
    ''' <summary>
    ''' ButtonKeiyaku_Click イベント・プロシージャ
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>契約報告書作成画面へ引き渡すデータを指定して、契約報告書作成画面を開く</remarks>
    Private Sub ButtonKeiyaku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKeiyaku.Click
        ' 指定事業所情報をクラスに保存する
        If SelectJigyoInfoSet() = False Then
            Exit Sub
        End If

        ' 契約報告書作成画面をモーダルで表示
        Me.Hide()                                                   ' メニュー画面を隠す
        ' Uses the same modal sequence for the contract report form. The menu comes back only
        ' after that form is closed.
        Dim frmKeiyakuMain As New ContractReport.FormKeiyaku()            ' 契約報告書作成画面クラス
        frmKeiyakuMain.ShowDialog()                                 ' 契約報告書作成画面を開く
        frmKeiyakuMain.Dispose()
        frmKeiyakuMain = Nothing                                    ' インスタンスの解放
        Me.Show()                                                   ' メニュー画面の表示
    End Sub
#End Region

#Region "介護給付費請求情報入力・給付費請求書作成"
    ''' <summary>
    ''' ButtonSeikyuInput_Click イベント・プロシージャ
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>介護給付費請求情報入力画面へ引き渡すデータを指定して、介護給付費請求情報入力画面を開く</remarks>
    Private Sub ButtonSeikyuInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSeikyuInput.Click, ButtonSeikyuInput2.Click, ButtonSeikyuInput3.Click
        ' 指定事業所情報をクラスに保存する
        If SelectJigyoInfoSet() = False Then
            Exit Sub
        End If

        ' 介護給付費請求情報入力画面（ｓｅｌｅｃｔ)をモーダルで表示
        Me.Hide()                                                   ' メニュー画面を隠す
        ' Three SeikyuInput buttons share this handler, so each of them opens the same selection
        ' form with the same office data.
        Dim frmSeikyuInputMain As New TorroTec.FormSelect()            ' 介護給付費請求情報入力画面クラス
        frmSeikyuInputMain.ShowDialog()                             ' 介護給付費請求情報入力画面を開く
        frmSeikyuInputMain.Dispose()
        frmSeikyuInputMain = Nothing                                ' インスタンスの解放
        Me.Show()                                                   ' メニュー画面の表示

    End Sub
#End Region

#Region "利用者負担額一覧表作成"
    ''' <summary>
    ''' ButtonFutanList_Click イベント・プロシージャ
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>利用者負担額一覧表作成画面へ引き渡すデータを指定して、利用者負担額一覧表作成画面を開く</remarks>
    Private Sub ButtonFutanList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFutanList.Click
        ' 指定事業所情報をクラスに保存する
        If SelectJigyoInfoSet() = False Then
            Exit Sub
        End If

        ' 利用者負担額一覧表作成画面をモーダルで表示
        Me.Hide()                                                   ' メニュー画面を隠す
        ' Uses the same modal sequence for the user-charge list form, after the office information
        ' has been stored.
        Dim frmFutanListMain As New YJrftd00.FormSelect()           ' 利用者負担額一覧表作成画面クラス
        frmFutanListMain.ShowDialog()                                 ' 利用者負担額一覧表作成画面を開く
        frmFutanListMain.Dispose()
        frmFutanListMain = Nothing                                    ' インスタンスの解放
        Me.Show()                                                   ' メニュー画面の表示
    End Sub
#End Region

#Region "他社分利用者負担"
    ''' <summary>
    ''' ButtonTasyaFutan_Click イベント・プロシージャ
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>他社分利用者負担額入力画面へ引き渡すデータを指定して、他社分利用者負担額入力画面を開く</remarks>
    Private Sub ButtonTasyaFutan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTasyaFutan.Click
        ' 指定事業所情報をクラスに保存する
        If SelectJigyoInfoSet() = False Then
            Exit Sub
        End If

        ' 他社分利用者負担額入力画面をモーダルで表示
        Me.Hide()                                                   ' メニュー画面を隠す
        ' Uses the same modal sequence for the input form for other providers' user charges.
        Dim frmTasyaFutanMain As New YJtrfn00.FormSelect()          ' 他社分利用者負担額入力画面クラス
        frmTasyaFutanMain.ShowDialog()                              ' 他社分利用者負担額入力画面を開く
        frmTasyaFutanMain.Dispose()
        frmTasyaFutanMain = Nothing                                 ' インスタンスの解放
        Me.Show()                                                   ' メニュー画面の表示
    End Sub
#End Region

#Region "上限額管理"
    ''' <summary>
    ''' ButtonJogenKanri_Click イベント・プロシージャ
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>上限額管理画面へ引き渡すデータを指定して、上限額管理画面を開く</remarks>
    Private Sub ButtonJogenKanri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJogenKanri.Click
        ' 指定事業所情報をクラスに保存する
        If SelectJigyoInfoSet() = False Then
            Exit Sub
        End If

        ' 上限額管理画面をモーダルで表示
        Me.Hide()                                                   ' メニュー画面を隠す
        ' Uses the same modal sequence for the upper-limit management form.
        Dim frmKanriMain As New YJgkrn00.FormSelect()               ' 上限額管理画面クラス
        frmKanriMain.ShowDialog()                                   ' 上限額管理画面を開く
        frmKanriMain.Dispose()
        frmKanriMain = Nothing                                      ' インスタンスの解放
        Me.Show()                                                   ' メニュー画面の表示
    End Sub
#End Region

#Region "上限額管理結果票作成"
    ''' <summary>
    ''' ButtonJogenKekka_Click イベント・プロシージャ
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>上限額管理結果票作成画面へ引き渡すデータを指定して、上限額管理結果票作成画面を開く</remarks>
    Private Sub ButtonJogenKekka_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJogenKekka.Click
        ' 指定事業所情報をクラスに保存する
        If SelectJigyoInfoSet() = False Then
            Exit Sub
        End If

        ' 上限額管理結果票作成画面をモーダルで表示
        Me.Hide()                                                   ' メニュー画面を隠す
        ' Uses the same modal sequence for the upper-limit result form.
        Dim frmKekkaMain As New YJgkrd00.FormSelect()               ' 上限額管理結果票作成画面クラス
        frmKekkaMain.ShowDialog()                                   ' 上限額管理結果票作成画面を開く
        frmKekkaMain.Dispose()
        frmKekkaMain = Nothing                                      ' インスタンスの解放
        Me.Show()                                                   ' メニュー画面の表示
    End Sub
#End Region

#Region "給付費請求書作成"
    ''' <summary>
    ''' ButtonKyufuSeikyu_Click イベント・プロシージャ
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>給付費請求書作成画面へ引き渡すデータを指定して、給付費請求書作成画面を開く</remarks>
    Private Sub ButtonKyufuSeikyu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKyufuSeikyu.Click
        ' 指定事業所情報をクラスに保存する
        If SelectJigyoInfoSet() = False Then
            Exit Sub
        End If

        ' 給付請求書作成画面を開く
        Me.Hide()                                                   ' メニュー画面を隠す
        ' Uses the same modal sequence for the benefit billing form.
        Dim frmSeikyu As New YJskyd00.FormSeikyu()         ' 給付請求書作成画面クラス
        frmSeikyu.ShowDialog()                                      ' 給付請求書作成画面を開く
        frmSeikyu.Dispose()
        frmSeikyu = Nothing                                         ' インスタンスの解放
        Me.Show()                                                   ' メニュー画面の表示
    End Sub
#End Region

#Region "ＣＳＶ出力"
    ''' <summary>
    ''' ButtonCSV_Click イベント・プロシージャ
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>ＣＳＶ出力画面へ引き渡すデータを指定して、ＣＳＶ出力画面を開く</remarks>
    Private Sub ButtonCSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCSV.Click

        ' 指定事業所情報をクラスに保存する
        If SelectJigyoInfoSet() = False Then
            Exit Sub
        End If

        ' ＣＳＶ出力画面を開く
        Me.Hide()                                                   ' メニュー画面を隠す
        ' Using disposes the form when ShowDialog returns, even if it throws. This replaces the
        ' explicit Dispose call that the other handlers use.
        Using frmCSVMain As New YJcsvp00.FormCSVMain()
            frmCSVMain.ShowDialog()                                     ' ＣＳＶ出力画面を開く
        End Using
        ' オブジェクトの破棄
        Me.Show()                                                   ' メニュー画面の表示
    End Sub
#End Region

    ''' <summary>
    ''' ButtonEnd_Click イベント・プロシージャ
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>メニュー画面を閉じる</remarks>
    Private Sub ButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEnd.Click
        ' Closing raises FormClosed, which disposes dsJigyo.
        Me.Close()
    End Sub

#End Region

#Region "内部処理（メソッド）"
    ''' <summary>
    ''' 事業所情報に値をセットする
    ''' </summary>
    Private Function SelectJigyoInfoSet() As Boolean

        ' Copies the selected office's fields into a new ClassComSelJgInfo and returns the result
        ' of its OutputJgInfo. Every launch handler checks this result before opening a screen.
        Dim clsJgInfo As New DordaVo.ClassComSelJgInfo
        Dim drJgInfo As DataRow

        ' クラスに値を保存する
        drJgInfo = dsJigyo.Tables(0).Rows(ComboJigyoMei.SelectedIndex)
        ' ToString turns a DBNull column value into an empty string, so empty columns reach the
        ' info class as empty text. Note that the Telephone column is stored in TelNo.
        clsJgInfo.JgyNo = drJgInfo("JgyNo").ToString
        clsJgInfo.JgyMei = drJgInfo("JgyMei").ToString
        clsJgInfo.PostCD = drJgInfo("PostCD").ToString
        clsJgInfo.Address = drJgInfo("Address").ToString
        clsJgInfo.TelNo = drJgInfo("Telephone").ToString
        clsJgInfo.KanriMei = drJgInfo("KanriMei").ToString
        clsJgInfo.KanriPost = drJgInfo("KanriPost").ToString
        drJgInfo = Nothing

        ' A False result from OutputJgInfo is passed straight back, so the caller skips hiding the
        ' menu and opening its screen.
        If clsJgInfo.OutputJgInfo = False Then
            Return False
        End If
        clsJgInfo = Nothing

        Return True

    End Function

#End Region

End Class
