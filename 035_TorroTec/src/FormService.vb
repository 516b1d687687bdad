''' <summary>
''' Row 0 is the header row, so every loop here starts at row 1.
''' </summary>
Public Class FormService
    Dim SelectSvcList As String = ""
    Dim CloseCancel As Boolean = False

    ''' <summary>
    ''' Empty until OK succeeds. Codes are quoted and comma-joined, e.g. selecting codes 11 and 15
    ''' gives '11','15'.
    ''' </summary>
    ReadOnly Property SelectService()
        Get
            Return SelectSvcList
        End Get
    End Property

    ''' <summary>
    ''' フォームを閉じるとき
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FormService_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' OK closes the form from its handler only once a service is chosen, so nothing sets the
        ' flag now; when set, it blocks exactly one close and resets.
        If CloseCancel = True Then
            e.Cancel = True
            CloseCancel = False
        End If

    End Sub

    ''' <summary>
    ''' すべて選択ボタンをクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ButtonAllSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAllSelect.Click

        FGridService.Select(1, 0, FGridService.Rows.Count - 1, 1)

    End Sub

    ''' <summary>
    ''' クリアボタンをクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear.Click

        For intRow As Integer = 1 To FGridService.Rows.Count - 1
            FGridService.Rows(intRow).Selected = False
        Next

    End Sub

    ''' <summary>
    ''' 決定ボタンをクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click

        For intRow As Integer = 1 To FGridService.Rows.Count - 1
            If FGridService.Rows(intRow).Selected = True Then
                If SelectSvcList <> "" Then SelectSvcList += ","
                SelectSvcList += "'" & FGridService(intRow, 0) & "'"
            End If
        Next

        ' With nothing selected, warn the user and keep the dialog open; otherwise close with OK.
        If SelectSvcList = "" Then
            MsgBox("取り込むサービスを選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

End Class
