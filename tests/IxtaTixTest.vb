Imports System.IO
Imports IxtaTix

''' <summary>
''' 007 IxtaTix: ClassComDB (connection, SQL, readers, DataSet fill and update, transactions, linked
''' tables, compaction), ClassComData's masters and IDs, ClassComSQL's latest-history subqueries and
''' ClassComReport's lookups, on a data folder made from db/*.sql.
''' </summary>
Public Class IxtaTixTest

    ''' <summary>
    ''' Each call returns a new ClassComDB set up for the main database; tests use a fresh one where
    ''' they need to show that data outlives an instance.
    ''' </summary>
    Private Shared Function MainDb() As ClassComDB
        Dim db As New ClassComDB
        db.DBInitSet(ClassComDB.YJDBName.dbMain)
        Return db
    End Function

    ''' <summary>
    ''' Fails the test unless the read succeeds; True is passed, as in every GetScalar here made
    ''' without a prior OpenConnection.
    ''' </summary>
    Private Shared Function Scalar(ByVal sql As String) As Object
        Dim db As ClassComDB = MainDb()
        Dim obj As Object = Nothing
        Assert.True(db.GetScalar(sql, obj, True))
        Return obj
    End Function

    ''' <summary>Runs body on a UI thread and answers its message boxes; gives their texts.</summary>
    Private Shared Function WithMessages(ByVal body As Action) As List(Of String)
        ' Messages are collected after body has run and WaitDone has returned, while the Driver is
        ' still in scope.
        Dim texts As New List(Of String)
        RunUi(Sub()
                  Using drv As New Driver
                      body()
                      drv.WaitDone(5)
                      texts.AddRange(drv.Messages)
                  End Using
              End Sub)
        Return texts
    End Function

    '------------------------------------------------------------------
    ' ClassComDB
    '------------------------------------------------------------------
    <Fact>
    Public Sub ExecuteSQLWritesAndGetScalarReadsBack()
        Using env As New TestEnv
            Dim db As ClassComDB = MainDb()
            ' T071_OtherJgy starts empty in each environment, as the count of 1 further down
            ' shows.
            Assert.True(db.ExecuteSQL("INSERT INTO T071_OtherJgy (JgyNo, JgyMei, JgkFlg, SvcFlg) VALUES ('1310000001', '他事業所Ａ', 1, 0)", True))

            Dim obj As Object = Nothing
            Assert.True(db.GetScalar("SELECT JgyMei FROM T071_OtherJgy WHERE JgyNo = '1310000001'", obj, True))
            Assert.Equal("他事業所Ａ", obj)
            ' No row gives Nothing, a null column DBNull.
            Assert.True(db.GetScalar("SELECT JgyMei FROM T071_OtherJgy WHERE JgyNo = 'none'", obj, True))
            Assert.Null(obj)
            Assert.True(db.GetScalar("SELECT MAX(JgkFlg) FROM T071_OtherJgy WHERE JgyNo = 'none'", obj, True))
            Assert.IsType(Of DBNull)(obj)
            ' Jet's Long comes back as Integer.
            Assert.True(db.GetScalar("SELECT COUNT(*) FROM T071_OtherJgy", obj, True))
            ' COUNT(*) comes back as Integer, so it compares equal to the literal 1.
            Assert.IsType(Of Integer)(obj)
            Assert.Equal(1, obj)
        End Using
    End Sub

    <Fact>
    Public Sub OpenReaderGivesRowsByNameAndIndexWithJetTypes()
        Using env As New TestEnv
            Sql(env, "YJMain", "INSERT INTO T201_CSVInfo (FileType, [Month], JgyNo, CSVTitle, MadeTime) VALUES ('S', 202404, '1310000001', 'a', '2024/04/05 09:08:07');" &
                               "INSERT INTO T201_CSVInfo (FileType, [Month], JgyNo, CSVTitle, MadeTime) VALUES ('K', 202405, '1310000001', 'b', NULL);")
            Dim db As ClassComDB = MainDb()
            ' OpenReader works on a connection opened beforehand; the reader is closed before the
            ' connection.
            Assert.True(db.OpenConnection())
            Dim dr As OleDb.OleDbDataReader = Nothing
            Assert.True(db.OpenReader(dr, "SELECT FileType, [Month], MadeTime FROM T201_CSVInfo ORDER BY [Month]"))
            Assert.True(dr.HasRows)
            Assert.Equal(3, dr.FieldCount)
            Assert.True(dr.Read())
            Assert.Equal("S", dr("FileType"))
            ' Columns can be read by index or by name, and the name match ignores case.
            Assert.Equal(202404, dr(1))
            Assert.Equal(New DateTime(2024, 4, 5, 9, 8, 7), dr("madetime"))
            Assert.True(dr.Read())
            Assert.Equal("K", dr.GetValue(0))
            ' The NULL MadeTime of the second row shows as DBNull.
            Assert.True(dr.IsDBNull(2))
            Assert.False(dr.Read())
            dr.Close()
            db.CloseConnection()
        End Using
    End Sub

    <Fact>
    Public Sub DataFillFillsTheNamedTableAndClearsOnRequest()
        Using env As New TestEnv
            Sql(env, "YJMain", "INSERT INTO T071_OtherJgy VALUES ('2', 'B', 0, 1); INSERT INTO T071_OtherJgy VALUES ('1', 'A', 1, 0);")
            Dim db As ClassComDB = MainDb()
            Dim ds As New DataSet
            ' The rows go into a DataTable named by the last argument; ORDER BY JgyNo puts '1', A,
            ' first.
            Assert.True(db.DataFill(ds, "SELECT * FROM T071_OtherJgy ORDER BY JgyNo", "Other"))
            Assert.Equal(2, ds.Tables("Other").Rows.Count)
            Assert.Equal("A", ds.Tables("Other").Rows(0)("JgyMei"))
            ' Jet's integer columns arrive typed as Integer.
            Assert.Equal(GetType(Integer), ds.Tables("Other").Columns("JgkFlg").DataType)
            ' Without clearing the rows add up; with it they are read afresh.
            Assert.True(db.DataFill(ds, "SELECT * FROM T071_OtherJgy", "Other"))
            Assert.Equal(4, ds.Tables("Other").Rows.Count)
            ' The True argument empties the table before filling, so the count returns to the two
            ' rows in the database.
            Assert.True(db.DataFill(ds, "SELECT * FROM T071_OtherJgy", "Other", True))
            Assert.Equal(2, ds.Tables("Other").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub DataSetUpdateWritesChangedAddedAndDeletedRowsByPrimaryKey()
        Using env As New TestEnv
            Sql(env, "YJMain", "INSERT INTO T201_CSVInfo (CSVInfoID, FileType, JgyNo, CSVTitle) VALUES (1, 'S', '1', 'one');" &
                               "INSERT INTO T201_CSVInfo (CSVInfoID, FileType, JgyNo, CSVTitle) VALUES (2, 'K', '1', 'two');")
            Dim db As ClassComDB = MainDb()
            Dim ds As New DataSet
            Const SelectSql As String = "SELECT * FROM T201_CSVInfo"
            Assert.True(db.DataFill(ds, SelectSql, "CSV"))
            Dim t As DataTable = ds.Tables("CSV")
            ' Row 1 is edited and row 2 deleted; Delete on a row loaded from the database only
            ' marks it Deleted, so it stays in t.Rows and the loop is not disturbed.
            For Each r As DataRow In t.Rows
                If CInt(r("CSVInfoID")) = 1 Then
                    r("CSVTitle") = "uno"
                    r("MadeTime") = New DateTime(2024, 5, 1, 13, 0, 0)
                Else
                    r.Delete()
                End If
            Next
            ' A new row with key 7 is added, so an edit, a deletion and an addition all reach the
            ' update.
            Dim nr As DataRow = t.NewRow()
            nr("CSVInfoID") = 7
            nr("FileType") = "J"
            nr("JgyNo") = "1"
            nr("CSVTitle") = "seven"
            t.Rows.Add(nr)

            ' The SELECT used for the fill is passed again along with the table name.
            Assert.True(db.DataSetUpdate(ds, SelectSql, "CSV"))

            Assert.Equal("uno", Sql(env, "YJMain", "SELECT CSVTitle FROM T201_CSVInfo WHERE CSVInfoID = 1"))
            ' The Sql helper returns values as text, a date in the form yyyy/MM/dd HH:mm:ss.
            Assert.Equal("2024/05/01 13:00:00", Sql(env, "YJMain", "SELECT MadeTime FROM T201_CSVInfo WHERE CSVInfoID = 1"))
            Assert.Equal("0", Sql(env, "YJMain", "SELECT COUNT(*) FROM T201_CSVInfo WHERE CSVInfoID = 2"))
            Assert.Equal("seven", Sql(env, "YJMain", "SELECT CSVTitle FROM T201_CSVInfo WHERE CSVInfoID = 7"))
        End Using
    End Sub

    <Fact>
    Public Sub ARolledBackTransactionLeavesNothingAndACommittedOneStays()
        Using env As New TestEnv
            Dim db As ClassComDB = MainDb()
            Assert.True(db.OpenConnection())

            ' The transaction runs on the connection opened above; the GetScalar calls inside it
            ' pass no True argument.
            db.BeginTransaction()
            Assert.True(db.ExecuteSQL("INSERT INTO T071_OtherJgy (JgyNo, JgyMei) VALUES ('1', 'rolled back')"))
            Dim obj As Object = Nothing
            Assert.True(db.GetScalar("SELECT COUNT(*) FROM T071_OtherJgy", obj))
            ' The uncommitted row is already visible on the same connection.
            Assert.Equal(1, obj)
            ' RollBack discards the insert and EndTransaction follows it; after that the count is
            ' back to 0.
            db.RollBack()
            db.EndTransaction()
            Assert.True(db.GetScalar("SELECT COUNT(*) FROM T071_OtherJgy", obj))
            Assert.Equal(0, obj)

            db.BeginTransaction()
            Assert.True(db.ExecuteSQL("INSERT INTO T071_OtherJgy (JgyNo, JgyMei) VALUES ('2', 'committed')"))
            ' Commit, then EndTransaction, then closing the connection; the row is then read
            ' through the separate Sql helper.
            db.Commit()
            db.EndTransaction()
            db.CloseConnection()

            Assert.Equal("committed", Sql(env, "YJMain", "SELECT JgyMei FROM T071_OtherJgy"))
        End Using
    End Sub

    <Fact>
    Public Sub TableLinkMakesTheServiceMasterReadableFromTheMainFile()
        Using env As New TestEnv
            Sql(env, "YJSvcCD", "INSERT INTO M901_SvcCD (SvcCD, SvcMei, Tanisu) VALUES ('111111', '居宅介護', 250);")
            Dim db As ClassComDB = MainDb()
            ' Links the M901_SvcCD table of the service code database into the main file.
            Assert.True(db.TableLink(ClassComDB.YJDBName.dbSvcCD, "M901_SvcCD"))

            ' The link stays in YJMain.ysd: another instance sees it.
            Assert.Equal("居宅介護", Scalar("SELECT SvcMei FROM M901_SvcCD WHERE SvcCD = '111111'"))
            Assert.Equal(250, Scalar("SELECT T.Tanisu FROM M901_SvcCD AS T"))

            ' After the link is deleted the table is gone from the main file again.
            db.DeleteLinkTable("M901_SvcCD")
            Dim ok As Boolean = True
            Dim msgs As List(Of String) = WithMessages(Sub()
                                                           Dim o As Object = Nothing
                                                           ' With the link gone, the count fails: GetScalar
                                                           ' returns False and shows its retrieval error
                                                           ' message.
                                                           ok = MainDb().GetScalar("SELECT COUNT(*) FROM M901_SvcCD", o, True)
                                                       End Sub)
            Assert.False(ok)
            Assert.Contains(msgs, Function(m) m.Contains("データ取得エラー"))
            ' The service master itself is untouched.
            Assert.Equal("1", Sql(env, "YJSvcCD", "SELECT COUNT(*) FROM M901_SvcCD"))
        End Using
    End Sub

    <Fact>
    Public Sub DBCompactWritesACompactedCopyAndCopiesItBackWhenAsked()
        Using env As New TestEnv
            Sql(env, "YJMain", "INSERT INTO T071_OtherJgy VALUES ('1', 'kept', 1, 0);")
            ' The compacted copy is written into this work folder under the name passed.
            Dim work As String = Path.Combine(env.Root, "Work")
            Directory.CreateDirectory(work)
            Dim copy As String = Path.Combine(work, "YJMain.ysd")
            Dim original As String = Path.Combine(env.Root, "Data", "YJMain.ysd")

            ' Without copy-back the compacted file stays in the work folder.
            Assert.True(MainDb().DBCompact(work & "\", "YJMain.ysd", False))
            Assert.True(File.Exists(copy))
            Assert.Equal("kept", SqlAt(copy, "SELECT JgyMei FROM T071_OtherJgy"))

            ' An old work file is replaced; with copy-back the original becomes the compacted copy.
            Sql(env, "YJMain", "INSERT INTO T071_OtherJgy VALUES ('2', 'second', 0, 1); DELETE FROM T071_OtherJgy WHERE JgyNo = '1';")
            Assert.True(MainDb().DBCompact(work, "YJMain.ysd", True))
            Assert.Equal("second", SqlAt(copy, "SELECT JgyMei FROM T071_OtherJgy"))
            ' With True the original in the Data folder now holds the compacted data, and an
            ' ordinary ClassComDB reads it.
            Assert.Equal("second", SqlAt(original, "SELECT JgyMei FROM T071_OtherJgy"))
            Assert.Equal("second", Scalar("SELECT JgyMei FROM T071_OtherJgy"))
        End Using
    End Sub

    <Fact>
    Public Sub ABadStatementShowsTheErrorAndReturnsFalse()
        Using env As New TestEnv
            Dim results As New List(Of Boolean)
            ' Each failing call returns False and shows a message; the three texts checked
            ' afterwards are the data update, data retrieval and DB open errors.
            Dim msgs As List(Of String) = WithMessages(
                Sub()
                    Dim db As ClassComDB = MainDb()
                    results.Add(db.ExecuteSQL("UPDATE NoSuchTable SET x = 1", True))
                    Dim ds As New DataSet
                    results.Add(db.DataFill(ds, "SELECT * FROM NoSuchTable", "X"))
                    Dim o As Object = Nothing
                    results.Add(db.GetScalar("SELEC 1", o, True))
                    ' A database file that is not there fails to open.
                    Dim other As New ClassComDB
                    ' dbOther is pointed at a file name that does not exist in the Data folder.
                    other.DBInitSet(ClassComDB.YJDBName.dbOther, env.Folder("Data"), "", "NoSuch.ysd")
                    results.Add(other.OpenConnection())
                End Sub)
            Assert.Equal({False, False, False, False}, results.ToArray())
            Assert.Contains(msgs, Function(m) m.Contains("データ更新エラー"))
            Assert.Contains(msgs, Function(m) m.Contains("データ取得エラー"))
            Assert.Contains(msgs, Function(m) m.Contains("ＤＢオープンエラー"))
        End Using
    End Sub

    '------------------------------------------------------------------
    ' ClassComData
    '------------------------------------------------------------------
    <Fact>
    Public Sub GetNewIDNumbersEachKindFromItsOwnTable()
        Using env As New TestEnv
            ' A stored ID of 41 makes the next JkyID 42: numbering continues from the highest
            ' stored ID.
            Sql(env, "YJMain", "INSERT INTO T021_JkyID VALUES (41, '2020/01/01 00:00:00');")
            Dim data As New ClassComData
            ' Each ID kind has its own table, so JgySvcID counting 1 and 2 leaves ShikyuID to
            ' start at 1 as well.
            Assert.Equal(1, data.GetNewID(ClassComData.IDType.JgySvcID))
            Assert.Equal(2, data.GetNewID(ClassComData.IDType.JgySvcID))
            Assert.Equal(42, data.GetNewID(ClassComData.IDType.JkyID))
            Assert.Equal(1, data.GetNewID(ClassComData.IDType.ShikyuID))

            ' Each issued ID is stored in its own table: the JgySvcID maximum is 2, and ShikyuID
            ' has one row.
            Assert.Equal("2", Sql(env, "YJMain", "SELECT MAX(JgySvcKanriID) FROM T002_JgySvcKanriID"))
            Assert.Equal("1", Sql(env, "YJMain", "SELECT COUNT(*) FROM T023_ShikyuuKanriID"))
            ' The time stamp is Jet's NOW.
            Dim made As DateTime = CDate(Scalar("SELECT MadeTime FROM T021_JkyID WHERE JkyID = 42"))
            Assert.InRange(made, DateTime.Now.AddMinutes(-5), DateTime.Now.AddMinutes(1))
        End Using
    End Sub

    <Fact>
    Public Sub CityMasterReadTakesTheMainRowOfEachCity()
        Using env As New TestEnv
            ' The two rows for 131016 differ in FukushiCD; only the one with '0' is read.
            Sql(env, "YJMain", "INSERT INTO T011_Shicyouson (ShicyousonCD, FukushiCD, SMeiKanji) VALUES ('131024', '0', '中央区');" &
                               "INSERT INTO T011_Shicyouson (ShicyousonCD, FukushiCD, SMeiKanji) VALUES ('131016', '1', '千代田区福祉');" &
                               "INSERT INTO T011_Shicyouson (ShicyousonCD, FukushiCD, SMeiKanji) VALUES ('131016', '0', '千代田区');")
            Dim ds As New DataSet
            Assert.True(New ClassComData().CityMasterRead(ds))
            Dim t As DataTable = ds.Tables("City")
            ' Two cities result, ordered by city code so that 131016 comes before 131024, in a
            ' table named City.
            Assert.Equal(2, t.Rows.Count)
            Assert.Equal("千代田区", t.Rows(0)("SMeiKanji"))
            Assert.Equal("中央区", t.Rows(1)("SMeiKanji"))
        End Using
    End Sub

    <Fact>
    Public Sub CityMasterReadWarnsWhenNoCityIsRegistered()
        Using env As New TestEnv
            Dim ok As Boolean = True
            ' With an empty city table CityMasterRead returns False and shows a message that no
            ' municipality is registered.
            Dim msgs As List(Of String) = WithMessages(Sub() ok = New ClassComData().CityMasterRead(New DataSet, "C"))
            Assert.False(ok)
            Assert.Contains(msgs, Function(m) m.Contains("市町村が登録されていません。"))
        End Using
    End Sub

    <Fact>
    Public Sub JigyoMasterReadGivesTheLatestHistoryOfEachOffice()
        Using env As New TestEnv
            ' Office 1310000001 has two history rows; without a filter only the row with the
            ' latest FromDay is kept.
            Sql(env, "YJMain", "INSERT INTO T001_JgyBase (JgyNo, FromDay, ToDay, JgyMei) VALUES ('1310000001', 20060401, 20090331, '旧名');" &
                               "INSERT INTO T001_JgyBase (JgyNo, FromDay, ToDay, JgyMei) VALUES ('1310000001', 20090401, 99999999, '新名');" &
                               "INSERT INTO T001_JgyBase (JgyNo, FromDay, ToDay, JgyMei) VALUES ('1310000002', 20070401, 99999999, '二');")
            Dim data As New ClassComData
            Dim ds As New DataSet
            Assert.True(data.JigyoMasterRead(ds))
            Dim t As DataTable = ds.Tables("JgyBase")
            Assert.Equal(2, t.Rows.Count)
            Assert.Equal("新名", t.Rows(0)("JgyMei"))
            Assert.Equal("二", t.Rows(1)("JgyMei"))

            ' One office in a month: the history valid then.
            Dim ds2 As New DataSet
            ' May 2008 lies between 20060401 and 20090331, so the older history row is chosen; the
            ' result goes to table J.
            Assert.True(data.JigyoMasterRead(ds2, "1310000001", "200805", "J"))
            Assert.Equal(1, ds2.Tables("J").Rows.Count)
            Assert.Equal("旧名", ds2.Tables("J").Rows(0)("JgyMei"))
            Assert.Equal(20060401, ds2.Tables("J").Rows(0)("FromDay"))
        End Using
    End Sub

    <Fact>
    Public Sub OtherJgMasterReadSelectsByProviderType()
        Using env As New TestEnv
            ' Each row sets the two flags differently; the row with both at 0 never appears.
            Sql(env, "YJMain", "INSERT INTO T071_OtherJgy VALUES ('3', 'both', 1, 1);" &
                               "INSERT INTO T071_OtherJgy VALUES ('1', 'cap', 1, 0);" &
                               "INSERT INTO T071_OtherJgy VALUES ('2', 'svc', 0, 1);" &
                               "INSERT INTO T071_OtherJgy VALUES ('4', 'none', 0, 0);")
            Dim data As New ClassComData
            Dim names = Function(type As ClassComData.OtherJgType) As String
                            Dim ds As New DataSet
                            Assert.True(data.OtherJgMasterRead(ds, type))
                            Dim list As New List(Of String)
                            For Each r As DataRow In ds.Tables("OtherJgy").Rows
                                list.Add(CStr(r("JgyMei")))
                            Next
                            Return String.Join(",", list)
                        End Function
            ' JogenJg takes rows with JgkFlg 1, ServiceJg those with SvcFlg 1 and AllJg either
            ' one; results come in JgyNo order.
            Assert.Equal("cap,both", names(ClassComData.OtherJgType.JogenJg))
            Assert.Equal("svc,both", names(ClassComData.OtherJgType.ServiceJg))
            Assert.Equal("cap,svc,both", names(ClassComData.OtherJgType.AllJg))
        End Using
    End Sub

    <Fact>
    Public Sub CSVInfoSetReplacesTheRowOfItsOfficeAndTitle()
        Using env As New TestEnv
            Sql(env, "YJMain", "INSERT INTO T201_CSVInfo (FileType, [Month], JgyNo, CSVTitle) VALUES ('S', 202401, '1310000001', '請求');" &
                               "INSERT INTO T201_CSVInfo (FileType, [Month], JgyNo, CSVTitle) VALUES ('S', 202401, '1310000002', '請求');")
            Dim data As New ClassComData
            ' JogenKanri is stored as FileType R; the first month and end month go to Month and
            ' MonthTo.
            Assert.True(data.CSVInfoSet("1310000001", "131016", "請求", ClassComData.CSVType.JogenKanri, "202404", "202405", "202406"))

            ' The earlier row for this office and title is replaced, not added to, and the other
            ' office's row is left alone.
            Assert.Equal("1", Sql(env, "YJMain", "SELECT COUNT(*) FROM T201_CSVInfo WHERE JgyNo = '1310000001'"))
            ' The Sql helper joins columns with bars and shows NULL as empty.
            Assert.Equal("R|202404|202405|131016", Sql(env, "YJMain", "SELECT FileType, [Month], MonthTo, ShicyousonCD FROM T201_CSVInfo WHERE JgyNo = '1310000001'"))
            Assert.Equal("1", Sql(env, "YJMain", "SELECT COUNT(*) FROM T201_CSVInfo WHERE JgyNo = '1310000002'"))
            Assert.IsType(Of DateTime)(Scalar("SELECT MadeTime FROM T201_CSVInfo WHERE JgyNo = '1310000001'"))
            ' A month with other than digits is stored as NULL.
            Assert.True(data.CSVInfoSet("1310000001", "131016", "請求", ClassComData.CSVType.KyufuSeikyu, "2024/4", "202405", ""))
            Assert.Equal("S||202405", Sql(env, "YJMain", "SELECT FileType, [Month], MonthTo FROM T201_CSVInfo WHERE JgyNo = '1310000001'"))
            ' So is an empty month (no end month given): the row is still written.
            Dim saved As Boolean = False
            ' No message is shown and the row is saved with MonthTo NULL.
            Assert.Empty(WithMessages(Sub() saved = data.CSVInfoSet("1310000001", "131016", "請求", ClassComData.CSVType.JogenKanri, "202404", "", "")))
            Assert.True(saved)
            Assert.Equal("R|202404|", Sql(env, "YJMain", "SELECT FileType, [Month], MonthTo FROM T201_CSVInfo WHERE JgyNo = '1310000001'"))
        End Using
    End Sub

    '------------------------------------------------------------------
    ' ClassComSQL
    '------------------------------------------------------------------
    <Fact>
    Public Sub TheFourSubqueriesGiveTheLatestHistoryRowOfEachKey()
        Using env As New TestEnv
            Sql(env, "YJMain",
                "INSERT INTO T001_JgyBase (JgyNo, FromDay, ToDay, JgyMei) VALUES ('A', 20070401, 20080331, 'old'), ('A', 20080401, 99999999, 'new');" &
                "INSERT INTO T003_JgySvc (JgySvcKanriID, FromDay, ToDay, SvcJgyMei) VALUES (5, 20070401, 20080331, 'old'), (5, 20080401, 99999999, 'new');" &
                "INSERT INTO T022_JkyBase (JkyID, FromDay, ToDay, JkySei) VALUES (7, 20070401, 20080331, 'old'), (7, 20080401, 99999999, 'new');" &
                "INSERT INTO T024_Shikyuu (ShikyuuKanriID, FromDay, ToDay, JkyNo) VALUES (9, 20070401, 20080331, 'old'), (9, 20080401, 99999999, 'new');")
            Dim q As New ClassComSQL
            ' Joins each table to its subquery on the key and FromDayMax, so only the history row
            ' with the highest FromDay for each key comes back.
            Dim latest = Function(table As String, key As String, col As String, subSql As String) As String
                             Return CStr(Scalar("SELECT T." & col & " FROM " & table & " AS T INNER JOIN (" & subSql & ") AS N" &
                                                " ON (T." & key & " = N." & key & ") AND (T.FromDay = N.FromDayMax)"))
                         End Function
            Assert.Equal("new", latest("T001_JgyBase", "JgyNo", "JgyMei", q.T001NewSQL()))
            ' An empty or blank condition gives the unfiltered latest row.
            Assert.Equal("new", latest("T003_JgySvc", "JgySvcKanriID", "SvcJgyMei", q.T003NewSQL("")))
            Assert.Equal("new", latest("T022_JkyBase", "JkyID", "JkySei", q.T022NewSQL("  ")))
            ' The condition acts before the maximum is taken.
            Assert.Equal("old", latest("T024_Shikyuu", "ShikyuuKanriID", "JkyNo", q.T024NewSQL("WHERE FromDay <= 20071231")))
        End Using
    End Sub

    '------------------------------------------------------------------
    ' ClassComReport
    '------------------------------------------------------------------
    <Fact>
    Public Sub ReportLookupsFindNamesForTheMonth()
        Using env As New TestEnv
            Sql(env, "YJMain",
                "INSERT INTO T001_JgyBase (JgyNo, FromDay, ToDay, JgyMei, PostCD, Address, Telephone, KanriMei, KanriPost) VALUES" &
                " ('1310000001', 20060401, 20090331, '旧事業所', '1000001', '旧住所', '03 - 1111 - 2222', '旧管理者', '代表'), " &
                " ('1310000001', 20090401, 99999999, '新事業所', '1000002', '新住所', ' - - ', '新管理者', '理事長');" &
                "INSERT INTO T022_JkyBase (JkyID, FromDay, ToDay, JkySei, JkyNa, JidouFlg, JidouSei, JidouNa) VALUES (3, 20060401, 99999999, '山田', '太郎', 1, '山田', '花子');" &
                "INSERT INTO T024_Shikyuu (ShikyuuKanriID, FromDay, ToDay, JkyID, ShicyousonCD, JkyNo) VALUES (8, 20060401, 99999999, 3, '131016', '0000000001');" &
                "DELETE FROM T902_SvcSyuruiList; INSERT INTO T902_SvcSyuruiList (SvcSyuruiCD, SvcSyuruiMei, SvcSyuruiRyakusyou) VALUES ('11', '居宅介護', '居宅');" &
                "INSERT INTO T071_OtherJgy VALUES ('1320000009', '他社', 1, 0);")
            Dim rep As New ClassComReport
            Try
                ' The name is that of the history valid in the month; a month not in yyyymm form
                ' gives blank.
                Assert.Equal("旧事業所", rep.JigyoMei("1310000001", "200805"))
                Assert.Equal("新事業所", rep.JigyoMei("1310000001", "202404"))
                Assert.Equal("", rep.JigyoMei("1310000001", "2024-4"))

                Dim info() As String = Nothing
                rep.JigyoInfoGet("1310000001", "200805", info)
                ' The array holds the hyphenated postal code, the address, the phone with spaces
                ' removed, the office name, and the manager's post and name on two lines.
                Assert.Equal({"100-0001", "旧住所", "03-1111-2222", "旧事業所", "代表" & vbCrLf & "旧管理者"}, info)
                rep.JigyoInfoGet("1310000001", "202404", info)
                ' A phone number made only of separators gives blank.
                Assert.Equal("", info(2))

                Dim child As String = "old"
                ' Surname and given name are joined with a full-width space; the child's name
                ' comes back through the ByRef argument.
                Assert.Equal("山田　太郎", rep.JyukyusyaMei("131016", "0000000001", "202404", child))
                Assert.Equal("山田　花子", child)
                ' An unknown recipient number gives blank and also clears the child argument.
                Assert.Equal("", rep.JyukyusyaMei("131016", "0000000002", "202404", child))
                Assert.Equal("", child)

                Assert.Equal("居宅介護", rep.ServiceSyuruiMei("11"))
                ' True picks the short name.
                Assert.Equal("居宅", rep.ServiceSyuruiMei("11", True))
                Assert.Equal("他社", rep.OtherJigyoMei("1320000009"))
                ' A quote in the office number gives blank instead of an error.
                Assert.Equal("", rep.OtherJigyoMei("O'Hara"))
            Finally
                ' Close runs in Finally, so it happens even when an assertion fails.
                rep.Close()
            End Try
        End Using
    End Sub

End Class
