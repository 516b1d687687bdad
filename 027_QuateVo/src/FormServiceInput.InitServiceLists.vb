' Prepares the service entry form before any data is shown. InitService hides or relabels controls
' and grid columns according to SelSvcSyuruiCD and strCurMonth, then fills the time, helper,
' add-on service and fee lists. Helper names and fees come from ComDB readers and service codes
' from ComSvcDB readers, and they are pushed into combo boxes and C1FlexGrid grids.
' MakeServiceCDList calls ServiceListSet once for each add-on row and once more for "A027".
' EventOff is set while the grids are filled or redisplayed and is cleared afterwards.
Partial Public Class FormServiceInput
    Inherits System.Windows.Forms.Form


    '---------------------------------------------------------------------------
    '   サービス明細の初期化
    '---------------------------------------------------------------------------
    Private Function InitService() As Boolean

        ' Cases "11", "13" and "15" change nothing here; only "12" hides the helper type controls
        ' and column 8, and renames column 21 and ButtonSyukei to a daily total.
        Select Case SelSvcSyuruiCD
            Case "11"   '訪問介護
            Case "12"   '同行援護
                LabelHelperType.Visible = False
                ComboHelperType.Visible = False
                FGridEntryService.Cols(8).Visible = False
                FGridEntryService(0, 21) = "日毎" & vbCrLf & "集計"
                FGridEntryService(1, 21) = "日毎" & vbCrLf & "集計"
                ButtonSyukei.Text = "日毎集計"
            Case "13"   '居宅介護
            Case "15"   '行動援護
        End Select

        ' Column 4 stays visible only for kind "11".
        If SelSvcSyuruiCD <> "11" Then
            FGridEntryService.Cols(4).Visible = False
        End If

        ' Only kind "12" keeps PanelIdou, moved to a fixed position; every other kind hides the
        ' panel and column 5.
        If SelSvcSyuruiCD = "12" Then
            PanelIdou.Location = New Point(5, 115)
        Else
            PanelIdou.Visible = False
            FGridEntryService.Cols(5).Visible = False
        End If

        ' Kind "33" is the reverse case: it keeps PanelFukusu and column 22 but hides
        ' CheckJougenKanri.
        If SelSvcSyuruiCD <> "33" Then
            PanelFukusu.Visible = False
            FGridEntryService.Cols(22).Visible = False
        End If

        If SelSvcSyuruiCD = "33" Then
            CheckJougenKanri.Visible = False
        End If

        '加算実施対象指定がない場合 非表示
        If CInt(strCurMonth) < 200904 Then
            ' strCurMonth is compared as a whole number, so a non-numeric value makes CInt throw
            ' here.
            LabelKasan.Visible = False
            FGridServiceList.Visible = False
        End If

        ' The time and helper lists report no failure; only the service code list and the fee list
        ' can stop initialization, and the first one that fails returns False.
        MakeTimeList()
        MakeHelperList()

        If MakeServiceCDList() = False Then
            Return False
        End If

        If MakeHiyouList() = False Then
            Return False
        End If

        Return True

    End Function

    '---------------------------------------------------------------------------
    '   時間帯コンボの内容をセット
    '---------------------------------------------------------------------------
    Private Sub MakeTimeList()
        '時間帯コンボ作成

        Dim ComIni As New DordaVo.ClassComIni

        ' Start, end and step are read from section "Svc11" whatever the selected service kind is.
        DefStartTime = ComIni.ReadIniVaue("Svc11", "FromTime")
        DefEndTime = ComIni.ReadIniVaue("Svc11", "ToTime")
        DefKizami = ComIni.ReadIniVaue("Svc11", "TaniTime")

        ComIni = Nothing

        ' The stored values are hour:minute, so ":00" is appended to make a full time; empty
        ' values fall back to 9:00:00 and 11:00:00, and an empty step falls back to 15 minutes.
        If DefStartTime = "" Then
            DefStartTime = "9:00:00"
        Else
            DefStartTime = DefStartTime & ":00"
        End If
        If DefEndTime = "" Then
            DefEndTime = "11:00:00"
        Else
            DefEndTime = DefEndTime & ":00"
        End If

        If DefKizami = "" Then
            DefKizami = "15"
        End If

        ' The String to Date and String to Integer conversions are implicit, so a value that
        ' cannot be parsed throws here.
        Dim wStart As Date : wStart = DefStartTime
        Dim wKizami As Integer : wKizami = DefKizami
        Dim wTime As Date : wTime = wStart

        'コンボボックス表示
        Do While DateDiff(DateInterval.Minute, wStart, wTime) < 1440
            Dim strTime As String
            strTime = Format(wTime, "HH:mm")
            ComboTimeFrom.Items.Add(strTime)
            ComboTimeTo.Items.Add(strTime)
            ' The loop covers one whole day from the start time whatever DefEndTime holds: with
            ' start 9:00 and step 15 it adds 96 entries, 09:00 through 08:45, wrapping past
            ' midnight.
            wTime = DateAdd(DateInterval.Minute, wKizami, wTime)
        Loop
    End Sub

    '---------------------------------------------------------------------------
    '   ヘルパー区分リストをセット
    '---------------------------------------------------------------------------
    Private Sub MakeHelperTypeList()
        '---------------------
        'ヘルパー区分リスト作成
        '---------------------
        ComboHelperType.Items.Clear()
        ' Both combos are cleared and filled together, so index i of ComboHelperType always
        ' matches the code at index i of ComboHelperTypeCD.
        ComboHelperTypeCD.Items.Clear()

        Dim CDlist As String
        Dim Mlist As String
        Dim Sr1() As String
        Dim Sr2() As String
        Dim i As Integer

        ' CDlist and Mlist are parallel comma lists; each code needs a name at the same position,
        ' or Sr2(i) below goes out of range.
        Select Case SelSvcSyuruiCD
            Case "11"   '訪問介護
                ' From the later month onward kind "11" always offers three types; before it, only
                ' when ComboKeiyaku.Tag is "1" or "3".
                If CInt(strCurMonth) >= 201204 Then
                    CDlist = "0,1,2"
                    Mlist = "一般,３級,重度研修者"
                Else
                    Select Case ComboKeiyaku.Tag
                        Case "1", "3"
                            CDlist = "0,1,2"
                            Mlist = "一般,３級,重度研修者"
                        Case Else
                            CDlist = "0,1"
                            Mlist = "一般,３級"
                    End Select
                End If
            Case "13"   '居宅介護
                CDlist = "0,3"
                Mlist = "一般,従事者欠員"
            Case "15"   '行動援護
                CDlist = "0,1"
                Mlist = "一般,３級"
            Case Else
                CDlist = "0"
                Mlist = "一般"
        End Select

        ' Only the display names change; the codes stay the same, so "初任者等" still maps to "0".
        If CInt(strCurMonth) >= 201404 Then
            Mlist = Mlist.Replace("一般", "初任者等")
            Mlist = Mlist.Replace("３級", "基礎等")
        End If

        Sr1 = Split(CDlist, ",")
        Sr2 = Split(Mlist, ",")

        For i = 0 To Sr1.Length - 1
            ComboHelperType.Items.Add(Sr2(i))
            ComboHelperTypeCD.Items.Add(Sr1(i))
        Next

        ' The first entry is code "0" in every branch.
        ComboHelperType.SelectedIndex = 0

    End Sub

    '---------------------------------------------------------------------------
    '   ヘルパーリストをセット
    '---------------------------------------------------------------------------
    Private Sub MakeHelperList()
        'ヘルパーリスト作成
        Dim DRhelper As OleDb.OleDbDataReader
        ' The full name joins surname and given name with a full-width space, sorted by kana and
        ' then by helper number.
        Dim strSQL As String =
                "SELECT SeiKanji & '　' & NaKanji AS Shimei" &
                ", HelperID" &
                " FROM T006_Helper" &
                " ORDER BY SeiKana, NaKana, HelperNo"

        DRhelper = Nothing
        ' If the reader cannot be opened, the helper combos are left unfilled and initialization
        ' goes on.
        If ComDB.OpenReader(DRhelper, strSQL) = False Then
            Exit Sub
        End If
        ' Index 0 is the unset entry with ID "0", so the reader rows start at index 1 in both
        ' index-aligned combos.
        ComboHelperMei.Items.Add("（未設定）")
        ComboHelperID.Items.Add("0")
        Do While DRhelper.Read()
            ComboHelperMei.Items.Add(DRhelper("Shimei"))
            ComboHelperID.Items.Add(DRhelper("HelperID"))
        Loop
        DRhelper.Close()
        DRhelper = Nothing
    End Sub

    '---------------------------------------------------------------------------
    '　サービス項目リストの作成
    '---------------------------------------------------------------------------
    Private Function MakeServiceCDList() As Boolean

        EventOff = True

        FGridServiceList.BeginUpdate()
        Dim blnOK As Boolean = False
        Dim AddNo As String
        Dim RiyosyaType As Integer
        Dim DefKasanCol As Integer
        Dim strSQL As String

        CurSyougaiKbn = LabelSyougaiKbn.Tag

        ' Each dsAddCD row gives an add-on number and its target column in row("Col").
        For i As Integer = 0 To dsAddCD.Tables(0).Rows.Count - 1
            Dim row As DataRow = dsAddCD.Tables(0).Rows(i)

            AddNo = row("AddNo")

            '利用者事由対象項目の場合、利用者事由が当月の場合のみ
            RiyosyaType = 0
            ' Type "A" add-ons take their default check from the column named by AddNo in the
            ' first dsRiyosyaAdd row, and keep 0 when there is no row; the other types get 1 only
            ' for the listed numbers.
            If row("AddType") = "A" Then
                If dsRiyosyaAdd.Tables(0).Rows.Count > 0 Then
                    RiyosyaType = dsRiyosyaAdd.Tables(0).Rows(0).Item(AddNo)
                End If
            Else
                '修了とその月の体験による初回は対象外
                Select Case AddNo
                    Case "B012", "B001", "B002", "B003", "B014", "A024", "A025", "A026", "A013"
                        RiyosyaType = 1
                End Select
            End If

            ' Three add-ons get a fixed unit count from JigyoServiceInfo; passed as DefTanisu, a
            ' value above 0 replaces every reader row's Tanisu.
            Select Case AddNo
                Case "A025"
                    DefKasanCol = JigyoServiceInfo.Gekihen80
                Case "A026"
                    DefKasanCol = JigyoServiceInfo.Gekihen90
                Case "B012"
                    DefKasanCol = JigyoServiceInfo.IkouAntei
                Case Else
                    DefKasanCol = 0
            End Select

            strSQL = ServiceCDGetSQL(AddNo, "")

            ' An empty SQL skips the add-on without failing.
            If strSQL <> "" Then
                If ServiceListSet(strSQL, row("Col"), RiyosyaType, DefKasanCol, AddNo) = False Then
                    GoTo EXIT_PROC
                End If
            End If
        Next

        ' "A027" is added last with KasanCol -1, which ServiceListSet uses to hide its row;
        ' DefCheck and DefTanisu stay 0.
        strSQL = ServiceCDGetSQL("A027", "")

        If strSQL <> "" Then
            If ServiceListSet(strSQL, -1) = False Then
                GoTo EXIT_PROC
            End If
        End If

        blnOK = True

' Success and failure both pass here, so EndUpdate and the EventOff reset always run.
EXIT_PROC:
        FGridServiceList.EndUpdate()
        EventOff = False

        Return blnOK

    End Function

    '---------------------------------------------------------------------------
    '　サービス項目リストの設定
    '---------------------------------------------------------------------------
    Private Function ServiceListSet(ByVal strSQL As String, _
                            ByVal KasanCol As Integer, _
                            Optional ByVal DefCheck As Integer = 0, _
                            Optional ByVal DefTanisu As Integer = 0, _
                            Optional ByVal AddNo As String = "") As Boolean
        ' Builds three pipe-separated lists in step from the reader, then adds at most one grid
        ' row for them.
        Dim DRcolumn As OleDb.OleDbDataReader

        Dim ComboList1 As String = ""
        Dim ComboList2 As String = ""
        Dim ComboList3 As String = ""
        Dim GensanRitu As String = ""

        DRcolumn = Nothing
        If ComSvcDB.OpenReader(DRcolumn, strSQL) = False Then
            Return False
        End If

        Do While DRcolumn.Read()
            ' Rows (X,a,10) and (Y,b,20) give "X|Y", "a|b" and "10|20".
            If ComboList1 <> "" Then
                ComboList1 = ComboList1 & "|"
                ComboList2 = ComboList2 & "|"
                ComboList3 = ComboList3 & "|"
            End If
            ComboList1 = ComboList1 & DRcolumn("SvcCD")
            ComboList2 = ComboList2 & DRcolumn("SvcMei")
            ComboList3 = ComboList3 & IIf(DefTanisu > 0, CStr(DefTanisu), DRcolumn("Tanisu").ToString)
            ' Only the last row's GensanRitu survives the loop.
            GensanRitu = DRcolumn("GensanRitu").ToString
        Loop
        DRcolumn.Close()
        DRcolumn = Nothing

        ' With no reader rows, no grid row is added and the function still returns True.
        If ComboList1 <> "" Then

            Dim AryWork() As String

            FGridServiceList.Rows.Add()
            Dim RowPos As Integer = FGridServiceList.Rows.Count - 1

            FGridServiceList.Rows(RowPos).UserData = AddNo

            FGridServiceList(RowPos, 0) = False

            Dim StyleNAme As String

            ' Style names carry the row index, so each row gets its own combo lists; the first
            ' entry of each list becomes the row's initial value.
            StyleNAme = "ComboSvcCD" & RowPos
            FGridServiceList.Styles.Add(StyleNAme)
            FGridServiceList.Styles(StyleNAme).ComboList = ComboList1
            FGridServiceList.GetCellRange(RowPos, 2).Style = FGridServiceList.Styles(StyleNAme)
            AryWork = ComboList1.Split("|")
            FGridServiceList(RowPos, 1) = AryWork(0)

            StyleNAme = "ComboSvcMei" & RowPos
            FGridServiceList.Styles.Add(StyleNAme)
            FGridServiceList.Styles(StyleNAme).ComboList = ComboList2
            FGridServiceList.GetCellRange(RowPos, 3).Style = FGridServiceList.Styles(StyleNAme)
            AryWork = ComboList2.Split("|")
            FGridServiceList(RowPos, 3) = AryWork(0)

            StyleNAme = "ComboTanisu" & RowPos
            FGridServiceList.Styles.Add(StyleNAme)
            FGridServiceList.Styles(StyleNAme).ComboList = ComboList3
            FGridServiceList.GetCellRange(RowPos, 5).Style = FGridServiceList.Styles(StyleNAme)
            AryWork = ComboList3.Split("|")
            FGridServiceList(RowPos, 4) = AryWork(0)

            ' Column 6 holds the target column, or -1 for a hidden row, column 7 the default
            ' check, and column 8 the last row's reduction rate.
            FGridServiceList(RowPos, 6) = KasanCol
            FGridServiceList(RowPos, 7) = DefCheck

            FGridServiceList(RowPos, 8) = GensanRitu

            ' The "B014" row is shown but cannot be edited.
            If AddNo = "B014" Then
                FGridServiceList.Rows(RowPos).AllowEditing = False
            End If

            If KasanCol = -1 Then
                FGridServiceList.Rows(RowPos).Visible = False
            End If

        End If

        Return True

    End Function


    '---------------------------------------------------------------------------
    '　費用リストの作成
    '---------------------------------------------------------------------------
    Private Function MakeHiyouList() As Boolean

        EventOff = True

        FGridHiyoDayList.BeginUpdate()
        FGridHiyoMonthList.BeginUpdate()

        Dim blnOK As Boolean = False
        Dim RowPos As Integer

        Dim strSQL As String = JigyoHiyoMasterSQL(SelJigyoCD, strCurMonth, "")

        Dim DRmaster As OleDb.OleDbDataReader
        DRmaster = Nothing

        ' If the reader cannot be opened, both grids still get EndUpdate through EXIT_PROC and
        ' False is returned.
        If ComDB.OpenReader(DRmaster, strSQL) = False Then
            GoTo EXIT_PROC
        End If

        Dim FGrid As C1.Win.C1FlexGrid.C1FlexGrid

        Do While DRmaster.Read()

            ' TaisyouTani 0 sends the fee to the daily grid; any other value sends it to the
            ' monthly grid.
            If DRmaster("TaisyouTani") = 0 Then
                FGrid = FGridHiyoDayList
            Else
                FGrid = FGridHiyoMonthList
            End If

            FGrid.Rows.Add()
            RowPos = FGrid.Rows.Count - 1

            FGrid(RowPos, 0) = False    '選択
            FGrid(RowPos, 1) = DRmaster("HiyouCD")
            FGrid(RowPos, 2) = DRmaster("HiyouMei")
            FGrid(RowPos, 3) = DRmaster("ZeinukiTanka")
            FGrid(RowPos, 4) = DRmaster("ZeiKbn")
            FGrid(RowPos, 5) = DRmaster("ZeiRitsu")
            FGrid(RowPos, 6) = DRmaster("ZeiGaku")
            FGrid(RowPos, 7) = DRmaster("SellTani")
            ' Column 8 is the net unit price times SellTani, 9 the tax times SellTani, and 10
            ' their sum: price 500, tax 50 and 2 units give 1000, 100 and 1100.
            FGrid(RowPos, 8) = FGrid(RowPos, 3) * FGrid(RowPos, 7)
            FGrid(RowPos, 9) = FGrid(RowPos, 6) * FGrid(RowPos, 7)
            FGrid(RowPos, 10) = FGrid(RowPos, 8) + FGrid(RowPos, 9)
            FGrid(RowPos, 11) = "円"
            FGrid(RowPos, 12) = 0
            FGrid(RowPos, 13) = DRmaster("DefaultFlg")

        Loop

        DRmaster.Close()
        DRmaster = Nothing

        blnOK = True

EXIT_PROC:
        FGridHiyoDayList.EndUpdate()
        FGridHiyoMonthList.EndUpdate()

        EventOff = False

        Return blnOK

    End Function

    '--------------------------------------------------------------------
    '   入力データの再表示
    '--------------------------------------------------------------------
    Private Sub ShowInputData()

        ' EventOff stays set while services and fees are redisplayed, and CalcMonthGoukei runs
        ' only after both have been shown again.
        EventOff = True

        '時間帯
        ShowEntryService()

        '費用
        ShowEntryHiyou()

        '金額計算
        CalcMonthGoukei()

        EventOff = False


    End Sub


End Class
