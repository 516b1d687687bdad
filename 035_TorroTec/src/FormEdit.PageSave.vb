Partial Public Class FormEdit
    Inherits Form

#Region "Windows フォーム デザイナーで必要です。"
#End Region

#Region "クラス内宣言"

#End Region
#Region "内部処理"
    '========================================================================================
    '機　能：日々・明細・集計設定内容を記録セットへ保存する
    '========================================================================================
    Private Sub PageSave()
        ' Each section rebuilds dv for every grid row or column, filtered to the single record for
        ' the current page and that position. That makes dv(0) the record to update, and a count
        ' of 0 means a new record is needed.
        Dim dv As DataView = Nothing    '対象処理ビュー
        Dim myDrv As DataRowView = Nothing    '記録セット変更時使用行ビュー
        Dim BELVADEX As New DordaVo.ClassComProc  '汎用処理クラスインスタンス生成

        Dim dtmp As String              '一時格納変数
        Dim stmp As String              '一時格納変数
        Dim Filter As String            '抽出条件
        Dim iRow As Integer             '走査行ポインタ
        Dim i As Integer
        '①日々データ部	
        For iRow = 0 To FGridNissu.Rows.Count - 1
            ' The grid row index starts at 0 while GyouNo starts at 1, so grid row 0 maps to
            ' GyouNo 1. On page 2, for example, the filter is "PageNo = 2 AND GyouNo = 1".
            Filter = "PageNo = " & CurPage.ToString & " AND GyouNo = " & iRow + 1
            dv = New DataView(dsSeikyu.Tables("Nissu"), Filter, "", DataViewRowState.CurrentRows)

            ' Column 2 holds the service type code. A blank code means the row is treated as
            ' empty, so any matching record is deleted instead of saved.
            stmp = Trim(BELVADEX.NothingToBlank(FGridNissu(iRow, 2)))
            With BELVADEX
                If stmp <> "" Then
                    If dv.Count = 0 Then
                        ' AddNew creates the record through the filtered view, and it joins the
                        ' Nissu table when EndEdit commits it.
                        myDrv = dv.AddNew
                    Else
                        myDrv = dv(0)
                    End If
                    myDrv.BeginEdit()
                    myDrv("PageNo") = CurPage
                    myDrv("GyouNo") = iRow + 1
                    myDrv("SvcSyuruiCD") = stmp
                    'From
                    dtmp = .NothingToBlank(FGridNissu(iRow, 4))
                    ' An empty From cell is stored as 99999999 rather than left empty. A filled
                    ' cell is parsed with CDate and stored as its eight-digit yyyyMMdd integer. A
                    ' cell that CDate cannot parse raises an exception here.
                    If dtmp = "" Then
                        myDrv("FromDay") = 99999999
                    Else
                        myDrv("FromDay") = CInt(CDate(dtmp).ToString("yyyyMMdd"))
                    End If
                    'To
                    dtmp = .NothingToBlank(FGridNissu(iRow, 6))
                    ' The To date follows the same rule as the From date: 99999999 when the cell
                    ' is empty, otherwise the yyyyMMdd integer.
                    If dtmp = "" Then
                        myDrv("ToDay") = 99999999
                    Else
                        myDrv("ToDay") = CInt(CDate(dtmp).ToString("yyyyMMdd"))
                    End If
                    myDrv("RiyouNissuu") = .BlankToZero(FGridNissu(iRow, 8))
                    myDrv("NyuuinCnt") = .BlankToZero(FGridNissu(iRow, 10))
                    myDrv("GaihakuCnt") = .BlankToZero(FGridNissu(iRow, 12))

                    myDrv.EndEdit()
                Else
                    If dv.Count > 0 Then
                        ' Delete(0) only marks the record as deleted. It is physically removed
                        ' when AcceptChanges runs at the end of the method.
                        dv.Delete(0)
                    End If
                End If
            End With
            dv.Dispose()
            dv = Nothing
        Next

        '②明細データ部	
        For iRow = 1 To FGridMeisai.Rows.Count - 1
            Filter = "PageNo = " & CurPage.ToString & " AND GyouNo = " & iRow
            dv = New DataView(dsSeikyu.Tables("Meisai"), Filter, "", DataViewRowState.CurrentRows)
            ' Column 3 holds the service code. A blank value marks the row as empty, and the
            ' existing record for this page and row is deleted.
            stmp = BELVADEX.NothingToBlank(FGridMeisai.Item(iRow, 3))
            If stmp <> "" Then
                If dv.Count = 0 Then
                    myDrv = dv.AddNew
                Else
                    myDrv = dv(0)
                End If
                myDrv.BeginEdit()
                myDrv("PageNo") = CurPage
                myDrv("GyouNo") = iRow
                myDrv("SvcCD") = stmp
                myDrv("ServiceName") = BELVADEX.NothingToBlank(FGridMeisai.Item(iRow, 2))
                myDrv("Tanisuu") = BELVADEX.BlankToZero(FGridMeisai.Item(iRow, 4))
                myDrv("SvcCnt") = BELVADEX.BlankToZero(FGridMeisai.Item(iRow, 5))
                myDrv("TanisuuSum") = BELVADEX.BlankToZero(FGridMeisai.Item(iRow, 6))
                myDrv("Tekiyou") = BELVADEX.NothingToBlank(FGridMeisai.Item(iRow, 7))
                myDrv("TankaKbn") = BELVADEX.NothingToBlank(FGridMeisai.Item(iRow, 8))
                myDrv("Gekihen") = BELVADEX.NothingToBlank(FGridMeisai.Item(iRow, 9))
                ' RiyoFutan is read from the user data attached to column 4 of the row, not from a
                ' visible cell.
                myDrv("RiyoFutan") = BELVADEX.BlankToZero(FGridMeisai.GetUserData(iRow, 4))
                myDrv.EndEdit()
            Else
                If dv.Count > 0 Then dv.Delete(0)
            End If
            dv.Dispose()
            dv = Nothing
        Next

        '③集計データ部	
        For iRow = 1 To FGridSyuukei.Cols.Count - 1 Step 2
            i = iRow \ 2 + 1
            Filter = "PageNo = " & CurPage.ToString & " AND ColNo = " & i
            dv = New DataView(dsSeikyu.Tables("Syukei"), Filter, "", DataViewRowState.CurrentRows)
            ' Row 1 of the column holds the service type code. A blank code deletes the record for
            ' this page and column.
            stmp = Trim(BELVADEX.NothingToBlank(FGridSyuukei.Item(1, iRow)))
            If stmp <> "" Then
                If dv.Count = 0 Then
                    ' A new Syukei record gets its four NK_Tkr fields set to 0 because the grid
                    ' supplies no values for them.
                    myDrv = dvSyukei.AddNew
                    myDrv("NK_TkrFrom") = 0
                    myDrv("NK_TkrTo") = 0
                    myDrv("NK_TkrMonCnt") = 0
                    myDrv("NK_TkrGskCnt") = 0
                Else
                    myDrv = dv(0)
                End If
                myDrv("PageNo") = CurPage
                myDrv("ColNo") = i
                myDrv("SvcSyuruiCD") = stmp
                myDrv("ColType") = BELVADEX.BlankToZero(FGridSyuukei.Item(2, iRow))
                myDrv("Nissuu") = BELVADEX.BlankToZero(FGridSyuukei.Item(3, iRow))
                myDrv("Tanisuu") = BELVADEX.BlankToZero(FGridSyuukei.Item(4, iRow))
                myDrv("Tanka") = BELVADEX.BlankToZero(FGridSyuukei.Item(5, iRow))
                ' When Yoshiki is "99", a blank KyufuRitsu cell is stored as -1 and a non-blank
                ' cell's value is stored unchanged. For any other Yoshiki value, the cell goes
                ' through BlankToZero.
                If Yoshiki <> "99" Then
                    myDrv("KyufuRitsu") = BELVADEX.BlankToZero(FGridSyuukei.Item(6, iRow))
                Else
                    If BELVADEX.NothingToBlank(FGridSyuukei.Item(6, iRow)) = "" Then
                        myDrv("KyufuRitsu") = -1
                    Else
                        myDrv("KyufuRitsu") = FGridSyuukei.Item(6, iRow)
                    End If
                End If
                myDrv("HiyouSum") = BELVADEX.BlankToZero(FGridSyuukei.Item(7, iRow))
                myDrv("KF_SeikyuuGaku") = BELVADEX.BlankToZero(FGridSyuukei.Item(8, iRow))
                myDrv("KF_RiyouFtnGaku") = BELVADEX.BlankToZero(FGridSyuukei.Item(9, iRow))
                myDrv("JougenGaku") = BELVADEX.BlankToZero(FGridSyuukei.Item(10, iRow))
                myDrv("AtpJgyGen") = BELVADEX.BlankToZero(FGridSyuukei.Item(11, iRow))
                myDrv("AtpRyoFtn") = BELVADEX.BlankToZero(FGridSyuukei.Item(12, iRow))
                myDrv("CyoRiyouFtnCom") = BELVADEX.BlankToZero(FGridSyuukei.Item(13, iRow))
                myDrv("RiyouFtnGaku") = BELVADEX.BlankToZero(FGridSyuukei.Item(14, iRow))
                myDrv("DecRyoFtn") = BELVADEX.BlankToZero(FGridSyuukei.Item(15, iRow))
                myDrv("SCSeikyuuGaku") = BELVADEX.BlankToZero(FGridSyuukei.Item(16, iRow))
                myDrv("KougakuSvcHi") = BELVADEX.BlankToZero(FGridSyuukei.Item(17, iRow))
                myDrv("RcpTkbTsh") = BELVADEX.BlankToZero(FGridSyuukei.Item(18, iRow))
                myDrv("JoseiSeikyuuGaku") = BELVADEX.BlankToZero(FGridSyuukei.Item(19, iRow))
                myDrv.EndEdit()
            Else
                If dv.Count > 0 Then dv.Delete(0)
            End If
            dv.Dispose()
            dv = Nothing
        Next
        ' AcceptChanges commits every pending add, edit and delete across all tables in dsSeikyu
        ' and resets each row state to Unchanged. After this call, RowState can no longer identify
        ' which records this save changed.
        dsSeikyu.AcceptChanges()
        BELVADEX = Nothing
    End Sub

#End Region
End Class
