''' <summary>
''' Progress window for long jobs: the caller sets the maximum, value and message, shows the form,
''' advances BarValue step by step and closes it. The setters keep the value inside the bar's range
''' and, while the form is visible, repaint at once so progress shows even though the caller's loop
''' keeps the UI thread busy.
''' </summary>
Public Class FormWait

    '=========================================================================================
    '　機能：処理中の待ち画面（進捗バーとメッセージ）
    '
    '　使い方：BarMaxValue, BarValue, WaitMessage を入れて Show し、処理の進みに合わせて BarValue を入れ、
    '　　　　　終わったら Close する。
    '=========================================================================================

    'バー最大値
    Public Property BarMaxValue() As Integer
        Get
            Return ProgressBar1.Maximum
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Then Value = 0
            ' Value is pulled down first, e.g. from 8 to 5 when the maximum becomes 5.
            If ProgressBar1.Value > Value Then ProgressBar1.Value = Value
            ProgressBar1.Maximum = Value
        End Set
    End Property

    'バー現在値（最大値を超える値は最大値にする）
    Public Property BarValue() As Integer
        Get
            Return ProgressBar1.Value
        End Get
        Set(ByVal Value As Integer)
            If Value < ProgressBar1.Minimum Then Value = ProgressBar1.Minimum
            If Value > ProgressBar1.Maximum Then Value = ProgressBar1.Maximum
            ProgressBar1.Value = Value
            '処理中でも進みが見えるように描き直す
            If Me.Visible Then
                ProgressBar1.Refresh()
                Application.DoEvents()
            End If
        End Set
    End Property

    'メッセージ
    Public Property WaitMessage() As String
        Get
            Return LabelMessage.Text
        End Get
        Set(ByVal Value As String)
            LabelMessage.Text = Value
            If Me.Visible Then LabelMessage.Refresh()
        End Set
    End Property

End Class
