Imports C1.Win.C1FlexGrid

''' <summary>
''' 035 TorroTec 請求情報入力: the recipients of a month and form type, the claim screen (import of
''' the month's service records, totals, save to T041-T044, delete), the cap-management result.
''' </summary>
Public Class TorroTecTest

    ''' <summary>
    ''' Every row seeded by Prepare and Services carries this office number: the current-office
    ''' record, T001, the contracts and the service rows. All of them must stay in step if it
    ''' changes, or the list and the claim screen will not find the data.
    ''' </summary>
    Friend Const JgyNo As String = "1310000001"

    ''' <summary>
    ''' Office (region TK), city, two recipients with a contract of type 22 (生活介護), a cap of 9300
    ''' for the first; the 22 master row, the unit price 10.72 from M905 and the code 221111 (500 units).
    ''' </summary>
    Friend Shared Sub Prepare(ByVal env As TestEnv)
        ' Writes the current office (number and name) through the DordaVo class before any table
        ' rows exist. The name is the same one T001 holds.
        Call New DordaVo.ClassComSelJgInfo With {.JgyNo = JgyNo, .JgyMei = "生活介護ゆう"}.OutputJgInfo()
        Dim s As New Text.StringBuilder
        ' City 131016 is the city that both recipients' T022 and T024 rows below point at.
        s.Append("INSERT INTO T011_Shicyouson (ShicyousonCD,FukushiCD,SMeiKanji,RoundType,JosAddRcpFlg) VALUES ('131016','0','千代田区',0,0);")
        ' The office's KyuuchiKbn 'TK' is the same value as ChiikiKbn on the M905 row inserted
        ' below, which ties the office to that unit price. Its validity 20000101 to 99999999
        ' covers every month the tests use.
        s.Append("INSERT INTO T001_JgyBase (JgyNo,FromDay,ToDay,KyuuchiKbn,AtpGen,JgyMei,PostCD,Address,Telephone,KanriMei,KanriPost) VALUES ('" & JgyNo & "',20000101,99999999,'TK',0,'生活介護ゆう','1000001','千代田区1-1','03-0000-0000','山本','代表');")
        ' The service-type list is emptied and given type 22 alone, so each test starts from a
        ' known list. The short-stay test adds type 24 on top of it.
        s.Append("DELETE FROM T902_SvcSyuruiList; INSERT INTO T902_SvcSyuruiList (SvcSyuruiCD,SvcSyuruiMei,SvcSyuruiRyakusyou,Priority,TK) VALUES ('22','生活介護','生活介護',1,1000);")
        ' Each tuple holds the ID, surname, given name, surname kana and recipient number. The ID
        ' is reused as JkyID, ShikyuuKanriID and KeiyakuID, so recipient 1 is ShikyuuKanriID 1 in
        ' every later query.
        Dim people = {Tuple.Create(1, "山田", "太郎", "ﾔﾏﾀﾞ", "0000000001"), Tuple.Create(2, "佐藤", "花子", "ｻﾄｳ", "0000000002")}
        For Each p In people
            ' JkySex is computed in SQL as the ID minus one, giving 0 for 山田 and 1 for 佐藤. Every
            ' recipient gets the same given-name kana.
            s.AppendFormat("INSERT INTO T022_JkyBase (JkyID,FromDay,ToDay,ShicyousonCD,JkySei,JkyNa,JkySeiKana,JkyNaKana,JkySex,JidouFlg) VALUES ({0},20000101,99999999,'131016','{1}','{2}','{3}','ﾃｽﾄ',{0}-1,0);", p.Item1, p.Item2, p.Item3, p.Item4)
            ' JkyNo is the ten-digit number the list shows in column 3 and that OpenClaim searches
            ' for.
            s.AppendFormat("INSERT INTO T024_Shikyuu (ShikyuuKanriID,FromDay,ToDay,JkyID,ShicyousonCD,JkyNo,SyougaiKbnN,KanriHyouFlg,JK_JgyNo) VALUES ({0},20000101,99999999,{0},'131016','{1}','3',0,'');", p.Item1, p.Item5)
            ' Both contracts are type 22 on JgySvcKanriID 1, the same ID that Services uses. ToDay
            ' 99999999 is the open end that the first test expects back as T042's ToDay.
            s.AppendFormat("INSERT INTO T026_Keiyaku (KeiyakuID,ShikyuuKanriID,JgySvcKanriID,SvcSyuruiCD,SvcNx1CD,SvcNx2CD,JkyID,JgyNo,FromDay,ToDay) VALUES ({0},{0},1,'22','11','00',{0},'" & JgyNo & "',20000101,99999999);", p.Item1)
        Next
        ' Only ShikyuuKanriID 1 gets a cap (9300). Three days of 221111 give 10 % of 16080 = 1608,
        ' which stays under it.
        s.Append("INSERT INTO T039_RyoFtn (ShikyuuKanriID,FromDay,ToDay,JougenGaku,AtpGen,JoseiFlg,JoseiRitsu) VALUES (1,20000101,99999999,9300,0,0,0);")
        ' These rows go to the main database. The service-code masters live in the separate
        ' YJSvcCD file, written next.
        MasterKit.Sql(env, s.ToString())
        ' M905 stores 1072 for type 22 from 20120401 on. The totals read it as 10.72 yen a unit:
        ' 1500 units × 10.72 = 16080.
        YJKit.Sql(env, "YJSvcCD", "INSERT INTO M901_SvcCD (SvcCD,SvcMei,Tanisu,AddNo,FromDay,ToDay) VALUES ('221111','生活介護１',500,'',20000101,99999999);" &
                  "INSERT INTO M905_TaniTanka (ChiikiKbn,SvcSyuruiCD,TankaWariai,FromDay,ToDay) VALUES ('TK','22',1072,20120401,99999999);")
    End Sub

    ''' <summary>Service records of type 22 (code 221111, 500 units) on the given days of 2024-04.</summary>
    Friend Shared Sub Services(ByVal env As TestEnv, ByVal kanriID As Integer, ByVal ParamArray days() As Integer)
        ' One T032 row per given day. OyaSvcID is the day number itself, so calling this twice
        ' with the same day would repeat an ID.
        Dim s As New Text.StringBuilder
        For Each d As Integer In days
            ' SvcDay is 20240400 plus the day, so day 3 gives 20240403. TanisuuSum is 500 units ×
            ' quantity 1.
            s.AppendFormat("INSERT INTO T032_KoSvc (OyaSvcID,RecordKbn,ShikyuuKanriID,JgySvcKanriID,[Month],JgyNo,SvcDay,SvcCD,SvcSyuruiCD,Tanisuu,Suuryou,TanisuuSum) VALUES ({0},0,{1},1,202404,'" & JgyNo & "',{2},'221111','22',500,1,500);", d, kanriID, 20240400 + d)
        Next
        MasterKit.Sql(env, s.ToString())
    End Sub

    ''' <summary>Opens the list for April 2024 and form 2, and runs body on it.</summary>
    Private Shared Function OnList(ByVal body As Action(Of Form, C1FlexGrid, YJKit.Driver)) As List(Of String)
        ' Returns the messages the screen showed, which the tests search with Assert.Contains.
        ' body runs after the list is shown, with the list grid and the driver for queuing answers
        ' and form handlers.
        Return MasterKit.OnScreen(Of TorroTec.FormSelect)(
            Sub(f, drv)
                ' April 2024 and form 2 (type 22) match the rows that Prepare and Services seed.
                MasterKit.SetDate(f, "GcDateSvcMonth", #4/1/2024#)
                CType(MasterKit.Ctl(f, "RadioType2"), RadioButton).Checked = True
                YJKit.Click(f, "ButtonShow")
                body(f, CType(MasterKit.Ctl(f, "FGridList"), C1FlexGrid), drv)
            End Sub)
    End Function

    ''' <summary>Picks the row of the recipient and opens the claim screen; steps are queued before.</summary>
    Private Shared Sub OpenClaim(ByVal f As Form, ByVal g As C1FlexGrid, ByVal jkyNo As String)
        ' Every row is checked, so the last row with a matching number becomes current. With no
        ' match the current row is left as it was, and ButtonInput opens that row's claim.
        For r As Integer = 1 To g.Rows.Count - 1
            If CStr(g(r, 3)) = jkyNo Then g.Row = r
        Next
        YJKit.Click(f, "ButtonInput")
    End Sub

    ''' <summary>
    ''' The queries join their columns with '|' so that a whole row compares as one string.
    ''' </summary>
    Private Shared Function Rows(ByVal env As TestEnv, ByVal sql As String) As String
        Return MasterKit.Sql(env, sql)
    End Function

    ''' <summary>Answers the import question and picks every service type on FormService.</summary>
    Private Shared Sub ImportAll(ByVal drv As YJKit.Driver)
        ' The Yes goes into the queue before the claim screen opens, because the import question
        ' is asked while that screen starts. No answer is queued when a saved claim exists.
        drv.Answer("Yes")
        drv.OnForm("FormService", Sub(svc)
                                      YJKit.Click(svc, "ButtonAllSelect")
                                      YJKit.Click(svc, "ButtonOK")
                                  End Sub)
    End Sub

    Private Shared Function Grid(ByVal f As Form, ByVal name As String) As C1FlexGrid
        Return CType(MasterKit.Ctl(f, name), C1FlexGrid)
    End Function

    ''' <summary>Types a date into a cell of the day grid as its user does: F2 opens the cell's editor, the keys put the text in, Enter leaves it.</summary>
    Private Shared Sub TypeDate(ByVal ed As Form, ByVal row As Integer, ByVal col As Integer, ByVal text As String)
        ' Row 0 of FGridNissu is the row the tests read back, such as the start date in column 4.
        Dim g As C1FlexGrid = Grid(ed, "FGridNissu")
        g.Select(row, col)
        Press(g, Keys.F2)
        ' SelectedText inserts the text at the caret, replacing the editor's selection. The cast
        ' fails if the cell's editor is not a TextBox.
        CType(g.Editor, TextBox).SelectedText = text
        ' Enter on the editor commits the text to the cell, the step that moves the date into
        ' GcDateEdit in the first test.
        Press(g.Editor, Keys.Enter)
    End Sub

    ''' <summary>A key pressed while the control has the focus (its KeyDown).</summary>
    Private Shared Sub Press(ByVal c As Control, ByVal key As Keys)
        ' Control.OnKeyDown is protected, so reflection calls it directly. This raises the
        ' control's KeyDown handlers without real focus or keyboard input; KeyPress and KeyUp are
        ' not raised.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {New KeyEventArgs(key)})
    End Sub

    <Fact>
    Public Sub ImportTotalAndSaveAClaim()
        Using env As New TestEnv
            Prepare(env)
            ' Recipient 1 (ShikyuuKanriID 1) with service on April 1, 2 and 3.
            Services(env, 1, 1, 2, 3)
            Dim listed As New List(Of String)
            Dim grand As New List(Of String)
            Dim msgs = OnList(
                Sub(f, g, drv)
                    For r As Integer = 1 To g.Rows.Count - 1
                        ' Columns 3, 4 and 8 hold the number, the name and the saved-claim date.
                        ' The expected order is the list's own: 佐藤 first, then 山田.
                        listed.Add(g(r, 3) & "|" & g(r, 4) & "|" & g(r, 8))
                    Next
                    ' The answer and the FormEdit handler are queued here and only run when
                    ' OpenClaim below opens the claim screen.
                    ImportAll(drv)
                    drv.OnForm("FormEdit", Sub(ed)
                                               TypeDate(ed, 0, 4, "20240410")
                                               listed.Add(Grid(ed, "FGridNissu")(0, 4) & "|" & MasterKit.Ctl(ed, "GcDateEdit").Visible.ToString)
                                               YJKit.Click(ed, "ButtonTotal")
                                               Dim gk As C1FlexGrid = Grid(ed, "FGridGoukei")
                                               ' Rows 4 to 16 of the totals grid give 13 values.
                                               ' grand(0) is row 4 (units), grand(3) is row 7
                                               ' (cost) and grand(12) is row 16 (amount claimed).
                                               For r As Integer = 4 To 16
                                                   grand.Add(CStr(gk(r, 0)))
                                               Next
                                               ' The OK goes into the queue before the click
                                               ' because the save asks for confirmation in a
                                               ' message box.
                                               drv.Answer("OK")
                                               YJKit.Click(ed, "ButtonSave")
                                           End Sub)
                    OpenClaim(f, g, "0000000001")
                    ' Once the claim screen has closed, the list row shows today's date in column
                    ' 8 as the saved mark, and column 10 is empty.
                    listed.Add("after:" & g(g.Row, 8) & "|" & CStr(g(g.Row, 10)))
                End Sub)
            ' The start date typed into the day grid is taken by GcDateEdit, which was hidden till then.
            Assert.Equal({"0000000002|佐藤　花子|", "0000000001|山田　太郎|", "令和6年4月10日|False", "after:" & Now.ToString("yyyy/MM/dd") & "|"}, listed)
            ' 3 days × 500 units = 1500 units at 10.72 = 16080 yen; 10 % = 1608, under the cap of 9300.
            Assert.Equal("1500", grand(0))
            Assert.Equal("16080", grand(3))
            ' 16080 − 1608 = 14472, the user's 10 % taken off the cost.
            Assert.Equal("14472", grand(12))
            Assert.Contains("保存しました。", msgs)
            ' RMType and InpType 2 follow from form 2, and PageCnt is 1 because a single code fits
            ' on one page.
            Assert.Equal("2|2|202404|1|1500|16080|1608|14472",
                         Rows(env, "SELECT RMType||'|'||InpType||'|'||[Month]||'|'||PageCnt||'|'||Sm_Tanisuu||'|'||Sm_HiyouSum||'|'||Sm_DecRyoFtn||'|'||Sm_SCSeikyuuGaku FROM T041_RM_Header WHERE ShikyuuKanriID=1;"))
            ' The open contract gives no end date (99999999).
            Assert.Equal("1|1|22|20240410|99999999|3", Rows(env, "SELECT PageNo||'|'||GyouNo||'|'||SvcSyuruiCD||'|'||FromDay||'|'||ToDay||'|'||RiyouNissuu FROM T042_RM_SvcSyurui;"))
            ' One detail line for code 221111: 500 units × 3 days = 1500.
            Assert.Equal("1|1|221111|500|3|1500", Rows(env, "SELECT PageNo||'|'||GyouNo||'|'||SvcCD||'|'||Tanisuu||'|'||SvcCnt||'|'||TanisuuSum FROM T043_RM_SvcMeisai;"))
            ' The header's numbers repeat here per service type. KF_SeikyuuGaku, JougenGaku and
            ' DecRyoFtn all hold 1608, not the 9300 cap.
            Assert.Equal("1|1|1|22|3|1500|10.72|16080|1608|1608|1608|14472",
                         Rows(env, "SELECT PageNo||'|'||ColNo||'|'||ColType||'|'||SvcSyuruiCD||'|'||Nissuu||'|'||Tanisuu||'|'||Tanka||'|'||HiyouSum||'|'||KF_SeikyuuGaku||'|'||JougenGaku||'|'||DecRyoFtn||'|'||SCSeikyuuGaku FROM T044_RM_Syukei;"))
        End Using
    End Sub

    ''' <summary>
    ''' 短期入所 (24) with a break: days 1-3, then from the 30th (the month's last day) on into May.
    ''' The stay still running at the month's end is saved with no end date.
    ''' </summary>
    <Fact>
    Public Sub AShortStayRunningIntoTheNextMonthIsSavedWithNoEndDate()
        Using env As New TestEnv
            Prepare(env)
            Dim s As New Text.StringBuilder
            s.Append("INSERT INTO T902_SvcSyuruiList (SvcSyuruiCD,SvcSyuruiMei,SvcSyuruiRyakusyou,Priority,TK) VALUES ('24','短期入所','短期入所',2,1000);")
            ' A second contract for recipient 1, type 24 on JgySvcKanriID 2, so the short stay is
            ' imported beside type 22.
            s.Append("INSERT INTO T026_Keiyaku (KeiyakuID,ShikyuuKanriID,JgySvcKanriID,SvcSyuruiCD,SvcNx1CD,SvcNx2CD,JkyID,JgyNo,FromDay,ToDay) VALUES (3,1,2,'24','11','00',1,'" & JgyNo & "',20000101,99999999);")
            For Each d As Integer In {20240401, 20240402, 20240403, 20240430, 20240501}
                ' Month is the day integer-divided by 100: 20240501 \ 100 = 202405. The May day is
                ' therefore a May row, and only the four April days count, giving RiyouNissuu 4.
                s.AppendFormat("INSERT INTO T112_NckKoSvc (NckOyaSvcID,RecordKbn,ShikyuuKanriID,JgySvcKanriID,[Month],JgyNo,SvcDay,SvcCD,SvcSyuruiCD,Tanisuu,Suuryou,TanisuuSum) VALUES ({0},0,1,2,{1},'" & JgyNo & "',{0},'241111','24',500,1,500);", d, d \ 100)
            Next
            MasterKit.Sql(env, s.ToString())
            ' Nothing is read from the screen; the test only checks the T042 row that the save
            ' writes.
            OnList(Sub(f, g, drv)
                       ImportAll(drv)
                       drv.OnForm("FormEdit", Sub(ed)
                                                  YJKit.Click(ed, "ButtonTotal")
                                                  drv.Answer("OK")
                                                  YJKit.Click(ed, "ButtonSave")
                                              End Sub)
                       OpenClaim(f, g, "0000000001")
                   End Sub)
            ' FromDay is the first day of the stay (20240401), and the stay still running on the
            ' 30th gives ToDay 99999999.
            Assert.Equal("24|20240401|99999999|4", Rows(env, "SELECT SvcSyuruiCD||'|'||FromDay||'|'||ToDay||'|'||RiyouNissuu FROM T042_RM_SvcSyurui;"))
        End Using
    End Sub

    <Fact>
    Public Sub ReopenShowsTheSavedClaimAndDeleteRemovesIt()
        Using env As New TestEnv
            Prepare(env)
            ' The values read below expect a saved claim of three days of 221111 for recipient 1:
            ' 1500 units, 16080 yen and 14472 claimed.
            YJskyd00Test.Claim(env, 1, 2, 3)
            Dim seen As New List(Of String)
            Dim msgs = OnList(
                Sub(f, g, drv)
                    ' With a saved claim no import answer is queued, and the screen shows the
                    ' stored claim.
                    drv.OnForm("FormEdit", Sub(ed)
                                               ' FGridNissu row 0 gives type 22, the start date
                                               ' 2024/04/01 and 3 days. FGridMeisai row 1 gives the
                                               ' code's name, the code and its 1500 units.
                                               seen.Add(Grid(ed, "FGridNissu")(0, 2) & "|" & Grid(ed, "FGridNissu")(0, 4) & "|" & Grid(ed, "FGridNissu")(0, 8))
                                               seen.Add(Grid(ed, "FGridMeisai")(1, 2) & "|" & Grid(ed, "FGridMeisai")(1, 3) & "|" & Grid(ed, "FGridMeisai")(1, 6))
                                               seen.Add(Grid(ed, "FGridSyuukei")(1, 1) & "|" & Grid(ed, "FGridSyuukei")(7, 1) & "|" & Grid(ed, "FGridSyuukei")(16, 1))
                                               seen.Add(Grid(ed, "FGridGoukei")(7, 0) & "|" & MasterKit.Ctl(ed, "LabelPage").Text)
                                               ' The OK goes into the queue ahead of the delete
                                               ' confirmation.
                                               drv.Answer("OK")
                                               YJKit.Click(ed, "ButtonDelete")
                                           End Sub)
                    OpenClaim(f, g, "0000000001")
                    ' After the delete, the list row's saved-claim date in column 8 is empty
                    ' again.
                    seen.Add("after:" & g(g.Row, 8))
                End Sub)
            Assert.Equal({"22|2024/04/01|3", "生活介護１|221111|1500", "22|16080|14472", "16080|1／1", "after:"}, seen)
            Assert.Contains("削除しました。", msgs)
            ' Header, service types, details and totals are all removed, so every count is 0.
            Assert.Equal("0|0|0|0", Rows(env, "SELECT (SELECT COUNT(*) FROM T041_RM_Header)||'|'||(SELECT COUNT(*) FROM T042_RM_SvcSyurui)||'|'||(SELECT COUNT(*) FROM T043_RM_SvcMeisai)||'|'||(SELECT COUNT(*) FROM T044_RM_Syukei);"))
        End Using
    End Sub

    <Fact>
    Public Sub CapResultIsImportedIntoTheTotalsAndStampedOnSave()
        Using env As New TestEnv
            Prepare(env)
            Services(env, 1, 1, 2, 3)
            ' The managing office's result for the recipient: 2 (adjusted), 1000 yen borne here.
            MasterKit.Sql(env, "INSERT INTO T091_JGK_Header (JGKHeaderID,SKanriID,JgyNo,[Month],JgkKekka,InpTime) VALUES (5,1,'" & JgyNo & "',202404,2,'2024/05/01 09:00:00');" &
                          "INSERT INTO T092_JGK_Meisai ([Month],SKanriID,JgyNo,SvcJgyNo,Kouban,JgkRslGaku) VALUES (202404,1,'" & JgyNo & "','" & JgyNo & "',1,1000);")
            Dim state As New List(Of String)
            Dim msgs = OnList(
                Sub(f, g, drv)
                    ImportAll(drv)
                    drv.OnForm("FormEdit", Sub(ed)
                                               ' The button is expected to be enabled because a cap
                                               ' result for the month exists.
                                               state.Add(MasterKit.Ctl(ed, "ButtonGetJogenKekka").Enabled.ToString)
                                               YJKit.Click(ed, "ButtonGetJogenKekka")
                                               ' The combo's index 2 and amount 1000 are the
                                               ' JgkKekka and JgkRslGaku seeded above.
                                               state.Add(CType(MasterKit.Ctl(ed, "ComboKanriKekka"), ComboBox).SelectedIndex & "|" &
                                                         CType(MasterKit.Ctl(ed, "GcNumberKekkaGaku"), GrapeCity.Win.Editors.GcNumber).Value.ToString)
                                               YJKit.Click(ed, "ButtonTotal")
                                               drv.Answer("OK")
                                               YJKit.Click(ed, "ButtonSave")
                                           End Sub)
                    OpenClaim(f, g, "0000000001")
                    ' Column 10 of the list is expected to hold a value once the claim is saved
                    ' with the result.
                    state.Add("after:" & CStr(g(g.Row, 10) IsNot Nothing))
                End Sub)
            Assert.Equal({"True", "2|1000", "after:True"}, state)
            Assert.Contains("上限額管理結果の取り込みが完了しました。", msgs)
            ' The user pays the managed 1000 instead of 1608, so 16080 - 1000 = 15080 is claimed.
            Assert.Equal("2|1000|1000|15080", Rows(env, "SELECT JK_Kekka||'|'||JK_KekkaGaku||'|'||Sm_DecRyoFtn||'|'||Sm_SCSeikyuuGaku FROM T041_RM_Header;"))
            ' The save stamps TakeTime on the T091 header the result was taken from, which was
            ' NULL when seeded.
            Assert.Equal("1", Rows(env, "SELECT TakeTime IS NOT NULL FROM T091_JGK_Header WHERE JGKHeaderID = 5;"))
        End Using
    End Sub

    <Fact>
    Public Sub FourteenServiceCodesTakeTwoPages()
        Using env As New TestEnv
            Prepare(env)
            ' Codes 221111 to 221124, one day each: the detail grid holds 13 lines a page.
            Dim s As New Text.StringBuilder, m As New Text.StringBuilder
            For i As Integer = 1 To 14
                ' i from 1 to 14 gives codes 221111 to 221124, each on day i with OyaSvcID i.
                Dim cd As String = (221110 + i).ToString
                m.AppendFormat("INSERT INTO M901_SvcCD (SvcCD,SvcMei,Tanisu,AddNo,FromDay,ToDay) VALUES ('{0}','生活介護{1}',100,'',20000101,99999999);", cd, i)
                s.AppendFormat("INSERT INTO T032_KoSvc (OyaSvcID,RecordKbn,ShikyuuKanriID,JgySvcKanriID,[Month],JgyNo,SvcDay,SvcCD,SvcSyuruiCD,Tanisuu,Suuryou,TanisuuSum) VALUES ({0},0,1,1,202404,'" & JgyNo & "',{1},'{2}','22',100,1,100);", i, 20240400 + i, cd)
            Next
            ' The master is emptied first, so Prepare's 221111 at 500 units is replaced and every
            ' code counts 100 units.
            YJKit.Sql(env, "YJSvcCD", "DELETE FROM M901_SvcCD;" & m.ToString())
            MasterKit.Sql(env, s.ToString())
            Dim pages As New List(Of String)
            OnList(Sub(f, g, drv)
                       ImportAll(drv)
                       drv.OnForm("FormEdit", Sub(ed)
                                                  ' Row 13 of page 1 holds the thirteenth code,
                                                  ' 221123. Page 2 starts with 221124, and
                                                  ' ButtonNextPage is off on the last page.
                                                  pages.Add(MasterKit.Ctl(ed, "LabelPage").Text & "|" & Grid(ed, "FGridMeisai")(13, 3))
                                                  YJKit.Click(ed, "ButtonNextPage")
                                                  pages.Add(MasterKit.Ctl(ed, "LabelPage").Text & "|" & Grid(ed, "FGridMeisai")(1, 3) & "|" & MasterKit.Ctl(ed, "ButtonNextPage").Enabled.ToString)
                                                  YJKit.Click(ed, "ButtonPrevPage")
                                                  YJKit.Click(ed, "ButtonTotal")
                                                  drv.Answer("OK")
                                                  YJKit.Click(ed, "ButtonSave")
                                              End Sub)
                       OpenClaim(f, g, "0000000001")
                   End Sub)
            Assert.Equal({"1／2|221123", "2／2|221124|False"}, pages)
            ' 14 days of 100 units: 1400 units at 10.72 = 15008 yen.
            Assert.Equal("2|1400|15008", Rows(env, "SELECT PageCnt||'|'||Sm_Tanisuu||'|'||Sm_HiyouSum FROM T041_RM_Header;"))
            ' The per-page counts are joined into one string: 13 lines on page 1 and 1 on page 2
            ' give "1|13,2|1".
            Assert.Equal("1|13,2|1", Rows(env, "SELECT group_concat(PageNo||'|'||n) FROM (SELECT PageNo, COUNT(*) AS n FROM T043_RM_SvcMeisai GROUP BY PageNo ORDER BY PageNo);"))
        End Using
    End Sub

    <Fact>
    Public Sub SaveCancelledAtTheQuestionKeepsTheScreenAndWritesNothing()
        Using env As New TestEnv
            Prepare(env)
            Services(env, 1, 1)
            Dim stillOpen As Boolean
            Dim msgs = OnList(Sub(f, g, drv)
                                  ImportAll(drv)
                                  drv.OnForm("FormEdit", Sub(ed)
                                                             YJKit.Click(ed, "ButtonTotal")
                                                             ' Cancel is queued for the save confirmation, so the
                                                             ' save does not go ahead and the claim screen stays
                                                             ' visible.
                                                             drv.Answer("Cancel")
                                                             YJKit.Click(ed, "ButtonSave")
                                                             stillOpen = ed.Visible
                                                             ' Closing with the edits pending asks again: No leaves without saving.
                                                             drv.Answer("No")
                                                             YJKit.Click(ed, "ButtonEnd")
                                                         End Sub)
                                  OpenClaim(f, g, "0000000001")
                              End Sub)
            Assert.True(stillOpen)
            Assert.Contains("現在編集中の内容が保存されていません。" & vbCrLf & "保存しますか？", msgs)
            ' Neither the cancelled save nor the No on closing wrote a header.
            Assert.Equal("0", Rows(env, "SELECT COUNT(*) FROM T041_RM_Header;"))
        End Using
    End Sub

    <Fact>
    Public Sub ListShowsOnlyRecipientsWithAContractOfTheForm()
        Using env As New TestEnv
            Prepare(env)
            Dim counts As New List(Of String)
            MasterKit.OnScreen(Of TorroTec.FormSelect)(
                Sub(f, drv)
                    MasterKit.SetDate(f, "GcDateSvcMonth", #4/1/2024#)
                    Dim g As C1FlexGrid = Grid(f, "FGridList")
                    ' The same grid control is refilled on each show, so g is read again after
                    ' every click.
                    For Each t As String In {"RadioType2", "RadioType3", "RadioType99"}
                        CType(MasterKit.Ctl(f, t), RadioButton).Checked = True
                        YJKit.Click(f, "ButtonShow")
                        ' Rows minus the header row gives the listed recipients. ButtonInput is
                        ' enabled only when the list holds at least one recipient.
                        counts.Add(t & ":" & (g.Rows.Count - 1) & ":" & MasterKit.Ctl(f, "ButtonInput").Enabled.ToString)
                    Next
                End Sub)
            ' Both contracts are of type 22 (form 2); form 3 wants 31/33; form 99 lists every recipient.
            Assert.Equal({"RadioType2:2:True", "RadioType3:0:False", "RadioType99:2:True"}, counts)
        End Using
    End Sub

    <Fact>
    Public Sub DayManagementIsEditedAndSavedWithTheClaim()
        Using env As New TestEnv
            Prepare(env)
            YJskyd00Test.Claim(env, 1, 2, 3)
            Dim seen As New List(Of String)
            OnList(Sub(f, g, drv)
                       drv.OnForm("FormEdit", Sub(ed)
                                                  ' The FormNissuKanri handler is queued inside the
                                                  ' FormEdit handler, ahead of the button click that
                                                  ' opens it.
                                                  drv.OnForm("FormNissuKanri",
                                                             Sub(nk)
                                                                 Dim lst As C1FlexGrid = Grid(nk, "FGridSvcList")
                                                                 ' The expected count of 1 with row 2 holding type 22
                                                                 ' shows the list has two fixed rows, so row 2 is its
                                                                 ' only data row.
                                                                 seen.Add((lst.Rows.Count - lst.Rows.Fixed) & "|" & lst(2, 0) & "|" & lst(2, 1) & "|" & lst(2, 4))
                                                                 lst.Row = 2
                                                                 MasterKit.Press(nk, "TButtonEdit")
                                                                 ' February to July 2024 with 23 and 22 days come
                                                                 ' back in T044 as 202402, 202407, 23 and 22 after
                                                                 ' the claim is saved.
                                                                 MasterKit.SetDate(nk, "GcDateMonthFrom", #2/1/2024#)
                                                                 MasterKit.SetDate(nk, "GcDateMonthTo", #7/1/2024#)
                                                                 MasterKit.SetNumber(nk, "GcNumberMonNissu", 23)
                                                                 MasterKit.SetNumber(nk, "GcNumberSumNissu", 22)
                                                                 MasterKit.Press(nk, "TButtonSave")
                                                                 MasterKit.Press(nk, "TButtonEnd")
                                                             End Sub)
                                                  YJKit.Click(ed, "ButtonInpNissuKanri")
                                                  ' The state label on the claim screen reads 入力済 once
                                                  ' day management has been saved.
                                                  seen.Add(MasterKit.Ctl(ed, "LabelNissuKanriState").Text)
                                                  drv.Answer("OK")
                                                  YJKit.Click(ed, "ButtonSave")
                                              End Sub)
                       OpenClaim(f, g, "0000000001")
                   End Sub)
            Assert.Equal({"1|22|生活介護|0", "入力済"}, seen)
            Assert.Equal("202402|202407|23|22", Rows(env, "SELECT NK_TkrFrom||'|'||NK_TkrTo||'|'||NK_TkrMonCnt||'|'||NK_TkrGskCnt FROM T044_RM_Syukei;"))
        End Using
    End Sub

    <Fact>
    Public Sub RegionalServicesOfForm99AreTotalledAtTheirRate()
        Using env As New TestEnv
            Prepare(env)
            ' Regional type 83 (rate 90 %) with item 5540 of 300 units, used on two days.
            MasterKit.Sql(env, "INSERT INTO T062_ChiikiSvcCD (SvcSyuruiCD,SvcNxCD,FromDay,ToDay,SvcMei,Tanisuu,FutanKbn,KyufuRitu,FutanGaku) VALUES " &
                          "('83','*',20000101,99999999,'地域活動支援',0,1,90,0),('83','5540',20000101,99999999,'地域活動支援Ａ',300,1,90,0);" &
                          "INSERT INTO T131_CksOyaSvc (CksOyaSvcID,JgyNo,ShikyuuKanriID,[Month],SvcDay,SvcSyuruiCD,SvcNxCD,Tanisuu) VALUES " &
                          "(1,'" & JgyNo & "',1,202404,20240401,'83','5540',300),(2,'" & JgyNo & "',1,202404,20240402,'83','5540',300);")
            Dim seen As New List(Of String)
            MasterKit.OnScreen(Of TorroTec.FormSelect)(
                Sub(f, drv)
                    MasterKit.SetDate(f, "GcDateSvcMonth", #4/1/2024#)
                    CType(MasterKit.Ctl(f, "RadioType99"), RadioButton).Checked = True
                    YJKit.Click(f, "ButtonShow")
                    ' The list is opened directly for form 99 rather than through OnList, which
                    ' always picks form 2.
                    ImportAll(drv)
                    drv.OnForm("FormEdit", Sub(ed)
                                               Dim m As C1FlexGrid = Grid(ed, "FGridMeisai")
                                               ' The detail line shows the item's name, the code
                                               ' 835540 (type 83 followed by item 5540), 300 units
                                               ' and 2 uses.
                                               seen.Add(m(1, 2) & "|" & m(1, 3) & "|" & m(1, 4) & "|" & m(1, 5))
                                               YJKit.Click(ed, "ButtonTotal")
                                               Dim s As C1FlexGrid = Grid(ed, "FGridSyuukei")
                                               ' Totals rows 1, 7, 8, 15 and 16 give type 83, 6000
                                               ' yen, 5400 claimed, 600 borne and 5400 claimed.
                                               seen.Add(s(1, 1) & "|" & s(7, 1) & "|" & s(8, 1) & "|" & s(15, 1) & "|" & s(16, 1))
                                               drv.Answer("OK")
                                               YJKit.Click(ed, "ButtonSave")
                                           End Sub)
                    OpenClaim(f, Grid(f, "FGridList"), "0000000001")
                End Sub)
            ' 2 × 300 units at 10 yen = 6000; 90 % claimed = 5400, 600 borne.
            Assert.Equal({"地域活動支援Ａ|835540|300|2", "83|6000|5400|600|5400"}, seen)
            ' The two tables are joined with no condition, which yields exactly one row only
            ' because each holds a single row here.
            Assert.Equal("99|1|83|600|6000|5400", Rows(env, "SELECT T041.RMType||'|'||T044.ColType||'|'||T044.SvcSyuruiCD||'|'||T044.Tanisuu||'|'||T044.HiyouSum||'|'||T044.SCSeikyuuGaku FROM T041_RM_Header AS T041, T044_RM_Syukei AS T044;"))
        End Using
    End Sub

    <Fact>
    Public Sub PageAddedMovedAcrossAndDeleted()
        Using env As New TestEnv
            Prepare(env)
            YJskyd00Test.Claim(env, 1, 2, 3)
            Dim pages As New List(Of String)
            OnList(Sub(f, g, drv)
                       drv.OnForm("FormEdit", Sub(ed)
                                                  Dim lbl As Control = MasterKit.Ctl(ed, "LabelPage")
                                                  drv.Answer("OK")
                                                  ' The OK answers the question asked on adding a
                                                  ' page. The new page 2 shows an empty first detail
                                                  ' line.
                                                  YJKit.Click(ed, "ButtonPageAdd")
                                                  pages.Add(lbl.Text & "|" & CStr(Grid(ed, "FGridMeisai")(1, 3)))
                                                  YJKit.Click(ed, "ButtonPrevPage")
                                                  pages.Add(lbl.Text & "|" & CStr(Grid(ed, "FGridMeisai")(1, 3)))
                                                  YJKit.Click(ed, "ButtonNextPage")
                                                  drv.Answer("OK")
                                                  ' Deleting page 2 leaves the first page, now
                                                  ' numbered 1／1, with 221111 still on it.
                                                  YJKit.Click(ed, "ButtonPageDelete")
                                                  pages.Add(lbl.Text & "|" & CStr(Grid(ed, "FGridMeisai")(1, 3)))
                                                  drv.Answer("OK")
                                                  YJKit.Click(ed, "ButtonSave")
                                              End Sub)
                       OpenClaim(f, g, "0000000001")
                   End Sub)
            Assert.Equal({"2／2|", "1／2|221111", "1／1|221111"}, pages)
            ' After the delete and save, the header counts one page and one detail line.
            Assert.Equal("1|1", Rows(env, "SELECT PageCnt||'|'||(SELECT COUNT(*) FROM T043_RM_SvcMeisai) FROM T041_RM_Header;"))
        End Using
    End Sub

    <Fact>
    Public Sub ImportWithNoServiceChosenIsRefusedAndTheDialogStays()
        Using env As New TestEnv
            Prepare(env)
            Services(env, 1, 1, 2)
            Dim seen As New List(Of String)
            Dim msgs = OnList(Sub(f, g, drv)
                                  drv.Answer("Yes")
                                  drv.OnForm("FormService", Sub(svc)
                                                                YJKit.Click(svc, "ButtonClear")
                                                                ' With every service cleared, OK is refused with a
                                                                ' message and the picker stays open, as the Visible
                                                                ' check records.
                                                                YJKit.Click(svc, "ButtonOK")
                                                                seen.Add("open:" & svc.Visible.ToString)
                                                                YJKit.Click(svc, "ButtonAllSelect")
                                                                ' With every service picked, the second OK closes
                                                                ' the picker and the import proceeds.
                                                                YJKit.Click(svc, "ButtonOK")
                                                            End Sub)
                                  ' The claim screen is up (its Load waits on the picker) only once the picker has closed.
                                  drv.OnForm(Function(x) x.Name = "FormEdit" AndAlso x.Visible AndAlso Not Application.OpenForms.Cast(Of Form).Any(Function(o) o.Name = "FormService"),
                                             Sub(ed)
                                                             seen.Add(CStr(Grid(ed, "FGridMeisai")(1, 3)))
                                                             ' No answers the unsaved-changes question on
                                                             ' closing, so the screen ends without saving.
                                                             drv.Answer("No")
                                                             YJKit.Click(ed, "ButtonEnd")
                                                         End Sub)
                                  OpenClaim(f, g, "0000000001")
                              End Sub)
            Assert.Equal({"open:True", "221111"}, seen)
            ' The refusal is expected as the second message, after the import question answered
            ' Yes.
            Assert.Equal("取り込むサービスを選択してください。", msgs(1))
        End Using
    End Sub

End Class
