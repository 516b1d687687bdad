' Loads the month's settings for a service-entry form and prepares its controls. InitJigyoInfo
' reads the office's region grade and unit price, and InitJyukyusyaInfo reads the recipient's
' disability class, copay cap, supplementary benefit limit, rent flag and contract periods into
' labels and lists. InitService then hides panels and grid columns by service type and code, and
' fills the time lists, status list and service-code grid. MakeServiceCDList reads the class code
' that InitJyukyusyaInfo stores in LabelSyougaiKbn.Tag, so InitJyukyusyaInfo must run before
' InitService. Each Boolean step returns False when a query fails or required data is missing, and
' some first show a warning.
Option Strict Off
Option Explicit On

Imports DordaVo.ClassComProc
Imports OleDb
Imports IxtaTix.ClassServiceDB
Imports DordaVo.ClassComIni
Imports IxtaTix.ClassRiyoLib

Partial Public Class FormServiceInput
    Inherits System.Windows.Forms.Form

    '月毎初期情報設定（事業所情報），（SvcHosokuKyufu，SvcHosokuSumは未設定）
    Private Function InitJigyoInfo() As Boolean
        Dim strSQL As String
        Dim buf As Object
        Dim tmp As Object

        '地域コードの取得
        strSQL = "SELECT KyuuchiKbn FROM T001_JgyBase"
        ' Quotes in the office code are doubled to keep the SQL literal intact. The month is
        ' appended with "31" and "01" as a yyyymmdd number, so 201204 gives FromDay <= 20120431
        ' and ToDay >= 20120401, matching any period that overlaps the month; day 31 also covers
        ' shorter months.
        strSQL = strSQL & " WHERE JgyNo = '" & Replace(SelJigyoCD, "'", "''") & "'"
        strSQL = strSQL & " AND FromDay <= " & strCurMonth & "31"
        strSQL = strSQL & " AND ToDay >= " & strCurMonth & "01"
        ' When several periods overlap the month, this order puts the earliest-starting one first.
        strSQL = strSQL & " ORDER BY FromDay"
        buf = New Object
        If ComDB.GetScalar(strSQL, buf, False) = False Then
            Return False
        End If
        ' Nothing means no office period covers the month, so the user is warned and
        ' initialization stops.
        If buf Is Nothing Then
            MsgBox("該当年月に有効な事業者情報がありません。" & vbCrLf & _
                    "事業者登録の有効期間を確認してください。", _
                    MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If

        Dim str As String
        str = ""
        ' Turns the region code into its display name; an unlisted code leaves the label blank.
        Select Case buf.ToString
            Case "TB" : str = "特別区"
            Case "TK" : str = "特甲地"
            Case "XK" : str = "甲地"
            Case "XO" : str = "乙地"
            Case "XH" : str = "丙地"
            Case "01" : str = "一級地"
            Case "02" : str = "二級地"
            Case "03" : str = "三級地"
            Case "04" : str = "四級地"
            Case "05" : str = "五級地"
            Case "06" : str = "六級地"
            Case "07" : str = "七級地"
            Case "08" : str = "八級地"
            Case "09" : str = "九級地"
            Case "10" : str = "十級地"
            Case "11" : str = "十一級地"
            Case "12" : str = "十二級地"
            Case "13" : str = "十三級地"
            Case "14" : str = "十四級地"
            Case "15" : str = "十五級地"
            Case "16" : str = "十六級地"
            Case "17" : str = "十七級地"
            Case "18" : str = "十八級地"
            Case "19" : str = "十九級地"
            Case "20" : str = "その他"
        End Select
        LabelChiikiMei.Text = str

        '事業所のサービスを取得
        If GetJigyoService() = False Then
            Return False
        End If

        '単位数の取得
        Dim TaniSu As Integer = 1000
        tmp = New Object
        ' Before April 2012 the rate is read from a column of T902_SvcSyuruiList whose name is the
        ' region code itself, so code "TB" selects column TB. From 201204 it comes from
        ' M905_TaniTanka, keyed by region, service type and validity period, through ComSvcDB.
        If CInt(strCurMonth) < 201204 Then

            strSQL = "SELECT " & buf.ToString
            strSQL = strSQL & " FROM T902_SvcSyuruiList"
            strSQL = strSQL & " WHERE SvcSyuruiCD = '" & Replace(SelSvcSyuruiCD, "'", "''") & "'"
            If ComDB.GetScalar(strSQL, tmp, False) = False Then
                Return False
            End If

        Else

            strSQL = "SELECT TankaWariai FROM M905_TaniTanka"
            strSQL = strSQL & " WHERE ChiikiKbn = '" & Replace(buf.ToString, "'", "''") & "'"
            strSQL = strSQL & " AND SvcSyuruiCD = '" & Replace(SelSvcSyuruiCD, "'", "''") & "'"
            strSQL = strSQL & " AND FromDay <= " & strCurMonth & "31"
            strSQL = strSQL & " AND ToDay >= " & strCurMonth & "01"
            If ComSvcDB.GetScalar(strSQL, tmp, False) = False Then
                Return False
            End If

        End If

        If tmp IsNot Nothing Then
            TaniSu = CInt(tmp)
        End If

        ' A stored rate of 1072 displays as "10.72".
        Me.LabelTanka.Text = Format(TaniSu / 100, "0.00")

        Return True
    End Function

    '月毎初期情報設定（利用者情報：利用者負担上限月額などの支給内容など），（SvcHosokuKyufu，SvcHosokuSumは未設定）
    Private Function InitJyukyusyaInfo() As Boolean
        Dim ComProc As DordaVo.ClassComProc = New DordaVo.ClassComProc
        Dim strSQL As String
        Dim whereSQL As String
        Dim sortSQL As String

        '利用者負担上限額の取得
        whereSQL = " WHERE ShikyuuKanriID = " & strCurShikyuID
        whereSQL = whereSQL & " AND FromDay <= " & strCurMonth & "31"
        whereSQL = whereSQL & " AND ToDay >= " & strCurMonth & "01"
        sortSQL = " ORDER BY FromDay DESC"

        Dim tmp As Object
        tmp = New Object
        Dim Syougai As String = ""
        ' A negative result is a failure and zero means no valid benefit data. Any positive result
        ' means Syougai holds the recipient's class code.
        Dim ret As Integer = GetRiyoShikyuNaiyo(Syougai, CurSvcNx1ACD)
        If ret < 0 Then
            Return False
        Else
            If ret = 0 Then
                MsgBox("該当年月に有効な支給情報または支給内容がありません。" & vbCrLf & _
                        "受給者登録の支給情報および支給内容を確認してください。", _
                        MsgBoxStyle.Exclamation, "ゆう！ケア")
                Return False
            Else
                ' The Tag keeps the raw code for MakeServiceCDList, and the Text shows it for
                ' display: "0" becomes なし and "3" becomes 区分３ in full-width form.
                Me.LabelSyougaiKbn.Tag = Syougai
                If Syougai = "0" Then
                    Syougai = "なし"
                Else
                    Syougai = "区分" & StrConv(Syougai, VbStrConv.Wide)
                End If
                Me.LabelSyougaiKbn.Text = Syougai
            End If
        End If

        strSQL = "SELECT JougenGaku FROM T039_RyoFtn"
        strSQL = strSQL & whereSQL & sortSQL

        ' GetScalar writes its result into tmp, which is reused by the next query.
        If ComDB.GetScalar(strSQL, tmp, False) = False Then
            Return False
        End If

        ' No cap row shows "0"; DBNullToZero also turns a null column into zero.
        If tmp Is Nothing Then
            Me.LabelJougenGaku.Text = "0"
        Else
            Me.LabelJougenGaku.Text = Format(ComProc.DBNullToZero(tmp), "#,##0")
        End If

        '補足給付限度額の取得
        strSQL = "SELECT HskKyfGak FROM T040_HskKyfGaku"
        strSQL = strSQL & whereSQL & sortSQL

        If ComDB.GetScalar(strSQL, tmp, False) = False Then
            Return False
        End If

        ' With no limit row both labels are cleared. With a row only the unit label is set, and
        ' the day-count label is left as it was.
        If tmp Is Nothing Then
            LabelHosokuTanka.Text = ""
            LabelHosokuNissu.Text = ""
        Else
            LabelHosokuTanka.Text = Format(ComProc.DBNullToZero(tmp), "#,##0")
        End If

        '家賃助成チェック
        RiyoRent = GetRiyoRent(False)
        ' A negative result from GetRiyoRent is treated as failure.
        If RiyoRent < 0 Then Return False
        '契約・契約期間の表示
        Dim dsRiyoKeiyaku As OleDbDataReader = Nothing
        If GetRiyoKeiyaku(dsRiyoKeiyaku) = False Then
            Return False
        End If

        Dim str As String
        ' Each contract becomes one "from ～ to" entry. A ToDay of 99999999 marks an open-ended
        ' contract, so the end date is left blank. Entries are appended without clearing the list
        ' first.
        Do Until dsRiyoKeiyaku.Read = False
            str = ComProc.LongDateToString(CInt(dsRiyoKeiyaku("FromDay")), DordaVo.ClassComProc.DateFormat.Slash, True, False) & " ～ "
            If dsRiyoKeiyaku("ToDay") <> 99999999 Then
                str = str & ComProc.LongDateToString(CInt(dsRiyoKeiyaku("ToDay")), DordaVo.ClassComProc.DateFormat.Slash, True, False)
            End If
            Me.ComboKeiyaku.Items.Add(str)
        Loop
        dsRiyoKeiyaku.Close()
        dsRiyoKeiyaku = Nothing

        ' An empty list means no contract covers the month, so initialization fails.
        If Me.ComboKeiyaku.Items.Count = 0 Then
            MsgBox("該当年月に有効な契約情報がありません。" & vbCrLf & _
                    "受給者登録の契約情報を確認してください。", _
                    MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If

        ''利用者住特地加算などの取得（サービスに関するもの），（SvcHosokuKyufu，SvcHosokuSumは未設定）
        If GetRiyoKasan() = False Then Return False

        ComProc = Nothing

        Return True
    End Function

    '月毎サービスの初期表示
    Private Function InitService() As Boolean
        ' For the Niccyu type the status combo and grid column 1 are always hidden. The form combo
        ' stays visible only for codes 41 and 42, and the time panel is hidden for code 24.
        Select Case SvcType
            Case ClassSvcInput.ServiceType.Niccyu
                LabelSvcJyokyo.Visible = False
                ComboSvcJyokyo.Visible = False
                FGridEntryService.Cols(1).Visible = False
                If SelSvcSyuruiCD <> "41" And SelSvcSyuruiCD <> "42" Then
                    LabelSvcKeitai.Visible = False
                    ComboSvcKeitai.Visible = False
                    FGridEntryService.Cols(2).Visible = False
                Else
                End If
                If SelSvcSyuruiCD = "24" Then
                    PanelTime.Visible = False
                End If
                ' Codes are compared as strings. Code "44" hides the out-of-facility check from
                ' 201204 but shows it before, and any code below "43" always hides it.
                If SelSvcSyuruiCD < "43" Or (SelSvcSyuruiCD < "45" And CInt(strCurMonth) >= 201204) Then
                    CheckSisetuGai.Visible = False
                    FGridEntryService.Cols(81).Visible = False
                Else
                End If
                If SelSvcSyuruiCD = "24" And CInt(strCurMonth) < 200904 Then
                    CheckJougenKanri.Visible = False
                End If
                PanelHosokuKyufu.Visible = False
                PanelHosokuSum.Visible = False
                Me.PanelTime.Location = New Point(5, 42)
                MakeTimeList()
                Me.ComboSvcKeitai.Items.Add("通所型")
                Me.ComboSvcKeitai.Items.Add("訪問型")
                ' Comparing the yyyymm string works because both sides have the same length; the
                ' visual-impairment home-visit form is offered from 200904.
                If strCurMonth >= "200904" Then
                    Me.ComboSvcKeitai.Items.Add("訪問型(視覚)")
                End If
            Case ClassSvcInput.ServiceType.Kyojyu
                LabelSvcKeitai.Visible = False
                ComboSvcKeitai.Visible = False
                FGridEntryService.Cols(2).Visible = False
                PanelTime.Visible = False
                FGridEntryService.Cols(3).Visible = False
                FGridEntryService.Cols(4).Visible = False
                CheckSisetuGai.Visible = False
                FGridEntryService.Cols(81).Visible = False
                CheckJougenKanri.Visible = False
                ' For the Kyojyu type the supplementary benefit panel is hidden only for codes 31,
                ' 33, 34 and 95. The status combo is filled from dsJyokyo.
                Select Case SelSvcSyuruiCD
                    Case "31", "33", "34", "95"
                        PanelHosokuKyufu.Visible = False
                    Case Else
                End Select
                For ctr As Integer = 0 To dsJyokyo.Tables(0).Rows.Count - 1
                    Me.ComboSvcJyokyo.Items.Add(dsJyokyo.Tables(0).Rows(ctr)("JoukyouMei"))
                Next
            Case Else
        End Select

        '訪問通所共通の設定

        Select Case SelSvcSyuruiCD
            ' Grid columns 7 to 10 stay visible only for these service codes.
            Case "32", "81", "83", "85", "91", "93"
            Case Else
                With Me.FGridEntryService
                    .Cols(7).Visible = False
                    .Cols(8).Visible = False
                    .Cols(9).Visible = False
                    .Cols(10).Visible = False
                End With
        End Select

        'コンボリスト設定
        If MakeServiceCDList() = False Then
            Return False
        End If

        '補足給付の作成
        If MakeHiyouList() = False Then
            Return False
        End If

        Return True
    End Function

    Private Sub MakeTimeList()
        Dim InitFiles As DordaVo.ClassComIni = New DordaVo.ClassComIni
        ' Missing settings fall back to 9:00:00, 15:00:00 and a 15-minute step. A value read such
        ' as "8:30" gets ":00" appended. DefEndTime does not limit the list built below.
        DefStartTime = InitFiles.ReadIniVaue("Svc23", "FromTime")
        DefEndTime = InitFiles.ReadIniVaue("Svc23", "Totime")
        DefKizami = InitFiles.ReadIniVaue("Svc23", "TaniTime")
        InitFiles = Nothing

        If DefStartTime = "" Then DefStartTime = "9:00:00" Else DefStartTime = DefStartTime & ":00"
        If DefEndTime = "" Then DefEndTime = "15:00:00" Else DefEndTime = DefEndTime & ":00"
        If DefKizami = "" Then DefKizami = "15"

        Dim StartTime As DateTime
        Dim IntKizami As Integer

        ' These implicit conversions depend on Option Strict Off; text that cannot be converted
        ' throws.
        StartTime = DefStartTime
        IntKizami = DefKizami
        Dim dt As DateTime = StartTime
        ' 終了時刻が開始時刻と同じになったら終了
        Do While DateDiff(DateInterval.Minute, StartTime, dt) < 1440
            ' 指定時刻の文字列を作成 
            Dim sTime As String = Format(dt, "HH:mm")
            Me.ComboTimeFrom.Items.Add(sTime)
            Me.ComboTimeTo.Items.Add(sTime)
            ' 次の時刻へ 
            dt = DateAdd(DateInterval.Minute, IntKizami, dt)
        Loop
    End Sub

    Private Function MakeServiceCDList() As Boolean
        ' EventOff and BeginUpdate hold off handlers and redraws while rows are added. Every
        ' failure jumps to MakeEnd, so both are always reset.
        EventOff = True
        FGridServiceList.BeginUpdate()
        Dim AddNo As String
        Dim DefInput As Integer
        Dim Gensan As Integer
        Dim ret As Boolean = False

        CurSyougaiKbn = Me.LabelSyougaiKbn.Tag
        ' Base service codes come first, with addition column 0 and default check 1.
        Dim StrSQL As String = ServiceCDGetSQL("", "")
        If StrSQL <> "" Then
            If ServiceListSet(StrSQL, 0, 1) = False Then GoTo MakeEnd
        End If

        For Each dr As DataRow In dsAddCD.Tables(0).Rows
            AddNo = CStr(dr("AddNo"))
            DefInput = 0
            ' Type "A" additions take their default from the recipient's addition record, in the
            ' column named by AddNo on its first row. Other types are checked by default only for
            ' the listed codes.
            If dr("AddType") = "A" Then
                If dsRiyosyaAdd.Tables(0).Rows.Count > 0 Then
                    DefInput = CInt(dsRiyosyaAdd.Tables(0).Rows(0).Item(CStr(AddNo)))
                End If
            Else
                Select Case AddNo
                    Case "A013", "A024", "A025", "A026", "B001", "B002", "B003", _
                            "B012", "B014"
                        DefInput = 1
                    Case Else
                End Select
            End If
            ' For these three additions, a unit value from the office's service info replaces the
            ' table value when it is above zero.
            Select Case AddNo
                Case "A025" : Gensan = JigyoServiceInfo.Gekihen80
                Case "A026" : Gensan = JigyoServiceInfo.Gekihen90
                Case "B012" : Gensan = JigyoServiceInfo.IkouAntei
                Case Else : Gensan = 0
            End Select
            StrSQL = ServiceCDGetSQL(AddNo, "")
            If StrSQL <> "" Then
                If ServiceListSet(StrSQL, dr("Col"), DefInput, Gensan, AddNo) = False Then GoTo MakeEnd
            End If
        Next
        ' The A027 row gets column -1, which makes ServiceListSet add it hidden.
        StrSQL = ServiceCDGetSQL("A027", "")
        If StrSQL <> "" Then
            If ServiceListSet(StrSQL, -1, 0) = False Then GoTo MakeEnd
        End If
        ret = True

MakeEnd:
        FGridServiceList.EndUpdate()

        EventOff = False
        Return ret
    End Function

    Private Function ServiceListSet(ByVal strSQL As String, ByVal KasanCol As Integer, _
                Optional ByVal DefCheck As Integer = 0, Optional ByVal DefTanisu As Integer = 0, _
                Optional ByVal AddNo As String = "") As Boolean
        Dim SvcCD As String = ""
        Dim SvcMei As String = ""
        Dim SvcTanisu As String = ""
        Dim GoMei As String = ""
        Dim mWork As String = ""

        Dim dsSvcCD As OleDbDataReader = Nothing
        Dim SecondMode As Integer
        Dim ctr As Integer
        Dim combRowCtr As Integer
        Dim combStyleName As String
        Dim combCell As C1.Win.C1FlexGrid.CellRange
        Dim CmbWk() As String

        If ComSvcDB.OpenReader(dsSvcCD, strSQL) = False Then Return False
        ' Builds parallel pipe-separated lists, so position i in each list belongs to the same
        ' reader row. mWork keeps only the last row's GensanRitu.
        Do Until dsSvcCD.Read = False
            If SvcCD <> "" Then
                SvcCD = SvcCD & "|"
                SvcMei = SvcMei & "|"
                SvcTanisu = SvcTanisu & "|"
                GoMei = GoMei & "|"
            End If
            SvcCD = SvcCD & dsSvcCD("SvcCD")
            SvcMei = SvcMei & dsSvcCD("SvcMei") & _
                    IIf(AddNo = "A029" Or AddNo = "C013", "（迎え）", "")
            GoMei = GoMei & dsSvcCD("SvcMei") & _
                    IIf(AddNo = "A029" Or AddNo = "C013", "（送り）", "")
            ' A DefTanisu above zero replaces every row's unit count with that value.
            SvcTanisu = SvcTanisu & IIf(DefTanisu > 0, CStr(DefTanisu), dsSvcCD("Tanisu").ToString)
            mWork = dsSvcCD("GensanRitu").ToString
        Loop
        dsSvcCD.Close()
        dsSvcCD = Nothing

        ' Two-row additions get two grid rows. For A029 and C013 the first row lists pick-up (迎え)
        ' names and the second drop-off (送り) names. C004 from 201204 also gets two rows, both with
        ' plain names.
        SecondMode = 1
        If AddNo = "A029" Or AddNo = "C013" Or _
                (AddNo = "C004" And CInt(strCurMonth) >= 201204) Then
            SecondMode = 2
        End If

        ' When the query returns no rows nothing is added, but the call still succeeds.
        If SvcCD <> "" Then
            With FGridServiceList
                For ctr = 1 To SecondMode
                    .Rows.Add()
                    combRowCtr = .Rows.Count - 1
                    ' Each row gets its own styles named with the row index, so combo lists of
                    ' different rows never mix. Column 0 starts unchecked, columns 1, 3 and 4 take
                    ' the first code, name and unit, and columns 2, 3 and 5 hold the combos.
                    .Item(combRowCtr, 0) = False
                    combStyleName = "ComboSvcCD" & combRowCtr
                    .Styles.Add(combStyleName)
                    .Styles(combStyleName).ComboList = SvcCD
                    combCell = .GetCellRange(combRowCtr, 2)
                    combCell.Style = .Styles(combStyleName)
                    CmbWk = SvcCD.Split("|"c)
                    .Item(combRowCtr, 1) = CmbWk(0)
                    combStyleName = "ComboSvcMei" & combRowCtr
                    .Styles.Add(combStyleName)
                    If ctr = 1 Then
                        .Styles(combStyleName).ComboList = SvcMei
                    Else
                        .Styles(combStyleName).ComboList = GoMei
                    End If
                    combCell = .GetCellRange(combRowCtr, 3)
                    combCell.Style = .Styles(combStyleName)
                    If ctr = 1 Then
                        CmbWk = SvcMei.Split("|"c)
                    Else
                        CmbWk = GoMei.Split("|"c)
                    End If
                    .Item(combRowCtr, 3) = CmbWk(0)
                    combStyleName = "ComboTanisu" & combRowCtr
                    .Styles.Add(combStyleName)
                    .Styles(combStyleName).ComboList = SvcTanisu
                    combCell = .GetCellRange(combRowCtr, 5)
                    combCell.Style = .Styles(combStyleName)
                    CmbWk = SvcTanisu.Split("|"c)
                    .Item(combRowCtr, 4) = CmbWk(0)
                    ' Columns 6 to 8 store the addition column, the default check and the
                    ' reduction rate for later use.
                    .Item(combRowCtr, 6) = KasanCol
                    .Item(combRowCtr, 7) = DefCheck
                    .Item(combRowCtr, 8) = mWork
                    ' B014 rows cannot be edited, and rows with addition column -1 are hidden.
                    If AddNo = "B014" Then
                        .Rows(combRowCtr).AllowEditing = False
                    End If
                    If KasanCol = -1 Then
                        .Rows(combRowCtr).Visible = False
                    End If
                Next
            End With
        End If

        Return True
    End Function

End Class
