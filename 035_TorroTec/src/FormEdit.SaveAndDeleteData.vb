Imports GrapeCity.Win.Editors
Imports DordaVo
Imports JaldeTro

Partial Public Class FormEdit
    Inherits System.Windows.Forms.Form

#Region "メンバー定数"
#End Region

#Region "メンバー変数"

#End Region

#Region "コントロール"
#End Region

#Region "ファンクション"

    ''' <summary>
    ''' 画面データ保存
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SaveData() As Boolean    '画面データ保存
        ' Runs before the transaction is opened and before the data views below are rebuilt from
        ' dsSeikyu.
        Call PageSave()
        Dim cClass As New ClassComProc
        Dim bRet As Boolean
        Dim intTotalLimitGaku As Integer
        Dim intGaitouKingaku As Integer

        bRet = False
        ' All deletes, inserts and the update share this one transaction. DeleteData is passed
        ' True so that it neither begins nor ends a transaction, and the single commit or rollback
        ' happens near the end, based on bRet.
        ComDB.BeginTransaction()
        Try

        ' The existing rows for this month, office and RMType are deleted first so that the
        ' inserts replace them rather than duplicate them. If the delete fails, bRet is False,
        ' every later block is skipped, and the whole transaction is rolled back.
        bRet = DeleteData(True)

        If (bRet) Then
            '請求ヘッダマスタ

            intTotalLimitGaku = cClass.BlankToZero(FGridGoukei(15, 0))
            intGaitouKingaku = cClass.BlankToZero(FGridGoukei(19, 0))

            ' A blank type code leaves the five TK_ columns out of both the column list and the
            ' value list. The checks at 59 and 104 must therefore stay identical, or the column
            ' and value counts will no longer match.
            Dim strTokuteSVType As String = Trim(cClass.NothingToBlank(FGridTokutei(1, 0)))

            '特定介護(支援)サービス種類コード
            Dim strSQL As String    ' SQL
            ' Every value is concatenated into the SQL text, so the order of the VALUES entries
            ' must follow this column list exactly, position for position.
            strSQL = "INSERT INTO T041_RM_Header"
            strSQL = strSQL & " (RMType, InpType, [Month], JgyNo, ShikyuuKanriID"
            strSQL = strSQL & ", KyuuchiKbn, Jgy_AtpGen, Jky_AtpGen, SyougaiKbn"
            strSQL = strSQL & ", JoseiCD, JoseiRitsu, JougenGaku"
            strSQL = strSQL & ", JK_JgyNo, JK_Kekka, JK_KekkaGaku, NK_JgyNo, NK_Nissuu"
            strSQL = strSQL & ", Sm_Tanisuu, Sm_HiyouSum, Sm_JougenGaku"
            strSQL = strSQL & ", Sm_AtpJgyGen, Sm_AtpRyoFtn"
            strSQL = strSQL & ", Sm_CyoRiyouFtnCom, Sm_RiyouFtnGaku, Sm_DecRyoFtn"
            strSQL = strSQL & ", Sm_SCSeikyuuGaku, Sm_KougakuSvcHi, Sm_RcpTkbTsh"
            strSQL = strSQL & ", Sm_JoseiSeikyuuGaku, RslRiyouFtnGaku"
            If strTokuteSVType <> "" Then
                strSQL = strSQL & ", TK_SvcSyuruiCD, TK_NichiGaku, TK_Nissuu, TK_SCSeikyuuGaku, TK_JippiGaku"
            End If
            strSQL = strSQL & ", PageCnt, MadeTime"
            strSQL = strSQL & ") VALUES ("
            strSQL = strSQL & Yoshiki
            ' InpType is the literal 2 in this insert and in each of the three child inserts
            ' below.
            strSQL = strSQL & ", 2"
            strSQL = strSQL & ", " & strCurMonth
            strSQL = strSQL & ", '" & SelJigyoCD & "'"
            strSQL = strSQL & ", " & strCurShikyuID
            strSQL = strSQL & ", '" & LabelChiikiKubun.Tag & "'"
            ' For Yoshiki "99" both reduction fields are stored as 0. Otherwise the first
            ' character of each label is inserted without quotes, so it must be a digit for the
            ' statement to parse.
            If Yoshiki <> "99" Then
                strSQL = strSQL & ", " & Mid(LabelJigyoAGen.Text, 1, 1)
                strSQL = strSQL & ", " & Mid(LabelJyukyuAGen.Text, 1, 1)
            Else
                strSQL = strSQL & ", 0"
                strSQL = strSQL & ", 0"
            End If
            strSQL = strSQL & ", " & cClass.SQLEditBlankToNULL(CStr(LabelSyougaiKbn.Tag))
            strSQL = strSQL & ", " & cClass.SQLEditBlankToNULL(GcTextJoseiCD.Text)
            strSQL = strSQL & ", " & CStr(NumUpDownJoseiRitu.Value)
            strSQL = strSQL & ", " & CStr(GcNumberJogenGaku.Value)
            strSQL = strSQL & ", " & cClass.SQLEditBlankToNULL(GcTextJogenJigyoCD.Text)
            ' The result code stored is the combo box's position, which is -1 when nothing is
            ' selected.
            strSQL = strSQL & ", " & CStr(ComboKanriKekka.SelectedIndex)
            strSQL = strSQL & ", " & CStr(GcNumberKekkaGaku.Value)
            strSQL = strSQL & ", " & cClass.SQLEditBlankToNULL(GcTextNiccyuJigyoCD.Text)
            strSQL = strSQL & ", " & CStr(GcNumberTusyoNissu.Value)
            strSQL = strSQL & ", " & cClass.BlankToZero(FGridGoukei(4, 0)).ToString
            strSQL = strSQL & ", " & cClass.BlankToZero(FGridGoukei(7, 0)).ToString
            strSQL = strSQL & ", " & cClass.BlankToZero(FGridGoukei(10, 0)).ToString

            strSQL = strSQL & ", " & cClass.BlankToZero(FGridGoukei(11, 0)).ToString

            strSQL = strSQL & ", " & cClass.BlankToZero(FGridGoukei(12, 0)).ToString
            strSQL = strSQL & ", " & cClass.BlankToZero(FGridGoukei(13, 0)).ToString
            strSQL = strSQL & ", " & cClass.BlankToZero(FGridGoukei(14, 0)).ToString
            strSQL = strSQL & ", " & CStr(intTotalLimitGaku)

            strSQL = strSQL & ", " & cClass.BlankToZero(FGridGoukei(16, 0)).ToString
            strSQL = strSQL & ", " & cClass.BlankToZero(FGridGoukei(17, 0)).ToString
            strSQL = strSQL & ", " & cClass.BlankToZero(FGridGoukei(18, 0)).ToString
            strSQL = strSQL & ", " & CStr(intGaitouKingaku)

            ' The difference between the limit total and the subsidy amount is passed to MaxValue
            ' together with 0. The summary rows derive RslRyoFtn the same way at 256.
            strSQL = strSQL & ", " & CStr(cClass.MaxValue(intTotalLimitGaku - intGaitouKingaku, 0))

            If strTokuteSVType <> "" Then
                strSQL = strSQL & ", '" & Replace(strTokuteSVType, "'", "''") & "'"
                strSQL = strSQL & ", " & cClass.BlankToZero(FGridTokutei(1, 1)).ToString
                strSQL = strSQL & ", " & cClass.BlankToZero(FGridTokutei(1, 2)).ToString
                strSQL = strSQL & ", " & cClass.BlankToZero(FGridTokutei(1, 3)).ToString
                strSQL = strSQL & ", " & cClass.BlankToZero(FGridTokutei(1, 4)).ToString
            End If

            ' PageCnt takes the current page count. NOW is left unquoted, so the database engine
            ' supplies the timestamp when the row is inserted.
            strSQL = strSQL & ", " & CStr(AllPage)
            strSQL = strSQL & ", NOW"
            strSQL = strSQL & ")"
            bRet = ComDB.ExecuteSQL(strSQL, False)

        End If
        ' Rows of the day-count and detail tables are sorted by page and then by row. Rows of the
        ' summary table are sorted by page and then by column.
        Const Gyou As String = "PageNo, GyouNo"
        Const Col As String = "PageNo, ColNo"
        Dim strTmp As String
        Dim iTmpSvcCD As String
        Dim i As Integer
        If bRet Then

            ' The view is disposed and rebuilt with an empty filter so that rows from every page
            ' are saved, not only the current page's rows that ShowPage shows. Dispose is called
            ' without a null check, so the view must already exist, for example after ShowPage has
            ' run.
            dvNissu.Dispose()
            dvNissu = Nothing

            dvNissu = New Data.DataView(dsSeikyu.Tables("Nissu"), "", Gyou, Data.DataViewRowState.CurrentRows)

            For i = 0 To dvNissu.Count - 1
                ' Rows whose service type code is blank are empty grid lines and produce no
                ' insert.
                iTmpSvcCD = dvNissu(i)("SvcSyuruiCD")
                If iTmpSvcCD <> "" Then
                    '請求サービス日数
                    Dim strSQL As String    ' SQL
                    strSQL = "INSERT INTO T042_RM_SvcSyurui"
                    strSQL = strSQL & " (RMType, InpType, [Month], JgyNo, ShikyuuKanriID, PageNo, GyouNo"
                    strSQL = strSQL & ", SvcSyuruiCD, FromDay, ToDay"
                    strSQL = strSQL & ", RiyouNissuu, NyuuinCnt, GaihakuCnt, NyuuinNissuu"
                    strSQL = strSQL & ") VALUES ("
                    strSQL = strSQL & Yoshiki
                    strSQL = strSQL & ", 2"
                    strSQL = strSQL & ", " & strCurMonth
                    strSQL = strSQL & ", '" & SelJigyoCD & "'"
                    strSQL = strSQL & ", " & strCurShikyuID
                    strSQL = strSQL & ", " & dvNissu(i)("PageNo").ToString
                    strSQL = strSQL & ", " & dvNissu(i)("GyouNo").ToString
                    strSQL = strSQL & ", '" & Replace(iTmpSvcCD, "'", "''") & "'"
                    strSQL = strSQL & ", " & dvNissu(i)("FromDay").ToString
                    strSQL = strSQL & ", " & dvNissu(i)("ToDay").ToString
                    strSQL = strSQL & ", " & dvNissu(i)("RiyouNissuu").ToString
                    strSQL = strSQL & ", " & dvNissu(i)("NyuuinCnt").ToString
                    strSQL = strSQL & ", " & dvNissu(i)("GaihakuCnt").ToString
                    ' NyuuinNissuu is the hospital count plus the away count, so 3 hospital days
                    ' and 2 away days store 5.
                    strSQL = strSQL & ", " & CStr(dvNissu(i)("NyuuinCnt") + dvNissu(i)("GaihakuCnt"))
                    strSQL = strSQL & ")"
                    bRet = ComDB.ExecuteSQL(strSQL, False)

                    ' The first failed insert stops the loop. The False bRet then skips the
                    ' remaining blocks and leads to a rollback.
                    If Not bRet Then
                        Exit For  'bRet = False のとき、抜ける
                    End If


                End If
            Next

        End If
        If bRet Then
            dvMeisai.Dispose()
            dvMeisai = Nothing

            ' The same full-table rebuild as for the day counts, so detail rows from every page
            ' are saved.
            dvMeisai = New Data.DataView(dsSeikyu.Tables("Meisai"), "", Gyou, Data.DataViewRowState.CurrentRows)

            For i = 0 To dvMeisai.Count - 1
                strTmp = dvMeisai(i)("SvcCD")

                ' Detail rows with a blank service code are skipped.
                If strTmp <> "" Then
                    Dim strSQL As String    ' SQL
                    strSQL = "INSERT INTO T043_RM_SvcMeisai"
                    strSQL = strSQL & " (RMType, InpType, [Month], JgyNo, ShikyuuKanriID, PageNo, GyouNo"
                    strSQL = strSQL & ", SvcCD, Tanisuu, SvcCnt, TanisuuSum, Tekiyou"
                    strSQL = strSQL & ") VALUES ("

                    strSQL = strSQL & Yoshiki
                    strSQL = strSQL & ", 2"
                    strSQL = strSQL & ", " & strCurMonth
                    strSQL = strSQL & ", '" & SelJigyoCD & "'"
                    strSQL = strSQL & ", " & strCurShikyuID
                    strSQL = strSQL & ", " & dvMeisai(i)("PageNo").ToString
                    strSQL = strSQL & ", " & dvMeisai(i)("GyouNo").ToString
                    strSQL = strSQL & ", '" & Replace(strTmp, "'", "''") & "'"
                    strSQL = strSQL & ", " & dvMeisai(i)("Tanisuu").ToString
                    strSQL = strSQL & ", " & dvMeisai(i)("SvcCnt").ToString
                    strSQL = strSQL & ", " & dvMeisai(i)("TanisuuSum").ToString
                    ' A blank note goes through SQLEditBlankToNULL, like the optional header text
                    ' fields.
                    strSQL = strSQL & ", " & cClass.SQLEditBlankToNULL(dvMeisai(i)("Tekiyou").ToString)
                    strSQL = strSQL & ")"
                    bRet = ComDB.ExecuteSQL(strSQL, False)

                    If Not bRet Then
                        Exit For  'bRet = False のとき、抜ける
                    End If

                End If
            Next

        End If

        If bRet Then
            dvSyukei.Dispose()
            dvSyukei = Nothing

            ' Summary rows are ordered by page and column, using the Col sort order rather than
            ' the Gyou one.
            dvSyukei = New Data.DataView(dsSeikyu.Tables("Syukei"), "", Col, Data.DataViewRowState.CurrentRows)

            For i = 0 To dvSyukei.Count - 1
                iTmpSvcCD = dvSyukei(i)("SvcSyuruiCD")
                If iTmpSvcCD <> "" Then

                    ' These two values are held as integers because each is inserted and is also
                    ' used to derive RslRyoFtn at 256.
                    Dim intDecRyoFtn As Integer = dvSyukei(i)("DecRyoFtn")
                    Dim intJoseiSeikyuuGaku As Integer = dvSyukei(i)("JoseiSeikyuuGaku")

                    Dim strSQL As String    ' SQL
                    strSQL = "INSERT INTO T044_RM_Syukei"
                    strSQL = strSQL & " (RMType, InpType, [Month], JgyNo, ShikyuuKanriID"
                    strSQL = strSQL & ", PageNo, ColNo, ColType, SvcSyuruiCD"
                    strSQL = strSQL & ", Nissuu, Tanisuu, Tanka, KyufuRitsu"
                    strSQL = strSQL & ", HiyouSum, KF_SeikyuuGaku, KF_RiyouFtnGaku"
                    strSQL = strSQL & ", JougenGaku, AtpJgyGen, AtpRyoFtn"
                    strSQL = strSQL & ", CyoRiyouFtnCom, RiyouFtnGaku, DecRyoFtn"
                    strSQL = strSQL & ", SCSeikyuuGaku, KougakuSvcHi, RcpTkbTsh, JoseiSeikyuuGaku, RslRyoFtn"
                    strSQL = strSQL & ", NK_TkrFrom, NK_TkrTo, NK_TkrMonCnt, NK_TkrGskCnt"
                    strSQL = strSQL & ") VALUES ("
                    strSQL = strSQL & Yoshiki
                    strSQL = strSQL & ", 2"
                    strSQL = strSQL & ", " & strCurMonth
                    strSQL = strSQL & ", '" & SelJigyoCD & "'"
                    strSQL = strSQL & ", " & strCurShikyuID
                    strSQL = strSQL & ", " & dvSyukei(i)("PageNo").ToString
                    strSQL = strSQL & ", " & dvSyukei(i)("ColNo").ToString
                    strSQL = strSQL & ", " & dvSyukei(i)("ColType").ToString
                    strSQL = strSQL & ", '" & Replace(iTmpSvcCD, "'", "''") & "'"
                    strSQL = strSQL & ", " & dvSyukei(i)("Nissuu").ToString
                    strSQL = strSQL & ", " & dvSyukei(i)("Tanisuu").ToString
                    strSQL = strSQL & ", " & dvSyukei(i)("Tanka").ToString
                    strSQL = strSQL & ", " & dvSyukei(i)("KyufuRitsu").ToString
                    strSQL = strSQL & ", " & dvSyukei(i)("HiyouSum").ToString
                    strSQL = strSQL & ", " & dvSyukei(i)("KF_SeikyuuGaku").ToString
                    strSQL = strSQL & ", " & dvSyukei(i)("KF_RiyouFtnGaku").ToString
                    strSQL = strSQL & ", " & dvSyukei(i)("JougenGaku").ToString
                    strSQL = strSQL & ", " & dvSyukei(i)("AtpJgyGen").ToString
                    strSQL = strSQL & ", " & dvSyukei(i)("AtpRyoFtn").ToString
                    strSQL = strSQL & ", " & dvSyukei(i)("CyoRiyouFtnCom").ToString
                    strSQL = strSQL & ", " & dvSyukei(i)("RiyouFtnGaku").ToString
                    strSQL = strSQL & ", " & intDecRyoFtn
                    strSQL = strSQL & ", " & dvSyukei(i)("SCSeikyuuGaku").ToString
                    strSQL = strSQL & ", " & dvSyukei(i)("KougakuSvcHi").ToString
                    strSQL = strSQL & ", " & dvSyukei(i)("RcpTkbTsh").ToString
                    strSQL = strSQL & ", " & intJoseiSeikyuuGaku
                    ' RslRyoFtn comes from DecRyoFtn minus JoseiSeikyuuGaku, passed with 0 to
                    ' MaxValue.
                    strSQL = strSQL & ", " & CStr(cClass.MaxValue(intDecRyoFtn - intJoseiSeikyuuGaku, 0))
                    strSQL = strSQL & ", " & dvSyukei(i)("NK_TkrFrom").ToString
                    strSQL = strSQL & ", " & dvSyukei(i)("NK_TkrTo").ToString
                    strSQL = strSQL & ", " & dvSyukei(i)("NK_TkrMonCnt").ToString
                    strSQL = strSQL & ", " & dvSyukei(i)("NK_TkrGskCnt").ToString
                    strSQL = strSQL & ")"
                    bRet = ComDB.ExecuteSQL(strSQL, False)

                    If Not bRet Then
                        Exit For  'bRet = False のとき、抜ける
                    End If

                End If
            Next

        End If

        ' The limit-management header is stamped with NOW only when KekkaGet is set. DeleteData
        ' has already set TakeTime to NULL earlier in this transaction, so a save without KekkaGet
        ' leaves it NULL.
        If bRet AndAlso KekkaGet Then
            Dim strSQL As String    ' SQL
            strSQL = "UPDATE T091_JGK_Header"
            strSQL = strSQL & " SET TakeTime = NOW"
            strSQL = strSQL & " WHERE JGKHeaderID = " & JogenHeaderID
            bRet = ComDB.ExecuteSQL(strSQL, False)

        End If

        Catch
            ' On any exception the transaction is rolled back and ended before the exception is
            ' rethrown. In that case no message is shown and EditOn is left unchanged.
            ComDB.RollBack()
            ComDB.EndTransaction()
            Throw
        End Try

        ' The transaction commits only if every delete, insert and update returned True.
        If bRet Then
            ComDB.Commit()
        Else
            ComDB.RollBack()
        End If
        ' The transaction is ended on both the commit and the rollback path.
        ComDB.EndTransaction()
        cClass = Nothing

        If bRet Then
            MsgBox("保存しました。", vbInformation, "ゆう！ケア")
        End If

        ' EditOn is cleared whether the save returned True or False.
        EditOn = False

        Return bRet
    End Function

    ''' <summary>
    ''' データ削除
    ''' </summary>
    ''' <param name="TranStart">トランザクション開始中</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function DeleteData(ByVal TranStart As Boolean) As Boolean    '画面データ削除
        ' bRet starts False, so the function returns False if the first delete fails.
        Dim bRet As Boolean = False
        Dim strSQL As String    ' SQL
        ' SQLComWhere must already contain the WHERE keyword, because this filter starts with AND.
        ' The extra condition limits every delete to the current RMType.
        Dim strWhere As String = " AND RMType = " & Yoshiki

        ' When TranStart is True, the caller owns the transaction. This function then only runs
        ' its statements and returns bRet, leaving the commit or rollback to the caller, as
        ' SaveData does.
        If Not TranStart Then ComDB.BeginTransaction()

        '請求ヘッダマスタ
        strSQL = "DELETE FROM T041_RM_Header" & SQLComWhere & strWhere
        ' Each later statement runs only if the previous one succeeded. After a failure the
        ' remaining statements are skipped and False is returned.
        bRet = ComDB.ExecuteSQL(strSQL, False)

        If bRet Then
            '請求サービス日数
            strSQL = "DELETE FROM T042_RM_SvcSyurui" & SQLComWhere & strWhere
            bRet = ComDB.ExecuteSQL(strSQL, False)
        End If

        If bRet Then
            '請求サービス内訳
            strSQL = "DELETE FROM T043_RM_SvcMeisai" & SQLComWhere & strWhere
            bRet = ComDB.ExecuteSQL(strSQL, False)
        End If

        If bRet Then
            '請求集計
            strSQL = "DELETE FROM T044_RM_Syukei" & SQLComWhere & strWhere
            bRet = ComDB.ExecuteSQL(strSQL, False)
        End If

        ' TakeTime on the limit-management header is cleared for JogenHeaderID on every delete,
        ' regardless of KekkaGet. When this runs inside SaveData, it is set again at 273 if
        ' KekkaGet is set.
        If bRet Then
            '上限額管理実績状況 DB
            strSQL = "UPDATE T091_JGK_Header"
            strSQL = strSQL & " SET TakeTime = NULL"
            strSQL = strSQL & " WHERE JGKHeaderID = " & JogenHeaderID
            bRet = ComDB.ExecuteSQL(strSQL, False)
        End If

        ' Commit, rollback and EndTransaction happen here only for the transaction this function
        ' began itself.
        If Not TranStart Then
            If bRet Then
                ComDB.Commit()
            Else
                ComDB.RollBack()
            End If
            ComDB.EndTransaction()
        End If

        Return bRet
    End Function

#End Region

End Class
