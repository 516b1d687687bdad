Imports C1.Win.C1FlexGrid

Public Class FormSelect
    '   ゆう・ケア
    '       利用者請求書（利用者向けの請求書・領収書・明細書・一覧）
    '           請求情報入力で保存した請求（T041）から、選択された受給者の印刷情報を一時ファイルに出力し、
    '           帳票プロセス（CysaVo：利用者請求一覧、YJrsky02：請求書、MineRix：利用明細書・Ａ５請求書）を起動する。
    '
    '   一時ファイル（TempPath）
    '       YJJigyoSel.txt : 事業所情報（ClassComSelJgInfo）
    '       YJPrtInfo.txt  : 0 サービス年月 1 発行年月日 2 帳票種類 3 プレビュー 4 補足給付個別 5 件数 6 帳票名称
    '       YJJkySel.txt   : 受給者ごとに１行（23項目、カンマ区切り）

    '事業所マスターデータテーブル
    Private dsJigyo As New DataSet
    'レポート実行プロセス
    Private hPrintProc As Process = Nothing
    '選択されたデータ数
    Private SelectCount As Integer
    'DB操作クラス（ローカルDB）
    Private ComDB As IxtaTix.ClassComDB

    '一覧の列
    Private Const ColSelect As Integer = 0              '選択
    Private Const ColYoshiki As Integer = 1             '様式
    Private Const ColCity As Integer = 2                '市町村名
    Private Const ColJkyNo As Integer = 3               '受給者番号
    Private Const ColJkyMei As Integer = 4              '受給者名
    Private Const ColHiyou As Integer = 5               '総費用額
    Private Const ColRyoFtn As Integer = 6              '利用者負担額
    ''' <summary>
    ''' ColShikyuID, ColRMType and ColSelLine hold data for printing rather than for display.
    ''' RiyoMeisaiSet reads the first two, and SelectInfoSet writes the third to YJJkySel.txt.
    ''' </summary>
    Private Const ColShikyuID As Integer = 7            '支給管理ID
    Private Const ColRMType As Integer = 8              '様式番号(RMType)
    Private Const ColSelLine As Integer = 9             'YJJkySel.txt の１行

    '請求書（YJrsky02）の帳票種類：1～6 の順、帳票名称
    '（3・4 は名称の後に「請求書」「領収証」が付く。5 だけが２枚とも請求日・請求文、6 は１枚目に印欄）
    Private ReadOnly SeikyuTypeMei() As String = {"領収書（控付）", "利用料領収書（控付）", "請求書・領収証・控（３連）", "請求書・領収証（２連）", "請求書（控付）", "領収書（印欄付）"}
    ''' <summary>
    ''' Runs in parallel with SeikyuTypeMei, because the print handler takes the title at the
    ''' combo's SelectedIndex, so both arrays must keep the same order and length. For example,
    ''' index 2 (the three-part form) sends type 3 with the title 利用料.
    ''' </summary>
    Private ReadOnly SeikyuTypeTitle() As String = {"領収書", "利用料領収書", "利用料", "利用料", "請求書", "領収書"}

    Private Sub FormSelect_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        '事業所マスターデータテーブルの解放
        If dsJigyo IsNot Nothing Then
            dsJigyo.Dispose()
            dsJigyo = Nothing
        End If
        ComDB = Nothing
    End Sub

    Private Sub FormSelect_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '印刷プロセス起動チェック（印刷中は閉じない）
        Dim ComProc As New DordaVo.ClassComProc
        ' ReportProcCheck is given the process started by the last print, which is Nothing before
        ' any print. A False result cancels the close, and TButtonPrint_Click uses the same check
        ' to refuse starting another report.
        If Not ComProc.ReportProcCheck(hPrintProc) Then
            e.Cancel = True
        End If
        ComProc = Nothing
    End Sub

    Private Sub FormSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        Me.Text = "ゆう！ケア／支援費・請求　" & Me.Text

        'ezCom（DB）クラスの設定（ローカルDB）
        ComDB = New IxtaTix.ClassComDB
        ComDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbMain, "", "", "")
        'データパス・一時ファイル作成パス（社印編集画面も使う）
        Dim ComReg As New DordaVo.ClassComReg
        DataPath = ComReg.ReadRegValue("COMMON", "DataPath")
        ' TempPath is joined straight onto the temp file names, as in TempPath & "YJPrtInfo.txt",
        ' so it is expected to end with a path separator.
        TempPath = ComReg.ReadRegValue("COMMON", "TempPath")
        ComReg = Nothing

        '事業所マスターデータテーブルの作成
        Dim ComData As New IxtaTix.ClassComData
        ' If the office master cannot be read, the form closes with no message shown here. With
        ' zero offices, the next check warns the user and then closes.
        If Not ComData.JigyoMasterRead(Me.dsJigyo, "", "", "JgyBase") Then
            ComData = Nothing
            Me.Close()
            Return
        End If
        ComData = Nothing
        If Me.dsJigyo.Tables(0).Rows.Count = 0 Then
            MsgBox("事業所が登録されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            Me.Close()
            Return
        End If
        '事業所名称コンボボックス設定
        For i = 0 To Me.dsJigyo.Tables(0).Rows.Count - 1
            ' Combo items are added in the table's row order, so ComboJigyoMei.SelectedIndex
            ' doubles as the row index into dsJigyo.Tables(0), both in the change handler and in
            ' SelectJigyoInfoSet.
            Me.ComboJigyoMei.Items.Add(Me.dsJigyo.Tables(0).Rows(i).Item("JgyMei"))
        Next i

        '帳票種類の設定
        Me.ComboSeikyuType.Items.AddRange(SeikyuTypeMei)
        Me.ComboSeikyuType.SelectedIndex = 0
        Me.ComboA5Type.Items.Add("請求書")
        Me.ComboA5Type.Items.Add("領収書")
        Me.ComboA5Type.SelectedIndex = 0
        ' Runs after the combos are filled, so the option controls start enabled to match
        ' whichever report radio is checked by default.
        ReportOptionEnabled()

        '初期値の設定（サービス年月：前月、発行年月日：当日）
        Me.GcDateSvcMonth.Value = DateAdd(DateInterval.Month, -1, Now)
        Me.GcDateHakkouDay.Value = Now

        'グリッドの設定
        Me.FGridList.Rows.Count = 1
        ' Setting the index fires ComboJigyoMei_SelectedIndexChanged, which fills LabelJigyoCD.
        ' ShowList below reads the office number from that label, so this line must come first.
        Me.ComboJigyoMei.SelectedIndex = 0

        'フォームのサイズ設定
        Dim ComProc As New DordaVo.ClassComProc
        ComProc.FormSizeInitialize(Me)
        ComProc = Nothing

        ' Passing False suppresses the no-recipients message when the form opens; a click on
        ' ButtonShow calls ShowList with the default True.
        ShowList(False)
    End Sub

    Private Sub ComboJigyoMei_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboJigyoMei.SelectedIndexChanged
        '事業所番号の表示
        LabelJigyoCD.Text = Me.dsJigyo.Tables(0).Rows(ComboJigyoMei.SelectedIndex).Item("JgyNo").ToString
        '条件が変わったら一覧をクリア（別の条件の行を印刷しないように）
        Me.FGridList.Rows.Count = 1
        ToolButtonEnabled(False)
    End Sub

    ''' <summary>
    ''' A new service month makes the listed rows stale in the same way a new office does, because
    ''' each row's stored line was built for the old month.
    ''' </summary>
    Private Sub GcDateSvcMonth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcDateSvcMonth.ValueChanged
        Me.FGridList.Rows.Count = 1
        ToolButtonEnabled(False)
    End Sub

    Private Sub Radio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioIchiran.CheckedChanged, RadioSeikyu.CheckedChanged, RadioMeisai.CheckedChanged, RadioA5.CheckedChanged
        ReportOptionEnabled()
    End Sub

    '帳票ごとの指定項目の使用可否
    Private Sub ReportOptionEnabled()
        ComboSeikyuType.Enabled = RadioSeikyu.Checked
        ComboA5Type.Enabled = RadioA5.Checked
        ' The individual supplementary option applies only to the detail statement and the A5
        ' form. TButtonPrint_Click writes it as True only while this control is both enabled and
        ' checked.
        CheckHosokuKobetu.Enabled = RadioMeisai.Checked Or RadioA5.Checked
    End Sub

    Private Sub ButtonShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShow.Click
        ShowList()
    End Sub

    Private Sub TButtonAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonAllSelect.Click, TButtonAllCancel.Click
        For i As Integer = 1 To FGridList.Rows.Count - 1
            ' Both buttons share this handler: the comparison yields True for select-all and False
            ' for clear-all. Row 0 is the header, so it is skipped.
            FGridList(i, ColSelect) = (sender Is TButtonAllSelect)
        Next
    End Sub

    Private Sub TButtonStamp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonStamp.Click
        '社印の編集
        Using f As New FormStamp
            f.ShowDialog()
        End Using
    End Sub

    Private Sub TButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonEnd.Click
        '閉じる
        Me.Close()
    End Sub

    Private Sub ToolButtonEnabled(ByVal Status As Boolean)
        'プレビュー、印刷、すべて選択、すべて解除の使用可否を設定する
        TButtonPreview.Enabled = Status
        TButtonPrint.Enabled = Status
        TButtonAllSelect.Enabled = Status
        TButtonAllCancel.Enabled = Status
    End Sub

    ''' <summary>
    ''' Lists the claims saved for the office and service month (T041, InpType 2), one row per
    ''' recipient and form, all ticked; each row keeps its YJJkySel.txt line in a hidden column.
    ''' </summary>
    Private Sub ShowList(Optional ByVal MessageShow As Boolean = True)
        ' The list is emptied and the buttons disabled up front, so every early exit below leaves
        ' nothing that can be printed.
        Me.FGridList.Rows.Count = 1
        ToolButtonEnabled(False)
        If Me.GcDateSvcMonth.Value.ToString = "" Then
            MsgBox("サービス年月を指定してください。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            Me.GcDateSvcMonth.Focus()
            Exit Sub
        End If
        ' strMonth is yyyyMM text. It becomes the month key CInt(strMonth) and is also used to
        ' build the day bounds passed to the query.
        Dim strMonth As String = Format(Me.GcDateSvcMonth.Value, "yyyyMM")

        '受給者（対象月に有効な最新の支給情報・基本情報）と市町村
        Dim ClsSQL As New IxtaTix.ClassComSQL
        Dim strWhere As String = " WHERE FromDay <= ? AND ToDay >= ?"
        Dim SqlText As String
        SqlText = "SELECT T041.*"
        SqlText &= ", T024.ShicyousonCD, T024.JkyNo, T024.ShiharaiHouhou"
        SqlText &= ", T022.JkySei, T022.JkyNa, T022.JkyPostCD, T022.JkyAddress, T022.JkyTelephone"
        SqlText &= ", T011.SMeiKanji"
        ' Each join is wrapped in nested parentheses, which is the form Access SQL requires when
        ' more than two tables are joined.
        SqlText &= " FROM (((((T041_RM_Header AS T041"
        SqlText &= " INNER JOIN (" & ClsSQL.T024NewSQL(strWhere) & ") AS T024New"
        SqlText &= " ON T041.ShikyuuKanriID = T024New.ShikyuuKanriID)"
        SqlText &= " INNER JOIN T024_Shikyuu AS T024"
        ' Joining back on FromDayMax = FromDay picks the T024 row whose FromDay equals the
        ' subquery's value for that ID. T022 below is resolved in the same way.
        SqlText &= " ON T024New.ShikyuuKanriID = T024.ShikyuuKanriID AND T024New.FromDayMax = T024.FromDay)"
        SqlText &= " INNER JOIN (" & ClsSQL.T022NewSQL(strWhere) & ") AS T022New"
        SqlText &= " ON T024.JkyID = T022New.JkyID)"
        SqlText &= " INNER JOIN T022_JkyBase AS T022"
        SqlText &= " ON T022New.JkyID = T022.JkyID AND T022New.FromDayMax = T022.FromDay)"
        ' The LEFT JOIN keeps claims whose city has no FukushiCD '0' row in T011. SMeiKanji is
        ' then DBNull, and ToString turns that into an empty city name.
        SqlText &= " LEFT JOIN (SELECT ShicyousonCD, SMeiKanji FROM T011_Shicyouson WHERE FukushiCD = '0') AS T011"
        SqlText &= " ON T024.ShicyousonCD = T011.ShicyousonCD)"
        SqlText &= " WHERE T041.JgyNo = ? AND T041.[Month] = ? AND T041.InpType = 2"
        ' Sorting by kana name and then by RMType keeps each recipient's forms together, with one
        ' grid row per T041 row.
        SqlText &= " ORDER BY T022.JkySeiKana, T022.JkyNaKana, T041.RMType"
        ClsSQL = Nothing

        Dim Rows As List(Of Dictionary(Of String, Object)) = Nothing
        ' One connection serves the main query and every cost query that SelectLineMake issues per
        ' row through ReadRows. It is closed below whatever the outcome.
        If Not ComDB.OpenConnection() Then
            Exit Sub
        End If
        ' Values in the order of the ?s: the two periods (T024, T022), the office and the month.
        Dim Ret As Boolean = ReadRows(SqlText, New Object() {CInt(strMonth & "31"), CInt(strMonth & "01"), CInt(strMonth & "31"), CInt(strMonth & "01"), LabelJigyoCD.Text, CInt(strMonth)}, Rows)
        If Ret Then
            Dim ComProc As New DordaVo.ClassComProc
            Dim i As Integer
            For Each r As Dictionary(Of String, Object) In Rows
                Dim RMType As Integer = CInt(ComProc.DBNullToZero(r("RMType")))
                Dim strLine As String = ""
                ' A failed cost query stops the loop. The grid is then cut back to the header
                ' below, so a partial list is never shown.
                If Not SelectLineMake(r, strMonth, strLine) Then
                    Ret = False
                    Exit For
                End If
                Me.FGridList.Rows.Add()
                i = Me.FGridList.Rows.Count - 1
                Me.FGridList(i, ColSelect) = True
                ' RMType 99 shows as 地域. Any other value shows as 様式 followed by the number in
                ' full-width digits, so 3 becomes 様式３.
                Me.FGridList(i, ColYoshiki) = IIf(RMType = 99, "地域", "様式" & StrConv(CStr(RMType), VbStrConv.Wide))
                Me.FGridList(i, ColCity) = r("SMeiKanji").ToString
                Me.FGridList(i, ColJkyNo) = r("JkyNo").ToString
                Me.FGridList(i, ColJkyMei) = r("JkySei").ToString & "　" & r("JkyNa").ToString
                ' Amounts are shown with thousands separators, so 12345 appears as 12,345. The
                ' hidden line receives the unformatted values instead.
                Me.FGridList(i, ColHiyou) = Format(ComProc.DBNullToZero(r("Sm_HiyouSum")), "#,##0")
                Me.FGridList(i, ColRyoFtn) = Format(ComProc.DBNullToZero(r("RslRiyouFtnGaku")), "#,##0")
                ' The claim ID and RMType are stored as numbers, so RiyoMeisaiSet can pass them
                ' straight back as query values.
                Me.FGridList(i, ColShikyuID) = CInt(ComProc.DBNullToZero(r("ShikyuuKanriID")))
                Me.FGridList(i, ColRMType) = RMType
                Me.FGridList(i, ColSelLine) = strLine
            Next
            ComProc = Nothing
        End If
        ComDB.CloseConnection()
        If Not Ret Then
            Me.FGridList.Rows.Count = 1
            Exit Sub
        End If

        ' If only the header row is left, the query matched no claims, and the buttons stay
        ' disabled from the start of the method.
        If Me.FGridList.Rows.Count = 1 Then
            If MessageShow Then
                MsgBox("対象となる受給者がいません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            End If
        Else
            ToolButtonEnabled(True)
        End If
    End Sub

    ''' <summary>
    ''' Builds the 23 fields the report programs read from one claim row: 0 ShikyuuKanriID,
    ''' 1 recipient number, 2 name, 3 city code, 4 city name, 5 total cost, 6 city-billed,
    ''' 7 high-cost service, 8 A-type reduction, 9 municipal subsidy, 10 user burden,
    ''' 11-13 supplementary total/city amount/burden, 14-16 self-pay costs without tax/tax/total,
    ''' 17 refund, 18 payment method (0 = 償還払), 19 RMType, 20-22 postcode/address/phone.
    ''' Text fields lose commas and quotes, which the readers would split on or strip.
    ''' </summary>
    Private Function SelectLineMake(ByVal r As Dictionary(Of String, Object), ByVal strMonth As String, ByRef strLine As String) As Boolean
        Dim ComProc As New DordaVo.ClassComProc
        Dim KanriID As Integer = CInt(ComProc.DBNullToZero(r("ShikyuuKanriID")))

        '特定費用（自費）：税抜計・消費税計・金額（補足給付対象の費用は除く）
        Dim Zeinuki As Double = 0
        Dim Zei As Double = 0
        Dim Kingaku As Double = 0
        '補足給付対象の費用（実費）
        Dim Hosoku As Double = 0
        ' The same three values serve every query in the loop, matching the ShikyuuKanriID, Month
        ' and JgyNo placeholders in that order.
        Dim Values() As Object = {KanriID, CInt(strMonth), LabelJigyoCD.Text}
        Dim Tables() As String = {"T033_KoHiyou", "T133_CksKoHiyou", "T103_KyjKoHiyou", "T113_NckKoHiyou"}
        ' Tables 0 and 1 (T033, T133) count every row as self-pay. Tables 2 and 3 (T103, T113)
        ' split their rows by HskKyfFlg: flag 1 goes to Hosoku, while null or 0 goes to the
        ' self-pay sums.
        For t As Integer = 0 To Tables.Length - 1
            Dim SqlText As String
            SqlText = "SELECT SUM(TankaKei) AS SumZeinuki, SUM(TaxKei) AS SumZei, SUM(Kingaku) AS SumKingaku"
            SqlText &= " FROM " & Tables(t)
            SqlText &= " WHERE ShikyuuKanriID = ? AND [Month] = ? AND JgyNo = ?"
            If t >= 2 Then
                SqlText &= " AND (HskKyfFlg IS NULL OR HskKyfFlg = 0)"
            End If
            Dim Sums As List(Of Dictionary(Of String, Object)) = Nothing
            ' An aggregate query without GROUP BY returns exactly one row, with NULL sums when
            ' nothing matches, so Sums(0) is present after any successful read.
            If Not ReadRows(SqlText, Values, Sums) Then
                Return False
            End If
            ' The sums accumulate across the tables; for example, a Kingaku of 1,200 from T033 and
            ' 800 from T103 give 2,000.
            Zeinuki += CDbl(ComProc.DBNullToZero(Sums(0)("SumZeinuki")))
            Zei += CDbl(ComProc.DBNullToZero(Sums(0)("SumZei")))
            Kingaku += CDbl(ComProc.DBNullToZero(Sums(0)("SumKingaku")))
            If t >= 2 Then
                SqlText = "SELECT SUM(Kingaku) AS SumKingaku FROM " & Tables(t)
                SqlText &= " WHERE ShikyuuKanriID = ? AND [Month] = ? AND JgyNo = ? AND HskKyfFlg = 1"
                If Not ReadRows(SqlText, Values, Sums) Then
                    Return False
                End If
                Hosoku += CDbl(ComProc.DBNullToZero(Sums(0)("SumKingaku")))
            End If
        Next

        '補足給付：実費算定額（費用の記録がなければ請求の実費算定額）、市町村請求額、利用者負担
        Dim HkfKei As Double = CDbl(ComProc.DBNullToZero(r("TK_JippiGaku")))
        ' The claim's own amount takes priority, and the cost-table total is used only when that
        ' amount is zero or null.
        If HkfKei = 0 Then HkfKei = Hosoku
        Dim HkfScs As Double = CDbl(ComProc.DBNullToZero(r("TK_SCSeikyuuGaku")))
        ' For example, 5,000 computed with 3,000 billed to the city leaves 2,000 for the user. A
        ' pair of 3,000 and 5,000 would give -2,000, which is clamped to 0.
        Dim HkfFtn As Double = HkfKei - HkfScs
        If HkfFtn < 0 Then HkfFtn = 0

        Dim Items(22) As String
        Items(0) = KanriID.ToString
        Items(1) = CsvText(r("JkyNo"))
        Items(2) = CsvText(r("JkySei")) & "　" & CsvText(r("JkyNa"))
        Items(3) = CsvText(r("ShicyousonCD"))
        Items(4) = CsvText(r("SMeiKanji"))
        Items(5) = ComProc.DBNullToZero(r("Sm_HiyouSum")).ToString
        Items(6) = ComProc.DBNullToZero(r("Sm_SCSeikyuuGaku")).ToString
        Items(7) = ComProc.DBNullToZero(r("Sm_KougakuSvcHi")).ToString
        Items(8) = ComProc.DBNullToZero(r("Sm_AtpJgyGen")).ToString
        Items(9) = ComProc.DBNullToZero(r("Sm_JoseiSeikyuuGaku")).ToString
        Items(10) = ComProc.DBNullToZero(r("RslRiyouFtnGaku")).ToString
        ' Math.Round uses banker's rounding by default, so 2.5 becomes 2 and 3.5 becomes 4.
        Items(11) = Math.Round(HkfKei).ToString
        Items(12) = Math.Round(HkfScs).ToString
        Items(13) = Math.Round(HkfFtn).ToString
        Items(14) = Math.Round(Zeinuki).ToString
        Items(15) = Math.Round(Zei).ToString
        Items(16) = Math.Round(Kingaku).ToString
        ' The refund field is written as 0 on every line.
        Items(17) = "0"
        Items(18) = ComProc.DBNullToZero(r("ShiharaiHouhou")).ToString
        Items(19) = ComProc.DBNullToZero(r("RMType")).ToString
        Items(20) = CsvText(r("JkyPostCD"))
        Items(21) = CsvText(r("JkyAddress"))
        Items(22) = CsvText(r("JkyTelephone"))
        ' Text fields have passed through CsvText, so they hold no ASCII comma that would add a
        ' field when a reader splits the line.
        strLine = Join(Items, ",")
        ComProc = Nothing
        Return True
    End Function

    '区切り文字（カンマ）と引用符を含まない文字列にする
    Private Function CsvText(ByVal Value As Object) As String
        ' Nothing and DBNull both become empty text. A comma becomes a full-width comma so the
        ' text keeps its look, while double quotes are dropped, so A,"B" becomes A，B.
        If Value Is Nothing OrElse IsDBNull(Value) Then
            Return ""
        End If
        Return Replace(Replace(Value.ToString, ",", "，"), """", "")
    End Function

    ''' <summary>
    ''' Reads every row of the query into memory as name-to-value dictionaries. Rows is replaced
    ''' with a new empty list before the query runs, so on failure the caller gets an empty list,
    ''' never Nothing or the previous rows.
    ''' </summary>
    Private Function ReadRows(ByVal SqlText As String, ByVal Values() As Object, ByRef Rows As List(Of Dictionary(Of String, Object))) As Boolean
        Dim DRead As OleDb.OleDbDataReader = Nothing
        Rows = New List(Of Dictionary(Of String, Object))
        If Not ComDB.OpenReader(DRead, SqlText, Values) Then
            Return False
        End If
        While DRead.Read
            ' Case-insensitive keys let callers use names such as RMType whatever case the
            ' database reports. If two columns share a name, the later one overwrites the earlier.
            Dim r As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            For i As Integer = 0 To DRead.FieldCount - 1
                r(DRead.GetName(i)) = DRead.GetValue(i)
            Next
            Rows.Add(r)
        End While
        DRead.Close()
        DRead = Nothing
        Return True
    End Function

    ''' <summary>
    ''' This handler serves both preview and print; sender decides the mode. hPrintProc keeps the
    ''' started process so ReportProcCheck can refuse a second print while it runs.
    ''' </summary>
    Private Sub TButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonPreview.Click, TButtonPrint.Click
        Dim ComProc As New DordaVo.ClassComProc

        '印刷プロセス起動チェック
        If Not ComProc.ReportProcCheck(hPrintProc) Then
            ComProc = Nothing
            Exit Sub
        End If

        If Me.GcDateHakkouDay.Value.ToString = "" Then
            MsgBox("発行年月日を入力してください。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            Me.GcDateHakkouDay.Focus()
            ComProc = Nothing
            Exit Sub
        End If

        '帳票の種類
        Dim ExeName As String
        Dim ReportType As Integer
        Dim ReportTitle As String
        ' ReportType tells the report program which variant to print: 1 to 6 for the invoice
        ' combo, 1 or 2 for the A5 combo, and 0 for the detail statement and the list.
        If RadioSeikyu.Checked Then
            ExeName = "YJrsky02"
            ReportType = ComboSeikyuType.SelectedIndex + 1
            ReportTitle = SeikyuTypeTitle(ComboSeikyuType.SelectedIndex)
        ElseIf RadioMeisai.Checked Then
            ExeName = "MineRix"
            ReportType = 0
            ReportTitle = "利用明細書"
        ElseIf RadioA5.Checked Then
            ExeName = "MineRix"
            ReportType = ComboA5Type.SelectedIndex + 1
            ' The A5 title is the combo's own text, either 請求書 or 領収書.
            ReportTitle = ComboA5Type.Text
        Else
            ExeName = "CysaVo"
            ReportType = 0
            ReportTitle = "利用者請求一覧"
        End If

        ' The form is disabled while the files are written and is re-enabled at ExitSub on every
        ' path, including failures.
        Me.Enabled = False
        ' The three data steps run in order, and any failure skips the rest, so YJPrtInfo.txt is
        ' written and the report program started only after the data it reads is ready.
        Dim PrintText As String
        '事業所情報設定
        If Not SelectJigyoInfoSet() Then
            GoTo ExitSub
        End If
        '選択された受給者の設定（SelectCountに選択数を設定）
        If Not SelectInfoSet() Then
            GoTo ExitSub
        End If
        '利用明細データの作成（MineRix）
        If ExeName = "MineRix" Then
            If Not RiyoMeisaiSet() Then
                GoTo ExitSub
            End If
        End If

        '印刷情報（７行）
        PrintText = ""
        ' Seven CRLF-terminated lines are written in the order listed in the class header.
        ' SelectCount was set by SelectInfoSet above and equals the number of lines written to
        ' YJJkySel.txt.
        PrintText &= Format(Me.GcDateSvcMonth.Value, "yyyyMM") & Chr(13) & Chr(10)
        PrintText &= Format(Me.GcDateHakkouDay.Value, "yyyyMMdd") & Chr(13) & Chr(10)
        PrintText &= ReportType & Chr(13) & Chr(10)
        ' Preview and print differ only in this line, which is decided by the button that raised
        ' the click.
        PrintText &= IIf(sender Is TButtonPreview, "True", "False") & Chr(13) & Chr(10)
        ' The individual supplementary flag is False whenever the option is disabled, so a check
        ' left on from another report type does not reach the invoice or the list.
        PrintText &= IIf(CheckHosokuKobetu.Enabled And CheckHosokuKobetu.Checked, "True", "False") & Chr(13) & Chr(10)
        PrintText &= SelectCount & Chr(13) & Chr(10)
        PrintText &= ReportTitle & Chr(13) & Chr(10)
        Try
            ' False overwrites any previous file. The system's default ANSI code page is used, as
            ' for YJJkySel.txt.
            My.Computer.FileSystem.WriteAllText(TempPath & "YJPrtInfo.txt", PrintText, False, System.Text.Encoding.Default)
        Catch ex As Exception
            ComProc.SystemErrMsgShow("ファイル書き込みエラー", ex.Message)
            My.Application.Log.WriteException(ex)
            GoTo ExitSub
        End Try
        '印刷処理プロセスの起動
        hPrintProc = ComProc.ProcessStart(ExeName, My.Application.Info.AssemblyName)
ExitSub:
        ComProc = Nothing
        Me.Enabled = True
    End Sub

    Private Function SelectJigyoInfoSet() As Boolean
        '印刷処理プロセスに渡す事業所情報を出力する
        Dim ComJgInfo As New DordaVo.ClassComSelJgInfo
        ' The office row is taken at the combo's index. Because changing the office clears the
        ' list, this is the same row whose JgyNo the listed claims were read for.
        With Me.dsJigyo.Tables(0).Rows(ComboJigyoMei.SelectedIndex)
            ComJgInfo.JgyNo = .Item("JgyNo").ToString
            ComJgInfo.JgyMei = .Item("JgyMei").ToString
            ComJgInfo.PostCD = .Item("PostCD").ToString
            ComJgInfo.Address = .Item("Address").ToString
            ComJgInfo.TelNo = .Item("Telephone").ToString
            ComJgInfo.KanriPost = .Item("KanriPost").ToString
            ComJgInfo.KanriMei = .Item("KanriMei").ToString
        End With
        If Not ComJgInfo.OutputJgInfo() Then
            Return False
        End If
        ComJgInfo = Nothing
        Return True
    End Function

    Private Function SelectInfoSet() As Boolean
        '選択された行の数
        SelectCount = 0
        ' Rows are counted before the file is opened, so an empty selection shows the warning and
        ' leaves the previous YJJkySel.txt untouched.
        For i As Integer = 1 To FGridList.Rows.Count - 1
            If FGridList(i, ColSelect) = True Then
                SelectCount += 1
            End If
        Next i
        If SelectCount = 0 Then
            MsgBox("出力する受給者を選択してください。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            Return False
        End If

        '一時選択情報ファイル（チェックされた行ごとに１行）
        Dim ComProc As New DordaVo.ClassComProc
        Dim fileDat As IO.TextWriter
        Try
            ' False truncates the file. Each ticked row's stored line is then written in grid
            ' order, which is the kana-name order of the query.
            fileDat = My.Computer.FileSystem.OpenTextFileWriter(TempPath & "YJJkySel.txt", False, System.Text.Encoding.Default)
        Catch ex As Exception
            ComProc.SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            My.Application.Log.WriteException(ex)
            Return False
        End Try
        Try
            For i As Integer = 1 To FGridList.Rows.Count - 1
                If FGridList(i, ColSelect) = True Then
                    fileDat.WriteLine(FGridList(i, ColSelLine))
                End If
            Next i
        Catch ex As Exception
            ComProc.SystemErrMsgShow("ファイル書き込みエラー", ex.Message)
            My.Application.Log.WriteException(ex)
            fileDat.Close()
            Return False
        End Try
        fileDat.Close()
        ComProc = Nothing
        Return True
    End Function

    ''' <summary>
    ''' Fills WK101_RYM, which MineRix reads, for the ticked claims: one row per service day
    ''' (HiyoKbn 0: 居宅 T031 with times from T036, 居住系 T101, 日中活動系 T111, 地域 T131; the
    ''' price is the day's units times the claim's unit price) and one row per cost
    ''' (T033/T103/T113/T133; HiyoKbn 1 for 補足給付 costs, 2 for the others).
    ''' The tables keep SvcDay as yyyyMMdd (yyyyMM99 for the month); WK101 takes its last two digits.
    ''' </summary>
    Private Function RiyoMeisaiSet() As Boolean
        Dim strMonth As String = Format(Me.GcDateSvcMonth.Value, "yyyyMM")
        Dim JgyNo As String = LabelJigyoCD.Text
        ' InsSQL lists 21 target columns, so every SELECT below must return its values in that
        ' order.
        Dim InsSQL As String = "INSERT INTO WK101_RYM (ShikyuuKanriID, RMType, SvcDay, HiyoKbn, SvcSyuruiCD, MeisaiCD, RiyoNaiyo, Joukyou, Tanka, Suuryou" & _
                               ", SykHiyo, KnsHiyo, ZeinukiSum, ZeiGakuSum, StartTime, EndTime, JisshiJikan, Ninzuu, IdouKaigo, JogenKanri, SvcNx1ACD)"
        Dim KeyWhere As String = " WHERE ShikyuuKanriID = ? AND [Month] = ? AND JgyNo = ?"
        Dim SqlList As New List(Of String)
        Dim SqlText As String

        '居宅（T031、開始・終了時刻は T036 の最初と最後）
        SqlText = InsSQL & " SELECT ShikyuuKanriID, ?, SvcDay MOD 100, 0, SvcSyuruiCD, SvcSyuruiCD & SvcNx1ACD, SvcNx1AMei, 0"
        ' For example, 300 base units plus 50 added units at a unit price of 10 give a price of
        ' 3,500. Nz counts a missing unit figure as 0.
        SqlText &= ", (Nz(KhTanisuu, 0) + Nz(KsTanisuu, 0)) * ?, 1, 0, 0, 0, 0"
        SqlText &= ", (SELECT MIN(StartTime) FROM T036_OyaSvcHojo AS H WHERE H.OyaSvcID = T031.OyaSvcID)"
        SqlText &= ", (SELECT MAX(EndTime) FROM T036_OyaSvcHojo AS H WHERE H.OyaSvcID = T031.OyaSvcID)"
        ' The numeric flags become booleans: any non-zero value gives TRUE, while null or 0 gives
        ' FALSE.
        SqlText &= ", JisshiJikan, Ninzuu, IIf(Nz(IdouKaigo, 0) <> 0, TRUE, FALSE), IIf(Nz(JougenKanri, 0) <> 0, TRUE, FALSE), SvcNx1ACD"
        SqlText &= " FROM T031_OyaSvc AS T031" & KeyWhere
        SqlList.Add(SqlText)
        '居住系（T101）
        SqlText = InsSQL & " SELECT ShikyuuKanriID, ?, SvcDay MOD 100, 0, SvcSyuruiCD, KhnSvcCD, KhnSvcCD, Nz(Joukyou, 0)"
        SqlText &= ", (Nz(KhTanisuu, 0) + Nz(KsTanisuu, 0)) * ?, 1, 0, 0, 0, 0"
        SqlText &= ", FromTime, ToTime, Jikansu, 1, FALSE, IIf(Nz(JougenKanri, 0) <> 0, TRUE, FALSE), NULL"
        SqlText &= " FROM T101_KyjOyaSvc" & KeyWhere
        SqlList.Add(SqlText)
        '日中活動系（T111）
        SqlText = InsSQL & " SELECT ShikyuuKanriID, ?, SvcDay MOD 100, 0, SvcSyuruiCD, KhnSvcCD, KhnSvcCD, 0"
        SqlText &= ", (Nz(KhTanisuu, 0) + Nz(KsTanisuu, 0)) * ?, 1, 0, 0, 0, 0"
        SqlText &= ", FromTime, ToTime, Jikansu, 1, FALSE, IIf(Nz(JougenKanri, 0) <> 0, TRUE, FALSE), NULL"
        SqlText &= " FROM T111_NckOyaSvc" & KeyWhere
        SqlList.Add(SqlText)
        '地域生活支援（T131）
        SqlText = InsSQL & " SELECT ShikyuuKanriID, ?, SvcDay MOD 100, 0, SvcSyuruiCD, SvcNxCD, SvcNxMei, 0"
        SqlText &= ", Nz(Tanisuu, 0) * ?, 1, 0, 0, 0, 0"
        SqlText &= ", FromTime, ToTime, JisshiJikan, 1, FALSE, FALSE, NULL"
        SqlText &= " FROM T131_CksOyaSvc" & KeyWhere
        SqlList.Add(SqlText)
        '費用（特定費用：HiyoKbn 2、補足給付対象：HiyoKbn 1）
        Dim CostTables() As String = {"T033_KoHiyou", "T133_CksKoHiyou", "T103_KyjKoHiyou", "T113_NckKoHiyou"}
        For t As Integer = 0 To CostTables.Length - 1
            ' In T103 and T113, a flagged row becomes kind 1 with its amount in SykHiyo. Unflagged
            ' rows there, and every row of T033 and T133, become kind 2 with SykHiyo 0.
            Dim HiyoKbn As String = IIf(t >= 2, "IIf(HskKyfFlg = 1, 1, 2)", "2")
            Dim SykHiyo As String = IIf(t >= 2, "IIf(HskKyfFlg = 1, Kingaku, 0)", "0")
            ' Cost statements have just one placeholder in the SELECT list, RMType, so their
            ' values leave out the unit price.
            SqlText = InsSQL & " SELECT ShikyuuKanriID, ?, SvcDay MOD 100, " & HiyoKbn & ", '', SvcCD, SvcMei, 0"
            SqlText &= ", Nz(TankaZn, 0), Nz(Suuryou, 0), " & SykHiyo & ", 0, Nz(TankaKei, 0), Nz(TaxKei, 0)"
            SqlText &= ", NULL, NULL, 0, 0, FALSE, FALSE, NULL"
            SqlText &= " FROM " & CostTables(t) & KeyWhere
            SqlList.Add(SqlText)
        Next

        If Not ComDB.OpenConnection() Then
            Return False
        End If
        ' The work table is emptied once, before any claim, so it holds only the rows for this
        ' print. If the delete fails, BadFlg is False and the loop below exits at once.
        Dim BadFlg As Boolean = ComDB.ExecuteSQL("DELETE FROM WK101_RYM", New Object() {})
        For i As Integer = 1 To FGridList.Rows.Count - 1
            If Not BadFlg Then Exit For
            If FGridList(i, ColSelect) <> True Then Continue For
            Dim KanriID As Integer = FGridList(i, ColShikyuID)
            Dim RMType As Integer = FGridList(i, ColRMType)
            '単位数単価（請求の集計欄、なければ 10 円）
            Dim Tanka As Object = Nothing
            ' Takes the MAX over the claim's summary rows for the same form type; when there are
            ' no rows, the result is NULL.
            If Not ComDB.GetScalar("SELECT MAX(Tanka) FROM T044_RM_Syukei WHERE ShikyuuKanriID = ? AND [Month] = ? AND JgyNo = ? AND RMType = ?", _
                                   Tanka, New Object() {KanriID, CInt(strMonth), JgyNo, RMType}) Then
                BadFlg = False
                Exit For
            End If
            ' For example, a stored Tanka of 10.5 is used as is, while NULL, 0 or a negative value
            ' falls back to 10.
            Dim UnitPrice As Double = 10
            If Tanka IsNot Nothing AndAlso Not IsDBNull(Tanka) AndAlso CDbl(Tanka) > 0 Then
                UnitPrice = CDbl(Tanka)
            End If
            For s As Integer = 0 To SqlList.Count - 1
                Dim Values() As Object
                ' s < 4 matches the four service-day statements added first, whose SELECT lists
                ' take the unit price. The cost statements follow from index 4.
                If s < 4 Then
                    Values = New Object() {RMType, UnitPrice, KanriID, CInt(strMonth), JgyNo}
                Else
                    Values = New Object() {RMType, KanriID, CInt(strMonth), JgyNo}
                End If
                BadFlg = ComDB.ExecuteSQL(SqlList(s), Values)
                If Not BadFlg Then Exit For
            Next
        Next
        ' The connection is closed on every path once it has been opened. The result is True only
        ' if the delete and every insert succeeded.
        ComDB.CloseConnection()
        Return BadFlg
    End Function

End Class
