' Fills the report's detail section each time it is formatted. It first blanks every control whose
' name starts with "fld". It then copies up to KaigoRowMax comma-separated records into numbered
' row controls, starting from the shared KaigoIdx cursor. Footer totals from KihonRecord are
' filled only on the last page. KaigoIdx is not reset here, so each page continues where the
' previous one stopped.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Imports YJComPreview

Partial Public Class AReportChiikiSeikyu
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' ローカル変数
        Dim wJigWk As ClassAReportProc

        '**********************************************
        'フィールドのクリア
        '**********************************************
        Dim ctl As Object
        ' Clearing first keeps values from the previous page out of rows this page leaves empty.
        For Each ctl In Detail.Controls
            If Mid(ctl.Name, 1, 3) = "fld" Then
                ctl.Text = ""
            End If
        Next

        wJigWk = New ClassAReportProc

        'レセプトデータ設定
        Dim i As Integer
        Dim tmpWork() As String
        Dim wNo As String
        For i = 1 To KaigoRowMax
            ' Stops once every record is used; the remaining rows stay blank.
            If KaigoIdx = KaigoRecord.Length Then
                Exit For
            End If
            ' An empty record still uses up a row, because both i and KaigoIdx advance.
            If (KaigoRecord(KaigoIdx) <> "") Then
                tmpWork = KaigoRecord(KaigoIdx).Split(","c)
                ' The row number picks the control suffix, so i = 3 gives "03" and fills
                ' fldSvcMeiCs_03 and the other row-03 fields.
                wNo = Format(i, "00")
                'サービス名称
                CType(Detail.Controls("fldSvcMeiCs_" & wNo), TextBox).Text = _
                    ChiikiServiceName(tmpWork(8), KihonRecord(4))
                '明細-件数
                CType(Detail.Controls("fldCntCs_" & wNo), TextBox).Text = Format(CInt(tmpWork(9)), "#,##0")
                '明細-単位数
                CType(Detail.Controls("fldTanisuCs_" & wNo), TextBox).Text = Format(CInt(tmpWork(10)), "#,##0")
                '明細-費用額
                CType(Detail.Controls("fldHiyouCs_" & wNo), TextBox).Text = Format(CInt(tmpWork(11)), "#,##0")
                '明細-給付率(%)
                CType(Detail.Controls("fldCsKyfRec_" & wNo), TextBox).Text = Format(CInt(tmpWork(12)), "#,##0")
                '明細-利用者負担額（10円単位）
                CType(Detail.Controls("fldCsRyoFtn_" & wNo), TextBox).Text = Format(CInt(tmpWork(14)), "#,##0")
            End If
            KaigoIdx += 1
        Next

        'フッダー部合計
        If PageNo = PageMax Then
            ' KihonRecord holds whole-file totals, so they are shown once, on the final page.
            fldCntSumG.Text = Format(CInt(KihonRecord(18)), "#,##0") '合計件数
            fldTanisuSumG.Text = Format(CInt(KihonRecord(19)), "#,##0") '合計単位数
            fldHiyouSumG.Text = Format(CInt(KihonRecord(20)), "#,##0") '合計費用額
            fldKyfRecSumG.Text = Format(CInt(KihonRecord(21)), "#,##0") '合計給付額
            fldRyoFtnSumG.Text = Format(CInt(KihonRecord(23)), "#,##0") '合計利用者負担額
        End If

        wJigWk = Nothing
    End Sub
End Class
