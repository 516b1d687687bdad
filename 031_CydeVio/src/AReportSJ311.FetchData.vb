' Feeds an ActiveReports layout from a CSV reader in unbound mode, one detail row per FetchData
' call, and pads every page to a fixed row count. ReportStart resets the shared counters and sizes
' the bottom margin so that a page holds the header, ten detail rows and the footer.
' DataInitialize registers the SeikyuGaku field and binds the subtotal box to it. Each FetchData
' call advances RowNo within 1 to MAX_ROWS, looks for the next CSV line whose second item equals
' the next SelectNo entry, and stores that line's fifteenth item as the amount. Once a search
' finds no match, rows of zero are emitted until the page's last row, and then the report ends.
Option Strict Off
Option Explicit On

Imports System
Imports DataDynamics.ActiveReports 
Imports DataDynamics.ActiveReports.Document 

Partial Public Class AReportSJ311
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

    Private Sub AReportSJ311_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize

        ' Registers the unbound field that FetchData fills on every row; it must exist before the
        ' first FetchData call writes Me.Fields("SeikyuGaku").
        Me.Fields.Add("SeikyuGaku")
        fldSyoKei.DataField = "SeikyuGaku"
        ' Padding rows set the field to 0, so they leave this subtotal unchanged.
        fldSyoKei.SummaryType = DataDynamics.ActiveReports.SummaryType.SubTotal

    End Sub

    Private Sub AReportSJ311_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        ' Ends the report only when data is exhausted and the previous row was the last one on its
        ' page, so the final page is filled with blank rows. With MAX_ROWS of 10, if the search
        ' fails on row 5, rows 5 to 10 are emitted blank and the next call stops here. If the last
        ' match lands on row 10, the next search runs on row 1 and a whole page of blank rows
        ' follows.
        If DataNon And RowNo = MAX_ROWS Then
            eArgs.EOF = True
            Exit Sub
        End If

        eArgs.EOF = False
		' RowNo counts rows on the current page and wraps from MAX_ROWS back to 1.
		If RowNo = MAX_ROWS Then
			RowNo = 1
		Else
			RowNo = RowNo + 1
		End If

		If DataNon = False Then

			' Assumes no match until the search finds one; once it is True, this block is skipped
			' on later calls, so it stays True for the rest of the run.
			DataNon = True
			If SelectIdx < SelectNo.Length Then
				Do While trCSV.Peek <> -1
					' The line already held in CSVItem is tested before a new one is read, so the
					' line that stopped the previous search is checked first; a match uses up the
					' current SelectNo entry.
					If CSVItem(1) = SelectNo(SelectIdx) Then
						DataNon = False
						SelectIdx = SelectIdx + 1
						Exit Do
					End If

					If CSVReadLine() = False Then
						Exit Do
					End If

					' A record whose first item is "3", a line whose fourth item is "01", or a
					' failed read ends the search with DataNon still True.
					If CSVItem(0) = "3" Then
						Exit Do
					End If

					If CSVItem(3) = "01" Then
						Exit Do
					End If
				Loop
			End If

		End If

		If DataNon = True Then
			Me.Fields("SeikyuGaku").Value = 0
		Else
			' Val reads only the leading number, so Val("12a") gives 12, and text with no leading
			' digits gives 0.
			Me.Fields("SeikyuGaku").Value = Val(CSVItem(14))
		End If

	End Sub

	Private Sub AReportSJ311_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim print_height, spg_height As Double

        print_height = Me.Document.Printer.PaperHeight

        ' Height of one full page made of the header, ten detail rows and the footer.
        spg_height = Me.PageHeader.Height + Me.Detail.Height * 10 + Me.PageFooter.Height
        ' The bottom margin takes the rest of the paper so that exactly ten rows fit, and the 0.01
        ' keeps the sections just inside it. For example, paper 11.69, top margin 0.5 and sections
        ' 10.0 give a bottom margin of 1.18.
        Me.PageSettings.Margins.Bottom = print_height - Me.PageSettings.Margins.Top - spg_height - 0.01

        ' FetchData relies on RowNo starting at 0 and DataNon being False so that the first search
        ' runs.
        PageNo = 0

        RowNo = 0
        KoBan = 0

        DataNon = False

    End Sub

End Class
