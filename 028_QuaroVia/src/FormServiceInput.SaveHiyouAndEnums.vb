' Saves one month of cost rows for the service input form and supplies the form's enums and a
' time-to-hours helper. SaveHiyou picks the daily or monthly grid and copies each checked row into
' a HiyoInfoStruct array. It then deletes the matching rows in KoHiyoTable and writes each copied
' record back through SaveHiyoMeisaiData. The daily path repeats that delete-and-write for each
' date selected in GcCalendarService, while the monthly path does it once, dated at dteMonthEnd.
' Both paths narrow their deletes with the form's strSQLWhere and return False at the first failed
' SQL or save call.
Partial Public Class FormServiceInput
    Inherits System.Windows.Forms.Form

#Region " Window Variables "

#End Region

#Region " Window Functions "
    '///////////////////////////////////////////////////////////////////////
    '		"機能　 : 費用を登録する	(一ヶ月分)	新規・更新共用
    ' 		"引数　 : OyaID... IN... 親ID (新規 -1)
    ' 		"戻値　 : True:ＯＫ		　False:キャンセル
    '-----------------------------------------------------------------------
    Private Function SaveHiyou(ByVal OyaID As Integer) As Boolean

        Dim Grid As C1.Win.C1FlexGrid.C1FlexGrid
        ' HiyoInfo starts with one empty slot, but only the first Idx entries are saved, so that
        ' slot is ignored when no row is checked.
        Dim HiyoInfo(0) As HiyoInfoStruct
        Dim Idx As Integer = 0

        Dim Index As Integer
        ' When services and costs are shown together, only the daily grid is used whatever tab is
        ' selected; otherwise tab 0 means daily and any other tab means monthly.
        If DispMode = DataType.SvcAndHiyo Then
            Index = 0
        Else
            Index = TabHiyo.SelectedIndex
        End If
        If Index = 0 Then
            Grid = FGridHiyoDayList
        Else
            Grid = FGridHiyoMonthList
        End If

        'グリッドの内容をクラスにコピー（チェックボックスがＯＮのもの）
        With Grid
            For Row As Integer = 1 To .Rows.Count - 1
                ' Column 0 holds the check box and the other columns are read by fixed position,
                ' so reordering the grid's columns breaks this copy.
                If .Item(Row, 0) = True Then            'チェックボックスがＯＮ
                    ReDim Preserve HiyoInfo(Idx)

                    HiyoInfo(Idx).Code = CStr(.Item(Row, 1))
                    HiyoInfo(Idx).Meisyou = CStr(.Item(Row, 2))
                    HiyoInfo(Idx).ZnTanka = CInt(.Item(Row, 3))
                    HiyoInfo(Idx).ZeiGaku = CInt(.Item(Row, 6))
                    HiyoInfo(Idx).Suuryou = CInt(.Item(Row, 7))
                    HiyoInfo(Idx).Goukei = CInt(.Item(Row, 10))
                    HiyoInfo(Idx).HskKyfFlg = CByte(.Item(Row, 12))
                    ' FukaTani is 0 for daily rows and 1 for monthly rows, matching the two delete
                    ' filters below.
                    HiyoInfo(Idx).FukaTani = CByte(Index)

                    Idx += 1
                End If
            Next
        End With

        'コスト情報の登録
        Dim SvcDayStr As String
        Dim DelWhere As String
        If Index = 0 Then
            'サービス情報で複数日付選択？
            For ymd As Integer = 0 To GcCalendarService.Selections.Count - 1
                SvcDayStr = Format(GcCalendarService.Selections(ymd), "yyyyMMdd")
                '新規の際の親ＩＤセット
                If EditMode = EditType.modeNew Then
                    If DispMode = DataType.HiyoOnly Then
                        OyaID = -1
                    Else
                        OyaID += 1
                    End If
                End If

                '登録前に、該当領域の削除を実行する
                DelWhere = "DELETE FROM " & KoHiyoTable
                DelWhere &= strSQLWhere
                DelWhere &= " AND " & OyaIDField & " = " & OyaID
                DelWhere &= " AND SvcDay = " & SvcDayStr
                DelWhere &= " AND FukaTani = 0"
                If ComDB.ExecuteSQL(DelWhere, False) = False Then
                    Return False
                End If

                For i As Integer = 0 To Idx - 1
                    If SaveHiyoMeisaiData(OyaID, SvcDayStr, HiyoInfo(i)) = False Then
                        Return False
                    End If
                Next

            Next
        Else
            '月額情報は日付が月末でセットされる
            SvcDayStr = dteMonthEnd.ToString("yyyyMMdd")
            ' Monthly rows are saved with parent ID -1, and the delete below removes every
            ' FukaTani 1 row under strSQLWhere whatever its parent.
            OyaID = -1

            'まずは削除する
            DelWhere = "DELETE FROM " & KoHiyoTable
            DelWhere &= strSQLWhere
            DelWhere &= " AND FukaTani = 1"
            If ComDB.ExecuteSQL(DelWhere, False) = False Then
                Return False
            End If

            For i As Integer = 0 To Idx - 1
                If SaveHiyoMeisaiData(OyaID, SvcDayStr, HiyoInfo(i)) = False Then
                    Return False
                End If
            Next
        End If

        Return True

    End Function
#End Region

#Region " Window Enum "
    Private Enum EditType
        modeOff             'Button_F1押された時の状態（=0)
        modeNew             '追加登録 （=1)
        modeEdit            '更新登録（=2)
    End Enum
    Private Enum EditResultType
        None
        Update              '更新終了（=1)
        Delete              '削除終了（=2)
        AllDelete           '全日削除（=3)
    End Enum

    Private Enum DataType
        SvcAndHiyo
        SvcOnly
        HiyoOnly
    End Enum
#End Region

#Region "保険開始終了時刻から時間数を求める"
    Private Function TimeToNumber(ByVal strTime As String) As Decimal
        'パラメータをチェック（不正なら０を返す）
        If strTime Like "##:##" = False Then Return 0

        Dim Result As Decimal
        Dim ar As String() = Split(strTime, ":")
        ' Minutes become a fraction of an hour, so "09:30" gives 9 + 30/60 = 9.5.
        Result = CDec(CLng(ar(0)) + CLng(ar(1)) / 60)

        Return Result
    End Function
#End Region

End Class
