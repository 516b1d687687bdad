' Lays out a paged report with a fixed number of detail rows per page, merging runs of
' consecutive-day CSV records into one row. ReportStart sets the bottom margin so exactly MAX_ROWS
' detail bands fit, and resets the shared PageNo, RowNo and DataNon. Detail_Format reads ahead
' through the CSV and sets DataNon when input ends. FetchData then pads the last page with blank
' rows before ending.
Option Strict Off
Option Explicit On

Imports DataDynamics.ActiveReports 
Imports DataDynamics.ActiveReports.Document 

Public Class AReportJ0601
    Private Const MAX_ROWS As Long = 18

    Private Sub AReportJ0601_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles MyBase.FetchData
        ' EOFプロパティにTrueをセットすると、レポートの終わりを知らせることになります。

        If DataNon And RowNo = MAX_ROWS Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If
    End Sub

    Private Sub AReportJ0601_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        Dim wMargin As Double

        ' The margin is the paper height minus the top margin, header, 18 detail bands and footer.
        ' Subtracting 0.01 keeps rounding from pushing the last band onto a new page.
        wMargin = Document.Printer.PaperHeight - PageSettings.Margins.Top _
            - (PageHeader.Height + Detail.Height * MAX_ROWS + PageFooter.Height)
        PageSettings.Margins.Bottom = CType(wMargin - 0.01, Single)

        PageNo = 0
        RowNo = 0
        DataNon = False
    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        PageNo = PageNo + 1
        If PageNo = 1 Then
            PageHeaderFormat(Me)
        End If
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' RowNo cycles 1 to 18, restarting for each page.
        If RowNo = MAX_ROWS Then
            RowNo = 1
        Else
            RowNo += 1
        End If

        Dim wDay As Integer
        Dim wDay2 As Integer
        Dim wSanNissu As Integer
        Dim wSyokuTk As Integer
        Dim wYear As Integer
        Dim wDate As Date
        Dim wBikou As String

        ' Clearing every "fld" control keeps padding rows blank.
        For Each Obj As Object In Detail.Controls
            If Mid(Obj.Name, 1, 3) = "fld" Then
                Obj.Text = ""
            End If
        Next Obj

        '2014/06/27 問6-3修正 START

        If DataNon Then
            Exit Sub
        End If

        ' Uses the record left current by the previous read-ahead.
        wDay = Val(CSVItem(10))
        wDay2 = wDay
        wSanNissu = Val(CSVItem(46))

        wSyokuTk = Val(CSVItem(33))
        wBikou = CSVItem(36)

        While True
            If Not CSVReadLine() Then
                DataNon = True
            ElseIf CSVItem(0) = "3" Then
                DataNon = True
            ElseIf CSVItem(3) = "01" Then
                DataNon = True
            End If

            If DataNon = True Then
                Exit While
            End If

            ' A day gap ends the group. With days 3,4,5,8 the row shows 3–5, and the day-8 record
            ' stays current for the next row.
            If Val(CSVItem(10)) <> wDay2 + 1 Then
                Exit While
            Else
                wDay2 = Val(CSVItem(10))
            End If

            wSanNissu = wSanNissu + Val(CSVItem(46))
            wSyokuTk = wSyokuTk + Val(CSVItem(33))

            If CSVItem(36) <> "" Then
                wBikou = IIf(wBikou <> "", wBikou & ",", "") & CSVItem(36)
            End If
        End While

        wYear = Val(KihonRecord(4))

        fldDay.Text = Microsoft.VisualBasic.Right(Space(2) & wDay.ToString, 2)

        ' Formatting as ####/##/## needs wYear to be six digits.
        wDate = Format(wYear * 100 + wDay, "####/##/##")
        fldWDay.Text = Format(wDate, "ddd")

        fldDay2.Text = Microsoft.VisualBasic.Right(Space(2) & wDay2.ToString, 2)

        wDate = Format(wYear * 100 + wDay2, "####/##/##")
        fldWDay2.Text = Format(wDate, "ddd")
        '2014/06/27 問6-3修正 END

        fldSanNissu.Text = IIf(wSanNissu = 0, "", wSanNissu.ToString)
        fldSyokuTk.Text = IIf(wSyokuTk = 0, "", wSyokuTk.ToString)
        fldBikou.Text = wBikou
    End Sub

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
        PageFooterFormat(Me)
    End Sub
End Class
