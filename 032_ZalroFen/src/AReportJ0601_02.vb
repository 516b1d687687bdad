' Prints a fixed grid of 18 detail rows per page from shared CSV state. Each detail row merges a
' run of consecutive-day records into one line, showing the first and last day with weekdays and
' summed counts. ReportStart resets the shared PageNo, RowNo and DataNon counters and sizes the
' bottom margin. FetchData keeps supplying rows until the data has ended and the current page is
' full, so the last page is padded with blank rows. The header content is filled only on the first
' page; the footer is filled on every page.
Option Strict Off
Option Explicit On

Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Public Class AReportJ0601_02
    '各サービス毎の設定
    Private Const MAX_ROWS As Long = 18

    Private Sub AReportJ0601_02_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        '最終行の場合に、合計行を出力するための設定
        If DataNon = True And RowNo = MAX_ROWS Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If
    End Sub

    Private Sub AReportJ0601_02_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim WdblBottom As Double

        ' The bottom margin takes up whatever the header, 18 detail rows and footer leave. For
        ' example, with paper 11.69, top 0.5, header 2, detail 0.4 and footer 1, it is 11.69 - 0.5
        ' - 10.2 = 0.99, then 0.98 after the 0.01 below.
        WdblBottom = Me.Document.Printer.PaperHeight - Me.PageSettings.Margins.Top - (PageHeader.Height + Detail.Height * 18 + PageFooter.Height)
        Me.PageSettings.Margins.Bottom = CSng(WdblBottom - 0.01)
        PageNo = 0
        RowNo = 0
        DataNon = False
    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        PageNo += 1
        ' PageNo counts header renders, so the header fields are filled once and kept on later
        ' pages.
        If PageNo = 1 Then
            Call PageHeaderFormat(Me)
        End If

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim WstrBikou As String
        Dim WintSansei As Integer
        Dim WintSotayori As Integer
        Dim WintFukki As Integer
        Dim WintYoteiJ As Integer
        Dim WintYoteiH As Integer
        Dim WDateTmp1 As Date
        Dim WintBaraiTuki As Integer
        Dim WintSisetu As Integer
        Dim Ctl As Object       '20190424

        ' RowNo cycles 1 to 18, restarting with each page.
        If RowNo = MAX_ROWS Then
            RowNo = 1
        Else
            RowNo = RowNo + 1
        End If

        '明細部のクリア
        For Each Ctl In Detail.Controls		' (2013/03/07)
            ' Only controls named with "fld" are blanked, so fixed labels stay.
            If Mid(Ctl.Name, 1, 3) = "fld" Then
                Ctl.Text = ""
            End If
        Next
        ' Once the data has ended, the remaining padding rows stay blank.
        If DataNon = True Then
            Exit Sub
        End If

        '日付け取得時に使用
        WintSansei = CInt(Val(CSVItem(10)))                                     '算定日付け
        WintYoteiJ = WintSansei

        WintSotayori = CInt(Val(CSVItem(46)))                               '相談援助単位数(本人)
        WintSisetu = CInt(Val(CSVItem(33)))                                 '施設入所支援単位数
        WstrBikou = CSVItem(36)                                                    '備考

        WintFukki = CInt(Val(CSVItem(22)))                                    '送迎回数 往
        WintYoteiH = CInt(Val(CSVItem(23)))                                   '送迎回数 復

        ' Absorbs following records while their day in column 10 is exactly one more than the
        ' last. For example, days 3, 4 and 5 become one row showing 3 to 5 with summed counts and
        ' comma-joined remarks.
        Do
            '次のレコードを読込（既に読込済ならそのデータ）
            If CSVReadLine() = False Then
                DataNon = True
            Else
                'データ区分が3の場合はデータの終了と判断
                If CSVItem(0) = "3" Then
                    DataNon = True 'データの終了
                ElseIf CSVItem(3) = "01" Then
                    DataNon = True
                End If
            End If

            If DataNon = True Then
                Exit Do
            ElseIf Val(CSVItem(10)) <> WintYoteiJ + 1 Then
                Exit Do
            End If

            WintYoteiJ = CInt(Val(CSVItem(10)))
            WintSotayori = CInt(WintSotayori + Val(CSVItem(46)))                  '相談援助単位数
            WintSisetu = CInt(WintSisetu + Val(CSVItem(33)))                   '施設入所支援単位数
            If CSVItem(36) <> "" Then
                WstrBikou = WstrBikou & IIf(WstrBikou <> "", ",", "") & CSVItem(36)
            End If

            WintFukki = CInt(WintFukki + Val(CSVItem(22)))                       '送迎回数 往
            WintYoteiH = CInt(WintYoteiH + Val(CSVItem(23)))                      '送迎回数 復
        Loop

        WintBaraiTuki = CInt(Val(KihonRecord(4)))

        '実績日付取得
        fldDay.Text = Right$(Space(2) & WintSansei.ToString, 2)
        ' The year-month value times 100 plus the day gives an 8-digit date, for example 201904 *
        ' 100 + 15 = 20190415, formatted as 2019/04/15 and then converted to a weekday name.
        WDateTmp1 = CDate(Format((WintBaraiTuki * 100 + WintSansei), "####/##/##"))
        fldWDay.Text = Format$(WDateTmp1, "ddd")

        fldDay2.Text = Right$(Space(2) & (CStr(WintYoteiJ)), 2)
        WDateTmp1 = CDate(Format((WintBaraiTuki * 100 + WintYoteiJ), "####/##/##"))
        fldWDay2.Text = Format$(WDateTmp1, "ddd")

        ' A zero total is shown as an empty cell.
        fldSanNissu.Text = IIf(WintSotayori = 0, "", CStr(WintSotayori))
        fldSyokuTk.Text = IIf(WintSisetu = 0, "", CStr(WintSisetu))
        fldBikou.Text = WstrBikou

        fldSogeiO.Text = IIf(WintFukki = 0, "", CStr(WintFukki))
        fldSogeiH.Text = IIf(WintYoteiH = 0, "", CStr(WintYoteiH))

    End Sub

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format

        Call PageFooterFormat(Me)

    End Sub
End Class
