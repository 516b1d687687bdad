Imports System.IO
Imports C1.Win.C1FlexGrid

''' <summary>
''' The master screens the menu opens: 002 YJtjgm00 (other providers, T071_OtherJgy), 004 YJctkm00
''' (regional service codes, T062_ChiikiSvcCD), 006 RallaTor (helpers, T006_Helper) and 008 YJhyom00
''' (cost items, T005_Hiyou). Each test opens the real FormMain on a data folder of its own, types
''' into its controls, presses its toolbar buttons and reads the table back. The message boxes the
''' screens show are answered by YJKit.Driver (OK unless a test queues another answer) and their
''' texts checked.
''' </summary>
Public Class MasterTest

    '==================================================================
    ' 002 YJtjgm00 他事業者登録
    '==================================================================
    Private Shared Function OtherJgy(ByVal env As TestEnv) As String
        ' Each provider comes back as one line of number, name and the two flag columns joined by
        ' '|', in number order. An empty table reads back as an empty string, which
        ' OtherProviderNeedsTenDigitsAndAName relies on.
        Return MasterKit.Sql(env, "SELECT JgyNo || '|' || JgyMei || '|' || JgkFlg || '|' || SvcFlg FROM T071_OtherJgy ORDER BY JgyNo;")
    End Function

    ''' <summary>
    ''' Adds a provider whose number sorts before the seeded one while the list is open on the
    ''' seeded one. Only the service checkbox is cleared; the stored 1 for the untouched flag and 0
    ''' for the cleared one show that each box is saved to its own column.
    ''' </summary>
    <Fact>
    Public Sub OtherProviderListAndAdd()
        Using env As New TestEnv
            ' Seeded straight into the table before the screen opens, so the screen's first load
            ' lists it.
            MasterKit.Sql(env, "INSERT INTO T071_OtherJgy VALUES ('1300000002', '既存事業所', 1, 1);")
            Dim shownNo As String = "", firstRow As String = ""
            ' msgs holds the message box texts in the order they were shown. The save asks first,
            ' the driver answers OK, and then the save reports its success.
            Dim msgs = MasterKit.OnScreen(Of YJtjgm00.FormMain)(
                Sub(f, drv)
                    ' Read before Add, so it shows which row the screen selects on opening.
                    shownNo = MasterKit.Ctl(f, "GcTextJigyosyaNo").Text
                    MasterKit.Press(f, "TButtonAdd")
                    MasterKit.Ctl(f, "GcTextJigyosyaNo").Text = "1300000001"
                    MasterKit.Ctl(f, "GcTextJigyosyaName").Text = "新規事業所"
                    CType(MasterKit.Ctl(f, "CheckServiceJigyosya"), CheckBox).Checked = False
                    MasterKit.Press(f, "TButtonSave")
                    ' Row 1 is the first listed provider, so (1, 0) is its number, read after the
                    ' save has reloaded the list.
                    firstRow = MasterKit.Grid(f)(1, 0).ToString
                End Sub)
            ' The list opens on its first row; the new provider is sorted in before it.
            Assert.Equal("1300000002", shownNo)
            Assert.Equal("1300000001", firstRow)
            Assert.Equal({"他事業者情報を保存します。" & vbCrLf & "よろしいですか？", "他事業者情報を保存しました。"}, msgs)
            ' Rows are separated by vbLf because MasterKit.Sql turns CRLF into LF.
            Assert.Equal("1300000001|新規事業所|1|0" & vbLf & "1300000002|既存事業所|1|1", OtherJgy(env))
        End Using
    End Sub

    ''' <summary>
    ''' Edits the only provider. The name changes and so does the CheckJyougenJigyosya box, which
    ''' maps to JgkFlg, while SvcFlg stays 1.
    ''' </summary>
    <Fact>
    Public Sub OtherProviderChange()
        Using env As New TestEnv
            MasterKit.Sql(env, "INSERT INTO T071_OtherJgy VALUES ('1300000001', '旧名称', 1, 1);")
            ' Starts as True, so the assertion can only pass if the body really read the box as
            ' disabled.
            Dim noEnabled As Boolean = True
            MasterKit.OnScreen(Of YJtjgm00.FormMain)(
                Sub(f, drv)
                    MasterKit.Press(f, "TButtonCorrect")
                    ' The number is the key of the UPDATE and stays locked.
                    noEnabled = MasterKit.Ctl(f, "GcTextJigyosyaNo").Enabled
                    MasterKit.Ctl(f, "GcTextJigyosyaName").Text = "新名称"
                    CType(MasterKit.Ctl(f, "CheckJyougenJigyosya"), CheckBox).Checked = False
                    MasterKit.Press(f, "TButtonSave")
                End Sub)
            Assert.False(noEnabled)
            Assert.Equal("1300000001|新名称|0|1", OtherJgy(env))
        End Using
    End Sub

    <Fact>
    Public Sub OtherProviderDelete()
        ' Seeds two providers, so that a row other than the first is deleted and the screen has to
        ' pick another one to show.
        Using env As New TestEnv
            MasterKit.Sql(env, "INSERT INTO T071_OtherJgy VALUES ('1300000001', 'Ａ', 1, 1), ('1300000002', 'Ｂ', 0, 1);")
            Dim shownAfter As String = ""
            Dim msgs = MasterKit.OnScreen(Of YJtjgm00.FormMain)(
                Sub(f, drv)
                    ' Selects the second listed provider, 1300000002, since row 1 is the first.
                    MasterKit.Grid(f).Row = 2
                    ' No answer is queued, so the driver confirms the delete with OK.
                    MasterKit.Press(f, "TButtonDelete")
                    ' Read after the delete to see which remaining provider the screen moves to.
                    shownAfter = MasterKit.Ctl(f, "GcTextJigyosyaNo").Text
                End Sub)
            Assert.Equal("1300000001|Ａ|1|1", OtherJgy(env))
            Assert.Equal("1300000001", shownAfter)
            Assert.Equal("他事業者情報を削除しました。", msgs.Last())
        End Using
    End Sub

    ''' <summary>
    ''' The refusal is the first message, so the duplicate check runs before the save asks for
    ''' confirmation, and nothing is written.
    ''' </summary>
    <Fact>
    Public Sub OtherProviderDuplicateNumberIsRefused()
        Using env As New TestEnv
            MasterKit.Sql(env, "INSERT INTO T071_OtherJgy VALUES ('1300000001', '既存', 1, 1);")
            Dim msgs = MasterKit.OnScreen(Of YJtjgm00.FormMain)(
                Sub(f, drv)
                    MasterKit.Press(f, "TButtonAdd")
                    MasterKit.Ctl(f, "GcTextJigyosyaNo").Text = "1300000001"
                    MasterKit.Ctl(f, "GcTextJigyosyaName").Text = "二重"
                    MasterKit.Press(f, "TButtonSave")
                End Sub)
            Assert.Equal("この事業者番号は登録済みです。", msgs(0))
            Assert.Equal("1300000001|既存|1|1", OtherJgy(env))
        End Using
    End Sub

    ''' <summary>
    ''' Two failed saves happen in one add, because the screen stays in add mode after a refusal. A
    ''' six-digit number is refused first. With ten digits, a name of only a full-width space is
    ''' refused as empty, and the table stays empty.
    ''' </summary>
    <Fact>
    Public Sub OtherProviderNeedsTenDigitsAndAName()
        Using env As New TestEnv
            Dim msgs = MasterKit.OnScreen(Of YJtjgm00.FormMain)(
                Sub(f, drv)
                    MasterKit.Press(f, "TButtonAdd")
                    MasterKit.Ctl(f, "GcTextJigyosyaNo").Text = "130000"
                    MasterKit.Ctl(f, "GcTextJigyosyaName").Text = "短い番号"
                    MasterKit.Press(f, "TButtonSave")
                    MasterKit.Ctl(f, "GcTextJigyosyaNo").Text = "1300000001"
                    MasterKit.Ctl(f, "GcTextJigyosyaName").Text = "　"
                    MasterKit.Press(f, "TButtonSave")
                End Sub)
            Assert.Equal("事業者番号が不正です。", msgs(0))
            Assert.Equal("事業者名を入力してください。", msgs(1))
            Assert.Equal("", OtherJgy(env))
        End Using
    End Sub

    '==================================================================
    ' 004 YJctkm00 地域支援サービスマスタ
    '==================================================================
    Private Shared Function ChiikiSvc(ByVal env As TestEnv) As String
        ' Reads only municipality '000000', the one the tests write. KyufuRitu is cast to INTEGER
        ' so a rate prints as 85 rather than as a real. Rows sort by type, then detail code ('*'
        ' for the type row), then start day.
        Return MasterKit.Sql(env, "SELECT SvcSyuruiCD || '|' || SvcNxCD || '|' || FromDay || '|' || ToDay || '|' || SvcMei || '|' || Tanisuu || '|' || FutanKbn || '|' || CAST(KyufuRitu AS INTEGER) || '|' || FutanGaku FROM T062_ChiikiSvcCD WHERE ShicyousonCD = '000000' ORDER BY SvcSyuruiCD, SvcNxCD, FromDay;")
    End Function

    ''' <summary>
    ''' Values go in table column order, with the name built from the codes. For example,
    ''' AddChiiki(env, "01", "1001", 20240501, 99999999, 0, 0, 500) reads back through ChiikiSvc as
    ''' 01|1001|20240501|99999999|名称011001|10|0|0|500. Here futanKbn is the charge kind (1 for a
    ''' rate, 2 for a fixed amount in these tests), ritu is the rate and gaku is the amount.
    ''' </summary>
    Private Shared Sub AddChiiki(ByVal env As TestEnv, ByVal syurui As String, ByVal nx As String, ByVal fromDay As Integer, ByVal toDay As Integer, ByVal futanKbn As Integer, ByVal ritu As Integer, ByVal gaku As Integer)
        ' Type rows ("*") carry no units, as the screen saves them.
        MasterKit.Sql(env, String.Format("INSERT INTO T062_ChiikiSvcCD VALUES ('000000', '{0}', '{1}', {2}, {3}, '名称{0}{1}', {7}, {4}, {5}, {6});", syurui, nx, fromDay, toDay, futanKbn, ritu, gaku, If(nx = "*", 0, 10)))
    End Sub

    ''' <summary>
    ''' Adds a type row. It is saved with detail code '*' and with units and amount 0, and
    ''' RadioTeiritu gives charge kind 1 with the typed rate.
    ''' </summary>
    <Fact>
    Public Sub ServiceTypeAdd()
        Using env As New TestEnv
            Dim msgs = MasterKit.OnScreen(Of YJctkm00.FormMain)(
                Sub(f, drv)
                    MasterKit.Press(f, "TButtonAdd")
                    ' Index 1 of the type list is saved as code 02.
                    CType(MasterKit.Ctl(f, "ComboSvcSyurui"), ComboBox).SelectedIndex = 1
                    MasterKit.SetDate(f, "GcDateFrom", #4/1/2024#)
                    ' An empty end date is stored as 99999999, the same open end the other rows
                    ' use.
                    MasterKit.SetDate(f, "GcDateTo", Nothing)
                    MasterKit.Ctl(f, "GcTextSvcName").Text = "移動支援"
                    CType(MasterKit.Ctl(f, "RadioTeiritu"), RadioButton).Checked = True
                    MasterKit.SetNumber(f, "GcNumberKyufuRitu", 85)
                    MasterKit.Press(f, "TButtonSave")
                End Sub)
            Assert.Equal("サービス種類情報を保存しました。", msgs.Last())
            Assert.Equal("02|*|20240401|99999999|移動支援|0|1|85|0", ChiikiSvc(env))
        End Using
    End Sub

    ''' <summary>
    ''' Detail mode is chosen before Add, and Add then preselects the only type, 01. The detail is
    ''' saved with kind and rate 0 and keeps only its own amount of 500 under FutanGaku.
    ''' </summary>
    <Fact>
    Public Sub ServiceDetailAddTakesTheChargeOfItsType()
        Using env As New TestEnv
            ' A fixed-amount type: the detail's own amount is kept.
            AddChiiki(env, "01", "*", 20240401, 99999999, 2, 0, 0)
            Dim amountEnabled As Boolean
            MasterKit.OnScreen(Of YJctkm00.FormMain)(
                Sub(f, drv)
                    CType(MasterKit.Ctl(f, "RadioSvcSyousai"), RadioButton).Checked = True
                    MasterKit.Press(f, "TButtonAdd")
                    Assert.Equal("01", MasterKit.Ctl(f, "ComboSvcSyurui").Text)
                    MasterKit.Ctl(f, "GcTextSvcKoumoku").Text = "1001"
                    MasterKit.SetDate(f, "GcDateFrom", #5/1/2024#)
                    MasterKit.Ctl(f, "GcTextSvcName").Text = "移動支援１"
                    MasterKit.SetNumber(f, "GcNumberSvcTani", 120)
                    ' Read before the amount is typed, to show that the amount editor is open for
                    ' a detail under a fixed-amount type.
                    amountEnabled = MasterKit.Ctl(f, "GcNumberRiyoFutan").Enabled
                    MasterKit.SetNumber(f, "GcNumberRiyoFutan", 500)
                    MasterKit.Press(f, "TButtonSave")
                End Sub)
            Assert.True(amountEnabled)
            Assert.Equal("01|*|20240401|99999999|名称01*|0|2|0|0" & vbLf &
                         "01|1001|20240501|99999999|移動支援１|120|0|0|500", ChiikiSvc(env))
        End Using
    End Sub

    ''' <summary>
    ''' The type turns from a fixed amount (kind 2) into a 90 percent rate. The same save zeroes the
    ''' detail's amount of 500, while the detail's other columns stay as seeded.
    ''' </summary>
    <Fact>
    Public Sub ServiceTypeChangeToFixedRateClearsTheDetailAmounts()
        Using env As New TestEnv
            AddChiiki(env, "01", "*", 20240401, 99999999, 2, 0, 0)
            AddChiiki(env, "01", "1001", 20240501, 99999999, 0, 0, 500)
            MasterKit.OnScreen(Of YJctkm00.FormMain)(
                Sub(f, drv)
                    ' Correct without choosing a row edits the row the list opens on, which the
                    ' result shows to be the type row.
                    MasterKit.Press(f, "TButtonCorrect")
                    MasterKit.SetDate(f, "GcDateTo", #3/31/2099#)
                    CType(MasterKit.Ctl(f, "RadioTeiritu"), RadioButton).Checked = True
                    MasterKit.SetNumber(f, "GcNumberKyufuRitu", 90)
                    MasterKit.Press(f, "TButtonSave")
                End Sub)
            Assert.Equal("01|*|20240401|20990331|名称01*|0|1|90|0" & vbLf &
                         "01|1001|20240501|99999999|名称011001|10|0|0|0", ChiikiSvc(env))
        End Using
    End Sub

    ''' <summary>
    ''' Seeds two types whose details have different periods. Deleting type 01 removes both of its
    ''' details whatever their periods, and leaves type 02 and its detail alone.
    ''' </summary>
    <Fact>
    Public Sub ServiceTypeDeleteTakesItsDetailsWithIt()
        Using env As New TestEnv
            AddChiiki(env, "01", "*", 20240401, 99999999, 1, 90, 0)
            AddChiiki(env, "01", "1001", 20240401, 99999999, 0, 0, 0)
            AddChiiki(env, "01", "1002", 20240501, 20250331, 0, 0, 0)
            AddChiiki(env, "02", "*", 20240401, 99999999, 1, 90, 0)
            AddChiiki(env, "02", "2001", 20240401, 99999999, 0, 0, 0)
            MasterKit.OnScreen(Of YJctkm00.FormMain)(
                Sub(f, drv)
                    ' Row 1 is type 01, the first listed.
                    MasterKit.Grid(f).Row = 1
                    ' Queues OK as the answer to the delete's confirmation.
                    drv.Answer("OK")
                    MasterKit.Press(f, "TButtonDelete")
                End Sub)
            Assert.Equal("02|*|20240401|99999999|名称02*|0|1|90|0" & vbLf &
                         "02|2001|20240401|99999999|名称022001|10|0|0|0", ChiikiSvc(env))
        End Using
    End Sub

    ''' <summary>
    ''' Held starts at 1, and the trigger makes a detail delete fail while Held is positive,
    ''' counting it down. The expected rows show that a failed detail delete also leaves the type in
    ''' place.
    ''' </summary>
    <Fact>
    Public Sub ServiceTypeDeleteKeepsTheTypeWhenItsDetailsCannotGo()
        Using env As New TestEnv
            AddChiiki(env, "01", "*", 20240401, 99999999, 1, 90, 0)
            AddChiiki(env, "01", "1001", 20240401, 99999999, 0, 0, 0)
            ' The detail rows can't be deleted at the first try (held a moment elsewhere): nothing is.
            MasterKit.Sql(env, "CREATE TABLE Held (n INTEGER); INSERT INTO Held VALUES (1);" &
                          "CREATE TRIGGER KeepDetails BEFORE DELETE ON T062_ChiikiSvcCD WHEN old.SvcNxCD <> '*' AND (SELECT n FROM Held) > 0 BEGIN UPDATE Held SET n = n - 1; SELECT RAISE(FAIL, 'locked'); END;")
            Dim rows As Integer
            MasterKit.OnScreen(Of YJctkm00.FormMain)(
                Sub(f, drv)
                    MasterKit.Grid(f).Row = 1
                    drv.Answer("OK")
                    MasterKit.Press(f, "TButtonDelete")
                    ' Read while the screen is still open. With row 1 as the first listed row, a
                    ' count of 2 means the type is still listed after the failed delete.
                    rows = MasterKit.Grid(f).Rows.Count
                End Sub)
            Assert.Equal(2, rows)
            Assert.Equal("01|*|20240401|99999999|名称01*|0|1|90|0" & vbLf &
                         "01|1001|20240401|99999999|名称011001|10|0|0|0", ChiikiSvc(env))
        End Using
    End Sub

    ''' <summary>
    ''' The trigger aborts any UPDATE of a type row. Both rows are expected as seeded, including the
    ''' detail's 500, so the detail amounts are not cleared when the type itself cannot be updated.
    ''' </summary>
    <Fact>
    Public Sub ServiceTypeChangeStoresNothingWhenTheTypeCannotBeUpdated()
        Using env As New TestEnv
            AddChiiki(env, "01", "*", 20240401, 99999999, 2, 0, 0)
            AddChiiki(env, "01", "1001", 20240501, 99999999, 0, 0, 500)
            MasterKit.Sql(env, "CREATE TRIGGER KeepType BEFORE UPDATE ON T062_ChiikiSvcCD WHEN old.SvcNxCD = '*' BEGIN SELECT RAISE(ABORT, 'locked'); END;")
            MasterKit.OnScreen(Of YJctkm00.FormMain)(
                Sub(f, drv)
                    MasterKit.Press(f, "TButtonCorrect")
                    CType(MasterKit.Ctl(f, "RadioTeiritu"), RadioButton).Checked = True
                    MasterKit.SetNumber(f, "GcNumberKyufuRitu", 90)
                    MasterKit.Press(f, "TButtonSave")
                End Sub)
            Assert.Equal("01|*|20240401|99999999|名称01*|0|2|0|0" & vbLf &
                         "01|1001|20240501|99999999|名称011001|10|0|0|500", ChiikiSvc(env))
        End Using
    End Sub

    ''' <summary>
    ''' The new 01 period, 2025-04-01 to 2025-09-30, lies inside the seeded 01 type, which runs
    ''' open-ended from 20240401. The save is therefore refused with the first message, and the
    ''' table matches its earlier read.
    ''' </summary>
    <Fact>
    Public Sub ServiceOverlappingPeriodIsRefused()
        Using env As New TestEnv
            AddChiiki(env, "01", "*", 20240401, 99999999, 1, 90, 0)
            Dim before As String = ChiikiSvc(env)
            Dim msgs = MasterKit.OnScreen(Of YJctkm00.FormMain)(
                Sub(f, drv)
                    MasterKit.Press(f, "TButtonAdd")
                    ' Index 0 is type 01, the seeded one.
                    CType(MasterKit.Ctl(f, "ComboSvcSyurui"), ComboBox).SelectedIndex = 0
                    MasterKit.SetDate(f, "GcDateFrom", #4/1/2025#)
                    MasterKit.SetDate(f, "GcDateTo", #9/30/2025#)
                    MasterKit.Ctl(f, "GcTextSvcName").Text = "重複"
                    MasterKit.Press(f, "TButtonSave")
                End Sub)
            Assert.Equal("このサービスはすでに登録されています。" & vbCrLf & "有効期間を確認してください。", msgs(0))
            Assert.Equal(before, ChiikiSvc(env))
        End Using
    End Sub

    ''' <summary>
    ''' Type 01 runs from 20240401 to 20240930, and the detail starts on 20250401. The empty name is
    ''' refused first. Once a name is typed, the period is checked, and since no type period holds
    ''' the start day, nothing is saved.
    ''' </summary>
    <Fact>
    Public Sub ServiceDetailOutsideEveryTypePeriodAndEmptyNameAreRefused()
        Using env As New TestEnv
            AddChiiki(env, "01", "*", 20240401, 20240930, 1, 90, 0)
            Dim before As String = ChiikiSvc(env)
            Dim msgs = MasterKit.OnScreen(Of YJctkm00.FormMain)(
                Sub(f, drv)
                    CType(MasterKit.Ctl(f, "RadioSvcSyousai"), RadioButton).Checked = True
                    MasterKit.Press(f, "TButtonAdd")
                    MasterKit.Ctl(f, "GcTextSvcKoumoku").Text = "1001"
                    MasterKit.SetDate(f, "GcDateFrom", #4/1/2025#)
                    MasterKit.Ctl(f, "GcTextSvcName").Text = ""
                    MasterKit.Press(f, "TButtonSave")
                    MasterKit.Ctl(f, "GcTextSvcName").Text = "期間外"
                    MasterKit.Press(f, "TButtonSave")
                End Sub)
            Assert.Equal("サービス名称を入力してください。", msgs(0))
            Assert.Equal("サービス種類が有効期間内に登録されていません。", msgs(1))
            Assert.Equal(before, ChiikiSvc(env))
        End Using
    End Sub

    '==================================================================
    ' 006 RallaTor ヘルパーマスタ
    '==================================================================
    Private Shared Function Helpers(ByVal env As TestEnv) As String
        ' Ordered by HelperID, not by the kana order the screen lists in.
        Return MasterKit.Sql(env, "SELECT HelperNo || '|' || SeiKanji || '|' || NaKanji || '|' || SeiKana || '|' || NaKana FROM T006_Helper ORDER BY HelperID;")
    End Function

    ''' <summary>
    ''' The exact kana is left to the screen. The test asserts only that both kana boxes were filled
    ''' and that the saved row holds those same texts.
    ''' </summary>
    <Fact>
    Public Sub HelperAddFillsKanaFromTheName()
        Using env As New TestEnv
            Dim seiKana As String = "", meiKana As String = ""
            Dim msgs = MasterKit.OnScreen(Of RallaTor.FormMain)(
                Sub(f, drv)
                    MasterKit.Press(f, "TButtonAdd")
                    MasterKit.SetNumber(f, "GcNumberHelperNo", 12)
                    ' Typed into the focused name boxes, the reading goes into the kana boxes.
                    MasterKit.TypeInto(f, "GcTextSei", "やまだ")
                    MasterKit.TypeInto(f, "GcTextMei", "はなこ")
                    seiKana = MasterKit.Ctl(f, "GcTextSeiKana").Text
                    meiKana = MasterKit.Ctl(f, "GcTextMeiKana").Text
                    MasterKit.Press(f, "TButtonSave")
                End Sub)
            Assert.NotEqual("", seiKana)
            Assert.NotEqual("", meiKana)
            Assert.Equal("ヘルパー情報を保存しました。", msgs.Last())
            Assert.Equal("12|やまだ|はなこ|" & seiKana & "|" & meiKana, Helpers(env))
        End Using
    End Sub

    <Fact>
    Public Sub HelperChange()
        Using env As New TestEnv
            ' HelperNo is stored as the text '7'. The saved 8 shows that a change can renumber a
            ' helper, unlike the provider number, which stays locked.
            MasterKit.Sql(env, "INSERT INTO T006_Helper (HelperNo, SeiKanji, NaKanji, SeiKana, NaKana) VALUES ('7', '山田', '花子', 'ﾔﾏﾀﾞ', 'ﾊﾅｺ');")
            MasterKit.OnScreen(Of RallaTor.FormMain)(
                Sub(f, drv)
                    MasterKit.Press(f, "TButtonCorrect")
                    MasterKit.SetNumber(f, "GcNumberHelperNo", 8)
                    MasterKit.Ctl(f, "GcTextMei").Text = "太郎"
                    MasterKit.Ctl(f, "GcTextMeiKana").Text = "ﾀﾛｳ"
                    MasterKit.Press(f, "TButtonSave")
                End Sub)
            Assert.Equal("8|山田|太郎|ﾔﾏﾀﾞ|ﾀﾛｳ", Helpers(env))
        End Using
    End Sub

    <Fact>
    Public Sub HelperDelete()
        Using env As New TestEnv
            ' Kana ｱｵｷ sorts before ｲﾉｳｴ, so 青木 is listed first. Delete without choosing a row
            ' removes that first row, confirmed by the driver's default OK.
            MasterKit.Sql(env, "INSERT INTO T006_Helper (HelperNo, SeiKanji, NaKanji, SeiKana, NaKana) VALUES ('1', '青木', '一郎', 'ｱｵｷ', 'ｲﾁﾛｳ'), ('2', '井上', '二郎', 'ｲﾉｳｴ', 'ｼﾞﾛｳ');")
            MasterKit.OnScreen(Of RallaTor.FormMain)(
                Sub(f, drv)
                    ' The list is in kana order, so row 1 is 青木.
                    Assert.Equal("1", MasterKit.Grid(f)(1, 0).ToString)
                    MasterKit.Press(f, "TButtonDelete")
                End Sub)
            Assert.Equal("2|井上|二郎|ｲﾉｳｴ|ｼﾞﾛｳ", Helpers(env))
        End Using
    End Sub

    ''' <summary>
    ''' One add makes four saves, each fixing the previous refusal: an empty number, then missing
    ''' kanji names, then missing kana. The duplicate number 12 is reported only once every field is
    ''' filled, so that check comes last.
    ''' </summary>
    <Fact>
    Public Sub HelperDuplicateNumberAndMissingFieldsAreRefused()
        Using env As New TestEnv
            MasterKit.Sql(env, "INSERT INTO T006_Helper (HelperNo, SeiKanji, NaKanji, SeiKana, NaKana) VALUES ('12', '山田', '花子', 'ﾔﾏﾀﾞ', 'ﾊﾅｺ');")
            Dim before As String = Helpers(env)
            Dim msgs = MasterKit.OnScreen(Of RallaTor.FormMain)(
                Sub(f, drv)
                    MasterKit.Press(f, "TButtonAdd")
                    MasterKit.Press(f, "TButtonSave")
                    MasterKit.SetNumber(f, "GcNumberHelperNo", 12)
                    MasterKit.Press(f, "TButtonSave")
                    MasterKit.Ctl(f, "GcTextSei").Text = "佐藤"
                    MasterKit.Ctl(f, "GcTextMei").Text = "次郎"
                    ' Cleared so that the kana check fails, whatever the screen may have put in
                    ' the box after the names were set.
                    MasterKit.Ctl(f, "GcTextSeiKana").Text = ""
                    MasterKit.Press(f, "TButtonSave")
                    MasterKit.Ctl(f, "GcTextSeiKana").Text = "ｻﾄｳ"
                    MasterKit.Ctl(f, "GcTextMeiKana").Text = "ｼﾞﾛｳ"
                    MasterKit.Press(f, "TButtonSave")
                End Sub)
            Assert.Equal("ヘルパー番号が未入力です。", msgs(0))
            Assert.Equal("氏名(漢字)を入力してください。", msgs(1))
            Assert.Equal("氏名(カナ)を入力してください。", msgs(2))
            Assert.Equal("このヘルパー番号は登録済みです。", msgs(3))
            Assert.Equal(before, Helpers(env))
        End Using
    End Sub

    '==================================================================
    ' 008 YJhyom00 特定費用マスタ
    '==================================================================
    Private Shared Sub AddOffice(ByVal env As TestEnv)
        ' Seeds two offices that are open from 20200101 with no end. In
        ' CostAddComputesTheTaxOfEachKind, combo index 1 picks 1310000002.
        MasterKit.Sql(env, "INSERT INTO T001_JgyBase (JgyNo, FromDay, ToDay, JgyMei) VALUES ('1310000001', 20200101, 99999999, '事業所Ａ'), ('1310000002', 20200101, 99999999, '事業所Ｂ');")
    End Sub

    Private Shared Function Costs(ByVal env As TestEnv) As String
        ' The price columns and the tax rate are cast to INTEGER so they print without decimals.
        ' Rows come back in HiyouID order.
        Return MasterKit.Sql(env, "SELECT JgyNo || '|' || HiyouCD || '|' || FromDay || '|' || ToDay || '|' || TaisyouTani || '|' || HiyouMei || '|' || CAST(Tanka AS INTEGER) || '|' || SellTani || '|' || CAST(ZeiRitsu AS INTEGER) || '|' || ZeiKbn || '|' || CAST(ZeinukiTanka AS INTEGER) || '|' || ZeiGaku || '|' || DefaultFlg FROM T005_Hiyou ORDER BY HiyouID;")
    End Function

    Private Shared Sub AddCost(ByVal env As TestEnv, ByVal jgyNo As String, ByVal code As String, ByVal fromDay As Integer, ByVal name As String, ByVal price As Integer)
        ' Seeds an untaxed item: tax kind 0, rate 0 and tax 0, a tax-excluded price equal to the
        ' price, TaisyouTani 0, SellTani 1, not default, and open-ended.
        MasterKit.Sql(env, String.Format("INSERT INTO T005_Hiyou (JgyNo, HiyouCD, FromDay, ToDay, TaisyouTani, HiyouMei, Tanka, SellTani, ZeiRitsu, ZeiKbn, ZeinukiTanka, ZeiGaku, DefaultFlg) VALUES ('{0}', '{1}', {2}, 99999999, 0, '{3}', {4}, 1, 0, 0, {4}, 0, 0);", jgyNo, code, fromDay, name, price))
    End Sub

    ''' <summary>Fills the editors of an add and saves: code, start, name, price, tax type (0/1/2) and rate.</summary>
    Private Shared Sub EnterCost(ByVal f As Form, ByVal code As String, ByVal name As String, ByVal price As Integer, ByVal zeiKbn As Integer, ByVal rate As Integer)
        ' Every call sets all editors again, so repeated calls in one add session overwrite
        ' whatever a refused save left behind.
        MasterKit.Ctl(f, "GcTextItemCD").Text = code
        MasterKit.SetDate(f, "GcDateFrom", #4/1/2024#)
        MasterKit.Ctl(f, "GcTextItemName").Text = name
        MasterKit.SetNumber(f, "GcNumberPrice", price)
        ' Tax kind 0 picks RadioNone, 1 picks RadioIn and 2 picks RadioOut; any other value falls
        ' back to RadioNone.
        Dim radio As String = "RadioNone"
        If zeiKbn = 1 Then radio = "RadioIn"
        If zeiKbn = 2 Then radio = "RadioOut"
        CType(MasterKit.Ctl(f, radio), RadioButton).Checked = True
        CType(MasterKit.Ctl(f, "NumUDTax"), NumericUpDown).Value = rate
        MasterKit.Press(f, "TButtonSave")
    End Sub

    ''' <summary>
    ''' Adds three items to the second office, one for each tax kind, each with the expected split
    ''' of its price.
    ''' </summary>
    <Fact>
    Public Sub CostAddComputesTheTaxOfEachKind()
        Using env As New TestEnv
            AddOffice(env)
            Dim msgs = MasterKit.OnScreen(Of YJhyom00.FormMain)(
                Sub(f, drv)
                    ' The second office's items.
                    CType(MasterKit.Ctl(f, "ComboJigyosyaName"), ComboBox).SelectedIndex = 1
                    MasterKit.Press(f, "TButtonAdd")
                    ' Tax included: 1050 at 5 percent keeps Tanka at 1050 and splits into 1000
                    ' without tax plus 50 tax, since 1050 × 5 / 105 = 50.
                    EnterCost(f, "A01", "おむつ", 1050, 1, 5)
                    MasterKit.Press(f, "TButtonAdd")
                    ' Tax added on top: 999 × 5 / 100 = 49.95, which is stored as 49, so the
                    ' fraction is cut off. Tanka and the tax-excluded price both stay 999.
                    EnterCost(f, "A02", "食費", 999, 2, 5)
                    MasterKit.Press(f, "TButtonAdd")
                    ' No tax: 300 stays 300 and the tax is 0.
                    EnterCost(f, "A03", "日用品", 300, 0, 0)
                End Sub)
            Assert.Equal("費用情報を保存しました。", msgs.Last())
            Assert.Equal("1310000002|A01|20240401|99999999|0|おむつ|1050|1|5|1|1000|50|0" & vbLf &
                         "1310000002|A02|20240401|99999999|0|食費|999|1|5|2|999|49|0" & vbLf &
                         "1310000002|A03|20240401|99999999|0|日用品|300|1|0|0|300|0|0", Costs(env))
        End Using
    End Sub

    ''' <summary>
    ''' Reference opens an add filled from the shown item, with its code cleared. Only a new code is
    ''' entered, so B02 is saved with every other column of B01.
    ''' </summary>
    <Fact>
    Public Sub CostReferenceCopiesTheShownItem()
        Using env As New TestEnv
            AddOffice(env)
            AddCost(env, "1310000001", "B01", 20240401, "送迎", 400)
            ' Starts as Nothing, so an empty read proves the code box was cleared rather than left
            ' unread.
            Dim codeAfterCopy As String = Nothing
            MasterKit.OnScreen(Of YJhyom00.FormMain)(
                Sub(f, drv)
                    MasterKit.Press(f, "TButtonReference")
                    codeAfterCopy = MasterKit.Ctl(f, "GcTextItemCD").Text
                    MasterKit.Ctl(f, "GcTextItemCD").Text = "B02"
                    MasterKit.Press(f, "TButtonSave")
                End Sub)
            Assert.Equal("", codeAfterCopy)
            Assert.Equal("1310000001|B01|20240401|99999999|0|送迎|400|1|0|0|400|0|0" & vbLf &
                         "1310000001|B02|20240401|99999999|0|送迎|400|1|0|0|400|0|0", Costs(env))
        End Using
    End Sub

    ''' <summary>
    ''' The change on the first item sets RadioMonth (TaisyouTani 1), a price of 450 and the default
    ''' flag. Row 3 is then deleted, and the expected table holds only the changed B01, so that row
    ''' was B02.
    ''' </summary>
    <Fact>
    Public Sub CostChangeAndDelete()
        Using env As New TestEnv
            AddOffice(env)
            AddCost(env, "1310000001", "B01", 20240401, "送迎", 400)
            AddCost(env, "1310000001", "B02", 20240401, "昼食", 500)
            MasterKit.OnScreen(Of YJhyom00.FormMain)(
                Sub(f, drv)
                    MasterKit.Press(f, "TButtonCorrect")
                    CType(MasterKit.Ctl(f, "RadioMonth"), RadioButton).Checked = True
                    MasterKit.SetNumber(f, "GcNumberPrice", 450)
                    CType(MasterKit.Ctl(f, "CheckDefault"), CheckBox).Checked = True
                    MasterKit.Press(f, "TButtonSave")
                    MasterKit.Grid(f).Row = 3
                    MasterKit.Press(f, "TButtonDelete")
                End Sub)
            Assert.Equal("1310000001|B01|20240401|99999999|1|送迎|450|1|0|0|450|0|1", Costs(env))
        End Using
    End Sub

    ''' <summary>
    ''' Three saves happen in one add. An empty code, the existing B01 and the reserved code
    ''' XHYCDSYHDAY are each refused with their own message, and the table keeps its earlier read.
    ''' </summary>
    <Fact>
    Public Sub CostDuplicateReservedAndEmptyCodesAreRefused()
        Using env As New TestEnv
            AddOffice(env)
            AddCost(env, "1310000001", "B01", 20240401, "送迎", 400)
            Dim before As String = Costs(env)
            Dim msgs = MasterKit.OnScreen(Of YJhyom00.FormMain)(
                Sub(f, drv)
                    MasterKit.Press(f, "TButtonAdd")
                    EnterCost(f, "", "空", 100, 0, 0)
                    EnterCost(f, "B01", "重複", 100, 0, 0)
                    EnterCost(f, "XHYCDSYHDAY", "予約語", 100, 0, 0)
                End Sub)
            Assert.Equal("商品コードが未入力です。" & vbCrLf & "商品コードを入力してください。", msgs(0))
            Assert.Equal("商品コードが重複しています。", msgs(1))
            Assert.Equal("この商品コードは使用できません。", msgs(2))
            Assert.Equal(before, Costs(env))
        End Using
    End Sub

End Class

''' <summary>
''' What the master-screen tests share: SQL on the test's YJMain.ysd and a screen opened on a UI thread with its toolbar buttons and editors at hand.
''' </summary>
Friend NotInheritable Class MasterKit

    Public Shared Function Sql(ByVal env As TestEnv, ByVal text As String) As String
        ' Any CRLF in the result becomes LF, so expected strings can be written with vbLf.
        Return YJKit.Sql(env, "YJMain", text).Replace(vbCrLf, vbLf)
    End Function

    ''' <summary>
    ''' Opens the screen as the menu does (modal), runs body on it once it is up, closes it with its
    ''' End button and gives the texts of the message boxes shown meanwhile.
    ''' </summary>
    Public Shared Function OnScreen(Of T As {Form, New})(ByVal body As Action(Of T, YJKit.Driver)) As List(Of String)
        Dim texts As New List(Of String)
        ' Each UI thread has its own My.Application.Log in every library, and under Mono a log
        ' listener keeps its file open until it is collected; the next thread's listener could not
        ' open the same file (Sharing violation). Collecting the finished threads' listeners first
        ' closes their files.
        GC.Collect()
        ' Waiting for finalizers lets them close their files before the second collection frees
        ' what they released.
        GC.WaitForPendingFinalizers()
        GC.Collect()
        YJKit.RunUi(
            Sub()
                Using drv As New YJKit.Driver
                    Using f As New T
                        ' The handler fires only for this form instance, and only once ShowDialog
                        ' has made it visible, so body never runs on a half-built screen or on
                        ' another window.
                        drv.OnForm(Function(x) x Is f AndAlso x.Visible,
                                   Sub(x)
                                       body(f, drv)
                                       ' A screen left in edit mode asks before it closes: OK.
                                       f.Close()
                                   End Sub)
                        ' ShowDialog runs the modal loop on this UI thread. The body runs during
                        ' that loop, and ShowDialog returns once f.Close ends it.
                        f.ShowDialog()
                        ' Called after the modal loop has ended and before f and drv are disposed.
                        drv.WaitDone()
                    End Using
                    ' Messages is read inside the driver's Using block, before the driver is
                    ' disposed.
                    texts.AddRange(drv.Messages)
                End Using
            End Sub)
        Return texts
    End Function

    Public Shared Function Ctl(ByVal f As Control, ByVal name As String) As Control
        Return YJKit.Ctl(f, name)
    End Function

    Public Shared Function Grid(ByVal f As Form) As C1FlexGrid
        ' Each master screen's list is the control named FGridMain. CType throws if that control
        ' is not a C1FlexGrid.
        Return CType(Ctl(f, "FGridMain"), C1FlexGrid)
    End Function

    ''' <summary>Clicks a toolbar button (ToolStripButton) of the screen.</summary>
    Public Shared Sub Press(ByVal f As Form, ByVal name As String)
        ' Searches every ToolStrip at any depth and clicks the first item with that name.
        For Each ts As ToolStrip In AllToolStrips(f)
            Dim item As ToolStripItem = ts.Items(name)
            If item IsNot Nothing Then
                ' A disabled button fails the test here, with its name, instead of a click that
                ' has no visible effect.
                Assert.True(item.Enabled, name & " is disabled")
                item.PerformClick()
                ' DoEvents processes whatever the click queued before the test reads the screen.
                Application.DoEvents()
                Return
            End If
        Next
        ' Reached only when no ToolStrip holds an item of that name, which catches a misspelled
        ' button.
        Throw New ArgumentException("no toolbar button " & name)
    End Sub

    ''' <summary>
    ''' Walks the control tree depth-first. A ToolStrip is yielded before any ToolStrip nested
    ''' inside it, since ToolStrips are searched for nested ones too.
    ''' </summary>
    Private Shared Iterator Function AllToolStrips(ByVal c As Control) As IEnumerable(Of ToolStrip)
        For Each child As Control In c.Controls
            If TypeOf child Is ToolStrip Then Yield CType(child, ToolStrip)
            For Each ts As ToolStrip In AllToolStrips(child)
                Yield ts
            Next
        Next
    End Function

''' <summary>Types into a control as its user would: it gets the focus first.</summary>
    Public Shared Sub TypeInto(ByVal f As Form, ByVal name As String, ByVal text As String)
        Dim c As Control = Ctl(f, name)
        ' Focus is given first because the screen's handling of a focused name box is what fills
        ' the kana in HelperAddFillsKanaFromTheName.
        c.Focus()
        ' The message queue is pumped several times so the focus messages are handled before Text
        ' is set.
        For i As Integer = 1 To 5
            Application.DoEvents()
        Next
        c.Text = text
    End Sub

    Public Shared Sub SetDate(ByVal f As Form, ByVal name As String, ByVal value As Nullable(Of DateTime))
        ' Nothing clears the date, which ServiceTypeAdd uses for an open end.
        CType(Ctl(f, name), GrapeCity.Win.Editors.GcDate).Value = value
    End Sub

    Public Shared Sub SetNumber(ByVal f As Form, ByVal name As String, ByVal value As Decimal)
        ' Integer arguments widen to Decimal, so tests can pass whole numbers.
        CType(Ctl(f, name), GrapeCity.Win.Editors.GcNumber).Value = value
    End Sub

End Class
