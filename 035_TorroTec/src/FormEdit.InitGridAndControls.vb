' Prepares the edit screen's grids and panels and loads provider data for the month in
' strCurMonth. InitGrid writes fixed captions, combo lists, editors and cell styles into the
' day-count, breakdown, per-service summary and total grids. InitDispControl then hides, moves and
' resizes panels, grids and rows according to Yoshiki and strCurMonth, addressing the same row
' indices that InitGrid captions. ReadJigyoData queries T001_JgyBase and fills the regional-class
' and A-type reduction labels, returning False when no record is valid for the month.
Imports C1.Win.C1FlexGrid

Partial Public Class FormEdit
    Inherits System.Windows.Forms.Form

    'サービス種類のコンボリスト設定文字列

    '◇グリッド初期設定
    Private Sub InitGrid()
        Dim RowIdx As Integer               '汎用行カウンタ
        Dim ColIdx As Integer               '汎用列カウンタ
        Dim ComboList As String           '設定値
        Dim CellRg As CellRange             '汎用セル範囲
        Dim CellStyleObj As CellStyle       '汎用セルスタイル
        Dim i As Integer
        Dim j As Integer
        Dim BgCellStyleObj As CellStyle

        With FGridTokutei
            '特定事業所加算グリッドコンボリスト設定
            .Cols(0).ComboList = SvcSyuruiList
        End With

        '日数管理表グリッド
        With FGridNissu

            '行タイトル
            For RowIdx = 0 To .Rows.Count - 1
                ' Captions go in odd columns of every row, each followed by an even value column;
                ' the loop covers only the rows present when it runs, so rows added later get no
                ' captions.
                .SetData(RowIdx, 1, "ｻｰﾋﾞｽ種別")
                .SetData(RowIdx, 3, "開始年月日")
                .SetData(RowIdx, 5, "終了年月日")
                ' Yoshiki "3" gives 入所日数; any other value gives 利用日数.
                .SetData(RowIdx, 7, IIf(Yoshiki = "3", "入所日数", "利用日数"))
                .SetData(RowIdx, 9, "入院日数")
                .SetData(RowIdx, 11, "外泊日数")
            Next
            '列タイトルコンボリスト設定
            .Cols(2).ComboList = SvcSyuruiList
            '編集コントロール設定
            .Cols(4).Editor = GcDateEdit            '開始年月日
            .Cols(6).Editor = GcDateEdit            '終了年月日

            '第2列目以降、偶数列にブロック単位を区切るための色を設定する
            BgCellStyleObj = .Styles.Add("Midashi")
            BgCellStyleObj.BackColor = Color.Gainsboro
            ' Odd columns 1, 3, 5 and so on get the grey background over all rows, marking the
            ' caption cell of each caption/value pair.
            For ColIdx = 1 To .Cols.Count - 1 Step 2
                CellRg = .GetCellRange(0, ColIdx, .Rows.Count - 1, ColIdx)  '範囲オブジェクト
                CellRg.Style = BgCellStyleObj           '分類番号グリッドの隔行着色
            Next

        End With

        '内訳グリッド
        With FGridMeisai

            '行タイトル
            For RowIdx = 1 To .Rows.Count - 1
                ' Row 0 is the header, so data rows are numbered from 1 in column 0.
                .SetData(RowIdx, 0, RowIdx.ToString)
            Next
            '単位欄の着色
            For ColIdx = 2 To .Cols.Count - 1 Step 2
                ' Frozen, Tanka, ServiceMei and TaniMidashi are looked up by name here rather than
                ' created, so they must already exist on each grid.
                CellRg = .GetCellRange(1, ColIdx, .Rows.Count - 1, ColIdx)
                CellRg.Style = .Styles("Frozen")
            Next

        End With

        'サービス種類の集計項目
        With FGridSyuukei

            '各行項目
            .SetData(0, 0, "データ番号")
            ' Row numbers here are fixed positions: InitDispControl hides rows 6, 10–14, 11–12 and
            ' 17–19 by number, so moving a caption means changing those indices too.
            .SetData(1, 0, "サービス種類コード")
            .SetData(2, 0, "分類番号")
            .SetData(3, 0, "サービス利用日数")
            .SetData(4, 0, "給付単位数")
            .SetData(5, 0, "単位数単価")
            .SetData(6, 0, "給付率")
            .SetData(7, 0, "総費用額")

            ' strCurMonth is compared as a yyyymm number: "201203" gives 201203 < 201204, so the
            ' 給付率 captions are used, while "201204" or later switches to the 1割 captions unless
            ' Yoshiki is "99", which always keeps the older ones and drops the ② suffix.
            If CInt(strCurMonth) < 201204 Or Yoshiki = "99" Then
                .SetData(8, 0, "給付率に基づく請求額")
                .SetData(9, 0, "給付率に基づく利用者負担額" & IIf(Yoshiki <> "99", "②", ""))
            Else
                .SetData(8, 0, "１割相当額")
                .SetData(9, 0, "利用者負担額" & IIf(Yoshiki <> "99", "②", ""))
            End If

            .SetData(10, 0, "上限月額調整（①②の内少ない数）")
            .SetData(11, 0, "Ａ型減免　事業者減免額")
            .SetData(12, 0, "Ａ型減免　減免後利用者負担額")
            .SetData(13, 0, "調整後利用者負担額")
            .SetData(14, 0, "上限額管理後利用者負担額")
            .SetData(15, 0, "決定利用者負担額")

            Select Case Yoshiki
                Case "3"
                    .SetData(16, 0, "請求額　給付費")
                Case "99"
                    .SetData(16, 0, "給付費請求額")
                Case Else
                    .SetData(16, 0, "請求額　介護給付費等")
            End Select

            .SetData(17, 0, "請求額　高額障害福祉ｻｰﾋﾞｽ費")   '20190626
            .SetData(18, 0, "請求額　特別対策費")           '20211119
            .SetData(19, 0, "自治体助成分請求額")

            'データ番号、分類番号は非表示
            .Rows(0).Visible = False
            ' Rows are hidden rather than removed, so every later row index stays the same.
            .Rows(2).Visible = False

            Dim ServiceStyle As CellStyle = .Styles.Add("Service")              'コンボリスト付セルスタイル生成
            ServiceStyle.ComboList = SvcSyuruiList
            ServiceStyle.DataType = GetType(String)             '2021/08/13 文字列型を明示
            ServiceStyle.TextAlign = TextAlignEnum.CenterCenter '2021/08/13 追加 中央揃え

            ' Columns pair up as value (odd) and unit (even). Row 1 of each value column gets the
            ' service combo list, typed as String and centred, and the unit column beside it gets
            ' ServiceMei.
            For ColIdx = 1 To .Cols.Count - 1 Step 2
                CellRg = .GetCellRange(1, ColIdx)
                CellRg.Style = ServiceStyle             'サービスセルスタイル
                CellRg = .GetCellRange(1, ColIdx + 1)
                CellRg.Style = .Styles("ServiceMei")    'サービス名称、単位参照セル
            Next

            For ColIdx = 2 To .Cols.Count - 1 Step 2

                '３行目から６行目の単位見出し
                .SetData(3, ColIdx, "日")
                .SetData(4, ColIdx, "単位")
                .SetData(5, ColIdx, "円／単位")
                .SetData(6, ColIdx, "／１００")

                '総費用額以降
                CellRg = .GetCellRange(7, ColIdx, .Rows.Count - 1, ColIdx)
                CellRg.Data = "円"

            Next

            For ColIdx = 1 To .Cols.Count - 1 Step 2

                CellRg = .GetCellRange(3, ColIdx, 4, ColIdx)
                CellRg.Style = .Styles("Frozen")        '日、単位水平中心揃え

                CellRg = .GetCellRange(5, ColIdx)
                CellRg.Style = .Styles("Tanka")         '単価のセル型（数値、マイナス赤、3桁区切り）

                ' Rows 6 through the second-to-last are centred, so the last row of each value
                ' column keeps its earlier style.
                CellRg = .GetCellRange(6, ColIdx, .Rows.Count - 2, ColIdx)
                CellRg.Style = .Styles("Frozen")        '給付率は水平中心揃え

                CellRg = .GetCellRange(3, ColIdx + 1, .Rows.Count - 1, ColIdx + 1)
                CellRg.Style = .Styles("TaniMidashi")   '単位見出し用淡灰色背景

            Next

        End With

        'サービス種類ごとの合計グリッド
        With FGridGoukei

            ' Column 0 holds captions and column 1 holds units; rows 2 and 3 are hidden, and rows
            ' 5, 6, 8 and 9 are locked against editing.
            .SetData(1, 0, "合計")
            .SetData(0, 1, "　")
            .SetData(1, 1, "　")

            .Cols(0).AllowMerging = True
            .Cols(1).AllowMerging = True
            .Rows(2).Visible = False
            .Rows(3).Visible = False

            .Rows(5).AllowEditing = False
            .Rows(6).AllowEditing = False
            .Rows(8).AllowEditing = False
            .Rows(9).AllowEditing = False

            .SetData(4, 1, "単位")
            .SetData(7, 1, "円")

            CellRg = .GetCellRange(10, 1, .Rows.Count - 1, 1)
            CellRg.Data = "円"

            CellRg = .GetCellRange(4, 0, .Rows.Count - 1, 0)
            CellRg.Style = .Styles("Frozen")            '項目合計行書式

            CellRg = .GetCellRange(5, 0, 6, 0)
            CellRg.Style = .Styles("TaniMidashi")       '単価見出し用淡灰色背景

            CellRg = .GetCellRange(8, 0, 9, 0)
            CellRg.Style = .Styles("TaniMidashi")       '請求額　給付費見出し用淡灰色背景

            CellRg = .GetCellRange(4, 1, .Rows.Count - 1, 1)
            CellRg.Style = .Styles("TaniMidashi")       '単位見出し用淡灰色背景

        End With

    End Sub

    '◇表示コントロールの初期化
    Private Sub InitDispControl()

        Dim RowIdx As Integer                           '汎用行カウンタ

        '２以外は、Ａ型パネルは非表示
        If Yoshiki <> "2" Then
            ' The checks below are independent and combine. For example, "3" hides PanelAGen and
            ' PanelTokutei here, shows PanelNiccyu, hides PanelNissuKanri, cuts FGridNissu to 2
            ' rows and FGridMeisai to 11, and may show PanelTokutei again at the end.
            PanelAGen.Visible = False
            PanelTokutei.Visible = False
        End If

        '様式別の表示コントロール設定
        If Yoshiki = "3" Then
            ' PanelNiccyu is placed from PanelTokutei's Top even though that panel was just
            ' hidden.
            PanelNiccyu.Top = PanelTokutei.Top + 7
            PanelSyougaiKbn.Top = 35
        Else
            PanelNiccyu.Visible = False
            PanelSyougaiKbn.Visible = False
        End If

        If Yoshiki <> "2" And Yoshiki <> "6" Then
            PanelNissuKanri.Visible = False
        End If

        If Yoshiki = "99" Then
            PanelJogen.Visible = False
            ButtonGetJogenKekka.Visible = False
            FGridNissu.Visible = False
            ' With FGridNissu hidden, the breakdown grid moves up into its place and grows by 48.
            FGridMeisai.Top = FGridNissu.Top
            FGridMeisai.Height = FGridMeisai.Height + 48
            ' ButtonReTotal must take ButtonTotal's Top before ButtonTotal moves; ButtonTotal is
            ' then placed 20 below the hidden ButtonGetJogenKekka.
            ButtonReTotal.Top = ButtonTotal.Top
            ButtonTotal.Top = ButtonGetJogenKekka.Top + 20
        Else
            ButtonReTotal.Visible = False
        End If

        '様式別
        If Yoshiki <> "2" Then
            '２以外
            FGridNissu.Rows.Count = 2
        End If
        If Yoshiki = "3" Then
            '様式３は内訳行数１１
            FGridMeisai.Rows.Count = 11
        End If
        '様式別の表示コントロール設定
        If Yoshiki = "3" Then
            ' Five columns leave two value/unit pairs (1–2 and 3–4). The width must be set before
            ' FGridGoukei is placed flush against the grid's right edge.
            FGridSyuukei.Cols.Count = 5
            FGridSyuukei.Width = 478
            FGridGoukei.Location = New Point(FGridSyuukei.Left + FGridSyuukei.Width, FGridGoukei.Top)
        End If

        If Yoshiki = "99" Then
            ' For "99", rows 10–14 and 17–19 are hidden in both grids, so rows 15 and 16 are the
            ' only ones left visible among rows 10–19.
            For RowIdx = 10 To 14
                FGridSyuukei.Rows(RowIdx).Visible = False
                FGridGoukei.Rows(RowIdx).Visible = False
            Next RowIdx
            '20190315 17に変更
            For RowIdx = 17 To 19
                FGridSyuukei.Rows(RowIdx).Visible = False
                FGridGoukei.Rows(RowIdx).Visible = False
            Next RowIdx
        Else
            '９９以外のときは、
            'Ａ型減免行は２以外は表示しない
            If Yoshiki <> "2" Then
                ' Rows 11 and 12 are the Ａ型減免 rows.
                FGridSyuukei.Rows(11).Visible = False
                FGridSyuukei.Rows(12).Visible = False   '20190628
                FGridGoukei.Rows(11).Visible = False
                FGridGoukei.Rows(12).Visible = False    '20190628
            End If
            '高額障害福祉サービス費欄は６以外は表示しない
            If Yoshiki <> "6" Then
                '６以外の場合
                FGridSyuukei.Rows(17).Visible = False   '20190626
                FGridGoukei.Rows(17).Visible = False    '20190626
            End If
        End If

        '◇2012.4 介護給付費請求書からの単位数単価と給付率は元となったテーブルの項目が無くなった
        '２割からの表示と１割からの表示に分けたことにより、ここでは表示しないことに変更する
        If CInt(strCurMonth) >= 201204 And Yoshiki <> "99" Then
            ' Row 6 (給付率) is hidden for months from 201204 onward, except for Yoshiki "99".
            FGridSyuukei.Rows(6).Visible = False
            FGridGoukei.Rows(6).Visible = False
        End If

        If Yoshiki = "3" And CInt(strCurMonth) >= 201110 Then
            PanelTokutei.Visible = True
            ' PanelTokutei is shown again only from 201110 onward, so "201109" leaves it hidden.
            ' It sits right of both grids, using the 478 width set above, and aligned to Panel2's
            ' bottom.
            PanelTokutei.Location = New Point(Panel2.Left + FGridSyuukei.Width + FGridGoukei.Width + 8, Panel2.Top + Panel2.Height - PanelTokutei.Height - 7)
            PanelTokutei.Width = 260
            FGridTokutei.Cols(1).Visible = False
            FGridTokutei.Cols(2).Visible = False
            FGridTokutei.Width = 224
            LabelTokuteiYen.Left = FGridTokutei.Left + FGridTokutei.Width + 4
        End If
    End Sub

    ''' <summary>
    ''' Returns False when the reader cannot be opened or no row matches; in the second case the
    ''' user is shown a message first. Labels are set only on success.
    ''' </summary>
    Private Function ReadJigyoData() As Boolean

        Dim SWhere As String
        Dim Reader As OleDb.OleDbDataReader

        ' For strCurMonth "201204" the bounds become FromDay <= 20120431 and ToDay >= 20120401, so
        ' any record overlapping the month qualifies; 31 works as an upper bound even for shorter
        ' months.
        SWhere = "SELECT KyuuchiKbn, AtpGen FROM T001_JgyBase"
        ' Quotes in SelJigyoCD are doubled so the literal stays intact.
        SWhere = SWhere & " WHERE JgyNo = '" & Replace(SelJigyoCD, "'", "''") & "'"
        SWhere = SWhere & " AND FromDay <= " & strCurMonth & "31"
        SWhere = SWhere & " AND ToDay >= " & strCurMonth & "01"
        SWhere = SWhere + " ORDER BY FromDay"

        Reader = Nothing

        '事業者データリーダーオープン
        If ComDB.OpenReader(Reader, SWhere) = False Then
            Return False
        End If

        ' Only the first row, the one with the earliest FromDay, is used.
        If Reader.Read = False Then
            MsgBox("該当年月に有効な事業者情報がありません。" & vbCrLf & _
                   "事業者登録の有効期間を確認してください。", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, "ゆう！ケア")
            Reader.Close()
            Reader = Nothing
            Return False
        End If
        LabelChiikiKubun.Text = ChiikiMei(CStr(Reader.Item("KyuuchiKbn")))
        ' Tag keeps the raw KyuuchiKbn code alongside the displayed name.
        LabelChiikiKubun.Tag = Reader.Item("KyuuchiKbn")
        LabelJigyoAGen.Text = JigyoAGenMei(Reader.Item("AtpGen"))

        Reader.Close()
        Reader = Nothing

        Return True

    End Function

End Class
