' Shows the detail of one parent service: its child service rows go into a grid, and its unit
' counts are turned into the day's and the next day's service amount, billed amount and user
' share. Callers set OyaSvcID, and TaniTanka if needed, before the form loads, because Load reads
' both. The form closes itself when the connection fails or when either query cannot be opened.
Imports DordaVo.ClassComProc

''' <summary>
''' サービス詳細フォーム
''' </summary>
''' <remarks>
''' </remarks>
Public Class FormDetail
    ''' <summary>親サービスID</summary>
    WriteOnly Property OyaSvcID() As Integer
        Set(ByVal value As Integer)
            ' Load puts this value directly into both WHERE clauses, so it must be set before the
            ' form is shown.
            OyaID = value
        End Set
    End Property

    ''' <summary>単位単価(本画面内での集計用)</summary>
    WriteOnly Property TaniTanka() As Decimal
        Set(ByVal value As Decimal)
            ' If this is never set, the unit price stays at its default of 10.
            Tanka = value
        End Set
    End Property

    ''' <summary>親サービスID</summary>
    Private OyaID As Integer = 0
    ''' <summary>単位単価</summary>
    Private Tanka As Decimal = 10

    ''' <summary>
    ''' フォームロード時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FormDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'データベースへの接続
        If ComDB.OpenConnection() = False Then
            ' Nothing has been opened yet, so the method only closes the form.
            Me.Close()
            Return
        End If

        Dim cnComProc As DordaVo.ClassComProc
        Dim drRead As OleDb.OleDbDataReader

        Dim blnOpen As Boolean = False

        ' Keeps only the header row, so data rows start at index 1 and rows from an earlier load
        ' are cleared.
        FGridService.Rows.Count = 1

        Dim lngRow As Integer

        Dim strSQL As String
        strSQL = "SELECT SvcDay, SvcCD, SvcMei"
        strSQL &= ", Tanisuu, Suuryou, TanisuuSum"
        strSQL &= " FROM T032_KoSvc"
        strSQL &= " WHERE OyaSvcID = " & OyaID
        strSQL &= " ORDER BY SvcDay, SvcCD"

        drRead = Nothing

        '*** 検索結果取得
        If ComDB.OpenReader(drRead, strSQL) = True Then
            cnComProc = New DordaVo.ClassComProc

            Do Until drRead.Read = False
                With FGridService
                    .Rows.Add()
                    ' Index of the row that Rows.Add just appended.
                    lngRow = .Rows.Count - 1
                    ' SvcDay is stored as an integer and shown as a slash-separated date string.
                    .Item(lngRow, 0) = _
                        cnComProc.LongDateToString(CInt(drRead("SvcDay")),
                                                   DateFormat.Slash,
                                                   True, False) 'サービス提供日
                    .Item(lngRow, 1) = drRead("SvcCD")      'サービスコード
                    .Item(lngRow, 2) = drRead("SvcMei")     'サービス名称
                    .Item(lngRow, 3) = drRead("Tanisuu")    '単位数
                    .Item(lngRow, 4) = drRead("Suuryou")    '数量
                    .Item(lngRow, 5) = drRead("TanisuuSum") '単位数*数量
                End With
            Loop

            ' The reader is closed before drRead is reused for the parent query.
            drRead.Close()
            drRead = Nothing


            '親サービステーブルよりデータを取得し表示
            '**メモ**
            ' 対象サービスの前日サービスを考慮するため、親サービスに対してサービス日(SvcDay)で検索をかけた場合に前日のデータも取得されることもある
            ' サービス金額算出の際は単位数をベースに計算する必要がある
            strSQL = "SELECT SvcDay, KhTanisuu_Td, KhTanisuu_Nd, KsTanisuu"
            strSQL &= " FROM T031_OyaSvc"
            strSQL &= " WHERE OyaSvcID = " & OyaID

            If ComDB.OpenReader(drRead, strSQL) = True Then

                If drRead.Read = False Then

                    '親サービスがなければ、詳細も表示しないことにする
                    GroupToday.Visible = False
                    GroupNextDay.Visible = False

                Else
                    ' The slash-formatted string is converted implicitly to a Date, so the next
                    ' day can be computed from it.
                    Dim wkToday As Date = cnComProc.LongDateToString(CInt(drRead("SvcDay")), DateFormat.Slash, True, False)
                    Dim wkNextDay As Date = DateAdd(DateInterval.Day, 1, wkToday)
                    Dim wkSvcGaku As Integer
                    Dim wkRiyoFutanGaku As Integer
                    Dim wkSeikyuGaku As Integer

                    If drRead("KhTanisuu_Td") > 0 Then
                        GroupToday.Text = wkToday.ToString("M/d日分")
                        ' Only today's amount includes KsTanisuu. For example, (500 + 20) × 10
                        ' gives 5200; the next-day amount uses its own units alone.
                        wkSvcGaku = Fix((drRead("KhTanisuu_Td") + drRead("KsTanisuu")) * Tanka)

                        '利用者負担額,請求額相当額算出
                        If CInt(strCurMonth) < 201204 Then
                            ' 請求額相当額
                            wkSeikyuGaku = Fix(wkSvcGaku * 0.9)

                            ' 利用者負担額
                            wkRiyoFutanGaku = wkSvcGaku - wkSeikyuGaku
                        Else
                            ' 利用者負担額
                            wkRiyoFutanGaku = Fix(wkSvcGaku * 0.1)

                            ' 請求額相当額
                            wkSeikyuGaku = wkSvcGaku - wkRiyoFutanGaku
                        End If

                        LabelSvcGakuTd.Text = Format(wkSvcGaku, "#,##0")
                        LabelSeikyuTd.Text = Format(wkSeikyuGaku, "#,##0")
                        LabelRiyoFutanTd.Text = Format(wkRiyoFutanGaku, "#,##0")
                    Else
                        ' A unit count of zero or less hides this day's group instead of showing
                        ' zero amounts.
                        GroupToday.Visible = False
                    End If

                    If drRead("KhTanisuu_Nd") > 0 Then
                        GroupNextDay.Text = wkNextDay.ToString("M/d日分")
                        ' The same split rule as for today is applied to the next day's units
                        ' alone.
                        wkSvcGaku = Fix(drRead("KhTanisuu_Nd") * Tanka)

                        '利用者負担額,請求額相当額算出
                        If CInt(strCurMonth) < 201204 Then
                            ' 請求額相当額
                            wkSeikyuGaku = Fix(wkSvcGaku * 0.9)

                            ' 利用者負担額
                            wkRiyoFutanGaku = wkSvcGaku - wkSeikyuGaku
                        Else
                            ' 利用者負担額
                            wkRiyoFutanGaku = Fix(wkSvcGaku * 0.1)

                            ' 請求額相当額
                            wkSeikyuGaku = wkSvcGaku - wkRiyoFutanGaku
                        End If

                        LabelSvcGakuNd.Text = Format(wkSvcGaku, "#,##0")
                        LabelSeikyuNd.Text = Format(wkSeikyuGaku, "#,##0")
                        LabelRiyoFutanNd.Text = Format(wkRiyoFutanGaku, "#,##0")
                    Else
                        GroupNextDay.Visible = False
                    End If

                End If

                drRead.Close()
                drRead = Nothing
                cnComProc = Nothing

                ' Set only when both readers opened. A failure of either query leaves it False,
                ' and the form then closes.
                blnOpen = True

            End If
        End If

        ' Runs on every path once the connection is open, before any close of the form.
        ComDB.CloseConnection()

        If blnOpen = False Then
            Me.Close()
            Return
        End If
    End Sub
End Class
