' Lays out a report whose page fits two detail sections. ReportStart sets the bottom margin and
' resets the shared RowNo counter, DetailFormat fills each detail, and FetchData ends the data
' once RowNo equals MAX_ROWS.
Option Strict On
Option Explicit On


Imports YJrsky02.ModuleYJrsky02
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Public Class AReportSeikyu2Ren

    '帳票オブジェクト

    Const MAX_ROWS As Long = 2

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub AReportSeikyu2_FetchData(ByVal sender As System.Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        If RowNo = MAX_ROWS Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If
    End Sub

    Private Sub AReportSeikyu2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        Dim xBotMargin As Double

        ' With paper 11.69, top 0.5 and detail 5, the margin is 1.19, less 0.01 gives 1.18,
        ' leaving room for exactly two details.
        xBotMargin = Me.Document.Printer.PaperHeight - Me.PageSettings.Margins.Top - Me.Detail.Height * 2
        Me.PageSettings.Margins.Bottom = CType(xBotMargin - 0.01, Single)

        'カウンタ初期化
        RowNo = 0

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim r As ActiveReport

        r = Me

        DetailFormat(r)

        ' The last row draws no cut line.
        If RowNo = MAX_ROWS Then
            Me.linCutLine.Visible = False
        End If
    End Sub

End Class
