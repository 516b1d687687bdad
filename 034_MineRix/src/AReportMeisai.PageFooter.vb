' Fills the detail report's page footer with totals just before it prints. Each footer field named
' "fld…" is blanked first, and only page 1 is refilled, so later pages show just the page count
' and number. Amounts come from running sums kept elsewhere in the class and from positions in the
' CSVItem array. The record-type code in CSVItem(19) and the flag in CSVItem(18) choose which
' items fill the service-fee and food fields.
Option Strict Off
Option Explicit On

Imports DataDynamics.ActiveReports

Partial Public Class AReportMeisai
    Inherits DataDynamics.ActiveReports.ActiveReport

    '集計変数

    Private Sub PageFooter_BeforePrint(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageFooter.BeforePrint

        ' Declared Object so that Name and Text resolve by late binding, which Option Strict Off
        ' permits.
        Dim wCont As Object

        For Each wCont In Me.PageFooter.Controls
            ' The page count and page number fields are excluded so they still print on every
            ' page.
            If Mid(wCont.Name, 1, 3) = "fld" And wCont.Name <> "fldPageCnt" And wCont.Name <> "fldPageNo" Then
                wCont.Text = ""
            End If
        Next wCont

        ' This retitling pairs with the branch below where CSVItem(7) rather than CSVItem(8) fills
        ' fldKfhAgnGak.
        If CSVItem(19) = 6 And CSVItem(18) <> 0 Then
            lblSkgAgn.Text = "- 高額ｻｰﾋﾞｽ費"
        End If

        ' Pages after the first keep the blanks set above.
        If fldPageNo.Value > 1 Then Exit Sub

        fldHkfSyhSum.Value = SyokuhiSum     '食費合計
        fldHkfKnsSum.Value = KounetuSum     '光熱費合計
        fldHkfKeiSum.Value = HosokuSum      '補足給付合計
        fldTkhKngSum.Value = TokuteiHiyoSum '特定入所者介護サービス費用合計
        fldTktZeiSum.Value = TokuteiZeiSum  '[特定]端数処理済消費税額合計
        fldTkhKeiSm1.Value = TokuteiAllSum  '[特定]合計額

        ' Code 99 leaves the user rebate empty instead of showing CSVItem(17).
        If CSVItem(19) = 99 Then
            fldRfnJgnGak.Text = ""
        Else
            fldRfnJgnGak.Value = CInt(CSVItem(17))        '利用者還付額
        End If

        fldKfhKeiGk1.Value = CInt(CSVItem(5))          '保険 給付額計
        Dim wHCnt As Integer = 0
        ' Example: with code 6, flag 0, item 6 = 100 and item 7 = 20, the service fee is 120 and
        ' food takes item 8.
        If CSVItem(19) = 6 And CSVItem(18) <> 0 Then  '登録済み地域単価変更
            fldKfhScsGk1.Value = CInt(CSVItem(6))          '保険 サービス費　明細行
            wHCnt = CInt(CSVItem(6))
            fldKfhAgnGak.Value = CInt(CSVItem(7))          '保険 食費　明細行
        Else
            If CSVItem(19) = 6 Then
                fldKfhScsGk1.Value = CInt(CSVItem(6)) + CInt(CSVItem(7))          '保険 サービス費　明細行
                wHCnt = CInt(CSVItem(6)) + CInt(CSVItem(7))
            Else
                fldKfhScsGk1.Value = CInt(CSVItem(6))          '保険 サービス費　明細行
                wHCnt = CInt(CSVItem(6))
            End If
            fldKfhAgnGak.Value = CInt(CSVItem(8))          '保険 食費　明細行
        End If
        fldKfhJjsGk1.Value = CInt(CSVItem(9))          '保険 特定介護サービス　明細行
        fldKfhRfnSum.Value = CInt(CSVItem(10))         '保険 還付額　明細行
        fldHkfKeiGak.Value = CInt(CSVItem(11))         '補足 給付額計
        fldHkfScsGk1.Value = CInt(CSVItem(12))         '補足 家族療養費　明細行
        fldHkfRfnSum.Value = CInt(CSVItem(13))         '補足 還付額　明細行
        fldTkhKeiSm2.Value = CInt(CSVItem(16))         '特定　還付額  自立登録者以外表示  
        Dim wHCnt1 As Integer = 0
        Dim wHCnt2 As Integer = 0

        fldKfhRfnGak.Value = CInt(CSVItem(10))            '保険還付額①
        fldHkfRfnGak.Value = CInt(CSVItem(13))            '補足還付額②
        fldTkhKeiGak.Value = CInt(CSVItem(16))            '特定還付額
        fldAllRfnSm1.Value = CInt(CSVItem(10)) + CInt(CSVItem(13)) + CInt(CSVItem(16)) '合計
        wHCnt1 = CInt(CSVItem(10)) + CInt(CSVItem(13)) + CInt(CSVItem(16))    '④
        ' When the flag is nonzero, wHCnt2 stays 0, so the grand total equals the rebate sum
        ' alone.
        If CSVItem(18) = 0 Then                     '更新レコードではない
            fldKfhScsGk2.Value = wHCnt                  '保険還付額内訳・サービス費⑤
            fldKfhJjsGk2.Value = CInt(CSVItem(9))             '保険還付額内訳・特定介護⑥
            fldHkfScsGk2.Value = CInt(CSVItem(12))            '補足還付額内訳・家族療養費⑦
            fldAllRfnSm2.Value = wHCnt + CInt(CSVItem(9)) + CInt(CSVItem(12))   '合計⑧
            wHCnt2 = wHCnt + CInt(CSVItem(9)) + CInt(CSVItem(12))   '⑧
        End If
        ' Example: rebates 100 + 20 + 30 = 150 plus a breakdown of 200 prints 350.
        fldAllRfnSum.Value = wHCnt1 + wHCnt2

    End Sub

End Class
