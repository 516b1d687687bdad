' Lays out a statement report as an ActiveReports class, filling its controls from shared record
' arrays that are loaded when the report starts. ReportStart shrinks the page so it fits only one
' pass of header, detail and footer, then calls MeisaiDataRead. FetchData keeps the report
' fetching until four shared index counters each equal the length of their record array.
' PageHeader_Format fills header fields on the first page only. Detail_Format fills the detail
' section from KihonRecord through helpers that write into numbered text boxes sharing a name
' prefix.
Option Strict Off
Option Explicit On

Imports DataDynamics.ActiveReports 
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ131_02
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "ActiveReports デザイナーで生成されたコード"
#Region "レポートコントロールのメンバ変数"
    Private WithEvents fldNKJgyMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label197 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSKKenCD_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKKenCD_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKKenCD_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKKenCD_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKKenCD_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKKenCD_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label198 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSKSvc01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKSvc01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKSvc02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKSvc02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label199 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSKGaku01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku02_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The five boxes in each of these groups match the count of 5 passed with their prefix in
    ''' Detail_Format.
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
#End Region
#End Region

#Region "レポート開始、終了、フェッチデータイベント"

    Private Sub AReportSJ131_02_FetchData(ByVal sender As System.Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

        ' And evaluates all four tests, so EOF is set only when every index has reached its
        ' array's length; while any one lags, another record is fetched.
        If NissuIdx = NissuRecord.Length And MeisaiIdx = MeisaiRecord.Length And SyukeiIdx = SyukeiRecord.Length And SyoguKaizenIdx = SyoguKaizenRecord.Length Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If

    End Sub

    Private Sub AReportSJ131_02_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' The paper height left after the top margin and the three sections is the unused space
        ' below them on the page.
        Dim BodyHeight As Double = Me.Document.Printer.PaperHeight - Me.PageSettings.Margins.Top - (Me.PageHeader.Height + Me.Detail.Height + Me.PageFooter.Height)

        ' Taking that space as the bottom margin, less 0.01 so the sections still fit, leaves room
        ' for only one detail per page.
        Me.PageSettings.Margins.Bottom = BodyHeight - 0.01

        MeisaiDataRead(2, 10, 2, 2)

    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        ' PageNo is shared with other code, so the first-page check depends on it not being
        ' incremented elsewhere before this event.
        PageNo += 1

        If PageNo = 1 Then

            MeisaiPageHeaderFormat(Me)

            ' For a value such as "12", Mid from position 2 yields "2", which StrConv turns into
            ' the full-width "２"; "99" leaves the field untouched.
            If KihonRecord(15) <> "99" Then
                fldSyougaiKbn.Text = StrConv(Mid(KihonRecord(15), 2), VbStrConv.Wide, 0)
            End If


        End If

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        Dim cls As YJComPreview.ClassAReportProc

        ' DetailNo is incremented before MeisaiDetailFormat runs, so that routine sees the current
        ' detail's number.
        DetailNo += 1

        MeisaiDetailFormat(Me)


        cls = New YJComPreview.ClassAReportProc

        cls.StringCutSetControl("fldNKJgyNo_", 10, KihonRecord(19), Me.Detail.Controls)
        cls.StringCutSetControl("fldNKNissuu_", 2, KihonRecord(20), Me.Detail.Controls)

        fldNKJgyMei.Text = ComReport.OtherJigyoMei(KihonRecord(19))

        ' When TeikyoPrint is set, the five boxes are shaded gray and left unfilled, so
        ' KihonRecord(35) is not shown.
        If TeikyoPrint = True Then
            TextBackColorGraySet("fldTkfScySky_", 5, Me.Detail.Controls)
        Else
            cls.StringCutSetControl("fldTkfScySky_", 5, KihonRecord(35), Me.Detail.Controls)
        End If

        ' Unlike the fldTkfScySky_ boxes, these are filled from KihonRecord(36) whatever
        ' TeikyoPrint holds.
        cls.StringCutSetControl("fldTkfSgk_", 5, KihonRecord(36), Me.Detail.Controls)

        cls = Nothing

    End Sub

#End Region
End Class
