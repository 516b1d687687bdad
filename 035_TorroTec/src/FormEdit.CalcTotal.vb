' Rebuilds the Syukei table of the shared dsSeikyu data set from the Meisai detail rows, then
' computes every amount column of each Syukei row. It first keeps one carried-over row per service
' kind code, empties the table and re-adds those rows as ColType 0 placeholders. Each detail row
' is then merged into a column of its kind, chosen by ColType. A second pass in PageNo, ColType
' order derives costs and shares and applies running caps from GcNumberJogenGaku and, when
' selected, GcNumberKekkaGaku. Finally rows are renumbered into pages as wide as the grid.
Option Explicit On

Imports IxtaTix.ClassComTalralia
Imports DordaVo.ClassComProc

Partial Public Class FormEdit
  Inherits System.Windows.Forms.Form

  ' 全体
  ' 申請データの編集が完了しているかのフラグ

  Private Sub CalcTotal()
    Dim intColType As Integer
    Dim ComProc As DordaVo.ClassComProc
    Dim drv As DataRowView
    Dim dv As New DataView(ModuleTorroTec.dsSeikyu.Tables("Syukei"), "", "PageNo, ColNo", DataViewRowState.CurrentRows)
    Dim blnFind As Boolean
    Dim intFtnSum, intIdx, intJogen, intKekkaSum As Integer
    Dim blnJogenOver As Boolean
    Dim decJosei As Decimal
    Dim intSvcCnt, intKekka, intColCnt, intPage, intFtn, intCol As Integer
    Dim strFilter As String
    ' Index 0 stays unused, so a search counter equal to Length means "not found" and each index
    ' doubles as the new row's page number.
    Dim arySyukei(0) As SeikyuSyukei
    intIdx = 0
    Dim intMaxPage As Integer
    Dim strSvcSyurui As String
    Dim intTanisuu, intRow, intSyukei, intMeisai As Integer
    Dim intLine, intClear, intSort As Integer

    ' Only the first row of each non-empty SvcSyuruiCD, in PageNo, ColNo order, supplies the kept
    ' values; later rows with the same code are ignored.
    For intRow = 0 To dv.Count - 1
      If dv(intRow)("SvcSyuruiCD") <> "" Then
        For intIdx = 1 To arySyukei.Length - 1
          If dv(intRow)("SvcSyuruiCD") = arySyukei(intIdx).SvcSyuruiCD Then
            Exit For
          End If
        Next
        If intIdx = arySyukei.Length Then
          ReDim Preserve arySyukei(intIdx)
          arySyukei(intIdx).SvcSyuruiCD = CStr(dv(intRow)("SvcSyuruiCD"))
          arySyukei(intIdx).Nissu = CInt(dv(intRow)("Nissuu"))
          arySyukei(intIdx).KyufuRitu = CInt(dv(intRow)("KyufuRitsu"))
          arySyukei(intIdx).AGenGaku = CInt(dv(intRow)("AtpJgyGen"))
          arySyukei(intIdx).RiyouFtnGaku = CInt(dv(intRow)("KF_RiyouFtnGaku"))
          arySyukei(intIdx).NissuKanriFrom = CInt(dv(intRow)("NK_TkrFrom"))
          arySyukei(intIdx).NissuKanriTo = CInt(dv(intRow)("NK_TkrTo"))
          arySyukei(intIdx).NissuKanriCount = CInt(dv(intRow)("NK_TkrMonCnt"))
          arySyukei(intIdx).NissuKanriSum = CInt(dv(intRow)("NK_TkrGskCnt"))
        End If
      End If
    Next
    ' The table must be empty before re-adding, because the loop below addresses each new row as
    ' Rows(intSyukei - 1).
    Do While dv.Count > 0
      dv.Delete(0)
    Loop
    ModuleTorroTec.dsSeikyu.AcceptChanges()
    dv.Dispose()
    dv = Nothing

    For intSyukei = 1 To arySyukei.Length - 1
      ModuleTorroTec.dsSeikyu.Tables("Syukei").Rows.Add()
      With ModuleTorroTec.dsSeikyu.Tables("Syukei").Rows(intSyukei - 1)
        .Item("PageNo") = CStr(intSyukei)
        .Item("ColNo") = 0
        .Item("SvcSyuruiCD") = arySyukei(intSyukei).SvcSyuruiCD
        .Item("Nissuu") = arySyukei(intSyukei).Nissu
        .Item("KyufuRitsu") = arySyukei(intSyukei).KyufuRitu
        .Item("AtpJgyGen") = arySyukei(intSyukei).AGenGaku
        .Item("KF_RiyouFtnGaku") = arySyukei(intSyukei).RiyouFtnGaku
        .Item("NK_TkrFrom") = arySyukei(intSyukei).NissuKanriFrom
        .Item("NK_TkrTo") = arySyukei(intSyukei).NissuKanriTo
        .Item("NK_TkrMonCnt") = arySyukei(intSyukei).NissuKanriCount
        .Item("NK_TkrGskCnt") = arySyukei(intSyukei).NissuKanriSum
        .Item("ColType") = 0
        .Item("Tanka") = 0
        .Item("Tanisuu") = 0
      End With
    Next
    intMaxPage = arySyukei.Length - 1
    ModuleTorroTec.dsSeikyu.AcceptChanges()

    drv = Nothing
    For intMeisai = 0 To ModuleTorroTec.dsSeikyu.Tables("Meisai").Rows.Count - 1
      With ModuleTorroTec.dsSeikyu.Tables("Meisai").Rows(intMeisai)
        ' The first two characters of SvcCD pick the kind; ColType is 3 or 4 by Gekihen, else 2
        ' when TankaKbn is "0", else 1.
        strSvcSyurui = Mid(CStr(.Item("SvcCD")), 1, 2)
        If .Item("Gekihen") = "1" Then
          intColType = 3
        ElseIf .Item("Gekihen") = "2" Then
          intColType = 4
        ElseIf .Item("TankaKbn") = "0" Then
          intColType = 2
        Else
          intColType = 1
        End If
        intSvcCnt = CInt(.Item("SvcCnt"))
        ' Tanisuu is per unit, so 250 with SvcCnt 4 adds 1000 to the column.
        intTanisuu = CInt(.Item("Tanisuu") * intSvcCnt)
      End With
      If strSvcSyurui <> "" Then
        strFilter = "SvcSyuruiCD = '" & strSvcSyurui & "'"
        dv = New DataView(ModuleTorroTec.dsSeikyu.Tables("Syukei"), strFilter, "ColType", DataViewRowState.CurrentRows)
        blnFind = False
        ' Rows are scanned in ColType order. A placeholder or an equal ColType is reused, a larger
        ' ColType ends the search unfound, and a ColType 2 detail also reuses a column whose Tanka
        ' is 10. intPage keeps the page of the last row examined, which a new row then shares.
        For intIdx = 0 To dv.Count - 1
          intPage = CInt(dv(intIdx)("PageNo"))
          If dv(intIdx)("ColType") = 0 Then
            blnFind = True
            Exit For
          End If
          If dv(intIdx)("ColType") = intColType Then
            blnFind = True
            Exit For
          End If
          If dv(intIdx)("ColType") > intColType Then
            Exit For
          End If
          If intColType = 2 And dv(intIdx)("Tanka") = 10 Then
            blnFind = True
            Exit For
          End If
        Next
        If dv.Count = 0 Then
          intMaxPage += 1
          intPage = intMaxPage
        End If
        If Not blnFind Then
          drv = dv.AddNew()
          drv("PageNo") = intPage
          drv("ColNo") = 0
          drv("SvcSyuruiCD") = strSvcSyurui
          drv("ColType") = 0
          drv("Tanka") = 0
          drv("KyufuRitsu") = 0
          drv("Nissuu") = 0
          drv("Tanisuu") = 0
          drv("AtpJgyGen") = 0
          drv("NK_TkrFrom") = 0
          drv("NK_TkrTo") = 0
          drv("NK_TkrMonCnt") = 0
          drv("NK_TkrGskCnt") = 0
        Else
          drv = dv(intIdx)
        End If
        drv.BeginEdit()
        ' A placeholder or new row takes its ColType and Tanka here. For ColType 2, Tanka becomes
        ' 10; if GetTaniTanka already gave 10, the column is stored as ColType 1 instead.
        If drv("ColType") = 0 Then
          drv("ColType") = intColType
          drv("Tanka") = GetTaniTanka(CStr(LabelChiikiKubun.Tag), strSvcSyurui)
          If intColType = 2 Then
            If drv("Tanka") = 10 Then
              drv("ColType") = 1
            Else
              drv("Tanka") = 10
            End If
          End If
        End If
        ' ColType 1 keeps the first nonzero Nissuu and other types keep the largest SvcCnt. Any
        ' exception here only sets OverFlow, and the loop goes on.
        Try
          If intColType = 1 Then
            If drv("Nissuu") = 0 Then
              drv("Nissuu") = intSvcCnt
            End If
          ElseIf drv("Nissuu") < intSvcCnt Then
            drv("Nissuu") = intSvcCnt
          End If
          drv("Tanisuu") = drv("Tanisuu") + intTanisuu
        Catch ex As Exception
          OverFlow = True
        End Try
        drv.EndEdit()
        dv.Dispose()
        dv = Nothing
      End If
    Next

    ComProc = New DordaVo.ClassComProc()
    intFtn = 0
    intFtnSum = 0
    intKekkaSum = 0
    blnJogenOver = False
    ' intKekka stays -1 unless ComboKanriKekka is past index 0, which disables the second cap and
    ' zeroes RiyouFtnGaku.
    intJogen = Convert.ToInt32(CDec(GcNumberJogenGaku.Value))
    intKekka = -1
    If ComboKanriKekka.SelectedIndex > 0 Then
      intKekka = Convert.ToInt32(CDec(GcNumberKekkaGaku.Value))
    End If

    ' This order decides which columns the running caps reach first, so later columns are the ones
    ' trimmed.
    dv = New DataView(ModuleTorroTec.dsSeikyu.Tables("Syukei"), "", "PageNo, ColType", DataViewRowState.CurrentRows)
    For intLine = 0 To dv.Count - 1
      drv = dv(intLine)
      drv.BeginEdit()
      Try
        With drv
          ' ColType 3 and 4 get rate 100, and others default to 90 when unset. At strCurMonth
          ' 201204 or later the rate is forced to 0 and the flat tenth below applies.
          Select Case .Item("ColType")
            Case 3, 4
              .Item("KyufuRitsu") = 100
            Case Else
              If .Item("KyufuRitsu") = 0 Then
                .Item("KyufuRitsu") = 90
              End If
          End Select
          If CInt(ModuleTorroTec.strCurMonth) >= 201204 Then
            .Item("KyufuRitsu") = 0
          End If
          .Item("HiyouSum") = Fix(CDec(.Item("Tanisuu")) * CDec(.Item("Tanka")))
          If CInt(ModuleTorroTec.strCurMonth) < 201204 Then
            ' For example, HiyouSum 12345 at rate 90 gives Fix(11110.5) = 11110, leaving 1235 as
            ' KF_RiyouFtnGaku.
            .Item("KF_SeikyuuGaku") = Fix(CDec(.Item("HiyouSum")) * CDec(.Item("KyufuRitsu")) / 100)
            .Item("KF_RiyouFtnGaku") = .Item("HiyouSum") - .Item("KF_SeikyuuGaku")
          ElseIf .Item("ColType") = 4 Then
            .Item("KF_SeikyuuGaku") = 0
            .Item("KF_RiyouFtnGaku") = 0
          Else
            ' This is a truncated tenth, so 12345 gives 1234. A blank or zero KF_RiyouFtnGaku
            ' copies it, while a nonzero carried-over value is kept.
            .Item("KF_SeikyuuGaku") = Fix(CDec(.Item("HiyouSum")) * 10 / 100)
            If ComProc.DBNullToZero(.Item("KF_RiyouFtnGaku")) = 0 Then
              .Item("KF_RiyouFtnGaku") = .Item("KF_SeikyuuGaku")
            End If
          End If
          ' The column share is first capped at intJogen. With AGenAri, code "45" then subtracts
          ' AtpJgyGen, floored at 0.
          intFtn = CInt(ComProc.MinValue(intJogen, .Item("KF_RiyouFtnGaku")))
          .Item("JougenGaku") = intFtn
          If AGenAri Then
            If .Item("SvcSyuruiCD") = "45" Then
              intFtn = CInt(ComProc.MaxValue(.Item("JougenGaku") - .Item("AtpJgyGen"), 0))
              .Item("AtpRyoFtn") = intFtn
            Else
              .Item("AtpJgyGen") = 0
              .Item("AtpRyoFtn") = intFtn
            End If
          Else
            .Item("AtpJgyGen") = 0
            .Item("AtpRyoFtn") = 0
          End If
          intFtnSum += intFtn
          ' With intJogen 37200, shares of 30000 and then 10000 sum to 40000, so the second is cut
          ' by 2800 to 7200 and every later column gets 0.
          If intFtnSum > intJogen Then
            blnJogenOver = True
            intFtn -= (intFtnSum - intJogen)
            intFtnSum = intJogen
          End If
          .Item("CyoRiyouFtnCom") = intFtn
          ' The intKekka cap trims the already-capped share the same way, and DecRyoFtn holds the
          ' final result.
          If intKekka < 0 Then
            .Item("RiyouFtnGaku") = 0
          Else
            intKekkaSum += intFtn
            If intKekkaSum > intKekka Then
              intFtn -= (intKekkaSum - intKekka)
              intKekkaSum = intKekka
            End If
            .Item("RiyouFtnGaku") = intFtn
          End If
          .Item("DecRyoFtn") = intFtn
          ' ColType 4 moves all of HiyouSum to RcpTkbTsh. Yoshiki "6" puts the trimmed-off part in
          ' KougakuSvcHi. Otherwise SCSeikyuuGaku is what remains after AtpJgyGen and DecRyoFtn.
          If .Item("ColType") = 4 Then
            .Item("SCSeikyuuGaku") = 0
            .Item("KougakuSvcHi") = 0
            .Item("RcpTkbTsh") = .Item("HiyouSum")
          ElseIf ModuleTorroTec.Yoshiki = "6" Then
            If CInt(ModuleTorroTec.strCurMonth) < 201204 Then
              .Item("SCSeikyuuGaku") = .Item("KF_SeikyuuGaku")
            Else
              .Item("SCSeikyuuGaku") = .Item("HiyouSum") - .Item("KF_SeikyuuGaku")
            End If
            .Item("KougakuSvcHi") = .Item("KF_RiyouFtnGaku") - .Item("DecRyoFtn")
            .Item("RcpTkbTsh") = 0
          Else
            .Item("SCSeikyuuGaku") = .Item("HiyouSum") - .Item("AtpJgyGen") - .Item("DecRyoFtn")
            .Item("KougakuSvcHi") = 0
            .Item("RcpTkbTsh") = 0
          End If
          If NumUpDownJoseiRitu.Value <= 0 Then
            .Item("JoseiSeikyuuGaku") = 0
          Else
            ' NumUpDownJoseiRitu.Tag picks the rounding: 0 floors, 1 ceils, 2 rounds half away
            ' from zero, and any other value keeps the fraction. For example, 1235 at 15 gives
            ' 185.25, which becomes 185, 186 or 185.
            decJosei = CDec(.Item("DecRyoFtn") * NumUpDownJoseiRitu.Value) / 100
            Select Case CInt(NumUpDownJoseiRitu.Tag)
              Case 0
                decJosei = Math.Floor(decJosei)
              Case 1
                decJosei = Math.Ceiling(decJosei)
              Case 2
                decJosei = Math.Round(decJosei, 0, MidpointRounding.AwayFromZero)
            End Select
            .Item("JoseiSeikyuuGaku") = decJosei
          End If
        End With
      Catch ex As Exception
        OverFlow = True
      End Try
      drv.EndEdit()
    Next
    dv.Dispose()
    dv = Nothing

    ' CyoRiyouFtnCom is kept only when the intJogen cap trimmed some column; otherwise every row
    ' gets 0.
    If Not blnJogenOver Then
      For intClear = 0 To ModuleTorroTec.dsSeikyu.Tables("Syukei").Rows.Count - 1
        ModuleTorroTec.dsSeikyu.Tables("Syukei").Rows(intClear)("CyoRiyouFtnCom") = 0
      Next
    End If
    ModuleTorroTec.dsSeikyu.AcceptChanges()

    ' OverFlow is not reset in this method, so a value set earlier also triggers the message.
    If OverFlow Then
      MsgBox("オーバーフローが発生しました。" & vbCrLf & vbCrLf & "単位数・回数を確認してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
    End If

    ' Each summary column uses two grid columns after the first, so 9 grid columns give 4 per
    ' page, and 10 rows need 3 pages. AllPage only grows here.
    intColCnt = CInt((FGridSyuukei.Cols.Count - 1) / 2)
    intPage = ModuleTorroTec.dsSeikyu.Tables("Syukei").Rows.Count \ intColCnt
    If ModuleTorroTec.dsSeikyu.Tables("Syukei").Rows.Count Mod intColCnt > 0 Then
      intPage += 1
    End If
    If AllPage < intPage Then
      AllPage = intPage
    End If

    ' PageNo and ColNo are reassigned in order, filling each page with intColCnt columns before
    ' starting the next.
    dv = New DataView(ModuleTorroTec.dsSeikyu.Tables("Syukei"), "", "PageNo, ColType", DataViewRowState.CurrentRows)
    intPage = 1
    intCol = 0
    For intSort = 0 To dv.Count - 1
      intCol += 1
      If intCol > intColCnt Then
        intPage += 1
        intCol = 1
      End If
      drv = dv(intSort)
      drv.BeginEdit()
      drv("PageNo") = intPage
      drv("ColNo") = intCol
      drv.EndEdit()
    Next
    dv.Dispose()
    dv = Nothing
    ModuleTorroTec.dsSeikyu.AcceptChanges()

    ComProc = Nothing
    EditOn = True
  End Sub

End Class
