' Lays out one page-based ActiveReports form whose row loop, page numbering and detail filling are
' all driven by counters and record arrays kept in ModuleSeikyuReport and ModuleCydeVio.
' ReportStart runs first: it sizes the bottom margin and calls MeisaiDataRead before any row is
' fetched. FetchData then keeps asking for rows until three shared indexes all reach the ends of
' their arrays. Each page header bumps the shared page counter and fills header data on page 1
' only. Each detail row bumps the shared detail counter, runs the shared detail formatter, then
' spreads KihonRecord fields across groups of numbered text boxes.
Option Strict Off
Option Explicit On

Imports ActiveReports.Document
Imports YJComWait.YJComWait
Imports DordaVo.MyString
Imports DordaVo.ClassInseki
Imports DordaVo.ClassSql
Imports DordaVo.FileOpen
Imports DordaVo.ComReport
Imports YJComPreview.ClassAReportProc

Partial Public Class AReportSJ131_03
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "プロパティー"
    ''' <summary>
    ''' Boxes sharing a prefix and an _01, _02 … suffix form groups that helpers reach by prefix and
    ''' count, as Detail_Format does for the fldTkfScySky_ and fldTkfSgk_ groups with a count of 5.
    ''' </summary>
    Private WithEvents fldJkyNo_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label68 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJkyMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label69 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJidouMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyMeiS As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label70 As DataDynamics.ActiveReports.Label
    Private WithEvents fldChiikiKbn As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label72 As DataDynamics.ActiveReports.Label
    Private WithEvents fldRyoFtnJgn_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnJgn_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnJgn_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnJgn_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnJgn_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label73 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSyougaiKbn As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label74 As DataDynamics.ActiveReports.Label
    Private WithEvents Label75 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyNoK_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoK_10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label76 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKekka As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label77 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKekkaGaku_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKekkaGaku_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKekkaGaku_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKekkaGaku_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKekkaGaku_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label78 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyMeiK As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label192 As DataDynamics.ActiveReports.Label
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' These five boxes are either grayed or filled from KihonRecord(35) in Detail_Format,
    ''' depending on TeikyoPrint.
    ''' </summary>
    Private WithEvents fldTkfScySky_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfScySky_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfScySky_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfScySky_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfScySky_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTkfSgk_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfSgk_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfSgk_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfSgk_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfSgk_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    Private WithEvents CrossSectionBox1 As DataDynamics.ActiveReports.CrossSectionBox
#End Region

    ''' <summary>
    ''' Ends the report only when all three indexes equal their array lengths; if any one is short,
    ''' another row is requested. This handler only reads the indexes and never advances them.
    ''' </summary>
    Private Sub AReportSJ131_03_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData

        If _
            ModuleSeikyuReport.NissuIdx = ModuleSeikyuReport.NissuRecord.Length And _
            ModuleSeikyuReport.MeisaiIdx = ModuleSeikyuReport.MeisaiRecord.Length And _
            ModuleSeikyuReport.SyukeiIdx = ModuleSeikyuReport.SyukeiRecord.Length Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If

    End Sub

    ''' <summary>
    ''' Computes the bottom margin before data is read, from section heights fixed at design time.
    ''' For example, paper height 11.69, top margin 0.3 and sections of 1.5 + 8.0 + 1.0 leave 0.89;
    ''' after the small deduction the margin becomes 0.88. This makes the header, detail and footer
    ''' fill the page height exactly.
    ''' </summary>
    Private Sub AReportSJ131_03_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        '印刷先/ページフッターの下端とページフッターの印字位置とページフッターの
        '高さの差の分、下端に余白を設定する。 2006/05/26
        Dim ftrBottomMargin As Double = Me.Document.Printer.PaperHeight - Me.PageSettings.Margins.Top - _
                                        (Me.PageHeader.Height + Me.Detail.Height + Me.PageFooter.Height)
        '誤差分 0.01 を引く
        Me.PageSettings.Margins.Bottom = CSng(ftrBottomMargin - 0.01)
        '明細行データ読込み、ページ合計クリア
        ModuleSeikyuReport.MeisaiDataRead(2, 10, 2, 0)

    End Sub

    ''' <summary>
    ''' The page counter is shared module state and is raised on every header format, so page 1 is
    ''' whichever page first brings it to 1.
    ''' </summary>
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ModuleSeikyuReport.PageNo = ModuleSeikyuReport.PageNo + 1
        ' Header data is filled only on the first page; later pages skip both the shared header
        ' formatter and the box below.
        If ModuleSeikyuReport.PageNo = 1 Then
            ModuleSeikyuReport.MeisaiPageHeaderFormat(Me)
            '2017/02/07 修正開始 窓口問合せNo.557
            If Not (ModuleCydeVio.KihonRecord(15) = "99") Then
                ' Mid(..., 2) drops the first character and StrConv widens the rest to full-width,
                ' so "12" is shown as "２". When the field is "99", the box is left untouched.
                Me.fldSyougaiKbn.Text = StrConv(Mid(ModuleCydeVio.KihonRecord(15), 2), vbWide)
            End If
            '2017/02/07 修正終了 窓口問合せNo.557
        End If
    End Sub

    ''' <summary>
    ''' DetailNo is incremented before MeisaiDetailFormat runs, so that formatter sees the number of
    ''' the row being formatted.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        '明細行
        ModuleSeikyuReport.DetailNo = ModuleSeikyuReport.DetailNo + 1
        '明細行単位のセット
        ModuleSeikyuReport.MeisaiDetailFormat(Me)

        ' A new helper instance is created for every detail row. Each StringCutSetControl call
        ' receives a prefix, a box count, the source string and the detail section's controls.
        ' Both the number boxes and the name box take their values from KihonRecord(19).
        With New YJComPreview.ClassAReportProc
            '事業所番号
            .StringCutSetControl("fldNKJgyNo_", 10, ModuleCydeVio.KihonRecord(19), Me.Detail.Controls)
            '日数
            .StringCutSetControl("fldNKNissuu_", 2, ModuleCydeVio.KihonRecord(20), Me.Detail.Controls)

            '２０１０集計分類追加による修正 ***ここから
            'OtherJigyoMei関数を呼び、事業所名称を取得する。
            Me.fldNKJgyMei.Text = ModuleCydeVio.ComReport.OtherJigyoMei(ModuleCydeVio.KihonRecord(19))
            '２０１０集計分類追加による修正 ***ここまで

            If ModuleCydeVio.TeikyoPrint = True Then
                ' When TeikyoPrint is set, the five boxes are grayed and KihonRecord(35) is not
                ' written to them.
                ModuleSeikyuReport.TextBackColorGraySet("fldTkfScySky_", 5, Me.Detail.Controls)
            Else
                ' When TeikyoPrint is not set, the same five boxes receive KihonRecord(35) instead
                ' of being grayed.
                .StringCutSetControl("fldTkfScySky_", 5, ModuleCydeVio.KihonRecord(35), Me.Detail.Controls)
            End If
            ' Unlike the group above, this group is filled from KihonRecord(36) whatever
            ' TeikyoPrint holds.
            .StringCutSetControl("fldTkfSgk_", 5, ModuleCydeVio.KihonRecord(36), Me.Detail.Controls)

        End With
    End Sub
End Class
