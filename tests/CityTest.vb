''' <summary>
''' 038 YJctym00 市町村マスタ (T011_Shicyouson): add, change and delete through the real FormMain,
''' the refused entries (duplicate code, empty name, short code), and a city added here read back by
''' IxtaTix.ClassComData.CityMasterRead, which fills the city combos of the other screens.
''' </summary>
Public Class CityTest

    ''' <summary>
    ''' Each row is flattened into one '|'-joined line, ordered by code, with a NULL postcode or
    ''' address shown as '-'. The tests can then compare the whole table as one string: rows are
    ''' joined by vbLf, and an empty table gives "".
    ''' </summary>
    Private Shared Function Cities(ByVal env As TestEnv) As String
        Return MasterKit.Sql(env, "SELECT ShicyousonCD || '|' || FukushiCD || '|' || SMeiKanji || '|' || IFNULL(PostCD, '-') || '|' || IFNULL(Address, '-') || '|' || JosAddRcpFlg || '|' || RoundType FROM T011_Shicyouson ORDER BY ShicyousonCD;")
    End Function

    ''' <summary>
    ''' Values are positional, so their order must follow the table's columns. Only the code and the
    ''' name vary. FukushiCD is '0', the postcode '1000001', the address '住所', and JosAddRcpFlg and
    ''' RoundType are both 0. The code and name are spliced between quotes, so test values must be
    ''' plain text.
    ''' </summary>
    Private Shared Sub AddCity(ByVal env As TestEnv, ByVal code As String, ByVal name As String)
        MasterKit.Sql(env, "INSERT INTO T011_Shicyouson VALUES ('" & code & "', '0', '" & name & "', '1000001', '住所', 0, 0);")
    End Sub

    <Fact>
    Public Sub CityAddIsReadByTheCityCombos()
        Using env As New TestEnv
            ' The second city is seeded before the screen opens. Because 131016 sorts before
            ' 131024, the city saved on screen lands in grid row 1, which is the row the test
            ' reads back.
            AddCity(env, "131024", "中央区")
            Dim firstRow As String = ""
            Dim msgs = MasterKit.OnScreen(Of YJctym00.FormMain)(
                Sub(f, drv)
                    MasterKit.Press(f, "TButtonAdd")
                    MasterKit.Ctl(f, "GcTextCityCD").Text = "131016"
                    MasterKit.Ctl(f, "GcTextCityName").Text = "千代田区"
                    MasterKit.Ctl(f, "GcTextPostCD").Text = "1008111"
                    MasterKit.Ctl(f, "GcTextAddress").Text = "東京都千代田区千代田1-1"
                    ' The ticked check box is stored as JosAddRcpFlg 1, and combo index 2 is
                    ' stored as RoundType 2. In grid column 5 that value is shown as 四捨五入, as the
                    ' assertions below check.
                    CType(MasterKit.Ctl(f, "CheckJoseiAdd"), CheckBox).Checked = True
                    CType(MasterKit.Ctl(f, "ComboRoundType"), ComboBox).SelectedIndex = 2
                    MasterKit.Press(f, "TButtonSave")
                    ' Row 0 is the header, so row 1 is the first city. Column 0 holds the code and
                    ' column 5 the rounding text.
                    firstRow = MasterKit.Grid(f)(1, 0).ToString & "|" & MasterKit.Grid(f)(1, 5).ToString
                End Sub)
            ' The save asks for confirmation first and reports success second. The driver answers
            ' the confirmation, so both boxes are captured in this order.
            Assert.Equal({"市町村情報を保存します。" & vbCrLf & "よろしいですか？", "市町村情報を保存しました。"}, msgs)
            Assert.Equal("131016|四捨五入", firstRow)
            Assert.Equal("131016|0|千代田区|1008111|東京都千代田区千代田1-1|1|2" & vbLf &
                         "131024|0|中央区|1000001|住所|0|0", Cities(env))

            ' The city combos (019 FormKeiyaku, 022, 023, 026, 029) list CityMasterRead's rows.
            Dim ds As New DataSet
            ' CityMasterRead fills a table named "City" in the DataSet and returns True. The rows
            ' come back ordered by code, so the other screens' combos list the new city first.
            Assert.True(New IxtaTix.ClassComData().CityMasterRead(ds, "City"))
            Dim names = ds.Tables("City").Rows.Cast(Of DataRow)().Select(Function(r) r("ShicyousonCD").ToString & r("SMeiKanji").ToString)
            Assert.Equal({"131016千代田区", "131024中央区"}, names)
        End Using
    End Sub

    <Fact>
    Public Sub CityChange()
        Using env As New TestEnv
            AddCity(env, "131016", "千代田")
            ' This starts as True so that the assertion fails if the step never ran.
            Dim codeEnabled As Boolean = True
            MasterKit.OnScreen(Of YJctym00.FormMain)(
                Sub(f, drv)
                    ' No row is chosen beforehand, so the correction works on the only city
                    ' listed.
                    MasterKit.Press(f, "TButtonCorrect")
                    codeEnabled = MasterKit.Ctl(f, "GcTextCityCD").Enabled
                    MasterKit.Ctl(f, "GcTextCityName").Text = "千代田区"
                    ' Clearing the postcode stores NULL, which Cities shows as '-'. The address is
                    ' not touched and keeps '住所'.
                    MasterKit.Ctl(f, "GcTextPostCD").Text = ""
                    ' Index 1 is stored as RoundType 1, replacing the seeded 0.
                    CType(MasterKit.Ctl(f, "ComboRoundType"), ComboBox).SelectedIndex = 1
                    MasterKit.Press(f, "TButtonSave")
                End Sub)
            ' The code is the key of the change and stays locked; an empty postcode is stored as NULL.
            Assert.False(codeEnabled)
            Assert.Equal("131016|0|千代田区|-|住所|0|1", Cities(env))
        End Using
    End Sub

    <Fact>
    Public Sub CityDelete()
        Using env As New TestEnv
            AddCity(env, "131016", "千代田区")
            AddCity(env, "131024", "中央区")
            Dim shownAfter As String = ""
            Dim msgs = MasterKit.OnScreen(Of YJctym00.FormMain)(
                Sub(f, drv)
                    ' Grid row 2 is the second city (131024), because row 0 is the header. After
                    ' the delete, the screen falls back to the remaining city, which is why the
                    ' name field then shows 千代田区.
                    MasterKit.Grid(f).Row = 2
                    MasterKit.Press(f, "TButtonDelete")
                    shownAfter = MasterKit.Ctl(f, "GcTextCityName").Text
                End Sub)
            Assert.Equal("市町村情報を削除しました。", msgs.Last())
            Assert.Equal("千代田区", shownAfter)
            Assert.Equal("131016|0|千代田区|1000001|住所|0|0", Cities(env))
        End Using
    End Sub

    <Fact>
    Public Sub CityDeleteCancelledKeepsTheRow()
        Using env As New TestEnv
            AddCity(env, "131016", "千代田区")
            MasterKit.OnScreen(Of YJctym00.FormMain)(
                Sub(f, drv)
                    ' The answer is queued before the press, so it is the one used for the
                    ' delete's confirmation box.
                    drv.Answer("Cancel")
                    MasterKit.Press(f, "TButtonDelete")
                End Sub)
            Assert.Equal("131016|0|千代田区|1000001|住所|0|0", Cities(env))
        End Using
    End Sub

    <Fact>
    Public Sub CityDuplicateCodeIsRefused()
        Using env As New TestEnv
            AddCity(env, "131016", "千代田区")
            Dim msgs = MasterKit.OnScreen(Of YJctym00.FormMain)(
                Sub(f, drv)
                    ' Add mode starts an empty entry; the code typed next is one that already
                    ' exists in the table.
                    MasterKit.Press(f, "TButtonAdd")
                    MasterKit.Ctl(f, "GcTextCityCD").Text = "131016"
                    MasterKit.Ctl(f, "GcTextCityName").Text = "二重"
                    MasterKit.Press(f, "TButtonSave")
                End Sub)
            ' The refusal comes before any confirmation, so it is the first message and the seeded
            ' row is left unchanged.
            Assert.Equal("この市町村コードは登録済みです。", msgs(0))
            Assert.Equal("131016|0|千代田区|1000001|住所|0|0", Cities(env))
        End Using
    End Sub

    <Fact>
    Public Sub CityNeedsSixDigitsAndAName()
        Using env As New TestEnv
            Dim msgs = MasterKit.OnScreen(Of YJctym00.FormMain)(
                Sub(f, drv)
                    MasterKit.Press(f, "TButtonAdd")
                    ' The code has four digits; a code needs six digits to pass.
                    MasterKit.Ctl(f, "GcTextCityCD").Text = "1310"
                    MasterKit.Ctl(f, "GcTextCityName").Text = "短い"
                    MasterKit.Press(f, "TButtonSave")
                    MasterKit.Ctl(f, "GcTextCityCD").Text = "131016"
                    ' A name made of only a space counts as empty. The code is now valid, so this
                    ' second save is refused only for the name.
                    MasterKit.Ctl(f, "GcTextCityName").Text = " "
                    MasterKit.Press(f, "TButtonSave")
                End Sub)
            Assert.Equal("市町村コードが不正です。", msgs(0))
            Assert.Equal("市町村名を入力してください。", msgs(1))
            ' Neither save got through, so the table stays empty.
            Assert.Equal("", Cities(env))
        End Using
    End Sub

End Class
