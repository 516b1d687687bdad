' Prints, for one ShikyuuKanriID, the WK401_KYM rows from two readers: drStart holds Riyuu 1 or 3
' rows (the "F" controls) and drEnd holds Riyuu 2 or 4 rows (the "T" controls). ReportStart clears
' the StartRead and EndRead flags, and DataInitialize opens both readers and reads the first row
' of each. FetchData keeps the report going while either flag is True. Each Detail_Format fills up
' to four rows per side and advances the readers. ReportEnd closes the readers.
Option Strict Off
Option Explicit On

Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports System.Data.SqlClient
Imports YJComPreview

Partial Public Class AReportK26
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "ActiveReports デザイナで生成されたコード"

    Private WithEvents Label42 As DataDynamics.ActiveReports.Label
    Private WithEvents Label43 As DataDynamics.ActiveReports.Label
    Private WithEvents Label44 As DataDynamics.ActiveReports.Label
    Private WithEvents Label45 As DataDynamics.ActiveReports.Label
    Private WithEvents Label46 As DataDynamics.ActiveReports.Label
    Private WithEvents Label47 As DataDynamics.ActiveReports.Label
    Private WithEvents chkFRiyuu1_01 As DataDynamics.ActiveReports.CheckBox
    Private WithEvents chkFRiyuu2_01 As DataDynamics.ActiveReports.CheckBox
    Private WithEvents chkFRiyuu1_02 As DataDynamics.ActiveReports.CheckBox
    Private WithEvents chkFRiyuu2_02 As DataDynamics.ActiveReports.CheckBox
    Private WithEvents chkFRiyuu1_03 As DataDynamics.ActiveReports.CheckBox
    Private WithEvents chkFRiyuu2_03 As DataDynamics.ActiveReports.CheckBox
    Private WithEvents chkFRiyuu1_04 As DataDynamics.ActiveReports.CheckBox
    Private WithEvents chkFRiyuu2_04 As DataDynamics.ActiveReports.CheckBox
    Private WithEvents Shape1 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents Shape2 As DataDynamics.ActiveReports.Shape
    Private WithEvents fldPrintDay As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPostCD As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAddress As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSCCyouMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    Private WithEvents Label7 As DataDynamics.ActiveReports.Label
    Private WithEvents Label36 As DataDynamics.ActiveReports.Label
    Private WithEvents Label37 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyNo_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label38 As DataDynamics.ActiveReports.Label
    Private WithEvents Label39 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
#End Region

    ''' <summary>
    ''' Both queries use the same ordering, so the rows on each side print in the same YobiranFlg,
    ''' JgyKinyuuranNo sequence. If either open fails the sub exits with both flags still False, and
    ''' FetchData ends the report without a detail section.
    ''' </summary>
    Private Sub AReport2_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Dim SqlSelect As String = "SELECT * FROM WK401_KYM"
        SqlSelect = SqlSelect & " WHERE ShikyuuKanriID = " & strShikyuID
        SqlSelect = SqlSelect & " AND (Riyuu = 1 OR Riyuu = 3)"
        SqlSelect = SqlSelect & " ORDER BY YobiranFlg, JgyKinyuuranNo"
        If ComDB.OpenReader(drStart, SqlSelect) = False Then
            Exit Sub
        End If
        SqlSelect = "SELECT * FROM WK401_KYM"
        SqlSelect = SqlSelect & " WHERE ShikyuuKanriID = " & strShikyuID
        SqlSelect = SqlSelect & " AND (Riyuu = 2 OR Riyuu = 4)"
        SqlSelect = SqlSelect & " ORDER BY YobiranFlg, JgyKinyuuranNo"
        If ComDB.OpenReader(drEnd, SqlSelect) = False Then
            Exit Sub
        End If
        ' Reads the first row of each reader. The flags then mean "a current row is waiting to be
        ' printed" and are moved forward only by Detail_Format.
        StartRead = drStart.Read()
        EndRead = drEnd.Read()
    End Sub

    ''' <summary>
    ''' EOF is set only when both readers are used up. For example, 6 start rows and 2 end rows give
    ''' two sections: 4 start and 2 end rows, then 2 start rows and none on the end side.
    ''' </summary>
    Private Sub AReport2_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        If StartRead = False And EndRead = False Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If
    End Sub

    ''' <summary>
    ''' Each reader is checked for Nothing because DataInitialize can exit before opening one.
    ''' </summary>
    Private Sub AReport2_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportEnd
        If Not drStart Is Nothing Then
            drStart.Close()
            drStart = Nothing
        End If
        If Not drEnd Is Nothing Then
            drEnd.Close()
            drEnd = Nothing
        End If
    End Sub

    ''' <summary>
    ''' With both flags False, FetchData ends the report unless DataInitialize primes a reader.
    ''' </summary>
    Private Sub AReport2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        StartRead = False
        EndRead = False
    End Sub

    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format

        Dim iX As Integer
        Dim chkTmp As DataDynamics.ActiveReports.CheckBox
        Dim fldTmp As DataDynamics.ActiveReports.TextBox
        Dim strSakusei As String
        ' Clears every fld and chk control by its name prefix, so that slots the loops below leave
        ' unused print blank. Without this they would keep the previous section's values. The
        ' late-bound Name, Text and Checked calls on Object rely on Option Strict Off.
        For Each c As Object In Detail.Controls
            If Mid(c.Name, 1, 3) = "fld" Then
                c.Text = ""
            ElseIf Mid(c.Name, 1, 3) = "chk" Then
                c.Checked = False
            End If
        Next

        Dim Proc As New DordaVo.ClassComProc
        Dim Proc2 As New YJComPreview.ClassAReportProc
        fldPrintDay.Text = HoukokuBi
        ' A code of "-" leaves the postal field blank, as cleared above.
        If CityPostCD <> "-" Then
            fldPostCD.Text = CityPostCD  '郵便番号
        End If
        fldAddress.Text = CityAddress   '所在
        fldSCCyouMei.Text = CityMei  '報告者の氏名（市町村の長）

        ' The prefix and the count of 10 match the ten boxes fldJgyNo_01 to fldJgyNo_10.
        Proc2.StringCutSetControl("fldJgyNo_", 10, ComSelJg.JgyNo, Detail.Controls)

        ' The two line breaks put one empty line between the JgyMei and KanriMei lines.
        fldJgyMei.Text = ComSelJg.JgyMei & vbCrLf & vbCrLf & ComSelJg.KanriMei

        Proc2.StringCutSetControl("fldJkyNo_", 10, JyukyuSyoNo, Detail.Controls)

        fldJkyMei.Text = JyukyusyaMei

        fldJidouMei.Text = JidouMei

        ' Fills at most four start-side rows in this section and stops early once drStart has no
        ' row left. Control names are built from iX; for example, iX = 3 gives "fldFNo_03".
        For iX = 1 To 4
            If StartRead = False Then
                Exit For
            End If
            fldTmp = Detail.Controls("fldFNo_" & Format(iX, "00"))
            ' A YobiranFlg of 1 prefixes an asterisk, so flag 1 with number 5 prints "*5".
            fldTmp.Text = IIf(drStart("YobiranFlg") = 1, "*", "") & drStart("JgyKinyuuranNo").ToString
            strSakusei = drStart("SvcSyuruiMei").ToString
            ' For service codes 11, 15, 34 and 41 to 46, SvcNx1Mei is added on a second line under
            ' the service name.
            Select Case drStart("SvcSyuruiCD")
                Case "11", "15", "34", "41" To "46"
                    strSakusei = strSakusei & vbCrLf & drStart("SvcNx1Mei").ToString
            End Select
            fldTmp = Detail.Controls("fldFSvcMei_" & Format(iX, "00"))
            fldTmp.Text = strSakusei
            ' For example, an amount of 8 with unit 2 prints "8 日".
            strSakusei = drStart("KeiyakuRyou")
            Select Case Proc.DBNullToZero(drStart("ShikyuTani"))
                ' Unit 0, or none (a row without its service master), blanks the amount, and any unit
                ' other than 0 to 3 prints the bare number.
                Case 0
                    strSakusei = ""
                Case 1
                    strSakusei = strSakusei & " 時間"
                Case 2
                    strSakusei = strSakusei & " 日"
                Case 3
                    strSakusei = strSakusei & " 回"
            End Select
            fldTmp = Detail.Controls("fldFKeiyakuRyou_" & Format(iX, "00"))
            fldTmp.Text = strSakusei
            fldTmp = Detail.Controls("fldFFromDay_" & Format(iX, "00"))
            fldTmp.Text = Proc.LongDateToString(drStart("KeiyakuBi"), DordaVo.ClassComProc.DateFormat.WaReki, False, False)
            chkTmp = Detail.Controls("chkFRiyuu1_" & Format(iX, "00"))
            ' The query returns only Riyuu 1 or 3 here, so exactly one of the two boxes is
            ' checked.
            chkTmp.Checked = IIf(drStart("Riyuu") = 1, True, False)
            chkTmp = Detail.Controls("chkFRiyuu2_" & Format(iX, "00"))
            chkTmp.Checked = IIf(drStart("Riyuu") = 3, True, False)
            'チェックボックスに値をセット
            StartRead = drStart.Read()
        Next iX
        ' The end side follows the same pattern with TeikyouRyou and no service name. The box
        ' order is reversed against Riyuu: box 1 is Riyuu 4 and box 2 is Riyuu 2.
        For iX = 1 To 4
            If EndRead = False Then
                Exit For
            End If
            fldTmp = Detail.Controls("fldTNo_" & Format(iX, "00"))
            fldTmp.Text = IIf(drEnd("YobiranFlg") = 1, "*", "") & drEnd("JgyKinyuuranNo").ToString
            fldTmp = Detail.Controls("fldTToDay_" & Format(iX, "00"))
            fldTmp.Text = Proc.LongDateToString(drEnd("KeiyakuBi"), DordaVo.ClassComProc.DateFormat.WaReki, False, False)
            strSakusei = drEnd("TeikyouRyou")
            ' Uses the same unit rule as the start side: 0 blanks the amount, and values other
            ' than 0 to 3 print the bare number.
            Select Case Proc.DBNullToZero(drEnd("ShikyuTani"))
                Case 0
                    strSakusei = ""
                Case 1
                    strSakusei = strSakusei & " 時間"
                Case 2
                    strSakusei = strSakusei & " 日"
                Case 3
                    strSakusei = strSakusei & " 回"
            End Select
            fldTmp = Detail.Controls("fldTKiTeikyouRyou_" & Format(iX, "00"))
            fldTmp.Text = strSakusei
            chkTmp = Detail.Controls("chkTRiyuu1_" & Format(iX, "00"))
            chkTmp.Checked = IIf(drEnd("Riyuu") = 4, True, False)
            chkTmp = Detail.Controls("chkTRiyuu2_" & Format(iX, "00"))
            chkTmp.Checked = IIf(drEnd("Riyuu") = 2, True, False)
            'チェックボックスに値をセット
            EndRead = drEnd.Read()
        Next iX

        ' Releases the helper objects created for this section. Each Format call creates new ones.
        Proc2 = Nothing
        Proc = Nothing
    End Sub

End Class
