Imports System.IO
Imports IxtaTix

''' <summary>
''' The Jet SQL the parts send runs unchanged through IxtaTix.ClassComDB: one test per Jet feature,
''' each with a statement as the first commit writes it, on small tables of the test's own.
''' </summary>
Public Class JetSqlTest

    ''' <summary>
    ''' Each test database gets these twelve tables in one sqlite3 script, ahead of that test's
    ''' INSERT rows. Month is bracketed wherever it is a column name, the same spelling the tests'
    ''' INSERT statements use.
    ''' </summary>
    Private Const Schema As String =
        "CREATE TABLE T001_JgyBase (JgyNo TEXT, FromDay INTEGER, ToDay INTEGER, JgyMei TEXT);" &
        "CREATE TABLE T006_Helper (HelperID INTEGER PRIMARY KEY, HelperNo TEXT, SeiKanji TEXT, NaKanji TEXT, SeiKana TEXT, NaKana TEXT);" &
        "CREATE TABLE T026_Keiyaku (KeiyakuID INTEGER, KaishiCSVTime DATETIME, SyuuryouCSVTime DATETIME);" &
        "CREATE TABLE T031_OyaSvc (OyaSvcID INTEGER, ShikyuuKanriID INTEGER, [Month] INTEGER, JgyNo TEXT, SvcSyuruiCD TEXT, SvcDay INTEGER, JougenKanri INTEGER, JskCSVMadeTime DATETIME);" &
        "CREATE TABLE T032_KoSvc (OyaSvcID INTEGER, SvcDay INTEGER, AddNo TEXT, SvcCD TEXT);" &
        "CREATE TABLE T091_JGK_Header (JGKHeaderID INTEGER PRIMARY KEY, SKanriID INTEGER, JgyNo TEXT, [Month] INTEGER, JougenGaku INTEGER, JgkKekka INTEGER);" &
        "CREATE TABLE T101_KyjOyaSvc (SvcSyuruiCD TEXT, SvcDay INTEGER, FromTime DATETIME, ToTime DATETIME, KhnSvcCD TEXT, NyuinGaihaku TEXT, CyoukiNyuin TEXT);" &
        "CREATE TABLE T131_CksOyaSvc (CksOyaSvcID INTEGER, SvcSyuruiCD TEXT, SvcNxCD TEXT, Tanisuu INTEGER);" &
        "CREATE TABLE T201_CSVInfo (CSVInfoID INTEGER PRIMARY KEY, JgyNo TEXT, CSVTitle TEXT, MadeTime DATETIME);" &
        "CREATE TABLE T901_Zokugara (ZokugaraID INTEGER, ZokugaraMei TEXT, DispNo INTEGER);" &
        "CREATE TABLE M901_SvcCD (SvcCD TEXT, Tanisu INTEGER, SyougaiKbn TEXT, DecSvcCD TEXT);" &
        "CREATE TABLE M902_ShikyuCDList (SvcSyuruiCD TEXT, SvcNx1CD TEXT, SvcNx1Mei TEXT, FromDay INTEGER, ToDay INTEGER);"

    ''' <summary>A database of the test's own (dbOther) with the tables above and the given rows.</summary>
    Private Shared Function RulesDb(ByVal env As TestEnv, ByVal rows As String) As ClassComDB
        ' Schema and rows go to sqlite3 together, and SqlAt throws InvalidOperationException
        ' carrying stderr when sqlite3 exits with a nonzero code. The CREATE TABLE statements
        ' carry no IF NOT EXISTS, so each TestEnv gets one RulesDb call; a second call would meet
        ' tables that already exist.
        SqlAt(Path.Combine(env.Root, "Data", "JetRules.ysd"), Schema & rows)
        Dim db As New ClassComDB
        ' Opens the file sqlite3 just wrote as dbOther. The Data folder under env.Root and the
        ' file name are passed separately, naming the same file that Path.Combine built above.
        db.DBInitSet(ClassComDB.YJDBName.dbOther, env.Root & "/Data\", "", "JetRules.ysd")
        Return db
    End Function

    ''' <summary>
    ''' DataFill loads the result into a table named R inside a fresh DataSet. Its Boolean result is
    ''' asserted, so a statement ClassComDB cannot run fails here instead of showing up later as a
    ''' missing table.
    ''' </summary>
    Private Shared Function Rows(ByVal db As ClassComDB, ByVal sql As String) As DataTable
        Dim ds As New DataSet
        Assert.True(db.DataFill(ds, sql, "R"))
        Return ds.Tables("R")
    End Function

    ''' <summary>
    ''' Joins one column of every row with commas, in the order the query returned them; for
    ''' example, ZokugaraID values 9, 1, 2 give "9,1,2". Convert.ToString turns DBNull into empty
    ''' text, so a null cell still keeps its place in the list.
    ''' </summary>
    Private Shared Function Column(ByVal db As ClassComDB, ByVal sql As String, Optional ByVal index As Integer = 0) As String
        Dim list As New List(Of String)
        For Each r As DataRow In Rows(db, sql).Rows
            list.Add(Convert.ToString(r(index)))
        Next
        Return String.Join(",", list)
    End Function

    ''' <summary>
    ''' GetScalar hands its value back through obj and reports success as a Boolean. That Boolean is
    ''' asserted, so a failing statement stops the test here.
    ''' </summary>
    Private Shared Function One(ByVal db As ClassComDB, ByVal sql As String) As Object
        Dim obj As Object = Nothing
        Assert.True(db.GetScalar(sql, obj, True))
        Return obj
    End Function

    ''' <summary>
    ''' A #...# literal built from a VB date string has to come back as a DateTime and must still
    ''' compare against other date literals.
    ''' </summary>
    <Fact>
    Public Sub DateLiteralIsStoredAsADateAndCompares()
        Using env As New TestEnv
            Dim db As ClassComDB = RulesDb(env, "INSERT INTO T031_OyaSvc (ShikyuuKanriID, [Month], JgyNo, SvcSyuruiCD) VALUES (5, 202404, '1310000001', '11');")
            ' 026 FormJisseki.CSVHelpers.vb
            Dim MakeDate As String = "2024/04/30 18:05:09"
            Dim SQL As String = "UPDATE T031_OyaSvc"
            SQL = SQL & " SET JskCSVMadeTime = #" & MakeDate & "#"
            SQL = SQL & " WHERE ShikyuuKanriID = 5"
            ' Month is not bracketed here, unlike in the schema and INSERT, so the bare column
            ' name is exercised too.
            SQL = SQL & " AND Month = 202404"
            SQL = SQL & " AND JgyNo = '1310000001'"
            SQL = SQL & " AND SvcSyuruiCD = '11'"
            Assert.True(db.ExecuteSQL(SQL, True))
            Assert.Equal(New DateTime(2024, 4, 30, 18, 5, 9), One(db, "SELECT JskCSVMadeTime FROM T031_OyaSvc"))
            ' #2024/04/30# is midnight that day and #5/1/2024# is read month first as 1 May, so
            ' 18:05:09 on 30 April lies strictly between them and the count is 1. Reading the
            ' second literal as 5 January would give 0.
            Assert.Equal(1, One(db, "SELECT COUNT(*) FROM T031_OyaSvc WHERE JskCSVMadeTime > #2024/04/30# AND JskCSVMadeTime < #5/1/2024#"))
        End Using
    End Sub

    <Fact>
    Public Sub TimeLiteralIsATimeOfDay()
        Using env As New TestEnv
            Dim db As ClassComDB = RulesDb(env, "INSERT INTO T101_KyjOyaSvc (SvcSyuruiCD, SvcDay) VALUES ('31', 20240401);")
            ' 028 FormServiceInput.SaveService.vb
            Dim SQLQuery As String = "UPDATE T101_KyjOyaSvc SET SvcDay = 20240401"
            ' Format gives the 24-hour texts 09:30:00 and 17:15:00, so the statement carries
            ' #09:30:00# and #17:15:00#, literals with no date part.
            SQLQuery &= ", FromTime = #" & Format(#9:30:00 AM#, "HH:mm:ss") & "#"
            SQLQuery &= ", ToTime = #" & Format(#5:15:00 PM#, "HH:mm:ss") & "#"
            ' The UPDATE has no WHERE clause and touches the single row inserted above.
            Assert.True(db.ExecuteSQL(SQLQuery, True))
            Dim t As DataRow = Rows(db, "SELECT FromTime, ToTime FROM T101_KyjOyaSvc").Rows(0)
            ' Only hours and minutes are compared, so whatever date part the stored value carries
            ' is not checked.
            Assert.Equal("09:30", Format(t("FromTime"), "HH:mm"))
            Assert.Equal("17:15", Format(t("ToTime"), "HH:mm"))
        End Using
    End Sub

    <Fact>
    Public Sub AmpersandJoinsText()
        Using env As New TestEnv
            ' Row 2 has NaKanji NULL and NaKana empty. Sorting by SeiKana puts イトウ before ヤマダ, so
            ' 伊藤 followed by the full-width space comes first.
            Dim db As ClassComDB = RulesDb(env, "INSERT INTO T006_Helper VALUES (1, '001', '山田', '太郎', 'ヤマダ', 'タロウ'), (2, '002', '伊藤', NULL, 'イトウ', '');")
            ' 027 FormServiceInput.InitServiceLists.vb
            Dim strSQL As String =
                "SELECT SeiKanji & '　' & NaKanji AS Shimei" &
                ", HelperID" &
                " FROM T006_Helper" &
                " ORDER BY SeiKana, NaKana, HelperNo"
            ' A null part counts as empty text.
            Assert.Equal("伊藤　,山田　太郎", Column(db, strSQL))
        End Using
    End Sub

    <Fact>
    Public Sub PlusJoinsTextColumnsAndAddsNumbers()
        Using env As New TestEnv
            ' The two T131 rows are identical and fall into one group, giving Kaisu 2. The T091
            ' row has Month 200704, so Month * 100 + 1 = 20070401 and Month * 100 + 31 = 20070431;
            ' these bracket 20070415 and make the count 1.
            Dim db As ClassComDB = RulesDb(env, "INSERT INTO T131_CksOyaSvc VALUES (1, '61', '1234', 100), (2, '61', '1234', 100);" &
                                                "INSERT INTO T091_JGK_Header (SKanriID, JgyNo, [Month], JougenGaku, JgkKekka) VALUES (1, 'A', 200704, 9300, 1);")
            ' 035 FormEdit.GetInputService.vb
            Dim SQLStr As String = "SELECT SvcSyuruiCD + SvcNxCD AS SvcCD"
            SQLStr = SQLStr & ", Tanisuu"
            SQLStr = SQLStr & ", COUNT(CksOyaSvcID) AS Kaisu"
            SQLStr = SQLStr & " FROM T131_CksOyaSvc"
            SQLStr = SQLStr & " GROUP BY SvcSyuruiCD, SvcNxCD, Tanisuu"
            Dim r As DataRow = Rows(db, SQLStr).Rows(0)
            ' '61' + '1234' gives '611234', since + on text columns joins instead of adding.
            Assert.Equal("611234", r("SvcCD"))
            Assert.Equal(2, r("Kaisu"))
            ' 012 FormSelect.vb: Month * 100 + 31 is a number.
            Assert.Equal(1, One(db, "SELECT COUNT(*) FROM T091_JGK_Header AS T091Grp WHERE 20070415 <= T091Grp.Month * 100 + 31 AND 20070415 >= T091Grp.Month * 100 + 1"))
        End Using
    End Sub

    <Fact>
    Public Sub TrueAndFalseAreJetsMinusOneAndZero()
        Using env As New TestEnv
            ' An empty rows string leaves just the empty tables.
            Dim db As ClassComDB = RulesDb(env, "")
            ' 027 FormServiceInput.GridAndButtonEvents.vb writes flags as True/False; 028 FormServiceInput.FormAndControlEvents.vb reads them.
            Assert.True(db.ExecuteSQL("INSERT INTO T031_OyaSvc (OyaSvcID, ShikyuuKanriID, JougenKanri) VALUES (10, 5, True)", True))
            Assert.True(db.ExecuteSQL("INSERT INTO T031_OyaSvc (OyaSvcID, ShikyuuKanriID, JougenKanri) VALUES (11, 5, False)", True))
            Dim strSQL As String = "SELECT OyaSvcID FROM T031_OyaSvc"
            strSQL &= " WHERE ShikyuuKanriID = 5"
            ' True in the filter matches the row written with True, OyaSvcID 10. The following
            ' assertion shows the stored value is -1.
            strSQL &= " AND JougenKanri = True"
            Assert.Equal(10, One(db, strSQL))
            Assert.Equal(-1, One(db, "SELECT JougenKanri FROM T031_OyaSvc WHERE OyaSvcID = 10"))
        End Using
    End Sub

    <Fact>
    Public Sub TopTakesTheFirstRowsOfTheOrder()
        Using env As New TestEnv
            ' In the subquery further down, ascending order over all three rows yields 20060401,
            ' which only the 'old' row holds.
            Dim db As ClassComDB = RulesDb(env, "INSERT INTO T001_JgyBase VALUES ('A', 20060401, 20090331, 'old'), ('A', 20090401, 99999999, 'new'), ('B', 20090401, 99999999, 'other');")
            ' 024 FormJigyosya.vb
            Dim strSql As String = "SELECT TOP 1 * FROM T001_JgyBase"
            strSql &= " WHERE JgyNo = '" & "A" & "'"
            ' Descending FromDay puts A's 20090401 row ('new') ahead of its 20060401 row, and TOP
            ' 1 keeps that one; the B row is already filtered out by JgyNo.
            strSql &= " ORDER BY FromDay DESC"
            Dim t As DataTable = Rows(db, strSql)
            Assert.Equal(1, t.Rows.Count)
            Assert.Equal("new", t.Rows(0)("JgyMei"))
            ' Inside a subquery as well.
            Assert.Equal("old", Column(db, "SELECT JgyMei FROM T001_JgyBase WHERE FromDay IN (SELECT TOP 1 FromDay FROM T001_JgyBase ORDER BY FromDay)"))
        End Using
    End Sub

    <Fact>
    Public Sub BackslashIsIntegerDivision()
        Using env As New TestEnv
            Dim db As ClassComDB = RulesDb(env, "INSERT INTO T031_OyaSvc (OyaSvcID, ShikyuuKanriID, JgyNo, SvcSyuruiCD) VALUES (1, 5, 'A', '11');" &
                                                "INSERT INTO T032_KoSvc (OyaSvcID, SvcDay) VALUES (1, 20240415), (1, 20240502);")
            ' 026 FormJisseki.ShowListAndCSV.vb
            Dim sqlMadeGroup As String = "SELECT T031.ShikyuuKanriID, T031.SvcSyuruiCD"
            ' \ drops the remainder: 20240415 \ 100 = 202404 and 20240502 \ 100 = 202405, giving
            ' one Month per service day.
            sqlMadeGroup = sqlMadeGroup & ", (T032.SvcDay \ 100) AS [Month]"
            sqlMadeGroup = sqlMadeGroup & " FROM T032_KoSvc AS T032"
            sqlMadeGroup = sqlMadeGroup & " INNER JOIN T031_OyaSvc AS T031"
            sqlMadeGroup = sqlMadeGroup & " ON T032.OyaSvcID = T031.OyaSvcID"
            sqlMadeGroup = sqlMadeGroup & " WHERE T031.JgyNo = 'A'"
            sqlMadeGroup = sqlMadeGroup & " AND T032.SvcDay >= 20240401"
            sqlMadeGroup = sqlMadeGroup & " AND T032.SvcDay <= 20240531"
            Dim list As New List(Of String)
            ' ORDER BY 3 sorts on the third select column, the computed Month. ToString keeps the
            ' comparison independent of which numeric type comes back.
            For Each r As DataRow In Rows(db, sqlMadeGroup & " ORDER BY 3").Rows
                list.Add(r("Month").ToString())
            Next
            Assert.Equal({"202404", "202405"}, list.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub ModIsTheRemainder()
        Using env As New TestEnv
            Dim db As ClassComDB = RulesDb(env, "INSERT INTO T032_KoSvc (OyaSvcID, SvcDay, AddNo) VALUES (1, 20240415, NULL), (1, 20240499, NULL), (1, 20240416, 'A027');")
            ' 035 FormEdit.GetInputService.vb
            Dim SQLStr1 As String = "SELECT SvcDay"
            SQLStr1 = SQLStr1 & " FROM T032_KoSvc"
            ' The IS NULL branch is needed because NULL <> 'A027' is not true in SQL. Without it,
            ' both rows whose AddNo is NULL would drop out.
            SQLStr1 = SQLStr1 & " WHERE (AddNo IS NULL OR AddNo <> 'A027')"
            ' 20240415 MOD 100 = 15 is kept and 20240499 MOD 100 = 99 is dropped. 20240416 already
            ' fell to AddNo 'A027', which leaves only 20240415.
            SQLStr1 = SQLStr1 & " AND SvcDay MOD 100 <> 99"
            SQLStr1 = SQLStr1 & " GROUP BY SvcDay"
            Assert.Equal("20240415", Column(db, SQLStr1))
        End Using
    End Sub

    <Fact>
    Public Sub FirstTakesTheFirstValueOfTheGroup()
        Using env As New TestEnv
            ' SKanriID 2 has JougenGaku 0 and fails the > 0 filter, and the two SKanriID 1 rows
            ' form one group. The assertions expect FIRST to take the row inserted first (9300 and
            ' 1), not the 4600 and 2 row.
            Dim db As ClassComDB = RulesDb(env, "INSERT INTO T091_JGK_Header (SKanriID, JgyNo, [Month], JougenGaku, JgkKekka) VALUES (1, 'A', 202404, 9300, 1), (1, 'A', 202404, 4600, 2), (2, 'A', 202404, 0, 3);")
            ' 012 FormSelect.vb
            Dim SqlStr1 As String
            SqlStr1 = "SELECT T091Grp.Month,T091Grp.SKanriID"
            SqlStr1 = SqlStr1 & ",FIRST(T091Grp.JougenGaku) AS JougenGakuFst"
            SqlStr1 = SqlStr1 & ",FIRST(T091Grp.JgkKekka) AS JgkKekkaFst"
            SqlStr1 = SqlStr1 & " FROM T091_JGK_Header AS T091Grp"
            SqlStr1 = SqlStr1 & " WHERE T091Grp.JgyNo = 'A'"
            SqlStr1 = SqlStr1 & " AND T091Grp.JgkKekka > 0"
            SqlStr1 = SqlStr1 & " AND T091Grp.JougenGaku > 0"
            SqlStr1 = SqlStr1 & " GROUP BY T091Grp.Month,T091Grp.SKanriID"
            Dim t As DataTable = Rows(db, SqlStr1)
            Assert.Equal(1, t.Rows.Count)
            Assert.Equal(9300, t.Rows(0)("JougenGakuFst"))
            Assert.Equal(1, t.Rows(0)("JgkKekkaFst"))
        End Using
    End Sub

    <Fact>
    Public Sub IIfChoosesByTheCondition()
        Using env As New TestEnv
            Dim db As ClassComDB = RulesDb(env, "INSERT INTO T901_Zokugara VALUES (1, '父', 1), (2, '母', 2), (9, '本人', 61);")
            ' 025 FormKihon.ScreenEvents.vb
            Dim strSQL As String
            strSQL = "SELECT * FROM T901_Zokugara"
            ' IIf gives DispNo 61 the sort key 1 and every other row DispNo + 1, so keys 1, 2, 3
            ' belong to ZokugaraID 9, 1, 2.
            strSQL += " ORDER BY IIf(DispNo=61,1,DispNo+1)"
            Assert.Equal("9,1,2", Column(db, strSQL))
        End Using
    End Sub

    <Fact>
    Public Sub FormatReadsMmAsTheMonthAndComparesWithANumber()
        Using env As New TestEnv
            ' MadeTime is inserted as text, and the march row sits one minute before April begins.
            Dim db As ClassComDB = RulesDb(env, "INSERT INTO T201_CSVInfo (JgyNo, CSVTitle, MadeTime) VALUES ('A', 'march', '2024/03/31 23:59:00'), ('A', 'april', '2024/04/01 00:00:00');")
            ' 022 FormCSVMain.vb
            Dim SQLstr As String = "SELECT T201.CSVTitle FROM T201_CSVInfo AS T201"
            SQLstr = SQLstr + " WHERE T201.JgyNo = 'A'"
            ' The right side is the bare number 202403, not quoted text, so the Format result has
            ' to compare equal to a number. The march row gives 202403 and the april row 202404.
            SQLstr = SQLstr + " AND FORMAT(T201.MadeTime,'yyyymm') = " & "202403"
            SQLstr = SQLstr & " ORDER BY T201.MadeTime DESC"
            Assert.Equal("march", Column(db, SQLstr))
        End Using
    End Sub

    <Fact>
    Public Sub MidTakesThePartFromAPosition()
        Using env As New TestEnv
            Dim db As ClassComDB = RulesDb(env, "INSERT INTO M902_ShikyuCDList VALUES ('11', '1100', 'a', 20060401, 99999999), ('11', '1900', 'b', 20060401, 99999999);")
            ' 025 FormSikyuNaiyou.InputCheckAndSvcNaiyou.vb
            Dim strSQL As String = "SELECT SvcNx1CD,SvcNx1Mei"
            strSQL = strSQL & " FROM M902_ShikyuCDList"
            strSQL = strSQL & " WHERE SvcSyuruiCD = '11'"
            ' Mid counts from 1: the second character of '1100' is '1' and of '1900' is '9', so
            ' only 1100 passes.
            strSQL = strSQL & " AND Mid(SvcNx1CD,2,1) <> '9'"
            ' Joining "202404" and "31" writes the number 20240431 into the SQL, and the following
            ' condition gets 20240401. Both rows span 20060401 to 99999999, which covers both
            ' values.
            strSQL = strSQL & " AND FromDay <= " & "202404" & "31"
            strSQL = strSQL & " AND ToDay >= " & "202404" & "01"
            Assert.Equal("1100", Column(db, strSQL))
        End Using
    End Sub

    <Fact>
    Public Sub LeftTakesTheFirstCharacters()
        Using env As New TestEnv
            Dim db As ClassComDB = RulesDb(env, "INSERT INTO M901_SvcCD VALUES ('511111', 100, '123456', NULL), ('521111', 200, '3', NULL), ('521112', 300, '12', '521000'), ('521113', 300, '12', '522000');")
            ' 029 FormPlanSeikyu.vb
            Dim strSql As String = "SELECT SvcCD, Tanisu FROM M901_SvcCD"
            strSql &= " WHERE Tanisu > 0"
            ' LEFT keeps codes starting with 52, so 511111 is dropped even though its Tanisu is
            ' positive.
            strSql &= " AND LEFT(SvcCD,2) = '52'"
            strSql &= " AND (DecSvcCD IS NULL"
            ' VB joins the Integer 1 into the text, giving '521000'. 521111 passes with DecSvcCD
            ' NULL and 521112 matches '521000', while 521113, with '522000', does not.
            strSql &= " OR DecSvcCD = '52" & 1 & "000')"
            Assert.Equal("521111,521112", Column(db, strSql & " ORDER BY SvcCD"))
        End Using
    End Sub

    <Fact>
    Public Sub RightOfStrTakesTheDayOfAServiceDate()
        Using env As New TestEnv
            Dim db As ClassComDB = RulesDb(env, "INSERT INTO T101_KyjOyaSvc (SvcSyuruiCD, SvcDay) VALUES ('31', 20240499), ('31', 20240402), ('31', 20240410);")
            ' 026 FormJisseki.CSVHelpers.vb: a day part of 99 is not a service day.
            Dim SQL As String = "SELECT MIN(SvcDay) AS SvcDayMin FROM " & "T101_KyjOyaSvc"
            SQL = SQL & " WHERE SvcSyuruiCD = '31'"
            ' STR turns the number into text, and its last two characters are the day part, so
            ' 20240499 ends in 99 and is left out.
            SQL = SQL & " AND RIGHT(STR(SvcDay), 2) <> '99'"
            Assert.Equal(20240402, One(db, SQL))
            ' The same statement with MIN( replaced by MAX( gives 20240410; without the filter it
            ' would give 20240499.
            Assert.Equal(20240410, One(db, SQL.Replace("MIN(", "MAX(")))
        End Using
    End Sub

    <Fact>
    Public Sub LenCountsTheCharacters()
        Using env As New TestEnv
            Dim db As ClassComDB = RulesDb(env, "INSERT INTO T101_KyjOyaSvc (SvcSyuruiCD, SvcDay, KhnSvcCD, NyuinGaihaku) VALUES ('31', 20240401, '', NULL), ('31', 20240402, 'X', NULL), ('31', 20240403, NULL, '入院');")
            ' 035 FormEdit.GetInputService.vb
            Dim SQLStr1 As String = "SELECT SvcSyuruiCD, SvcDay"
            SQLStr1 = SQLStr1 & " FROM T101_KyjOyaSvc"
            SQLStr1 = SQLStr1 & " WHERE SvcSyuruiCD IN ('31')"
            ' Len of an empty string is 0 and Len of NULL is NULL, which does not satisfy > 0. The
            ' 20240401 row (one empty text, two NULLs) therefore drops out, while 'X' and '入院'
            ' keep the other two rows.
            SQLStr1 = SQLStr1 & " AND (Len([KhnSvcCD]) > 0"
            SQLStr1 = SQLStr1 & " OR Len([NyuinGaihaku]) > 0"
            SQLStr1 = SQLStr1 & " OR Len([CyoukiNyuin]) > 0)"
            SQLStr1 = SQLStr1 & " GROUP BY SvcSyuruiCD, SvcDay"
            ' Index 1 picks SvcDay, and the expected order is the order of the grouped result.
            Assert.Equal("20240402,20240403", Column(db, SQLStr1, 1))
        End Using
    End Sub

    <Fact>
    Public Sub InStrFindsAClassInTheList()
        Using env As New TestEnv
            Dim db As ClassComDB = RulesDb(env, "INSERT INTO M901_SvcCD VALUES ('111111', 100, '123456', NULL), ('111112', 200, '3', NULL), ('111113', 300, '120', NULL);")
            ' 028 ModuleQuaroVia.vb
            Dim strWhere As String = " WHERE Tanisu > 0"
            ' InStr starting at position 1 returns the 1-based place of '2', or 0 when it is
            ' absent: '123456' and '120' hold it, '3' does not.
            strWhere &= " AND (InStr(1, SyougaiKbn, '" & "2" & "') > 0)"
            Assert.Equal("111111,111113", Column(db, "SELECT SvcCD FROM M901_SvcCD" & strWhere & " ORDER BY SvcCD"))
            ' Class "0" also takes the rows listing all of 123456.
            strWhere = " WHERE Tanisu > 0"
            ' Here 111111 matches by equality and 111113 because '120' holds a '0'; '3' matches
            ' neither test.
            strWhere &= " AND (SyougaiKbn = '123456'"
            strWhere &= " OR (InStr(1, SyougaiKbn, '0') > 0))"
            Assert.Equal("111111,111113", Column(db, "SELECT SvcCD FROM M901_SvcCD" & strWhere & " ORDER BY SvcCD"))
        End Using
    End Sub

    <Fact>
    Public Sub NowStampsTheCurrentTime()
        Using env As New TestEnv
            Dim db As ClassComDB = RulesDb(env, "INSERT INTO T026_Keiyaku (KeiyakuID) VALUES (4);")
            ' 019 FormKeiyaku.vb
            Dim strSQL As String = "UPDATE T026_Keiyaku"
            ' NOW appears without parentheses here and as Now() in the count below, so both
            ' spellings have to work.
            strSQL = strSQL & " SET KaishiCSVTime = NOW"
            strSQL = strSQL & " WHERE KeiyakuID = " & "4"
            Assert.True(db.ExecuteSQL(strSQL, True))
            Dim stamped As DateTime = CDate(One(db, "SELECT KaishiCSVTime FROM T026_Keiyaku"))
            ' The window runs from five minutes before to one minute after the test's own clock,
            ' so the stamp has to be the current time.
            Assert.InRange(stamped, DateTime.Now.AddMinutes(-5), DateTime.Now.AddMinutes(1))
            ' SyuuryouCSVTime was never set, so IS NULL holds, and the stamp is no later than
            ' Now().
            Assert.Equal(1, One(db, "SELECT COUNT(*) FROM T026_Keiyaku WHERE KaishiCSVTime <= Now() AND SyuuryouCSVTime IS NULL"))
            ' A date worked out by the query is a date too.
            Assert.Equal(stamped, One(db, "SELECT MAX(KaishiCSVTime) FROM T026_Keiyaku"))
        End Using
    End Sub

End Class
