' Prints a monthly service report with one detail row per day, counting days per column for the
' page footer totals. DataInitialize binds the report fields and opens the parent service rows as
' a reader ordered by SvcDay. It also loads the child service rows into dsKo, counts a monthly
' code, and reads the first parent row. FetchData moves one day forward per call, uses the parent
' row whose day matches, marks columns with ○, and adds to HosokuSum and AddSum, which
' PageFooter_Format prints. ReportStart resets the row state, PageHeader_Format fills the titles
' and column labels, and ReportEnd releases the reader and DataSet.
Option Strict Off
Option Explicit On

Imports DataDynamics.ActiveReports
Partial Public Class AReportHxSvcList
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' Footer total boxes; the fldAddSum_NN boxes are found by name in PageFooter_Format, so their
    ''' names must keep the two-digit pattern.
    ''' </summary>
    Private WithEvents fldHkfSyhLncSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHkfSyhSprSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHkfKnsDaySum As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAddSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAddSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAddSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAddSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAddSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAddSum_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAddSum_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAddSum_08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAddSum_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAddSum_10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAddSum_11 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAddSum_12 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAddSum_13 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAddSum_14 As DataDynamics.ActiveReports.TextBox

    Private Sub AReportHxSvcList_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize

        Me.Fields.Add("Day")
        CType(Me.fldDay, ARControl).DataField = "Day"
        Me.Fields.Add("WDay")
        CType(Me.fldWDay, ARControl).DataField = "WDay"
        Me.Fields.Add("Joukyou")
        CType(Me.fldJoukyou, ARControl).DataField = "Joukyou"
        Me.Fields.Add("KhTanisu")
        CType(Me.fldKhTanisu, ARControl).DataField = "KhTanisu"
        Me.Fields.Add("KsTanisu")
        CType(Me.fldKsTanisu, ARControl).DataField = "KsTanisu"

        Me.Fields.Add("HkfSyhBrf")
        CType(Me.fldHkfSyhBrf, ARControl).DataField = "HkfSyhBrf"
        Me.Fields.Add("HkfSyhLnc")
        CType(Me.fldHkfSyhLnc, ARControl).DataField = "HkfSyhLnc"
        Me.Fields.Add("HkfSyhSpr")
        CType(Me.fldHkfSyhSpr, ARControl).DataField = "HkfSyhSpr"
        Me.Fields.Add("HkfKnsDay")
        CType(Me.fldHkfKnsDay, ARControl).DataField = "HkfKnsDay"

        Dim i As Integer

        ' Each Detail control named fldAdd_01 up to MAX_ADDCNT must exist, because it is looked up
        ' by name and cast before its DataField is set.
        For i = 1 To MAX_ADDCNT
            Dim sFld As String
            Dim sFldNo As String
            sFldNo = Format(i, "00")
            sFld = "Add_" + sFldNo
            Me.Fields.Add(sFld)
            CType(Me.Detail.Controls.Item("fldAdd_" & sFldNo), ARControl).DataField = sFld
        Next

        ' The footer sum boxes are bound to the same fields as the detail values, so they read the
        ' per-day unit counts.
        CType(Me.fldKhTanisuSum, ARControl).DataField = "KhTanisu"
        CType(Me.fldKsTanisuSum, ARControl).DataField = "KsTanisu"


        Dim strSql As String = ""
        Dim strWhere As String

        ' The WHERE clause is shared by all three queries, so parent rows, child rows and the
        ' monthly count all cover the same recipient, service and month.
        strWhere = " WHERE ShikyuuKanriID = " & strCurShikyuID
        strWhere = strWhere & " AND JgySvcKanriID = " & CStr(strJgSvcID)
        strWhere = strWhere & " AND Month = " & CStr(strSvcMonth)

        strSql = "SELECT * FROM T101_KyjOyaSvc" & strWhere
        ' The upper bound is the month value with "31" appended, so every day of any month passes
        ' whatever its length.
        strSql = strSql & " AND SvcDay <= " & CStr(strSvcMonth) & "31"
        strSql = strSql & " ORDER BY SvcDay"

        '親サービス情報読込
        drOya = Nothing
        ' On a failed read DataRead keeps its ReportStart value False, so FetchData still prints
        ' blank day rows and never touches drOya.
        If ComDB.OpenReader(drOya, strSql) = False Then
            Exit Sub
        End If

        '子サービス情報読込
        strSql = "SELECT * FROM T102_KyjKoSvc" & strWhere
        strSql = strSql & " ORDER BY SvcDay"

        dsKo = New DataSet
        If ComDB.DataFill(dsKo, strSql, "KoSvc", False) = False Then
            Exit Sub
        End If

        strSql = "SELECT COUNT(SvcCD) FROM T103_KyjKoHiyou" & strWhere
        strSql = strSql & " AND SvcCD = 'HYCDKNSMON'"

        Dim o As Object = New Object

        ' The count is used by FetchData only when it is exactly 1; that case replaces the fourth
        ' column's code for every matched day.
        If ComDB.GetScalar(strSql, o, False) = False Then
            Exit Sub
        End If

        KonetuMonthUmu = CInt(o)


        '１件目を読み込む
        DataRead = drOya.Read

    End Sub

    Private Sub AReportHxSvcList_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

        ' The report ends only when the reader is exhausted and MAX_ROWS rows are out, so days
        ' with no data still print as blank rows.
        If DataRead = False And RowNo = MAX_ROWS Then
            eArgs.EOF = True
            Exit Sub
        End If

        eArgs.EOF = False
        RowNo = RowNo + 1

        ' Every field is cleared first so a day with no matching parent row prints empty instead
        ' of repeating the previous row.
        Me.Fields("Day").Value = ""
        Me.Fields("WDay").Value = ""
        Me.Fields("Joukyou").Value = ""
        Me.Fields("KhTanisu").Value = ""
        Me.Fields("KsTanisu").Value = ""
        Me.Fields("HkfSyhBrf").Value = ""
        Me.Fields("HkfSyhLnc").Value = ""
        Me.Fields("HkfSyhSpr").Value = ""
        Me.Fields("HkfKnsDay").Value = ""

        Dim i As Integer
        For i = 1 To MAX_ADDCNT
            Me.Fields("Add_" & Format(i, "00")).Value = ""
        Next


        Dim clsComp As DordaVo.ClassComProc

        clsComp = New DordaVo.ClassComProc

        ' Single-digit days get a leading space, e.g. 7 becomes " 7", so the numbers line up with
        ' two-digit days.
        Me.Fields("Day").Value = IIf(RowNo < 10, Space(1) & CStr(RowNo), CStr(RowNo))

        ' Rows past the month's last day, e.g. 29 to 31 in a 28-day month, get no weekday.
        ' Otherwise the month and two-digit day are turned into a slash date and formatted "ddd"
        ' as a short weekday name.
        If RowNo <= LastDay Then
            Me.Fields("WDay").Value = Format(CDate(clsComp.LongDateToString(CInt(strSvcMonth & Format(RowNo, "00")), DordaVo.ClassComProc.DateFormat.Slash, True, False)), "ddd")

        End If

        ' The day is the SvcDay text from its seventh character on; a value ending in "15" matches
        ' row 15. Because the reader is ordered by SvcDay, it only advances when its row is used.
        If DataRead = True AndAlso RowNo = CInt(Mid(CStr(drOya("SvcDay")), 7)) Then

            Dim code As Integer = CInt(drOya("Joukyou"))
            ' The status code is used as a row position in the dsJyokyo table, not as a key to
            ' search for.
            Me.Fields("Joukyou").Value = dsJyokyo.Tables(0).Rows(code).Item("JoukyouRyk")

            Me.Fields("KhTanisu").Value = drOya("KhTanisuu")
            Me.Fields("KsTanisu").Value = drOya("KsTanisuu")

            Dim sHkfSyhHyCD(3) As String
            sHkfSyhHyCD(0) = drOya("HkfSyhBrf").ToString
            sHkfSyhHyCD(1) = drOya("HkfSyhLnc").ToString
            sHkfSyhHyCD(2) = drOya("HkfSyhSpr").ToString
            sHkfSyhHyCD(3) = drOya("HkfKnsDay").ToString

            ' A HYCDSYHDAY code in the first slot is copied into slots 1 and 2, so one daily code
            ' marks all three of those columns.
            If sHkfSyhHyCD(0) = "HYCDSYHDAY" Then
                sHkfSyhHyCD(1) = sHkfSyhHyCD(0)
                sHkfSyhHyCD(2) = sHkfSyhHyCD(0)
            End If

            ' With the monthly code present, slot 3 comes from whether any of three columns is
            ' filled rather than from HkfKnsDay.
            If KonetuMonthUmu = 1 Then
                If drOya("KhnSvcCD").ToString <> "" Or _
                    drOya("NyuinGaihaku").ToString <> "" Or _
                    drOya("CyoukiNyuin").ToString <> "" Then
                    sHkfSyhHyCD(3) = "HYCDKNSMON"
                Else
                    sHkfSyhHyCD(3) = ""
                End If
            End If

            Me.Fields("HkfSyhBrf").Value = IIf(sHkfSyhHyCD(0) <> "", "○", "")
            Me.Fields("HkfSyhLnc").Value = IIf(sHkfSyhHyCD(1) <> "", "○", "")
            Me.Fields("HkfSyhSpr").Value = IIf(sHkfSyhHyCD(2) <> "", "○", "")
            Me.Fields("HkfKnsDay").Value = IIf(sHkfSyhHyCD(3) <> "", "○", "")

            ' Slot i feeds HosokuSum(i), which PageFooter_Format prints in the matching total box.
            For i = 0 To 3
                If sHkfSyhHyCD(i) <> "" Then
                    HosokuSum(i) += 1
                End If
            Next

            Dim sFld As String
            Dim sKasanMei As String
            Dim j As Integer


            ' The dsAddCD row position sets both the parent column read (AddFldName) and the
            ' Add_NN field and AddSum slot it fills. Rows past MAX_ADDCNT are ignored here and in
            ' both Format handlers.
            For j = 0 To dsAddCD.Tables(0).Rows.Count - 1
                If j >= MAX_ADDCNT Then
                    Exit For
                End If

                sFld = dsAddCD.Tables(0).Rows(j).Item("AddFldName")
                sKasanMei = KasanMeiDsp(drOya(sFld), drOya("KyjOyaSvcID"), dsKo)
                Me.Fields("Add_" & Format(j + 1, "00")).Value = sKasanMei
                If sKasanMei <> "" Then
                    AddSum(j) += 1
                End If
            Next

            '次レコードを読み込む
            DataRead = drOya.Read
        End If

        clsComp = Nothing

    End Sub

    Private Sub AReportHxSvcList_ReportEnd(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportEnd

        If Not drOya Is Nothing Then
            drOya.Close()
            drOya = Nothing
        End If
        If Not dsKo Is Nothing Then
            dsKo.Dispose()
            dsKo = Nothing
        End If

    End Sub

    Private Sub AReportHxSvcList_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart

        Dim sglBottom As Double


        ' The bottom margin is set so that exactly the header, MAX_ROWS detail rows and the footer
        ' fit on the page. The extra 0.01 keeps rounding from pushing the footer onto a second
        ' page.
        sglBottom = Document.Printer.PaperHeight _
                        - PageSettings.Margins.Top _
                        - (Me.PageHeader.Height _
                        + Detail.Height * MAX_ROWS _
                        + PageFooter.Height)

        PageSettings.Margins.Bottom = sglBottom - 0.01

        RowNo = 0
        DataRead = False

        Dim clsComp As DordaVo.ClassComProc

        clsComp = New DordaVo.ClassComProc

        ' LastDay limits which rows get a weekday in FetchData.
        LastDay = clsComp.MonthLastDay(strSvcMonth)

        clsComp = Nothing


    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As EventArgs) Handles PageHeader.Format

        '年月取得
        Dim strCurWrkMonth As String

        Dim clsComp As New DordaVo.ClassComProc


        ' The year and month are taken by fixed position from the WaReki string, and CInt drops a
        ' leading zero, e.g. "05" prints as "5".
        strCurWrkMonth = clsComp.LongDateToString(CInt(strSvcMonth), DordaVo.ClassComProc.DateFormat.WaReki, True, False)
        clsComp = Nothing

        '対象年(和暦)
        fldTopYear.Text = CInt(Mid(strCurWrkMonth, 3, 2)).ToString
        '対象月
        fldTopMonth.Text = CInt(Mid(strCurWrkMonth, 6, 2)).ToString

        Dim clsRep As New YJComPreview.ClassAReportProc


        '受給者証番号
        clsRep.StringCutSetControl("fldJkyNo_", 10, JyukyuSyoNo, PageHeader.Controls)
        clsRep = Nothing

        '受給者名
        fldJkyMei.Text = JyukyusyaMei

        '事業所名
        fldJgyMei.Text = JigyoMei

        Dim sAddKanaMei As String
        Dim sAddMei As String
        Dim fldAddMei As DataDynamics.ActiveReports.Label
        Dim i As Integer
        Dim k As Integer

        For i = 0 To dsAddCD.Tables(0).Rows.Count - 1
            If i >= MAX_ADDCNT Then
                Exit For
            End If

            sAddKanaMei = dsAddCD.Tables(0).Rows(i).Item("AddShtName")
            sAddMei = ""
            ' A newline is put between characters so the label reads vertically, e.g. three
            ' characters become three lines.
            For k = 1 To sAddKanaMei.Length
                If sAddMei <> "" Then
                    sAddMei = sAddMei & vbCrLf
                End If
                sAddMei = sAddMei & Mid(sAddKanaMei, k, 1)
            Next

            fldAddMei = CType(PageHeader.Controls.Item("lblAdd_" & Format(i + 1, "00")), DataDynamics.ActiveReports.Label)
            fldAddMei.Text = sAddMei


        Next


    End Sub

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As EventArgs) Handles PageFooter.Format

        ' Zero totals print as blank rather than 0.
        Me.fldHkfSyhBrfSum.Text = IIf(HosokuSum(0) = 0, "", HosokuSum(0).ToString)
        Me.fldHkfSyhLncSum.Text = IIf(HosokuSum(1) = 0, "", HosokuSum(1).ToString)
        Me.fldHkfSyhSprSum.Text = IIf(HosokuSum(2) = 0, "", HosokuSum(2).ToString)
        Me.fldHkfKnsDaySum.Text = IIf(HosokuSum(3) = 0, "", HosokuSum(3).ToString)

        Dim sFldAdd As DataDynamics.ActiveReports.TextBox
        Dim i As Integer

        For i = 0 To dsAddCD.Tables(0).Rows.Count - 1
            If i >= MAX_ADDCNT Then
                Exit For
            End If
            sFldAdd = CType(PageFooter.Controls.Item("fldAddSum_" & Format(i + 1, "00")), DataDynamics.ActiveReports.TextBox)
            sFldAdd.Text = IIf(AddSum(i) = 0, "", AddSum(i).ToString)

        Next


    End Sub

    ''' <summary>
    ''' Returns "" for an empty code, otherwise "○", plus the number found in the matching child
    ''' row's SvcMei on a second line when that number is not zero.
    ''' </summary>
    Private Function KasanMeiDsp(ByVal objSvcCD As Object, ByVal OyaID As Integer, ByVal dsKo As DataSet) As String

        Dim strSvcCD As String

        strSvcCD = objSvcCD.ToString

        If strSvcCD = "" Then
            Return ""
        End If


        '子サービス情報検査
        Dim strFilter As String
        Dim dvKo As DataView
        Dim sSyubetu As String
        ' The code is put straight between quotes, so a code containing a quote would break the
        ' filter expression.
        strFilter = "KyjOyaSvcID = " & CStr(OyaID)
        strFilter = strFilter & " AND SvcCD = '" & strSvcCD & "'"

        dvKo = New DataView(dsKo.Tables(0), strFilter, "", DataViewRowState.CurrentRows)

        sSyubetu = ""
        ' With no matching child row, sSyubetu stays empty, Val gives 0, and only "○" is returned.
        If dvKo.Count > 0 Then
            sSyubetu = dvKo(0).Item("SvcMei").ToString
        End If

        dvKo.Dispose()

        dvKo = Nothing


        Dim sHyoji As String
        Dim p As Integer

        sHyoji = "○"

        '加算（Ⅰ）,（Ⅱ）,（Ⅲ）のみ表示
        p = InStr(sSyubetu, "加算")
        If p > 0 Then
            ' p + 2 skips the two characters of 加算, so only the text after it is examined.
            sSyubetu = Mid(sSyubetu, p + 2)
        End If

        Select Case Mid(sSyubetu, 1, 1)
            Case "Ⅰ", "Ⅱ", "Ⅲ"
                sSyubetu = Mid(sSyubetu, 2)
        End Select

        ' Full-width digits are made half-width so Val can read them. For example, Ⅰ followed by a
        ' full-width 1 becomes "1", giving "○", a newline and "1".
        sSyubetu = StrConv(sSyubetu, VbStrConv.Narrow)

        ' Val reads only the leading number, and its result is stored back as text, so any
        ' non-numeric name gives "0" and adds nothing.
        sSyubetu = Val(sSyubetu)
        If sSyubetu <> "0" Then
            sHyoji = sHyoji & vbCrLf & sSyubetu
        End If

        Return sHyoji

    End Function

End Class
