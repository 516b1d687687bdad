' Validates the entry form before a record is saved: InputCheck checks the main record and
' RiyoHosokuInputCheck checks the rows of one of two sub-grids. Dates are compared as yyyyMMdd
' integers, with 99999999 standing for a missing date. InputCheck tests, in order, the date range,
' the city selection, the history rows held in dsSikyu, the recipient-number length, and a count
' query run through ComDB.GetScalar. Each check stops at its first failure: it shows a message,
' moves focus to the offending control and returns False.
Option Explicit On

Imports System.Windows.Forms.Form

Partial Public Class FormSikyuJouhou
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' EditMode is compared with these values, and TYPE_CORRECT makes both overlap checks skip the
    ''' record being corrected.
    ''' </summary>
    Private Enum EditType
        TYPE_NEW = 0
        TYPE_ADD = 1
        TYPE_CORRECT = 2
        TYPE_OFF = 3
    End Enum

    Private Function InputCheck() As Boolean
        Dim iDateFrom As Integer
        Dim iDateTo As Integer
        Dim i As Integer
        Dim sSQL As String
        Dim iCount As Object

        If Not GcDateFrom.Value.HasValue Then
            MsgBox("有効開始日を入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcDateFrom.Focus()
            InputCheck = False
            Exit Function
        Else
            ' Integer yyyyMMdd keeps date order numeric, e.g. 2020-07-09 becomes 20200709. An
            ' empty end date becomes 99999999, an open end that overlaps every later start.
            iDateFrom = Format(GcDateFrom.Value, "yyyyMMdd")
            iDateTo = IIf(Not GcDateTo.Value.HasValue, 99999999, Format(GcDateTo.Value, "yyyyMMdd"))
            ' The end date is required and order-checked only when CheckTo is ticked.
            If CheckTo.Checked = True Then
                If Not GcDateTo.Value.HasValue Then
                    MsgBox("有効終了日を入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                    GcDateTo.Focus()
                    InputCheck = False
                    Exit Function
                End If
                If iDateFrom > iDateTo Then
                    MsgBox("有効開始日と有効終了日が逆転しています。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                    GcDateFrom.Focus()
                    InputCheck = False
                    Exit Function
                End If
            End If
        End If

        If ComboCityName.SelectedIndex < 0 Then
            MsgBox("市町村を選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            ComboCityName.Focus()
            InputCheck = False
            Exit Function
        End If

        '重複チェック用に処理
        '他履歴との有効開始日が重複する場合はエラー
        '対象履歴の有効開始日は除く
        For i = 1 To FGridRireki.Rows.Count - 1
            ' Column 7 holds each grid row's index into dsSikyu.Tables(0). Two periods overlap
            ' when each starts no later than the other ends. For example, an existing
            ' 20200101–20201231 and a new 20201201–99999999 give 20200101<=99999999 and
            ' 20201231>=20201201, so this is an error.
            If Not (EditMode = EditType.TYPE_CORRECT And i = RirekiRowNo) Then
                If (dsSikyu.Tables(0).Rows(FGridRireki.Item(i, 7))("FromDay") <= iDateTo And
                    dsSikyu.Tables(0).Rows(FGridRireki.Item(i, 7))("ToDay") >= iDateFrom) Then
                    MsgBox("有効期間が登録済みの履歴と重複しています。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                    GcDateFrom.Focus()
                    Return False
                End If
            End If
        Next

        ' The recipient number must be exactly 10 characters.
        If Len(GcTextJukyuNo.Text) <> 10 Then
            MsgBox("受給者証番号が不正です。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcTextJukyuNo.Focus()
            InputCheck = False
            Exit Function
        End If

        ' Repeats the overlap test in the database, limited to the same city code and recipient
        ' number. Doubling single quotes keeps the text inside its SQL literals.
        sSQL = "SELECT COUNT(*) FROM T024_Shikyuu"
        sSQL = sSQL & " WHERE ShicyousonCD = '" & Replace(LabelCityCD.Text, "'", "''") & "'"
        sSQL = sSQL & " AND JkyNo = '" & Replace(GcTextJukyuNo.Text, "'", "''") & "'"
        sSQL = sSQL & " AND FromDay <= " & iDateTo
        sSQL = sSQL & " AND ToDay >= " & iDateFrom

        ' When correcting, the stored row matching the grid's current row by ShikyuuKanriID and
        ' FromDay is excluded so the record does not clash with itself.
        If EditMode = EditType.TYPE_CORRECT Then
            sSQL = sSQL & " AND NOT (ShikyuuKanriID = " & dsSikyu.Tables(0).Rows(FGridRireki.Item(FGridRireki.Row, 7))("ShikyuuKanriID")
            sSQL = sSQL & " AND FromDay = " & dsSikyu.Tables(0).Rows(FGridRireki.Item(FGridRireki.Row, 7))("FromDay") & ")"
        End If

        iCount = New Object
        ' A failed query returns False without a message from this method.
        If Not ComDB.GetScalar(sSQL, iCount, True) Then
            Return False
        End If
        If CInt(iCount) > 0 Then
            MsgBox("同一の市町村、受給者証番号がすでに登録されています。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcTextJukyuNo.Focus()
            InputCheck = False
            Exit Function
        End If
        Return True
    End Function

    '**********************************************************************
    '   利用者負担額、補足給付額の入力チェック
    '       SelValue=0:利用者負担額、=1:補足給付額
    '                                                       2020.07.09
    '**********************************************************************
    Private Function RiyoHosokuInputCheck(ByVal SelValue As Integer) As Boolean
        Dim i As Integer
        Dim StDate As Integer
        Dim FnDate As Integer
        Dim PStDate As Integer, PFnDate As Integer
        Dim dtFrom As Control
        Dim msgtxt As String
        Dim fgrid As C1.Win.C1FlexGrid.C1FlexGrid

        StDate = 0 : FnDate = 0 : PStDate = 0 : PFnDate = 0 : msgtxt = ""
        ' SelValue 0 selects the user-burden grid; any other value selects the
        ' supplementary-benefit grid. The same value is also used as the tab index.
        If SelValue = 0 Then
            fgrid = FGridRiyoFtn
            dtFrom = GcDateRiyoFtnFrom
            msgtxt = "利用者負担額"
        Else
            fgrid = FGridHosoku
            dtFrom = GcDateHosokuFrom
            msgtxt = "補足給付額"
        End If
        For i = 1 To fgrid.Rows.Count - 1
            ' User data holds the start date in column 0 and the end date in column 2, both as
            ' yyyyMMdd integers.
            StDate = fgrid.GetUserData(i, 0)
            FnDate = fgrid.GetUserData(i, 2)
            If StDate = 99999999 Then
                '「開始日入力なし」はエラー
                MsgBox(msgtxt & "の開始日を入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                TabSikyu.SelectedIndex = SelValue
                dtFrom.Focus()
                Return False
            ElseIf StDate > FnDate Then
                ' 開始・終了の大小チェック
                MsgBox(msgtxt & "の開始日と終了日が逆転しています。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                TabSikyu.SelectedIndex = SelValue
                dtFrom.Focus()
                Return False
            ElseIf StDate <= PFnDate And FnDate >= PStDate Then
                ' 履歴の期間重複チェック
                MsgBox(msgtxt & "に期間が重複する履歴があります。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                TabSikyu.SelectedIndex = SelValue
                dtFrom.Focus()
                Return False
            End If
            PStDate = StDate : PFnDate = FnDate
        Next
        Return True
    End Function

End Class
