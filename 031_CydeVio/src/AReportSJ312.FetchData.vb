' Feeds an ActiveReports layout from CSV lines, one detail row per FetchData call, and prints only
' lines whose CSVItem(1) matches the next SelectNo entry in order. RowNo counts rows from 1 to
' MAX_ROWS on each page. Once no further match is found, DataNon stays True, and zero-valued rows
' pad out the current page before FetchData signals the end. ReportStart must run first: it resets
' the counters and sets the bottom margin so that the header, ten detail rows and the footer fill
' a page. DataInitialize binds the amount in CSVItem(14) to a per-page total.
Option Strict Off
Option Explicit On
Imports YJCom06
Partial Public Class AReportSJ312
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents fldYear2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label18 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonth2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldMonth2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label19 As DataDynamics.ActiveReports.Label
    Private WithEvents Label26 As DataDynamics.ActiveReports.Label
    Private WithEvents Label188 As DataDynamics.ActiveReports.Label
    Private WithEvents Label15 As DataDynamics.ActiveReports.Label
    Private WithEvents fldChiikiKbn As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label189 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTniTnk_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTniTnk_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTniTnk_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTniTnk_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label16 As DataDynamics.ActiveReports.Label
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents Label44 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPageCnt_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldPageCnt_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label48 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPageNo_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldPageNo_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label49 As DataDynamics.ActiveReports.Label
    Private WithEvents fldRcpSumF_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpSumF_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpSumF_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpSumF_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpSumF_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpSumF_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label190 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSyoKei As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldPageCnt As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldPageNo As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label20 As DataDynamics.ActiveReports.Label
    Private WithEvents Label21 As DataDynamics.ActiveReports.Label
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
    Private WithEvents Label22 As DataDynamics.ActiveReports.Label
    Private WithEvents Label23 As DataDynamics.ActiveReports.Label
    Private WithEvents Label24 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyPostCD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label27 As DataDynamics.ActiveReports.Label
    Private WithEvents Label28 As DataDynamics.ActiveReports.Label
    Private WithEvents fldYear1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label29 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonth1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label30 As DataDynamics.ActiveReports.Label
    Private WithEvents fldDay1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label31 As DataDynamics.ActiveReports.Label
    Private WithEvents Label32 As DataDynamics.ActiveReports.Label
    Private WithEvents Label33 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSyucyouMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label50 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyAddress As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyTelephone As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label25 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyKanrisyaMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents CrossSectionBox1 As DataDynamics.ActiveReports.CrossSectionBox

    Private Sub AReportSJ312_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize

        ' データフィールドを割り当てる
        With Me
            ' Registers the unbound field that FetchData fills on every call; it has to exist
            ' before FetchData indexes Fields("SeikyuGaku").
            .Fields.Add("SeikyuGaku")
        End With

        ' テキストボックスのプロパティを設定
        fldSyoKei.DataField = "SeikyuGaku"
        ' PageTotal restarts the sum on each page, so fldSyoKei shows only the amounts printed on
        ' that page, and padding rows add nothing to it.
        fldSyoKei.SummaryType = DataDynamics.ActiveReports.SummaryType.PageTotal

    End Sub

    ''' <summary>
    ''' Runs once per detail row, and returning with EOF False prints a row. RowNo wraps after
    ''' MAX_ROWS, so every page holds MAX_ROWS rows, whether they are filled from the CSV or padded.
    ''' </summary>
    Private Sub AReportSJ312_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        ' Padding stops only on a page's last row: with DataNon True and RowNo already at MAX_ROWS
        ' the page is full, so the report ends without a further blank page.
        If DataNon And RowNo = MAX_ROWS Then
            eArgs.EOF = True
            Return
        Else
            eArgs.EOF = False
        End If

        ' Starting from ReportStart's 0, the first call gives 1; with MAX_ROWS 10, successive
        ' calls give 1 to 10 and then 1 again.
        If RowNo = MAX_ROWS Then
            RowNo = 1
        Else
            RowNo += 1
        End If

        If Not DataNon Then
            ' Assumes there is no data until a match clears the flag; once it stays True, nothing
            ' here resets it, so every later row is padding.
            DataNon = True
            If SelectIdx < SelectNo.Length Then
                '社協返金は紐づかない
                Do While trCSV.Peek <> -1
                    If CSVItem(1) = SelectNo(SelectIdx) Then
                        DataNon = False
                        SelectIdx += 1
                        Exit Do
                    Else
                        ' Scanning stops when no line can be read, or when the new line has
                        ' CSVItem(0) "3" or CSVItem(3) "01"; the row then becomes padding.
                        If Not CSVReadLine() Then Exit Do
                        If CSVItem(0) = "3" Then Exit Do
                        If CSVItem(3) = "01" Then Exit Do
                    End If
                Loop

            Else
                ' All selections are used: on a fresh page's first row the report ends at once, so
                ' no page of padding alone is printed; for example, after exactly 10 matches with
                ' MAX_ROWS 10, the 11th call ends it.
                If RowNo = 1 Then
                    eArgs.EOF = True
                End If
            End If
        End If

        If DataNon Then
            ' Padding rows carry 0 so that they leave the page total unchanged.
            Fields("SeikyuGaku").Value = 0
        Else
            ' Val takes the leading number of the text and gives 0 when the text does not start
            ' with one.
            Fields("SeikyuGaku").Value = Val(CSVItem(14))
        End If

    End Sub

    Private Sub AReportSJ411_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim feedLine As Double
        ' Computes the height left below the footer on a page holding the header, ten detail rows
        ' and the footer; for example, paper 11.69, top 0.5, header 2, detail 0.6 and footer 1
        ' give 11.69 - 0.5 - (2 + 6 + 1) = 2.19.
        feedLine = Me.Document.Printer.PaperHeight - Me.PageSettings.Margins.Top - (Me.PageHeader.Height + Me.Detail.Height * 10.0F + Me.PageFooter.Height)
        ' Using that height less 0.01 as the bottom margin breaks the page after the tenth detail
        ' row while leaving just enough room for the tenth row to fit.
        Me.PageSettings.Margins.Bottom = feedLine - 0.01

        ' Resetting here lets a rerun start fresh; RowNo 0 makes FetchData's first increment reach
        ' 1, and DataNon False lets the first call search for a match.
        PageNo = 0
        RowNo = 0 '現在のrow
        KoBan = 0 '現在の枝番
        DataNon = False 'データなしはTrue

    End Sub

End Class
