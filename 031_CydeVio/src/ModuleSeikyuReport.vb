' Builds two report forms, the 請求鑑 and the 給付費明細表, from CSV lines read through CSVReadLine,
' CSVItem and CSVLine. Each form has a read routine, a page-header routine and a detail routine.
' The read routine must run first. It resets the shared record arrays, read positions and page
' counters, files each line into a per-kind string array, and works out PageMax from per-kind row
' limits. Each detail call prints at most one page of rows per kind, continuing from module-level
' indexes, and prints KihonRecord totals only when a page counter equals PageMax. The helper
' functions build database queries with single quotes doubled and month bounds from MonthDayValue.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports OleDb
Imports DordaVo
Imports YJComPreview
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Module ModuleSeikyuReport

    ''' <summary>
    ''' Shared fonts that the detail routines assign by text length, so that longer service names
    ''' print in a smaller size than shorter ones.
    ''' </summary>
    Public FontGothic6 As New System.Drawing.Font("ＭＳ ゴシック", 6)
    Public FontGothic7 As New System.Drawing.Font("ＭＳ ゴシック", 7)
    Public FontGothic8 As New System.Drawing.Font("ＭＳ ゴシック", 8)
    Public FontGothic10 As New System.Drawing.Font("ＭＳ ゴシック", 10)

    '請求鑑用
    Public KaigoRecord() As String                  'レコード退避用（2-1)
    ''' <summary>
    ''' Each ...Record array keeps whole CSV lines for one kind, unsplit until printed. After the
    ''' read routine an array always has at least one element, so a kind with no lines is a single
    ''' empty slot that compares equal to "" and is skipped when printed.
    ''' </summary>
    Public KunrenRecord() As String                 'レコード退避用（2-1)
    Public KogakuRecord() As String                 'レコード退避用（2-1)
    Public SyoguRecord() As String                  'レコード退避用（2-1)
    Public TiikiSodanRecord() As String             'レコード退避用（2-1)
    ''' <summary>
    ''' Each ...Idx is the next element to print for its kind. The detail routine moves it past
    ''' every slot it visits, blank or not, so each page starts where the previous page stopped.
    ''' </summary>
    Public KaigoIdx As Integer                      '配列のカウンタ（2-1)
    Public KunrenIdx As Integer                     '配列のカウンタ（2-1)
    Public KogakuIdx As Integer                     '配列のカウンタ（2-1)
    Public SyoguIdx As Integer                      '配列のカウンタ（2-1)
    Public TiikiSodanIdx As Integer                 '配列のカウンタ（2-1)
    ''' <summary>
    ''' Each ...RowMax is the number of detail rows per page for a kind, passed in by the caller. It
    ''' bounds the detail loops and scales the page test in SeikyuKagamiDataRead.
    ''' </summary>
    Public KaigoRowMax As Integer                   '詳細行数（2-1)
    Public KunrenRowMax As Integer                  '詳細行数（2-1)
    Public KogakuRowMax As Integer                  '詳細行数（2-1)
    Public SyoguRowMax As Integer                   '詳細行数（2-1)
    Public TiikiSodanRowMax As Integer              '詳細行数（2-1)
    ''' <summary>
    ''' Addressee name used when disability lines exist. SeikyuKagamiDataRead clears it, and
    ''' SyoguSeikyuKenCD fills it on the first header call that needs it; later header calls reuse
    ''' the stored name.
    ''' </summary>
    Public SyoguKenMei As String                    '請求県名（2-1)

    '給付費明細表用
    Public NissuRecord() As String                  'レコード退避用（2-2)
    ''' <summary>
    ''' The 給付費明細表 side uses the same arrangement: one string array per record kind, each holding
    ''' raw CSV lines.
    ''' </summary>
    Public MeisaiRecord() As String                 'レコード退避用（2-2)
    Public SyukeiRecord() As String                 'レコード退避用（2-2)
    Public SyoguKaizenRecord() As String            'レコード退避用（2-2)
    ''' <summary>
    ''' Read positions for the 給付費明細表 arrays. MeisaiDataRead resets them and MeisaiDetailFormat
    ''' advances them past every slot it visits.
    ''' </summary>
    Public NissuIdx As Integer                      '配列のカウンタ（2-2)
    Public MeisaiIdx As Integer                     '配列のカウンタ（2-2)
    Public SyukeiIdx As Integer                     '配列のカウンタ（2-2)
    Public SyoguKaizenIdx As Integer                '配列のカウンタ（2-2)
    ''' <summary>
    ''' Rows per page for each 給付費明細表 kind, taken from MeisaiDataRead's arguments.
    ''' </summary>
    Public NissuRowMax As Integer                   '詳細行数（2-2)
    Public MeisaiRowMax As Integer                  '詳細行数（2-2)
    Public SyukeiRowMax As Integer                  '詳細行数（2-2)
    Public SyoguKaizenRowMax As Integer             '詳細行数（2-2)

    ''' <summary>
    ''' Page total computed by the read routines. It starts at 1, so even an input with no detail
    ''' lines yields one page.
    ''' </summary>
    Public PageMax As Integer                       'ページ数
    ''' <summary>
    ''' This module only resets PageNo and reads it. The 請求鑑 header writes its full content when
    ''' PageNo equals 1, and the 請求鑑 detail writes totals when PageNo equals PageMax.
    ''' </summary>
    Public PageNo As Integer                        'ページカウンタ
    ''' <summary>
    ''' Compared with PageMax by MeisaiDetailFormat to decide the totals page. MeisaiDataRead zeroes
    ''' it, and nothing in this module increments it.
    ''' </summary>
    Public DetailNo As Integer                      '処理の進捗状況（何回目のDetail_Formatか）

    '請求鑑用==========================================================================
    Public Sub SeikyuKagamiDataRead(ByVal KaigoMax As Integer, ByVal KunrenMax As Integer, ByVal KogakuMax As Integer, Optional ByVal SyoguMax As Integer = 0, Optional ByVal TiikiSodanMax As Integer = 0)
        ' Reads CSV lines until one has item 0 equal to "3" or item 3 equal to "01", and files
        ' each line by item 7. For group "1" the service code in item 8 picks the array. Lines
        ' whose item 7 is not "1", "2" or "3" are dropped. The Max arguments are rows per page.
        ' The two optional kinds default to 0, which leaves them out of the page test.
        Dim KaigoCnt As Integer '介護用レコードのカウンタ
        Dim KunrenCnt As Integer '訓練用レコードのカウンタ
        Dim KogakuCnt As Integer '高額介護合算用レコードのカウンタ
        Dim SyoguKaizenCnt As Integer '障害者自立支援給付
        Dim TiikiSodanCnt As Integer '地域相談支援給付

        PageMax = 1 : PageNo = 0 : KaigoIdx = 0 : KunrenIdx = 0 : KogakuIdx = 0 : SyoguIdx = 0 : TiikiSodanIdx = 0
        KaigoRowMax = KaigoMax : KunrenRowMax = KunrenMax : KogakuRowMax = KogakuMax
        SyoguRowMax = SyoguMax : TiikiSodanRowMax = TiikiSodanMax : SyoguKenMei = ""

        ' Each array restarts with one empty slot. Because every counter starts at 0, the first
        ' stored line overwrites slot 0, so an array's length equals its count, or 1 when nothing
        ' was stored.
        ReDim KaigoRecord(0) : ReDim KunrenRecord(0) : ReDim KogakuRecord(0)
        ReDim SyoguRecord(0) : ReDim TiikiSodanRecord(0)
        KaigoCnt = 0 : KunrenCnt = 0 : KogakuCnt = 0 : SyoguKaizenCnt = 0 : TiikiSodanCnt = 0
        ' Each pass handles one line. Both Exit Do tests run before any storing, so the stopping
        ' line is never put into an array by this routine.
        Do While CSVReadLine()
            If CSVItem(0) = "3" Then Exit Do
            If CSVItem(3) = "01" Then Exit Do
            If CSVItem(7) = "1" Then
                Select Case CSVItem(8)
                    ' Codes are compared as text. The range "41" To "46" therefore takes any
                    ' string that sorts between those two values, such as "43".
                    Case "33", "34", "41" To "46"
                        '訓練・相談
                        ReDim Preserve KunrenRecord(KunrenCnt) : KunrenRecord(KunrenCnt) = CSVLine
                        KunrenCnt += 1
                    Case "52"
                        '地域相談支援給付費
                        ReDim Preserve TiikiSodanRecord(TiikiSodanCnt) : TiikiSodanRecord(TiikiSodanCnt) = CSVLine
                        TiikiSodanCnt += 1
                    ' Every other group-1 code goes to the care array, including a blank code.
                    Case Else
                        '介護
                        ReDim Preserve KaigoRecord(KaigoCnt) : KaigoRecord(KaigoCnt) = CSVLine
                        KaigoCnt += 1
                End Select
            ElseIf CSVItem(7) = "2" Then
                '高額介護
                If KogakuRowMax > 0 Then
                    ' High-cost lines are kept only when the caller gave that kind rows. With
                    ' KogakuMax 0 they are dropped, so they can never raise PageMax.
                    ReDim Preserve KogakuRecord(KogakuCnt) : KogakuRecord(KogakuCnt) = CSVLine
                    KogakuCnt += 1
                End If
            ElseIf CSVItem(7) = "3" Then
                '障害者自立支援給付
                ReDim Preserve SyoguRecord(SyoguKaizenCnt) : SyoguRecord(SyoguKaizenCnt) = CSVLine
                SyoguKaizenCnt += 1
            End If
            ' PageMax grows by at most one per record read. The check compares each running count
            ' with its row limit times the pages so far. Example: with KaigoRowMax = 10, the 11th
            ' care record gives 11 > 10 * 1, so PageMax becomes 2, and the 21st gives 21 > 10 * 2,
            ' so it becomes 3. A care or training kind whose row limit is 0 adds a page for each
            ' record of that kind that is stored; an optional kind with a limit of 0 adds none.
            If KaigoCnt > KaigoRowMax * PageMax Or KunrenCnt > KunrenRowMax * PageMax _
            Or KogakuCnt > KogakuRowMax * PageMax Or (SyoguRowMax > 0 And SyoguKaizenCnt > SyoguRowMax * PageMax) _
            Or (TiikiSodanRowMax > 0 And TiikiSodanCnt > TiikiSodanRowMax * PageMax) Then
                PageMax += 1
            End If
        Loop
    End Sub

    ''' <summary>
    ''' Fills the 請求鑑 page header. On page 1 it writes the dates, the addressee, office details, the
    ''' contract period and the claimed total. On any other page it only blanks the period and total
    ''' boxes and does not write the other fields. It reads SyoguRecord and KihonRecord, so
    ''' SeikyuKagamiDataRead and the KihonRecord fill must come first.
    ''' </summary>
    Public Sub SeikyuPageHeaderFormat(ByRef rptMe As ActiveReport)
        Dim objCR As ClassComProc, objCP As ClassAReportProc
        Dim YM As String, TXT As TextBox
        Dim KeiyakuYM As String
        Dim JigyoInfo() As String
        Dim JoseiAdd As Boolean

        ' The helper objects are created on each call and released at the end of the call.
        objCR = New ClassComProc : objCP = New ClassAReportProc

        ' KihonRecord(4) later goes through CInt for the date conversion, so it must hold integer
        ' text.
        KeiyakuYM = KihonRecord(4)

        If PageNo = 1 Then
            '請求年月
            YM = objCR.LongDateToString(CInt(SeikyuBi), ClassComProc.DateFormat.WaReki, True, False)
            ' The converted string is cut into two-character pieces at positions 3, 6 and 9. CInt
            ' drops a leading zero and StrConv makes the digits full-width, so a piece "07" prints
            ' as "７".
            TXT = rptMe.Sections("PageHeader").Controls("fldYear1")
            TXT.Text = StrConv(CStr(CInt(Mid(YM, 3, 2))), VbStrConv.Wide)
            TXT = rptMe.Sections("PageHeader").Controls("fldMonth1")
            TXT.Text = StrConv(CStr(CInt(Mid(YM, 6, 2))), VbStrConv.Wide)
            TXT = rptMe.Sections("PageHeader").Controls("fldDay1")
            TXT.Text = StrConv(CStr(CInt(Mid(YM, 9, 2))), VbStrConv.Wide)

            '主朱名
            JoseiAdd = True
            ' JoseiAdd starts True and only SeikyuName changes it. On the disability path it
            ' therefore stays True, and the total below comes from KihonRecord(7).
            TXT = rptMe.Sections("PageHeader").Controls("fldSyucyouMei")
            ' SyoguRecord(0) is an empty slot unless a group-3 line was read, so the disability
            ' addressee is used only when such lines exist.
            If SyoguRecord(0) <> "" Then
                ' SyoguKenMei is module-level and SeikyuKagamiDataRead clears it, so the
                ' database lookup runs only while it is empty. The code returned by the call is
                ' ignored; only the name passed back by reference is used.
                If SyoguKenMei = "" Then SyoguSeikyuKenCD(KihonRecord(6), KihonRecord(4), SyoguKenMei)
                TXT.Text = SyoguKenMei
            Else
                ' SeikyuName returns the municipality name with 長 appended and sets JoseiAdd from
                ' the flag on that municipality's row.
                TXT.Text = SeikyuName(KihonRecord(5), JoseiAdd)
            End If

            '事業所番号ret
            objCP.StringCutSetControl("fldJgyNo_", 10, KihonRecord(6), rptMe.Sections("PageHeader").Controls)

            '事業所情報
            ReDim JigyoInfo(0)
            ' The lines after this call read JigyoInfo elements 0 to 4, so they rely on the call
            ' leaving at least five elements.
            ComReport.JigyoInfoGet(KihonRecord(6), KeiyakuYM, JigyoInfo)
            TXT = rptMe.Sections("PageHeader").Controls("fldJgyPostCD")
            TXT.Text = JigyoInfo(0)
            TXT = rptMe.Sections("PageHeader").Controls("fldJgyAddress")
            TXT.Text = JigyoInfo(1)
            TXT = rptMe.Sections("PageHeader").Controls("fldJgyTelephone")
            TXT.Text = JigyoInfo(2)
            TXT = rptMe.Sections("PageHeader").Controls("fldJgyMei")
            TXT.Text = JigyoInfo(3)
            TXT = rptMe.Sections("PageHeader").Controls("fldJgyKanrisyaMei")
            TXT.Text = JigyoInfo(4)

            '契約年月
            YM = objCR.LongDateToString(CInt(KeiyakuYM), ClassComProc.DateFormat.WaReki, True, False)
            ' The year piece is passed as text and keeps a leading zero. The month piece goes
            ' through CInt first, so it loses its leading zero.
            objCP.StringCutSetControl("fldYear2_", 2, Mid(YM, 3, 2), rptMe.Sections("PageHeader").Controls)
            objCP.StringCutSetControl("fldMonth2_", 2, CInt(Mid(YM, 6, 2)), rptMe.Sections("PageHeader").Controls)

            '請求点数
            Dim SeikyuTen As String
            ' JoseiAdd is False only when SeikyuName found the flag equal to 1. In that case the
            ' total is Val of KihonRecord(21) plus Val of KihonRecord(22), so "1500" and "" give
            ' 1500. Otherwise KihonRecord(7) is printed as it stands.
            If JoseiAdd Then
                SeikyuTen = KihonRecord(7)
            Else
                SeikyuTen = Val(KihonRecord(21)) + Val(KihonRecord(22))
            End If
            ' The total is made full-width before being passed with a width of 9.
            objCP.StringCutSetControl("fldSeikyuSumH1_", 9, StrConv(SeikyuTen, VbStrConv.Wide), rptMe.Sections("PageHeader").Controls)
        Else            'ページ２以降
            ' On later pages the period and total are overwritten with spaces of the same widths,
            ' 2, 2 and 9.
            objCP.StringCutSetControl("fldYear2_", 2, Space(2), rptMe.Sections("PageHeader").Controls)
            objCP.StringCutSetControl("fldMonth2_", 2, Space(2), rptMe.Sections("PageHeader").Controls)
            objCP.StringCutSetControl("fldSeikyuSumH1_", 9, Space(9), rptMe.Sections("PageHeader").Controls)
        End If

        objCP = Nothing : objCR = Nothing
    End Sub
    ''' <summary>
    ''' Fills one 請求鑑 detail page. It prints up to RowMax rows from each of the five kind arrays,
    ''' continuing from the module-level indexes, and prints grand totals from KihonRecord only when
    ''' PageNo equals PageMax. Each call uses up one page of rows, so any call after an array is
    ''' exhausted prints that kind's rows blank.
    ''' </summary>
    Public Sub SeikyuDetailFormat(ByRef rptMe As ActiveReport)
        Dim objCP As ClassAReportProc, objCR As ClassComProc
        Dim KeiyakuYM As String, Col() As String
        Dim KaigoNo As String, Kch As Integer
        Dim KunrenNo As String, Ktr As Integer
        Dim KogakuNo As String, Ksg As Integer
        Dim SyoguKaizenNo As String, Skk As Integer, Sgh As Integer
        Dim TiiCount As String
        Dim TXT As TextBox, obj As Object

        ' Every control whose name starts with "fld" is cleared first, so no row or total from the
        ' previous page carries over.
        For Each obj In rptMe.Sections("Detail").Controls
            If Mid(obj.Name, 1, 3) = "fld" Then obj.Text = ""
        Next obj

        objCR = New ClassComProc : objCP = New ClassAReportProc

        ' CInt then CStr turns the text into a plain integer string. The value is later compared
        ' through CDbl with 201404 to decide whether the その他請求額 boxes are filled.
        KeiyakuYM = CStr(CInt(KihonRecord(4)))

        '介護
        For Kch = 1 To KaigoRowMax
            ' The loop exits when the index reaches the array's length. Reaching the row limit
            ' instead leaves the index for the next page. Example: 23 lines with 10 rows per page
            ' are printed from indexes 0–9, 10–19 and 20–22.
            If KaigoIdx = KaigoRecord.Length Then Exit For
            ' A blank slot still takes a row number and advances the index, which leaves that row
            ' empty.
            If KaigoRecord(KaigoIdx) <> "" Then
                Col = (KaigoRecord(KaigoIdx)).Split(",")
                ' Rows are numbered from 01 within each page, which matches control names such as
                ' fldSvcMeiKg_01.
                KaigoNo = Format(Kch, "00")
                TXT = rptMe.Sections("Detail").Controls("fldSvcMeiKg_" & KaigoNo)  '種類名称
                ' The kind name comes from item 8. Names longer than 10 characters get the 8-point
                ' font; the rest get 10-point.
                TXT.Text = ComReport.ServiceSyuruiMei(Col(8), False)
                If Len(TXT.Text) > 10 Then
                    TXT.Font = FontGothic8
                Else
                    TXT.Font = FontGothic10
                End If

                TXT = rptMe.Sections("Detail").Controls("fldCntKg_" & KaigoNo)  '単位数
                ' Columns 9 to 15 must hold integer text because each goes through CInt. Format
                ' adds digit grouping, so "12345" prints as "12,345".
                TXT.Text = Format(CInt(Col(9)), "#,##0")
                TXT = rptMe.Sections("Detail").Controls("fldTanisuKg_" & KaigoNo)  '回数
                TXT.Text = Format(CInt(Col(10)), "#,##0")
                TXT = rptMe.Sections("Detail").Controls("fldHiyouKg_" & KaigoNo)  '費用額
                TXT.Text = Format(CInt(Col(11)), "#,##0")
                TXT = rptMe.Sections("Detail").Controls("fldKigKyfRec_" & KaigoNo)  '基準該費請求
                TXT.Text = Format(CInt(Col(12)), "#,##0")
                ' Column 13 is printed only when the contract value is below 201404. Otherwise its
                ' box stays blank from the clearing loop.
                If CDbl(KeiyakuYM) < 201404 Then
                    TXT = rptMe.Sections("Detail").Controls("fldKigTbtRec_" & KaigoNo)  'その他請求額
                    TXT.Text = Format(CInt(Col(13)), "#,##0")
                End If
                TXT = rptMe.Sections("Detail").Controls("fldKigRyoFtn_" & KaigoNo)  '利用負担額
                TXT.Text = Format(CInt(Col(14)), "#,##0")
                TXT = rptMe.Sections("Detail").Controls("fldKigJctJse_" & KaigoNo)  '実請求額
                TXT.Text = Format(CInt(Col(15)), "#,##0")
            End If
            KaigoIdx += 1
        Next Kch

        '訓練 
        For Ktr = 1 To KunrenRowMax
            ' Training and consultation rows follow the same paging and formatting as the care
            ' rows, using the Kn control names.
            If KunrenIdx = KunrenRecord.Length Then Exit For
            If KunrenRecord(KunrenIdx) <> "" Then
                Col = (KunrenRecord(KunrenIdx)).Split(",")
                KunrenNo = Format(Ktr, "00")
                TXT = rptMe.Sections("Detail").Controls("fldSvcMeiKn_" & KunrenNo)  '種類名称
                TXT.Text = ComReport.ServiceSyuruiMei(Col(8), False)
                If Len(TXT.Text) > 10 Then
                    TXT.Font = FontGothic8
                Else
                    TXT.Font = FontGothic10
                End If

                TXT = rptMe.Sections("Detail").Controls("fldCntKn_" & KunrenNo)  '単位数
                TXT.Text = Format(CInt(Col(9)), "#,##0")
                TXT = rptMe.Sections("Detail").Controls("fldTanisuKn_" & KunrenNo)  '回数
                TXT.Text = Format(CInt(Col(10)), "#,##0")
                TXT = rptMe.Sections("Detail").Controls("fldHiyouKn_" & KunrenNo)  '費用額
                TXT.Text = Format(CInt(Col(11)), "#,##0")
                TXT = rptMe.Sections("Detail").Controls("fldKrnKyfRec_" & KunrenNo)  '基準該費請求
                TXT.Text = Format(CInt(Col(12)), "#,##0")
                If CDbl(KeiyakuYM) < 201404 Then
                    TXT = rptMe.Sections("Detail").Controls("fldKrnTbtRec_" & KunrenNo)  'その他請求額
                    TXT.Text = Format(CInt(Col(13)), "#,##0")
                End If
                TXT = rptMe.Sections("Detail").Controls("fldKrnRyoFtn_" & KunrenNo)  '利用負担額
                TXT.Text = Format(CInt(Col(14)), "#,##0")
                TXT = rptMe.Sections("Detail").Controls("fldKrnJctJse_" & KunrenNo)  '実請求額
                TXT.Text = Format(CInt(Col(15)), "#,##0")
            End If
            KunrenIdx += 1
        Next Ktr

        '高額
        For Ksg = 1 To KogakuRowMax
            ' High-cost rows print only the kind name, column 9 and column 12.
            If KogakuIdx = KogakuRecord.Length Then Exit For
            If KogakuRecord(KogakuIdx) <> "" Then
                Col = (KogakuRecord(KogakuIdx)).Split(",")
                KogakuNo = Format(Ksg, "00")
                TXT = rptMe.Sections("Detail").Controls("fldSvcMeiSf_" & KogakuNo)  '種類名称
                TXT.Text = ComReport.ServiceSyuruiMei(Col(8), False)
                If Len(TXT.Text) > 10 Then
                    TXT.Font = FontGothic8
                Else
                    TXT.Font = FontGothic10
                End If

                TXT = rptMe.Sections("Detail").Controls("fldCntSf_" & KogakuNo)  '回数
                TXT.Text = Format(CInt(Col(9)), "#,##0")
                TXT = rptMe.Sections("Detail").Controls("fldSgfKyfRec_" & KogakuNo)  '基準該費請求
                TXT.Text = Format(CInt(Col(12)), "#,##0")
            End If
            KogakuIdx += 1
        Next Ksg

        '障害者自立支援
        For Skk = 1 To SyoguRowMax
            ' Disability rows print the kind name and columns 9, 11 and 12. The loop runs only
            ' when SyoguRowMax is above 0.
            If SyoguIdx = SyoguRecord.Length Then Exit For
            If SyoguRecord(SyoguIdx) <> "" Then
                Col = (SyoguRecord(SyoguIdx)).Split(",")
                SyoguKaizenNo = Format(Skk, "00")
                TXT = rptMe.Sections("Detail").Controls("fldSvcMeiSk_" & SyoguKaizenNo)  '種類名称
                TXT.Text = ComReport.ServiceSyuruiMei(Col(8), False)
                If Len(TXT.Text) > 10 Then
                    TXT.Font = FontGothic8
                Else
                    TXT.Font = FontGothic10
                End If

                TXT = rptMe.Sections("Detail").Controls("fldCntSk_" & SyoguKaizenNo)  '回数
                TXT.Text = Format(CInt(Col(9)), "#,##0")
                TXT = rptMe.Sections("Detail").Controls("fldHiyouSk_" & SyoguKaizenNo)  '費用額
                TXT.Text = Format(CInt(Col(11)), "#,##0")
                TXT = rptMe.Sections("Detail").Controls("fldSkKyfRec_" & SyoguKaizenNo)  '基準該費請求
                TXT.Text = Format(CInt(Col(12)), "#,##0")
            End If
            SyoguIdx += 1
        Next Skk

        '地域相談支援給付
        For Sgh = 1 To TiikiSodanRowMax
            ' Regional consultation rows print columns 9 to 12 and column 15, with no 201404
            ' check.
            If TiikiSodanIdx = TiikiSodanRecord.Length Then Exit For
            If TiikiSodanRecord(TiikiSodanIdx) <> "" Then
                Col = (TiikiSodanRecord(TiikiSodanIdx)).Split(",")
                TiiCount = Format(Sgh, "00")
                TXT = rptMe.Sections("Detail").Controls("fldSvcMeiTs_" & TiiCount)  'サービス名称
                TXT.Text = ComReport.ServiceSyuruiMei(Col(8), False)
                If Len(TXT.Text) > 10 Then
                    TXT.Font = FontGothic8
                Else
                    TXT.Font = FontGothic10
                End If

                TXT = rptMe.Sections("Detail").Controls("fldCntTs_" & TiiCount)  '単位数
                TXT.Text = Format(CInt(Col(9)), "#,##0")
                TXT = rptMe.Sections("Detail").Controls("fldTanisuTs_" & TiiCount)  '回数
                TXT.Text = Format(CInt(Col(10)), "#,##0")
                TXT = rptMe.Sections("Detail").Controls("fldHiyouTs_" & TiiCount)  '費用額
                TXT.Text = Format(CInt(Col(11)), "#,##0")
                TXT = rptMe.Sections("Detail").Controls("fldTskKyfRec_" & TiiCount)  '基準該費請求
                TXT.Text = Format(CInt(Col(12)), "#,##0")
                TXT = rptMe.Sections("Detail").Controls("fldTskJctJse_" & TiiCount)  '実請求額
                TXT.Text = Format(CInt(Col(15)), "#,##0")
            End If
            TiikiSodanIdx += 1
        Next Sgh

        ' Totals appear only on the last page. Each optional total is written only when its
        ' KihonRecord entry is non-blank, because CInt cannot convert empty text.
        If PageNo = PageMax Then
            '総括情報
            If KihonRecord(8) <> "" Then
                ' When KihonRecord(8) is blank, the whole 総括 block is skipped, including entries 9
                ' to 14.
                TXT = rptMe.Sections("Detail").Controls("fldCntSumS")  '単位数（総括情報）
                TXT.Text = Format(CInt(KihonRecord(8)), "#,##0")
                TXT = rptMe.Sections("Detail").Controls("fldTanisuSumS")  '回数（総括情報）
                TXT.Text = Format(CInt(KihonRecord(9)), "#,##0")
                TXT = rptMe.Sections("Detail").Controls("fldHiyouSumS")  '費用額（総括情報）
                TXT.Text = Format(CInt(KihonRecord(10)), "#,##0")
                TXT = rptMe.Sections("Detail").Controls("fldKyfRecSumS")  '基該請求額（総括情報）
                TXT.Text = Format(CInt(KihonRecord(11)), "#,##0")
                If KihonRecord(12) <> "" AndAlso CDbl(KeiyakuYM) < 201404 Then
                    TXT = rptMe.Sections("Detail").Controls("fldTbtRecSumS")  'その他請求額（総括情報）
                    TXT.Text = Format(CInt(KihonRecord(12)), "#,##0")
                End If
                TXT = rptMe.Sections("Detail").Controls("fldRyoFtnSumS")  '利用負担額
                TXT.Text = Format(CInt(KihonRecord(13)), "#,##0")
                If KihonRecord(14) <> "" Then
                    TXT = rptMe.Sections("Detail").Controls("fldJctJseSumS")  '実請求額
                    TXT.Text = Format(CInt(KihonRecord(14)), "#,##0")
                End If
            End If

            If KihonRecord(15) <> "" Then
                TXT = rptMe.Sections("Detail").Controls("fldCntTkf")  '特定入所者サービス計（回数）
                TXT.Text = Format(CInt(KihonRecord(15)), "#,##0")
                ' The cost box is filled only when the layout contains fldHiyouTkf. The other two
                ' boxes in this block are written without such a check.
                If KihonRecord(16) <> "" AndAlso rptMe.Sections("Detail").Controls("fldHiyouTkf") IsNot Nothing Then
                    TXT = rptMe.Sections("Detail").Controls("fldHiyouTkf")  '特定入所者サービス計（費用額）
                    TXT.Text = Format(CInt(KihonRecord(16)), "#,##0")
                End If
                TXT = rptMe.Sections("Detail").Controls("fldKyfRecTkf")  '特定入所者サービス計（基準該費請求額）
                TXT.Text = Format(CInt(KihonRecord(17)), "#,##0")
            End If

            ' KihonRecord(18), (20) and (21) go through CInt with no blank check, so they must
            ' hold integer text whenever the last page is printed.
            TXT = rptMe.Sections("Detail").Controls("fldCntSumG")  '回数合計
            TXT.Text = Format(CInt(KihonRecord(18)), "#,##0")
            If KihonRecord(19) <> "" Then
                TXT = rptMe.Sections("Detail").Controls("fldTanisuSumG")  '単位数合計
                TXT.Text = Format(CInt(KihonRecord(19)), "#,##0")
            End If
            TXT = rptMe.Sections("Detail").Controls("fldHiyouSumG")  '費用額合計
            TXT.Text = Format(CInt(KihonRecord(20)), "#,##0")
            TXT = rptMe.Sections("Detail").Controls("fldKyfRecSumG")  '基準該費請求額
            TXT.Text = Format(CInt(KihonRecord(21)), "#,##0")
            If KihonRecord(22) <> "" AndAlso CDbl(KeiyakuYM) < 201404 Then
                TXT = rptMe.Sections("Detail").Controls("fldTkbTshSumG")  'その他請求額
                TXT.Text = Format(CInt(KihonRecord(22)), "#,##0")
            End If
            If KihonRecord(23) <> "" Then
                TXT = rptMe.Sections("Detail").Controls("fldRyoFtnSumG")  '利用負担額
                TXT.Text = Format(CInt(KihonRecord(23)), "#,##0")
            End If
            If KihonRecord(24) <> "" Then
                TXT = rptMe.Sections("Detail").Controls("fldJctJseSumG")  '実請求額
                TXT.Text = Format(CInt(KihonRecord(24)), "#,##0")
            End If
        End If

        objCP = Nothing : objCR = Nothing
    End Sub

    '給付費明細表用==========================================================================
    Public Sub MeisaiDataRead(ByVal NissuMax As Integer, ByVal MeisaiMax As Integer, ByVal SyukeiMax As Integer, Optional ByVal SyoguMax As Integer = 0)
        ' Reads CSV lines for the 給付費明細表 until one has item 0 equal to "3" or item 3 equal to
        ' "01", and files each line by item 3. Codes "02", "03", "04" and "06" go to their arrays;
        ' any other code is dropped. PageMax grows as in SeikyuKagamiDataRead, by at most one per
        ' line. The optional disability limit defaults to 0, which leaves that kind out of the
        ' page test.
        Dim NissuCnt As Integer         '日数情報レコードのカウンタ
        Dim MeisaiCnt As Integer        '明細情報レコードのカウンタ
        Dim SyukeiCnt As Integer        '集計情報レコードのカウンタ
        Dim SyoguKaizenCnt As Integer   '障害者自立支援給付

        ' DetailNo is zeroed here as well. On this form DetailNo, not PageNo, decides the totals
        ' page in MeisaiDetailFormat.
        PageMax = 1 : PageNo = 0 : DetailNo = 0
        NissuIdx = 0 : MeisaiIdx = 0 : SyukeiIdx = 0 : SyoguKaizenIdx = 0
        NissuRowMax = NissuMax : MeisaiRowMax = MeisaiMax : SyukeiRowMax = SyukeiMax
        SyoguKaizenRowMax = SyoguMax
        NissuCnt = 0 : MeisaiCnt = 0 : SyukeiCnt = 0 : SyoguKaizenCnt = 0

        ReDim NissuRecord(0) : ReDim MeisaiRecord(0) : ReDim SyukeiRecord(0) : ReDim SyoguKaizenRecord(0)
        Do While CSVReadLine()
            If CSVItem(0) = "3" Then Exit Do
            If CSVItem(3) = "01" Then Exit Do
            Select Case CSVItem(3)
                Case "02"
                    '日数情報
                    ReDim Preserve NissuRecord(NissuCnt) : NissuRecord(NissuCnt) = CSVLine
                    NissuCnt += 1
                Case "03"
                    '明細情報
                    ReDim Preserve MeisaiRecord(MeisaiCnt) : MeisaiRecord(MeisaiCnt) = CSVLine
                    MeisaiCnt += 1
                Case "04"
                    '集計情報
                    ReDim Preserve SyukeiRecord(SyukeiCnt) : SyukeiRecord(SyukeiCnt) = CSVLine
                    SyukeiCnt += 1
                ' While TeikyoPrint is set, "06" lines are not stored, so they neither print nor
                ' add pages.
                Case "06"
                    '障害者自立支援給付
                    If Not TeikyoPrint Then
                        ReDim Preserve SyoguKaizenRecord(SyoguKaizenCnt) : SyoguKaizenRecord(SyoguKaizenCnt) = CSVLine
                        SyoguKaizenCnt += 1
                    End If
            End Select
            ' Example: with NissuRowMax 1 and two "02" lines, the second line gives 2 > 1 * 1, so
            ' PageMax becomes 2.
            If NissuCnt > NissuRowMax * PageMax Or MeisaiCnt > MeisaiRowMax * PageMax _
            Or SyukeiCnt > SyukeiRowMax * PageMax Or (SyoguKaizenRowMax > 0 And SyoguKaizenCnt > SyoguKaizenRowMax * PageMax) Then
                PageMax += 1
            End If
        Loop
    End Sub

    ''' <summary>
    ''' Writes the 給付費明細表 page header. Every call clears all fld controls and rewrites them, so
    ''' unlike the 請求鑑 header every page gets the full header. With TeikyoPrint set, the
    ''' municipality, insurer and upper-limit fields become gray blank boxes instead of values.
    ''' </summary>
    Public Sub MeisaiPageHeaderFormat(ByRef rptMe As ActiveReport)
        Dim objCP As ClassAReportProc, TiikiKubun As String, objCR As ClassComProc
        Dim KeiyakuYM As String, YM As String
        Dim TXT As TextBox, obj As Object, Jno As String
        For Each obj In rptMe.Sections("PageHeader").Controls
            If Mid(obj.Name, 1, 3) = "fld" Then obj.Text = ""
        Next obj

        objCR = New ClassComProc : objCP = New ClassAReportProc
        ' KihonRecord(4) feeds the date conversion and every name lookup below, so it must be
        ' integer text.
        KeiyakuYM = KihonRecord(4)

        'ScyoKohi,JyukyusyaNo,JigyoNo,JgpCountNo
        If TeikyoPrint Then
            ' Each number field is six controls, and TextBackColorGraySet grays and clears them
            ' all.
            TextBackColorGraySet("fldScyCD_", 6, rptMe.Sections("PageHeader").Controls)
            TextBackColorGraySet("fldJctNo_", 6, rptMe.Sections("PageHeader").Controls)
        Else
            '左
            objCP.StringCutSetControl("fldScyCD_", 6, KihonRecord(5), rptMe.Sections("PageHeader").Controls)         '市町村番号
            objCP.StringCutSetControl("fldJctNo_", 6, KihonRecord(8), rptMe.Sections("PageHeader").Controls)         '保険者番号
        End If
        '中央
        YM = objCR.LongDateToString(CInt(KeiyakuYM), ClassComProc.DateFormat.WaReki, True, False)  '請求年月
        ' The year and month pieces are cut at positions 3 and 6 of the converted date and go
        ' through CInt, so "05" is passed as 5.
        objCP.StringCutSetControl("fldYear_", 2, CInt(Mid(YM, 3, 2)), rptMe.Sections("PageHeader").Controls)      '請求年月
        objCP.StringCutSetControl("fldMonth_", 2, CInt(Mid(YM, 6, 2)), rptMe.Sections("PageHeader").Controls)       '請求年月
        objCP.StringCutSetControl("fldJkyNo_", 10, KihonRecord(7), rptMe.Sections("PageHeader").Controls)        '受給者番号
        ' Jno is passed by reference to JyukyusyaMei and printed afterwards. It stays empty when
        ' the call does not change it.
        Jno = "" '自動振替者番号
        TXT = rptMe.Sections("PageHeader").Controls("fldJkyMei")
        TXT.Text = ComReport.JyukyusyaMei(KihonRecord(5), KihonRecord(7), KeiyakuYM, Jno)                       '受給者名
        TXT = rptMe.Sections("PageHeader").Controls("fldJidouMei")
        TXT.Text = Jno
        'ZenGyoNo,ZenRen,JyoNen,JyoTsk
        objCP.StringCutSetControl("fldJgyNoS_", 10, KihonRecord(6), rptMe.Sections("PageHeader").Controls)
        TXT = rptMe.Sections("PageHeader").Controls("fldJgyMeiS")
        TXT.Text = ComReport.JigyoMei(KihonRecord(6), KeiyakuYM)
        '右
        'ChiikiKubun
        TiikiKubun = ""
        ' The label depends on both the month value and the code; ChiikiKubunMei chooses between
        ' two label schemes.
        TiikiKubun = ChiikiKubunMei(KeiyakuYM, KihonRecord(11))
        TXT = rptMe.Sections("PageHeader").Controls("fldChiikiKbn")
        TXT.Text = TiikiKubun
        'RyoFtnJgn
        objCP.StringCutSetControl("fldRyoFtnJgn_", 5, KihonRecord(13), rptMe.Sections("PageHeader").Controls)      '利用負担上限額
        If TeikyoPrint Then
            TextBackColorGraySet("fldJgyNoK_", 10, rptMe.Sections("PageHeader").Controls)
            ' A count of 0 grays a single control whose name is exactly fldKekka, rather than a
            ' numbered series.
            TextBackColorGraySet("fldKekka", 0, rptMe.Sections("PageHeader").Controls)
            TextBackColorGraySet("fldKekkaGaku_", 5, rptMe.Sections("PageHeader").Controls)
            TextBackColorGraySet("fldJgyMeiK", 0, rptMe.Sections("PageHeader").Controls)
        Else
            'Gen,Atp
            objCP.StringCutSetControl("fldJgyNoK_", 10, KihonRecord(16), rptMe.Sections("PageHeader").Controls)     '上限管理対象事業所事業所番号
            TXT = rptMe.Sections("PageHeader").Controls("fldKekka")
            ' The result code is printed as full-width characters.
            TXT.Text = StrConv(KihonRecord(17), VbStrConv.Wide)                                                     '結果
            objCP.StringCutSetControl("fldKekkaGaku_", 5, KihonRecord(18), rptMe.Sections("PageHeader").Controls)    '結果額
            ' The office-name lookup runs only when an upper-limit office number is present in
            ' KihonRecord(16).
            If KihonRecord(16) <> "" Then
                TXT = rptMe.Sections("PageHeader").Controls("fldJgyMeiK")
                TXT.Text = JogenJigyoMei(KihonRecord(16), KihonRecord(5), KihonRecord(7), KeiyakuYM)
            End If
        End If
        objCP = Nothing : objCR = Nothing
    End Sub
    ''' <summary>
    ''' Fills one 給付費明細表 detail page from the four arrays, continuing from the module indexes as the
    ''' 請求鑑 detail does. It writes totals when DetailNo equals PageMax. Most values go through
    ''' StringCutSetControl with a control-name prefix and a width. Several calls are skipped when
    ''' the layout has no control with that prefix ending in _01.
    ''' </summary>
    Public Sub MeisaiDetailFormat(ByRef rptMe As ActiveReport)
        Dim objCP As ClassAReportProc, objCR As ClassComProc
        Dim Col() As String, KeiyakuYM As String, YM As String
        Dim Nii As Integer, Mei As Integer, Sky As Integer, Tiikisodan As Integer
        Dim Month As String, TXT As TextBox, obj As Object, Tekiyou As String
        ' Clearing every fld control first stops a short last page from showing rows left over
        ' from the page before.
        For Each obj In rptMe.Sections("Detail").Controls
            If Mid(obj.Name, 1, 3) = "fld" Then obj.Text = ""
        Next obj

        objCR = New ClassComProc : objCP = New ClassAReportProc
        KeiyakuYM = KihonRecord(4)

        '日数情報
        For Nii = 1 To NissuRowMax
            ' The same exit rule as the 請求鑑 loops applies: the loop stops at the array's end or
            ' after NissuRowMax rows.
            If NissuIdx = NissuRecord.Length Then Exit For
            If NissuRecord(NissuIdx) <> "" Then
                Col = (NissuRecord(NissuIdx)).Split(",")
                ' Day rows use the row number without padding, so control names look like
                ' fldSvcSybCD1_, not the zero-padded form used by the other sections.
                Month = CStr(Nii)
                objCP.StringCutSetControl("fldSvcSybCD" & Month & "_", 2, Col(8), rptMe.Sections("Detail").Controls)   'サービス種類
                ' The start and end dates in columns 9 and 10 are optional; a blank one leaves its
                ' boxes empty.
                If Col(9) <> "" Then
                    YM = objCR.LongDateToString(CInt(Col(9)), ClassComProc.DateFormat.WaReki, True, False)
                    objCP.StringCutSetControl("fldYearS" & Month & "_", 2, CInt(Mid(YM, 3, 2)), rptMe.Sections("Detail").Controls)
                    objCP.StringCutSetControl("fldMonthS" & Month & "_", 2, CInt(Mid(YM, 6, 2)), rptMe.Sections("Detail").Controls)
                    objCP.StringCutSetControl("fldDayS" & Month & "_", 2, CInt(Mid(YM, 9, 2)), rptMe.Sections("Detail").Controls)
                End If
                If Col(10) <> "" Then
                    YM = objCR.LongDateToString(CInt(Col(10)), ClassComProc.DateFormat.WaReki, True, False)
                    objCP.StringCutSetControl("fldYearE" & Month & "_", 2, CInt(Mid(YM, 3, 2)), rptMe.Sections("Detail").Controls)
                    objCP.StringCutSetControl("fldMonthE" & Month & "_", 2, CInt(Mid(YM, 6, 2)), rptMe.Sections("Detail").Controls)
                    objCP.StringCutSetControl("fldDayE" & Month & "_", 2, CInt(Mid(YM, 9, 2)), rptMe.Sections("Detail").Controls)
                End If
                ' For codes J121 and J221, column 11 is printed as a count unless it is exactly
                ' "0".
                If Col(2) = "J121" Or Col(2) = "J221" Then   'リハビリのとき
                    If Col(11) <> "0" Then
                        objCP.StringCutSetControl("fldRyoCnt" & Month & "_", 2, Col(11), rptMe.Sections("Detail").Controls) '提供回数
                    End If
                End If
                Tekiyou = ""
                ' For J121 the note value is Val of column 12 plus Val of column 13, so "3" and
                ' "2" give "5". Other codes use column 12 alone. The result is compared as a
                ' string, and "0", which Val also gives for blank text, is not printed.
                If Col(2) = "J121" Then    '短期入所療養介護のとき
                    Tekiyou = Val(Col(12)) + Val(Col(13))
                Else
                    Tekiyou = Val(Col(12))
                End If
                ' This step is skipped when the layout has no control named fldNyuin plus the row
                ' number plus _01.
                If Tekiyou <> "0" AndAlso rptMe.Sections("Detail").Controls("fldNyuin" & Month & "_01") IsNot Nothing Then
                    objCP.StringCutSetControl("fldNyuin" & Month & "_", 2, Tekiyou, rptMe.Sections("Detail").Controls)          '入院・特記など
                End If
                ' For J131, column 13 goes to the fldGaihaku boxes unless it is "0". For J121 the
                ' same column was already added into the note value.
                If Col(2) = "J131" Then    '訪問入浴のとき
                    If Col(13) <> "0" Then
                        objCP.StringCutSetControl("fldGaihaku" & Month & "_", 2, Col(13), rptMe.Sections("Detail").Controls)
                    End If
                End If
            End If
            ' The index advances for blank slots too, so a blank slot still uses up one row on the
            ' page.
            NissuIdx += 1
        Next Nii

        '明細情報
        For Mei = 1 To MeisaiRowMax
            If MeisaiIdx = MeisaiRecord.Length Then Exit For
            If MeisaiRecord(MeisaiIdx) <> "" Then
                Col = (MeisaiRecord(MeisaiIdx)).Split(",")
                Month = Format(Mei, "00")
                TXT = rptMe.Sections("Detail").Controls("fldSvcNxMei" & Month)      'サービス名称
                ' The service name is looked up by the code in column 8 for the contract month. An
                ' empty string comes back when no name is found.
                TXT.Text = ServiceName(Col(8), KeiyakuYM)
                ' Names longer than 14 characters use the 6-point font, and names longer than 16
                ' are also top-aligned. So names of 15 or 16 characters are small but stay
                ' centered.
                If Len(TXT.Text) > 14 Then
                    TXT.Font = FontGothic6
                Else
                    TXT.Font = FontGothic7
                End If
                If Len(TXT.Text) > 16 Then
                    TXT.VerticalAlignment = VerticalTextAlignment.Top
                Else
                    TXT.VerticalAlignment = VerticalTextAlignment.Middle
                End If
                objCP.StringCutSetControl("fldSvcCD" & Month & "_", 6, Col(8), rptMe.Sections("Detail").Controls)    'サービスコード
                objCP.StringCutSetControl("fldTns" & Month & "_", 4, Col(9), rptMe.Sections("Detail").Controls)     '単位数
                objCP.StringCutSetControl("fldCnt" & Month & "_", 2, Col(10), rptMe.Sections("Detail").Controls)    '回数
                objCP.StringCutSetControl("fldSvcTns" & Month & "_", 5, Col(11), rptMe.Sections("Detail").Controls)  'サービス単位数
                ' The 摘要 text in column 12 is printed unchanged, with no formatting.
                TXT = rptMe.Sections("Detail").Controls("fldTekiyou" & Month)   '摘要
                TXT.Text = Col(12)
            End If
            MeisaiIdx += 1
        Next Mei

        '集計情報
        For Sky = 1 To SyukeiRowMax
            If SyukeiIdx = SyukeiRecord.Length Then Exit For
            If SyukeiRecord(SyukeiIdx) <> "" Then
                Col = (SyukeiRecord(SyukeiIdx)).Split(",")
                Month = Format(Sky, "00")
                objCP.StringCutSetControl("fldSvcSyrCD" & Month & "_", 2, Col(8), rptMe.Sections("Detail").Controls)    'サービス種類コード
                TXT = rptMe.Sections("Detail").Controls("fldSvcSyrMei" & Month)         'サービス種類名称
                ' Kind names here use the lookup with True and lower thresholds: more than 6
                ' characters get 6-point, and more than 8 are top-aligned.
                TXT.Text = ComReport.ServiceSyuruiMei(Col(8), True)
                If Len(TXT.Text) > 6 Then
                    TXT.Font = FontGothic6
                Else
                    TXT.Font = FontGothic7
                End If
                If Len(TXT.Text) > 8 Then
                    TXT.VerticalAlignment = VerticalTextAlignment.Top
                Else
                    TXT.VerticalAlignment = VerticalTextAlignment.Middle
                End If
                objCP.StringCutSetControl("fldSvcNis" & Month & "_", 2, Col(10), rptMe.Sections("Detail").Controls)   'サービス日数
                objCP.StringCutSetControl("fldKyfTns" & Month & "_", 6, Col(11), rptMe.Sections("Detail").Controls)   '基準該費単位数
                ' The unit price is rebuilt from the first four characters of column 12. The first
                ' two go through CInt and the next two are appended as text, so "0950" becomes
                ' "950" and "1120" stays "1120".
                Tekiyou = CInt(Mid(Col(12), 1, 2)) & Mid(Col(12), 3, 2)
                objCP.StringCutSetControl("fldTanTnk" & Month & "_", 4, Tekiyou, rptMe.Sections("Detail").Controls)   '単位数単価
                ' Column 13 is printed only when the contract value is below 201204. This cut
                ' differs from the 201404 cut used for column 25.
                If Val(KeiyakuYM) < 201204 Then
                    objCP.StringCutSetControl("fldKyfRtu" & Month & "_", 3, Col(13), rptMe.Sections("Detail").Controls)   '基準該費率
                End If
                objCP.StringCutSetControl("fldHyoTtl" & Month & "_", 6, Col(14), rptMe.Sections("Detail").Controls)   '費用合計額
                objCP.StringCutSetControl("fldKyfSky" & Month & "_", 6, Col(15), rptMe.Sections("Detail").Controls)   '基準該費請求額
                objCP.StringCutSetControl("fldKyfRyoFtn" & Month & "_", 6, Col(16), rptMe.Sections("Detail").Controls)   '基準該費利用者負担額
                objCP.StringCutSetControl("fldJgnCyo" & Month & "_", 6, Col(17), rptMe.Sections("Detail").Controls)   '上限額調整
                ' Columns 18 and 19 are printed only when they are non-blank and the layout has
                ' the matching _01 control.
                If Col(18) <> "" AndAlso rptMe.Sections("Detail").Controls("fldAtpJgyGen" & Month & "_01") IsNot Nothing Then
                    objCP.StringCutSetControl("fldAtpJgyGen" & Month & "_", 6, Col(18), rptMe.Sections("Detail").Controls)    '上限管理結果額（事業所負担）
                End If
                If Col(19) <> "" AndAlso rptMe.Sections("Detail").Controls("fldAtpRyoFtn" & Month & "_01") IsNot Nothing Then
                    objCP.StringCutSetControl("fldAtpRyoFtn" & Month & "_", 6, Col(19), rptMe.Sections("Detail").Controls)   'アセスメント利用者負額
                End If
                objCP.StringCutSetControl("fldCyoRyoFtn" & Month & "_", 6, Col(20), rptMe.Sections("Detail").Controls)   '調整後の利用者負担額
                objCP.StringCutSetControl("fldJgkRyoFtn" & Month & "_", 6, Col(21), rptMe.Sections("Detail").Controls)   '償還額の利用者負担額
                ' While TeikyoPrint is set, columns 22 to 26 are not written, so those boxes stay
                ' blank.
                If Not TeikyoPrint Then
                    objCP.StringCutSetControl("fldDecRyoFtn" & Month & "_", 6, Col(22), rptMe.Sections("Detail").Controls)   '実際の利用者負担額
                    objCP.StringCutSetControl("fldRcpKigKyf" & Month & "_", 6, Col(23), rptMe.Sections("Detail").Controls)   '請求額集計欄－該費基準額請求
                    If Col(24) <> "" AndAlso rptMe.Sections("Detail").Controls("fldRcpKsfSvc" & Month & "_01") IsNot Nothing Then
                        objCP.StringCutSetControl("fldRcpKsfSvc" & Month & "_", 6, Col(24), rptMe.Sections("Detail").Controls)  '請求額集計欄－訓練給付・相談支援給付
                    End If
                    If CInt(KeiyakuYM) < 201404 Then
                        objCP.StringCutSetControl("fldRcpTkbTsh" & Month & "_", 6, Col(25), rptMe.Sections("Detail").Controls)  '請求額集計欄－その他請求額
                    End If
                    objCP.StringCutSetControl("fldJctJosRcp" & Month & "_", 6, Col(26), rptMe.Sections("Detail").Controls)   '請求額集計欄－合計金額
                End If
            End If
            SyukeiIdx += 1
        Next Sky

        '障害者自立支援給付
        For Tiikisodan = 1 To SyoguKaizenRowMax
            ' This loop fills up to SyoguKaizenRowMax rows. Under TeikyoPrint the array holds only
            ' an empty slot, so nothing prints.
            If SyoguKaizenIdx = SyoguKaizenRecord.Length Then Exit For
            If SyoguKaizenRecord(SyoguKaizenIdx) <> "" Then
                Col = (SyoguKaizenRecord(SyoguKaizenIdx)).Split(",")
                Month = Format(Tiikisodan, "00")
                ' fldSKKenCD_ has no row number, so each non-blank row overwrites it and the last
                ' such row on the page is what remains.
                objCP.StringCutSetControl("fldSKKenCD_", 6, Col(9), rptMe.Sections("Detail").Controls)  '県番号
                objCP.StringCutSetControl("fldSKSvc" & Month & "_", 2, Col(8), rptMe.Sections("Detail").Controls)    'サービス項目コード
                objCP.StringCutSetControl("fldSKGaku" & Month & "_", 6, Col(10), rptMe.Sections("Detail").Controls)   '総額
            End If
            SyoguKaizenIdx += 1
        Next Tiikisodan

        ' Totals come from KihonRecord(21) to (32). They use the same layout checks and
        ' TeikyoPrint guard as the rows, including the 201404 cut for the その他請求額 total.
        If DetailNo = PageMax Then
            '総括情報
            objCP.StringCutSetControl("fldKyfTnsSum_", 6, KihonRecord(21), rptMe.Sections("Detail").Controls)    '単位数計
            objCP.StringCutSetControl("fldHyoTtlSum_", 6, KihonRecord(22), rptMe.Sections("Detail").Controls)    '費用額計
            objCP.StringCutSetControl("fldJgnCyoSum_", 6, KihonRecord(23), rptMe.Sections("Detail").Controls)    '上限額調整計
            If KihonRecord(24) <> "" AndAlso rptMe.Sections("Detail").Controls("fldAtpJgyGenSum_01") IsNot Nothing Then
                objCP.StringCutSetControl("fldAtpJgyGenSum_", 6, KihonRecord(24), rptMe.Sections("Detail").Controls)  'アセスメント事業所負担上限額
            End If
            If KihonRecord(25) <> "" AndAlso rptMe.Sections("Detail").Controls("fldAtpRyoFtnSum_01") IsNot Nothing Then
                objCP.StringCutSetControl("fldAtpRyoFtnSum_", 6, KihonRecord(25), rptMe.Sections("Detail").Controls)    'アセスメント利用者負担額
            End If
            objCP.StringCutSetControl("fldCyoRyoFtnSum_", 6, KihonRecord(26), rptMe.Sections("Detail").Controls)    '調整後の利用者負担額
            objCP.StringCutSetControl("fldJgkRyoFtnSum_", 6, KihonRecord(27), rptMe.Sections("Detail").Controls)    '償還額の利用者負担額
            If Not TeikyoPrint Then
                objCP.StringCutSetControl("fldDecRyoFtnSum_", 6, KihonRecord(28), rptMe.Sections("Detail").Controls)  '実際の利用者負担額計
                objCP.StringCutSetControl("fldRcpKigKyfSum_", 6, KihonRecord(29), rptMe.Sections("Detail").Controls)  '請求額集計欄－該費基準額請求計
                If KihonRecord(30) <> "" AndAlso rptMe.Sections("Detail").Controls("fldRcpKsfSvcSum_01") IsNot Nothing Then
                    objCP.StringCutSetControl("fldRcpKsfSvcSum_", 6, KihonRecord(30), rptMe.Sections("Detail").Controls)    '請求額集計欄－訓練給付・相談支援給付
                End If
                If CInt(KeiyakuYM) < 201404 Then
                    objCP.StringCutSetControl("fldRcpTkbTshSum_", 6, KihonRecord(31), rptMe.Sections("Detail").Controls)    '請求額集計欄－その他請求額
                End If
                objCP.StringCutSetControl("fldJctJosRcpSum_", 6, KihonRecord(32), rptMe.Sections("Detail").Controls)    '請求額集計欄－総括・合計金額
            End If
        End If
        objCP = Nothing : objCR = Nothing
    End Sub

    ''' <summary>
    ''' Returns the municipality name from T011_Shicyouson for CityCD with 長 appended. It returns an
    ''' empty string when the reader cannot be opened or no row matches. JoseiAdd comes back False
    ''' only when the matched row's JosAddRcpFlg is 1; in every other case, including no row, it is
    ''' True.
    ''' </summary>
    Public Function SeikyuName(ByVal CityCD As String, ByRef JoseiAdd As Boolean) As String
        Dim strSQL As String, objRs As OleDbDataReader
        SeikyuName = ""
        JoseiAdd = True
        strSQL = "SELECT SMeiKanji, JosAddRcpFlg"
        strSQL = strSQL & " FROM T011_Shicyouson"
        ' Single quotes in the code are doubled before the code is placed in the SQL text.
        strSQL = strSQL & " WHERE ShicyousonCD = '" & Replace(CityCD, "'", "''") & "'"
        objRs = Nothing
        If ComDB.OpenReader(objRs, strSQL) Then
            If objRs.Read Then
                SeikyuName = objRs("SMeiKanji") & "長"
                JoseiAdd = IIf(objRs("JosAddRcpFlg") = 1, False, True)
            End If
        End If
        ' The reader is closed whenever it was set, whether or not a row was read.
        If objRs IsNot Nothing Then objRs.Close() : objRs = Nothing
    End Function

    ''' <summary>
    ''' Finds the office's T001_JgyBase row whose FromDay–ToDay period overlaps the given month. It
    ''' returns that row's SeikyuKenCD and passes back SeikyuKenMei with 知事 appended through KenMei.
    ''' With no row it returns an empty string and leaves KenMei unchanged, so the 請求鑑 header tries
    ''' the lookup again on its next call.
    ''' </summary>
    Public Function SyoguSeikyuKenCD(ByVal JigyoCD As String, ByVal strMonth As String, ByRef KenMei As String) As String
        Dim strSQL As String, objRs As OleDbDataReader
        SyoguSeikyuKenCD = ""
        strSQL = "SELECT SeikyuKenCD, SeikyuKenMei FROM T001_JgyBase"
        strSQL = strSQL & " WHERE JgyNo = '" & Replace(JigyoCD, "'", "''") & "'"
        ' A row overlaps when it starts no later than MonthDayValue with day 31 and ends no
        ' earlier than MonthDayValue with day 1.
        strSQL = strSQL & " AND FromDay <= " & MonthDayValue(strMonth, 31)
        strSQL = strSQL & " AND ToDay >= " & MonthDayValue(strMonth, 1)
        ' Several rows can overlap the month. Sorting by descending FromDay makes the single Read
        ' take the one that starts last.
        strSQL = strSQL & " ORDER BY FromDay DESC"  'データの最後の県番号を取得 20140116
        objRs = Nothing
        If ComDB.OpenReader(objRs, strSQL) Then
            If objRs.Read Then
                SyoguSeikyuKenCD = objRs("SeikyuKenCD").ToString
                KenMei = objRs("SeikyuKenMei").ToString & "知事"
            End If
        End If
        If objRs IsNot Nothing Then objRs.Close() : objRs = Nothing
    End Function
    ''' <summary>
    ''' Returns SvcMei from M901_SvcCD for a code valid in the month, queried through ComSvcDB
    ''' rather than ComDB. It returns an empty string when the query fails or gives Nothing.
    ''' </summary>
    Private Function ServiceName(ByVal ServiceCD As String, ByVal strMonth As String) As String
        Dim strSQL As String, objName As Object
        strSQL = "SELECT SvcMei FROM M901_SvcCD"
        strSQL = strSQL & " WHERE SvcCD = '" & Replace(ServiceCD, "'", "''") & "'"
        strSQL = strSQL & " AND FromDay <= " & MonthDayValue(strMonth, 31)
        strSQL = strSQL & " AND ToDay >= " & MonthDayValue(strMonth, 1)
        objName = New Object
        If ComSvcDB.GetScalar(strSQL, objName, False) Then
            If Not objName Is Nothing Then
                ServiceName = objName.ToString
            Else
                ServiceName = ""
            End If
        Else
            ServiceName = ""
        End If
    End Function
    ''' <summary>
    ''' Looks up a regional service name in T062_ChiikiSvcCD. A two-character code is a kind alone
    ''' and is matched with SvcNxCD "*". A longer code is split after its second character, so
    ''' "1234" queries kind "12" with item "34".
    ''' </summary>
    Public Function ChiikiServiceName(ByVal ServiceCD As String, ByVal strMonth As String) As String
        Dim strSQL As String, objName As Object, SvcSyurui As String, SvcNxCD As String
        If Len(ServiceCD) = 2 Then
            SvcSyurui = ServiceCD : SvcNxCD = "*"
        Else
            SvcSyurui = Mid(ServiceCD, 1, 2) : SvcNxCD = Mid(ServiceCD, 3)
        End If
        strSQL = "SELECT SvcMei FROM T062_ChiikiSvcCD"
        strSQL = strSQL & " WHERE SvcSyuruiCD = '" & Replace(SvcSyurui, "'", "''") & "'"
        strSQL = strSQL & " AND SvcNxCD = '" & Replace(SvcNxCD, "'", "''") & "'"
        strSQL = strSQL & " AND FromDay <= " & MonthDayValue(strMonth, 31)
        strSQL = strSQL & " AND ToDay >= " & MonthDayValue(strMonth, 1)
        objName = New Object
        ' A failed query and a Nothing result both give an empty string.
        If ComDB.GetScalar(strSQL, objName, False) Then
            If Not objName Is Nothing Then
                ChiikiServiceName = objName.ToString
            Else
                ChiikiServiceName = ""
            End If
        Else
            ChiikiServiceName = ""
        End If
    End Function
    ''' <summary>
    ''' Finds the upper-limit office's name in two steps. First it reads KanriHyouFlg from
    ''' T024_Shikyuu for the municipality, recipient and office in the month. Flag "1" then reads
    ''' JgyMei from T071_OtherJgy with JgkFlg 1 and no period filter, and flag "2" reads it from
    ''' T001_JgyBase for the month. Any other flag, a Nothing value or a failed query returns an
    ''' empty string.
    ''' </summary>
    Private Function JogenJigyoMei(ByVal JigyoCD As String, ByVal CityCD As String, ByVal JyukyusyaNo As String, ByVal strMonth As String) As String
        Dim strSQL As String, objFlg As Object, objName As Object, JgnKbn As String
        strSQL = "SELECT KanriHyouFlg FROM T024_Shikyuu"
        strSQL = strSQL & " WHERE ShicyousonCD = '" & Replace(CityCD, "'", "''") & "'"
        strSQL = strSQL & " AND JkyNo = '" & Replace(JyukyusyaNo, "'", "''") & "'"
        strSQL = strSQL & " AND JK_JgyNo = '" & Replace(JigyoCD, "'", "''") & "'"   '事業所コード修正2011/12/3
        strSQL = strSQL & " AND FromDay <= " & MonthDayValue(strMonth, 31)
        strSQL = strSQL & " AND ToDay >= " & MonthDayValue(strMonth, 1)
        objFlg = New Object
        If ComDB.GetScalar(strSQL, objFlg, False) Then
            If objFlg Is Nothing Then
                JogenJigyoMei = ""
                Exit Function
            End If
            JgnKbn = objFlg.ToString
            If JgnKbn = "1" Then
                strSQL = "SELECT JgyMei FROM T071_OtherJgy"
                strSQL = strSQL & " WHERE JgyNo = '" & Replace(JigyoCD, "'", "''") & "'"
                strSQL = strSQL & " AND JgkFlg = 1"     '事業所コード修正2011/12/3
            ElseIf JgnKbn = "2" Then
                strSQL = "SELECT JgyMei FROM T001_JgyBase"
                strSQL = strSQL & " WHERE JgyNo = '" & Replace(JigyoCD, "'", "''") & "'"
                strSQL = strSQL & " AND FromDay <= " & MonthDayValue(strMonth, 31)
                strSQL = strSQL & " AND ToDay >= " & MonthDayValue(strMonth, 1)
            Else
                JogenJigyoMei = ""
                Exit Function
            End If
            objName = New Object
            If ComDB.GetScalar(strSQL, objName, False) Then
                If Not objName Is Nothing Then
                    JogenJigyoMei = objName.ToString
                Else
                    JogenJigyoMei = ""
                End If
            Else
                JogenJigyoMei = ""
            End If
            Exit Function
        Else
            JogenJigyoMei = ""
            Exit Function
        End If
    End Function

    ''' <summary>
    ''' Turns month text and a day number into the value compared with FromDay and ToDay: the
    ''' month's value times 100 plus the day. For example "1234" with 31 gives "123431". CLng throws
    ''' on text that is not a whole number.
    ''' </summary>
    Private Function MonthDayValue(ByVal strMonth As String, ByVal DayNo As Integer) As String
        Return CStr(CLng(strMonth) * 100 + DayNo)
    End Function

    ''' <summary>
    ''' Grays a single control or a numbered series and clears its text. With KetaCount 0,
    ''' ControlMei is the whole control name. Otherwise 01 up to KetaCount is appended, so
    ''' ("fldScyCD_", 6) changes fldScyCD_01 through fldScyCD_06.
    ''' </summary>
    Public Sub TextBackColorGraySet(ByVal ControlMei As String, ByVal KetaCount As Integer, ByVal CtrlCollection As ControlCollection)
        Dim Fld As DataDynamics.ActiveReports.TextBox
        Dim Idx As Integer

        If KetaCount = 0 Then
            Fld = CtrlCollection(ControlMei)
            Fld.BackColor = Color.LightGray : Fld.Text = ""
        Else
            For Idx = 1 To KetaCount
                Fld = CtrlCollection(ControlMei & Format(Idx, "00"))
                Fld.BackColor = Color.LightGray : Fld.Text = ""
            Next Idx
        End If
    End Sub

    ''' <summary>
    ''' Maps a two-character area code to its printed label. Month values below 201204 use the
    ''' five-label scheme, and so does a blank or non-numeric month, because Val gives 0. From
    ''' 201204 on, codes 01 to 19 give graded labels and 20 gives その他. Codes are matched as exact
    ''' text, so "1" or any unknown code returns an empty string.
    ''' </summary>
    Public Function ChiikiKubunMei(ByVal strMonth As String, ByVal ChiikiKubunCD As String) As String
        If Val(strMonth) < 201204 Then
            Select Case ChiikiKubunCD
                Case "01" : ChiikiKubunMei = "特別区"
                Case "02" : ChiikiKubunMei = "特甲地"
                Case "03" : ChiikiKubunMei = "甲地"
                Case "04" : ChiikiKubunMei = "乙地"
                Case "05" : ChiikiKubunMei = "丙地"
                Case Else : ChiikiKubunMei = ""
            End Select
        Else
            Select Case ChiikiKubunCD
                Case "01" : ChiikiKubunMei = "一級地"
                Case "02" : ChiikiKubunMei = "二級地"
                Case "03" : ChiikiKubunMei = "三級地"
                Case "04" : ChiikiKubunMei = "四級地"
                Case "05" : ChiikiKubunMei = "五級地"
                Case "06" : ChiikiKubunMei = "六級地"
                Case "07" : ChiikiKubunMei = "七級地"
                Case "08" : ChiikiKubunMei = "八級地"
                Case "09" : ChiikiKubunMei = "九級地"
                Case "10" : ChiikiKubunMei = "十級地"
                Case "11" : ChiikiKubunMei = "十一級地"
                Case "12" : ChiikiKubunMei = "十二級地"
                Case "13" : ChiikiKubunMei = "十三級地"
                Case "14" : ChiikiKubunMei = "十四級地"
                Case "15" : ChiikiKubunMei = "十五級地"
                Case "16" : ChiikiKubunMei = "十六級地"
                Case "17" : ChiikiKubunMei = "十七級地"
                Case "18" : ChiikiKubunMei = "十八級地"
                Case "19" : ChiikiKubunMei = "十九級地"
                Case "20" : ChiikiKubunMei = "その他"
                Case Else : ChiikiKubunMei = ""
            End Select
        End If
    End Function

End Module
