Imports System.IO
Imports C1.Win.C1FlexGrid

''' <summary>
''' 042 YJskyd00 給付費請求書作成: the claims saved in T041-T044 for an office and month, written as the
''' billing files S (J11: J111 + J121/J131), T (J21: J211 + J221) and C (L11), registered in T201 and
''' listed by 022's FormSelectPrint.
''' </summary>
Public Class YJskyd00Test

    ''' <summary>
    ''' The office number comes from TorroTecTest, so the claims inserted here, the CSV folder read
    ''' back and the T201 row all use the same office as the data that TorroTecTest.Prepare leaves
    ''' in place.
    ''' </summary>
    Private Const JgyNo As String = TorroTecTest.JgyNo

    ''' <summary>
    ''' A saved claim of one page for April 2024 as 035 TorroTec writes it: one service type 22 line of
    ''' days, one detail of code 221111 (500 units × days) and its totals at 10.72 yen a unit, 10 % borne.
    ''' </summary>
    Friend Shared Sub Claim(ByVal env As TestEnv, ByVal kanriID As Integer, ByVal rmType As Integer, ByVal days As Integer)
        ' Worked numbers: 3 days give 1500 units, Fix(1500 × 10.72) = 16080 yen, Fix(1608.0) =
        ' 1608 borne and 14472 claimed. 2 days give 1000, 10720, 1072 and 9648. These are the
        ' figures the grid and the statement records must show.
        Dim units As Integer = 500 * days
        ' The Decimal literal keeps 10.72 exact, and Fix drops any fraction toward zero before the
        ' value is stored as an Integer.
        Dim cost As Integer = CInt(Fix(units * 10.72D))
        Dim futan As Integer = CInt(Fix(cost * 0.1D))
        Dim seikyu As Integer = cost - futan
        ' These are the five leading columns that all four tables share: management ID, office,
        ' month 202404, form (RMType) and InpType 2. A claim's rows must share this key. Two
        ' claims for one recipient need different forms to stay apart.
        Dim key As String = String.Format("{0},'{1}',202404,{2},2", kanriID, JgyNo, rmType)
        Dim s As New Text.StringBuilder
        ' After the key come the cap 9300 in JougenGaku, then units, cost and the borne amount
        ' ({3}) in the Sm_ totals, and the claimed amount ({4}) in Sm_SCSeikyuuGaku. The
        ' statement's basic record later shows 9300, 1500, 16080, 1608 and 14472 for a 3-day
        ' claim.
        s.AppendFormat("INSERT INTO T041_RM_Header (ShikyuuKanriID,JgyNo,[Month],RMType,InpType,KyuuchiKbn,Jgy_AtpGen,Jky_AtpGen,SyougaiKbn,JougenGaku,JK_Kekka,JK_KekkaGaku,NK_Nissuu," &
                       "Sm_Tanisuu,Sm_HiyouSum,Sm_JougenGaku,Sm_AtpJgyGen,Sm_AtpRyoFtn,Sm_CyoRiyouFtnCom,Sm_RiyouFtnGaku,Sm_DecRyoFtn,Sm_SCSeikyuuGaku,Sm_KougakuSvcHi,Sm_RcpTkbTsh,Sm_JoseiSeikyuuGaku,RslRiyouFtnGaku,PageCnt,MadeTime) " &
                       "VALUES ({0},'TK',0,0,'3',9300,0,0,0,{1},{2},{3},0,0,0,0,{3},{4},0,0,0,{3},1,'2024/05/02 10:00:00');", key, units, cost, futan, seikyu)
        s.AppendFormat("INSERT INTO T042_RM_SvcSyurui (ShikyuuKanriID,JgyNo,[Month],RMType,InpType,PageNo,GyouNo,SvcSyuruiCD,FromDay,ToDay,RiyouNissuu,NyuuinCnt,GaihakuCnt,NyuuinNissuu) " &
                       "VALUES ({0},1,1,'22',20240401,99999999,{1},0,0,0);", key, days)
        ' The single detail line holds 500 units a day times days. For 3 days that is 221111, 500,
        ' 3 and 1500 in the J121 "03" record.
        s.AppendFormat("INSERT INTO T043_RM_SvcMeisai (ShikyuuKanriID,JgyNo,[Month],RMType,InpType,PageNo,GyouNo,SvcCD,Tanisuu,SvcCnt,TanisuuSum) VALUES ({0},1,1,'221111',500,{1},{2});", key, days, units)
        ' Here the placeholders are shifted by one against the header insert, because days is
        ' argument {1}. The 10.72 unit price comes out as 1072 in the J121 "04" record.
        s.AppendFormat("INSERT INTO T044_RM_Syukei (ShikyuuKanriID,JgyNo,[Month],RMType,InpType,PageNo,ColNo,ColType,SvcSyuruiCD,Nissuu,Tanisuu,Tanka,KyufuRitsu,HiyouSum,KF_SeikyuuGaku,KF_RiyouFtnGaku," &
                       "JougenGaku,AtpJgyGen,AtpRyoFtn,CyoRiyouFtnCom,RiyouFtnGaku,DecRyoFtn,SCSeikyuuGaku,KougakuSvcHi,RcpTkbTsh,JoseiSeikyuuGaku,RslRyoFtn,NK_TkrFrom,NK_TkrTo,NK_TkrMonCnt,NK_TkrGskCnt) " &
                       "VALUES ({0},1,1,1,'22',{1},{2},10.72,0,{3},{4},{4},{4},0,0,0,0,{4},{5},0,0,0,{4},0,0,0,0);", key, days, units, cost, futan, seikyu)
        ' All four inserts go to the database as one batch.
        MasterKit.Sql(env, s.ToString())
    End Sub

    ''' <summary>Opens the screen for April 2024 with the billing date 2024-05-10 and runs body on it.</summary>
    Private Shared Function OnScreen(ByVal body As Action(Of Form, C1FlexGrid, YJKit.Driver)) As List(Of String)
        ' The returned list holds the screen's messages; the tests compare it with the texts they
        ' expect.
        Return MasterKit.OnScreen(Of YJskyd00.FormSeikyu)(
            Sub(f, drv)
                ' A service month of April 2024 and a billing date in May give the 2405 in the
                ' file names and 202405 in the control record.
                MasterKit.SetDate(f, "GcDateSvcMonth", #4/1/2024#)
                MasterKit.SetDate(f, "GcDateSeikyuBi", #5/10/2024#)
                ' The list is filled by 表示, so body runs only after it and receives the filled
                ' grid.
                YJKit.Click(f, "ButtonShow")
                body(f, CType(MasterKit.Ctl(f, "FGridList"), C1FlexGrid), drv)
            End Sub)
    End Function

    ''' <summary>The file's records, quotes dropped, split at the commas (as CydeVio and 022 read them).</summary>
    Private Shared Function Records(ByVal env As TestEnv, ByVal title As String) As List(Of String())
        ' The file is read from Root\CSV\<office>\<title>.csv. Empty fields stay as empty strings,
        ' so an index in the array is the field's position in the record.
        Return File.ReadAllLines(Path.Combine(env.Root, "CSV", JgyNo, title & ".csv")).Select(Function(l) l.Replace("""", "").Split(","c)).ToList()
    End Function

    ''' <summary>
    ''' Picks the given fields in order and joins them with "|", so one assertion checks many fields
    ''' at once. An index beyond the record throws.
    ''' </summary>
    Private Shared Function Fields(ByVal rec() As String, ParamArray idx() As Integer) As String
        Return String.Join("|", idx.Select(Function(i) rec(i)))
    End Function

    <Fact>
    Public Sub TwoClaimsMakeTheJ11FileThatTheReadersTake()
        Using env As New TestEnv
            TorroTecTest.Prepare(env)
            ' Recipient 1 is billed for 3 days and recipient 2 for 2 days, both on form 2.
            Claim(env, 1, 2, 3)
            Claim(env, 2, 2, 2)
            Dim listed As New List(Of String)
            Dim msgs = OnScreen(Sub(f, g, drv)
                                    ' Row 0 is the header. Columns 1 and 3 to 6 hold form,
                                    ' recipient number, name, cost and claimed amount.
                                    For r As Integer = 1 To g.Rows.Count - 1
                                        listed.Add(g(r, 1) & "|" & g(r, 3) & "|" & g(r, 4) & "|" & g(r, 5) & "|" & g(r, 6))
                                    Next
                                    ' TButtonCSV writes the files for the ticked rows while the
                                    ' screen is still open.
                                    MasterKit.Press(f, "TButtonCSV")
                                End Sub)
            Assert.Equal({"様式２|0000000001|山田　太郎|16,080|14,472", "様式２|0000000002|佐藤　花子|10,720|9,648"}, listed)
            ' On success, the completion line is followed by one line for each written file title.
            Assert.Contains("伝送用ファイルの作成が完了しました。" & vbCrLf & "S2405_00", msgs)

            Dim recs = Records(env, "S2405_00")
            ' Control record (11 fields, kind J11, office, billing month), 1 invoice + 1 type line, 2 × 4 statement records, end.
            Assert.Equal(11, recs(0).Length)
            ' Field 3 is the record count without control and end: 1 invoice + 1 type line + 2
            ' statements × 4 = 10. Field 9 is the billing month.
            Assert.Equal("1|1|10|J11|" & JgyNo & "|202405", Fields(recs(0), 0, 1, 3, 4, 6, 9))
            Assert.Equal(12, recs.Count)
            ' The end record has kind 3, and its number 12 is the file's line count.
            Assert.Equal("3|12", Fields(recs(11), 0, 1))
            ' 請求書: 3 + 2 days of 500 units = 2500 units, 26800 yen, 24120 claimed, 2680 borne.
            Assert.Equal("2|2|J111|01|202404|131016|" & JgyNo & "|24120|2|2500|26800|24120|0|2680|0||||2|2500|26800|24120|0|2680|0",
                         String.Join("|", recs(1)))
            ' The type line repeats the invoice totals for service type 22: 2 statements, 3 + 2
            ' days × 500 = 2500 units, 16080 + 10720 = 26800 yen.
            Assert.Equal("2|3|J111|02|202404|131016|" & JgyNo & "|1|22|2|2500|26800|24120|0|2680|0", String.Join("|", recs(2)))
            ' 明細書 of the first recipient: basic, days, detail, totals.
            Assert.Equal("4|J121|01|202404|131016|0000000001|02|9300|1500|16080|1608|1608|14472", Fields(recs(3), 1, 2, 3, 4, 5, 7, 11, 13, 21, 22, 23, 28, 29))
            ' The empty field 10 is the end day stored as 99999999.
            Assert.Equal("J121|02|22|20240401||3", Fields(recs(4), 2, 3, 8, 9, 10, 11))
            Assert.Equal("J121|03|221111|500|3|1500", Fields(recs(5), 2, 3, 8, 9, 10, 11))
            ' The totals record carries days, units, price ×100 (1072), cost, the borne amounts
            ' and the claimed amount.
            Assert.Equal("J121|04|22|3|1500|1072|16080|1608|1608|1608|14472", Fields(recs(6), 2, 3, 8, 10, 11, 12, 14, 15, 17, 22, 23))
            ' Each statement takes 4 records after the 3 leading ones, so the second starts at
            ' record 8 and claims 9648.
            Assert.Equal("8|J121|01|0000000002|9648", Fields(recs(7), 1, 2, 3, 7, 29))
            ' Fields the statement forms would fail on stay empty on form 2 without A型減免.
            Assert.Equal("||", Fields(recs(3), 24, 25, 30))

            ' One T201 row registers the S file for the single month 202404.
            Assert.Equal("S|202404|202404|S2405_00|000000",
                         MasterKit.Sql(env, "SELECT FileType||'|'||[Month]||'|'||MonthTo||'|'||CSVTitle||'|'||ShicyousonCD FROM T201_CSVInfo;"))

            ' 022 lists the file and, in its print selection, one row per statement (city, recipient, form, record number).
            Dim printList As New List(Of String)
            MasterKit.OnScreen(Of YJcsvp00.FormCSVMain)(
                Sub(f, drv)
                    YJKit.Click(f, "ButtonList")
                    Dim g As C1FlexGrid = CType(MasterKit.Ctl(f, "FGridCSVList"), C1FlexGrid)
                    printList.Add(CStr(g(1, 4)))
                    ' Row 1 is the file just written. The FormSelectPrint handler is registered
                    ' before ButtonPrint is clicked, so it runs when that form opens.
                    g.Row = 1
                    drv.OnForm("FormSelectPrint",
                               Sub(p)
                                   Dim list As C1FlexGrid = CType(MasterKit.Ctl(p, "FGridList"), C1FlexGrid)
                                   For r As Integer = 1 To list.Rows.Count - 1
                                       ' Columns 1 to 4 and 6 to 7 hold month, city code,
                                       ' recipient number, name, form and the record number of the
                                       ' statement's basic record.
                                       printList.Add(list(r, 1) & "|" & list(r, 2) & "|" & list(r, 3) & "|" & list(r, 4) & "|" & list(r, 6) & "|" & list(r, 7))
                                   Next
                                   ' Closing the selection form ends the print step without
                                   ' printing.
                                   p.Close()
                               End Sub)
                    YJKit.Click(f, "ButtonPrint")
                End Sub)
            ' The record numbers 4 and 8 are the basic records found in the S file above.
            Assert.Equal({"S2405_00", "2024/04|131016|0000000001|山田　太郎|様式２|4", "2024/04|131016|0000000002|佐藤　花子|様式２|8"}, printList)
        End Using
    End Sub

    ''' <summary>The S file printed from 022's selection through the CydeVio program: a statement a recipient with its amounts.</summary>
    <Fact>
    Public Sub TheJ11FileRunsThroughCydeVio()
        Using env As New TestEnv
            TorroTecTest.Prepare(env)
            Claim(env, 1, 2, 3)
            Claim(env, 2, 2, 2)
            ' The S file must exist before 022 can list it, so the CSV is written first and
            ' nothing else is done on that screen.
            OnScreen(Sub(f, g, drv) MasterKit.Press(f, "TButtonCSV"))
            MasterKit.OnScreen(Of YJcsvp00.FormCSVMain)(
                Sub(f, drv)
                    YJKit.Click(f, "ButtonList")
                    CType(MasterKit.Ctl(f, "FGridCSVList"), C1FlexGrid).Row = 1
                    drv.OnForm("FormSelectPrint",
                               Sub(p)
                                   ' RadioKagamiNashi is ticked and all rows selected before the
                                   ' preview starts.
                                   CType(MasterKit.Ctl(p, "RadioKagamiNashi"), RadioButton).Checked = True
                                   MasterKit.Press(p, "TButtonAllSelect")
                                   MasterKit.Press(p, "TButtonPreview")
                                   ' The form keeps the started print program in its private field
                                   ' hPrintProc. The field is read by reflection, and the process
                                   ' is passed to ClaimsKit.EndReport before the form closes.
                                   ClaimsKit.EndReport(CType(p.GetType().GetField("hPrintProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(p), Process))
                                   p.Close()
                               End Sub)
                    YJKit.Click(f, "ButtonPrint")
                End Sub)
            Dim docName As String = Nothing
            Dim pages = CydeVioKit.PreviewPages(docName)
            Assert.Equal(2, pages.Count)
            Assert.Equal("山田　太郎", CydeVioKit.Of(pages(0), "fldJkyMei").Single())
            ' Six boxes with this prefix joined give the cost 16080 of the 3-day claim; the next
            ' page gives 10720 for 2 days.
            Assert.Equal("16080", CydeVioKit.Boxes(pages(0), "fldHyoTtlSum_", 6))
            Assert.Equal("佐藤　花子", CydeVioKit.Of(pages(1), "fldJkyMei").Single())
            Assert.Equal("10720", CydeVioKit.Boxes(pages(1), "fldHyoTtlSum_", 6))
        End Using
    End Sub

    <Fact>
    Public Sub MonthWithoutClaimsWritesNothingAndSaysSo()
        Using env As New TestEnv
            TorroTecTest.Prepare(env)
            Claim(env, 1, 2, 3)
            Dim msgs = MasterKit.OnScreen(Of YJskyd00.FormSeikyu)(
                Sub(f, drv)
                    ' March 2024 has no saved claim, because Claim always writes 202404.
                    MasterKit.SetDate(f, "GcDateSvcMonth", #3/1/2024#)
                    YJKit.Click(f, "ButtonShow")
                    MasterKit.Press(f, "TButtonCSV")
                End Sub)
            ' Both 表示 and TButtonCSV report that there is nothing to do.
            Assert.Equal({"対象となる請求データがありません。", "作成する請求データがありません。"}, msgs)
            ' This passes when the office folder is missing or has no files.
            Assert.False(Directory.Exists(Path.Combine(env.Root, "CSV", JgyNo)) AndAlso Directory.GetFiles(Path.Combine(env.Root, "CSV", JgyNo)).Length > 0)
            Assert.Equal("0", MasterKit.Sql(env, "SELECT COUNT(*) FROM T201_CSVInfo;"))
        End Using
    End Sub

    <Fact>
    Public Sub FormsThreeSixAnd99GoToTheirKindsAndOnlyTickedClaimsAreWritten()
        Using env As New TestEnv
            TorroTecTest.Prepare(env)
            ' Forms 3, 6, 2 and 99 give four distinct keys, so a recipient may appear twice.
            Claim(env, 1, 3, 3)
            Claim(env, 2, 6, 2)
            ' Only the form 6 claim gets 500 in both its header and totals, which later becomes
            ' the 高額 line of the T file.
            MasterKit.Sql(env, "UPDATE T041_RM_Header SET Sm_KougakuSvcHi = 500 WHERE RMType = 6; UPDATE T044_RM_Syukei SET KougakuSvcHi = 500 WHERE RMType = 6;")
            Claim(env, 2, 2, 1)
            Claim(env, 1, 99, 2)
            Dim msgs = OnScreen(Sub(f, g, drv)
                                    ' The form 2 claim is left out.
                                    For r As Integer = 1 To g.Rows.Count - 1
                                        ' Column 0 is the tick box; clearing it keeps that claim
                                        ' out of every file.
                                        If CStr(g(r, 1)) = "様式２" Then g(r, 0) = False
                                    Next
                                    MasterKit.Press(f, "TButtonCSV")
                                End Sub)
            Assert.Contains("伝送用ファイルの作成が完了しました。" & vbCrLf & "S2405_00" & vbCrLf & "T2405_00" & vbCrLf & "C2405_00", msgs)
            Dim s = Records(env, "S2405_00")
            ' The control record keeps its kind in field 4, the others in field 2. The S file
            ' holds only the form 3 claim: 2 invoice records and 4 J131 records.
            Assert.Equal("J11|J111|J111|J131|J131|J131|J131", String.Join("|", s.Take(s.Count - 1).Select(Function(r) If(r(0) = "1", r(4), r(2)))))
            ' 様式３: 障害支援区分 "03" in field 15.
            Assert.Equal("0000000001|03", Fields(s(3), 7, 15))
            Dim t = Records(env, "T2405_00")
            ' The T file has three J211 records, one more than the S invoice, because of the kind
            ' 2 line for the 高額 amount.
            Assert.Equal("J21|J211|J211|J211|J221|J221|J221|J221", String.Join("|", t.Take(t.Count - 1).Select(Function(r) If(r(0) = "1", r(4), r(2)))))
            ' The 高額 line of the cover (kind 2) and the amount in the statement's totals.
            Assert.Equal("2|22|1|500", Fields(t(3), 7, 8, 9, 12))
            ' Field 24 of the form 6 totals record carries the 500.
            Assert.Equal("500", t(7)(24))
            Dim c = Records(env, "C2405_00")
            Assert.Equal("L11|L111|L111|L121|L121|L121|L121", String.Join("|", c.Take(c.Count - 1).Select(Function(r) If(r(0) = "1", r(4), r(2)))))
            ' 地域 invoice totals: 1 claim, 1000 units, 10720 yen, 9648 claimed, 1072 borne.
            Assert.Equal("1|1000|10720|9648|1072", Fields(c(1), 18, 19, 20, 21, 23))
            ' The ordered subquery makes group_concat list the three T201 rows as C, S, T.
            Assert.Equal("C|C2405_00,S|S2405_00,T|T2405_00", MasterKit.Sql(env, "SELECT group_concat(FileType||'|'||CSVTitle) FROM (SELECT * FROM T201_CSVInfo ORDER BY FileType);"))
        End Using
    End Sub

    <Fact>
    Public Sub ExistingFileIsKeptWhenOverwriteIsRefused()
        Using env As New TestEnv
            TorroTecTest.Prepare(env)
            Claim(env, 1, 2, 3)
            Dim dir As String = Path.Combine(env.Root, "CSV", JgyNo)
            Directory.CreateDirectory(dir)
            ' A file with the name the screen will write already exists before the CSV button is
            ' pressed.
            File.WriteAllText(Path.Combine(dir, "S2405_00.csv"), "old")
            Dim msgs = OnScreen(Sub(f, g, drv)
                                    ' The answer is set before the press, so the overwrite
                                    ' question gets Cancel.
                                    drv.Answer("Cancel")
                                    MasterKit.Press(f, "TButtonCSV")
                                End Sub)
            Assert.Equal({"同名のファイルが存在します。（S2405_00）" & vbCrLf & "上書きしますか？"}, msgs)
            Assert.Equal("old", File.ReadAllText(Path.Combine(dir, "S2405_00.csv")))
            ' Refusing the overwrite also leaves T201 without a row.
            Assert.Equal("0", MasterKit.Sql(env, "SELECT COUNT(*) FROM T201_CSVInfo;"))
        End Using
    End Sub

End Class
