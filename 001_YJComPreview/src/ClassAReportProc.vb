' Writes a value into a row of numbered report text boxes, one character per box, right-aligned.
Option Strict Off
Option Explicit On

Public Class ClassAReportProc
    ’帳票コントロール設定プロシージャー
    Public Sub StringCutSetControl(ByVal ControlMei As String, ByVal KetaCount As Integer, ByVal strValue As String, ByVal CtrlCollection As DataDynamics.ActiveReports.ControlCollection)
        Dim ctrl As DataDynamics.ActiveReports.TextBox
        ' One surplus character shares box 01: KetaCount 3 and "1234" fill "12", "3", "4".
        If Len(strValue) = KetaCount + 1 Then
            ctrl = CtrlCollection(ControlMei & "01")
            ctrl.Text = Mid(strValue, 1, 2)
            strValue = Mid(strValue, 2)
        Else
            ' Left-pads with spaces and keeps the last KetaCount characters, cutting off the front
            ' of longer values.
            strValue = Right(Space(KetaCount) & strValue, KetaCount)
            ctrl = CtrlCollection(ControlMei & "01")
            ctrl.Text = Mid(strValue, 1, 1)
        End If

        For i As Integer = 2 To KetaCount
            ctrl = CtrlCollection(ControlMei & Format(i, "00"))
            ctrl.Text = Mid(strValue, i, 1)
        Next
    End Sub

End Class
