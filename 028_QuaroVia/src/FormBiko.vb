'20070130 FormBiko_LoadŒC
Imports DordaVo

Public Class FormBiko

    ''' <summary>
    ''' The caret starts after the existing remark, so typing appends to it.
    ''' </summary>
    Private Sub FormBiko_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ''ƒJ[ƒ\ƒ‹ˆÊ’u‚ğ–öƒf[ƒ^‚ÌÅŒã‚Ö
        GcTextBiko.SelectionStart = Len(GcTextBiko.Text)

    End Sub

    ''2006/11/13
    Private Sub ButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear.Click

        GcTextBiko.Text = ""

    End Sub

    ''2006/11/14
    Private Sub GcTextBiko_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcTextBiko.TextChanged
        ''‹ô”“‚Ì»—pƒTƒuƒ‹[ƒ`ƒ“
        Dim xxClass As ClassComProc
        Dim strBiko As String
        strBiko = GcTextBiko.Text
        ' Line breaks are removed, so the remark stays one line even though Multiline is set for
        ' wrapping.
        strBiko = Replace(strBiko, vbNewLine, "")
        xxClass = New ClassComProc
        strBiko = xxClass.RemoveSQLErrString(strBiko)
        xxClass = Nothing
        ' Rewriting Text moves the caret, so it is put back where the edit left it, less the
        ' characters removed before it.
        Dim intPos As Integer = GcTextBiko.SelectionStart - (Len(GcTextBiko.Text) - Len(strBiko))
        If strBiko <> GcTextBiko.Text Then
            GcTextBiko.Text = strBiko
            GcTextBiko.SelectionStart = Math.Max(0, intPos)
        End If

    End Sub

End Class
