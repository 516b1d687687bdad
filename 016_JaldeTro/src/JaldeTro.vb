' Three classes attach behaviour to existing form controls. Each class recolours a control while
' it has focus and restores the background colour it captured at bind time. BindControl must be
' called first, because it stores the controls in WithEvents fields and the handlers only fire
' once those fields are set. The kana class also sends the IME reading of a kanji control into a
' kana control, and clears the kana when the kanji empties. The postal class looks up an address
' in T_PostCode when the postal code differs from its value at focus-in, and clears the address
' when the code is cleared.
Imports GrapeCity.Win.Editors

Public Class ClassComEvent

#Region "---- Enumarate ----"



#End Region

#Region "---- Cass Variable ----"

    Private WithEvents FormControl As Control

    Private OrginColor As Color
    Private NewColor As Color

#End Region

    ''' <summary>
    ''' The colour is captured once here, so later changes to the control's BackColor made elsewhere
    ''' are overwritten on the next LostFocus. Binding again moves the WithEvents handlers to the
    ''' new control.
    ''' </summary>
    Public Sub BindControl(ByVal Ctrl As Control, ByVal SetColor As Color)

        '-- Set Each Part --
        FormControl = Ctrl
        OrginColor = FormControl.BackColor
        NewColor = SetColor

    End Sub

#Region "---- Cass Control Event ----"

    Private Sub FormControl_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FormControl.GotFocus

        FormControl.BackColor = NewColor

    End Sub
    Private Sub FormControl_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FormControl.LostFocus

        FormControl.BackColor = OrginColor

    End Sub

#End Region

End Class

'================================================================
'   仮名付き漢字コントロール用バインディングクラス
'================================================================
Public Class ClassComKanaEvent

#Region "---- Enumarate ----"



#End Region

#Region "---- Cass Variable ----"

    Private WithEvents KanjiControl As Control
    Private WithEvents KanaControl As Control

    Private OrginColorKanji As Color
    Private OrginColorKana As Color

    Private NewColor As Color

#End Region

    ''' <summary>
    ''' Mode value 0 is passed to the GcIme output binding, so the reading produced while typing in
    ''' the kanji control is written into the kana control.
    ''' </summary>
    Public Sub BindControl(ByRef GcImeCtrl As GcIme, ByVal KanjiCtrl As Control, ByVal KanaCtrl As Control, ByVal SetColor As Color)
        '-- IME上書きバインド(漢字入力時に仮名を表示する) --
        GcImeCtrl.SetReadingStringOutput(KanjiCtrl, New ReadingStringOutput(KanaCtrl, CType(0, ReadingStringOutputMode)))

        '-- Set Each Part --
        KanjiControl = KanjiCtrl                            '-- 漢字コントロール設定 --
        KanaControl = KanaCtrl                              '-- カナコントロール設定 --

        OrginColorKanji = KanjiControl.BackColor            '-- 漢字フォーカスイン前背景色保存 --
        OrginColorKana = KanaControl.BackColor              '-- カナフォーカスイン前背景色保存 --

        NewColor = SetColor                                 '-- フォーカスイン後背景色保存 --

    End Sub

#Region "---- Cass Control Event ----"

    '-- 漢字が消えたら仮名も消す --
    Private Sub KanjiControl_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles KanjiControl.TextChanged

        ' Only a fully empty kanji box clears the kana, and partial edits leave the kana text
        ' alone.
        If KanjiControl.Text = "" Then
            KanaControl.Text = ""
        End If

    End Sub
    Private Sub Control_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KanjiControl.GotFocus, KanaControl.GotFocus

        ' Any sender other than the kanji control is treated as the kana control, since both are
        ' routed to this one handler.
        If sender Is KanjiControl Then
            KanjiControl.BackColor = NewColor
        Else
            KanaControl.BackColor = NewColor
        End If

    End Sub
    Private Sub Control_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KanjiControl.LostFocus, KanaControl.LostFocus

        If sender Is KanjiControl Then
            KanjiControl.BackColor = OrginColorKanji
        Else
            KanaControl.BackColor = OrginColorKana
        End If

    End Sub

#End Region

End Class

'================================================================
'   郵便番号(7桁)住所取得イベント
'================================================================
Public Class ClassComPostCDEvent

    Private WithEvents PostControl As GcMask     '-- 郵便番号コントロール --
    Private WithEvents AddrControl As GcTextBox '-- 住所コントロール --

    Private OrginColorPost As Color             '-- 郵便番号のオリジナル色 --
    Private OrginColorAddr As Color             '-- 住所のオリジナル色 --
    Private NewColor As Color                   '-- フォーカス取得後色 --

    ''' <summary>
    ''' Holds the postal text at focus-in, so LostFocus can skip the database query when nothing
    ''' changed.
    ''' </summary>
    Private OldPostCD As String

    Public Sub BindControl(ByVal PostCDCtrl As GcMask, ByRef AddressCtrl As GcTextBox, ByVal SetColor As Color)

        PostControl = PostCDCtrl                                '-- 郵便番号コントロール設定 --
        AddrControl = AddressCtrl                               '-- 住所コントロール設定 --

        OrginColorPost = PostControl.BackColor                  '-- 郵便番号のオリジナル色 --
        OrginColorAddr = AddrControl.BackColor                  '-- 住所のオリジナル色 --

        NewColor = SetColor

    End Sub

#Region "---- Cass Control Event ----"

    Private Sub PostControl_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PostControl.TextChanged

        ' Clearing is keyed on Value, while the lookup in LostFocus compares Text.
        If PostControl.Value = "" Then
            '-- 郵便番号がクリアされる時は住所もクリア --
            AddrControl.Text = ""
        End If

    End Sub
    Private Sub PostControl_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PostControl.GotFocus

        PostControl.BackColor = NewColor
        OldPostCD = PostControl.Text

    End Sub
    Private Sub PostControl_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PostControl.LostFocus

        Dim tempPostCD As String

        PostControl.BackColor = OrginColorPost

        ' For example, focus enters with "1000001" and leaves unchanged, so no query runs and any
        ' manual address edits survive. If it leaves as "1500001", the query runs and overwrites
        ' the address.
        tempPostCD = PostControl.Text

        ' An empty code skips the lookup and leaves the address as it is.
        If tempPostCD = "" Then Return

        '-- 今郵便番号コードと前フォーカス取得時の郵便番号が異なっていればマスタから住所を取得してセットする --
        If tempPostCD <> OldPostCD Then

            Dim sql As String, ComDB As IxtaTix.ClassComDB
            Dim ds As DataSet, rc As Boolean, Addr As String

            sql = "SELECT Address FROM T_PostCode"
            ' Doubling apostrophes keeps the code inside the quoted SQL literal.
            sql = sql & " WHERE PostCode = '" & tempPostCD.Replace("'", "''") & "'"

            ComDB = New IxtaTix.ClassComDB
            ComDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbPostCD, "", "", "")

            ds = New DataSet
            rc = ComDB.DataFill(ds, sql, "PostCode", False)
            ComDB = Nothing

            ' Because Addr starts empty, a failed DataFill or a code with no matching row blanks
            ' the address field. When rows match, only the first row's first column is used.
            Addr = ""
            If rc = True Then
                If ds.Tables(0).Rows.Count > 0 Then
                    Addr = ds.Tables(0).Rows(0).Item(0).ToString
                End If
            End If

            ds.Dispose()

            AddrControl.Text = Addr

        End If

    End Sub

    Private Sub AddrControl_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddrControl.GotFocus

        AddrControl.BackColor = NewColor
        ' Placing the caret at the end lets the user append to a looked-up address instead of
        ' overwriting it.
        AddrControl.SelectionStart = Len(AddrControl.Text)

    End Sub
    Private Sub AddrControl_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddrControl.LostFocus

        AddrControl.BackColor = OrginColorAddr

    End Sub

#End Region

End Class
