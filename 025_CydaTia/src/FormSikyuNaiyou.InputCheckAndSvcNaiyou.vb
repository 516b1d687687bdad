' Validation and service-content lookup for the supply-content edit form. InputCheck runs its
' checks in order and stops at the first failure, showing a message and moving focus to the
' offending control. It checks the date range, that both combos are selected, that the period does
' not overlap another grid row with the same service codes, and that a contract does not already
' exist when a corrected row's codes change. SvcNaiyouComboSet refills the service-content combo
' with "code:name" items whose first two characters InputCheck compares against the grid.
Imports IxtaTix.FormatControl
Imports GrapeCity.Win.Editors

Partial Public Class FormSikyuNaiyou
   Inherits System.Windows.Forms.Form

#Region "列挙体"
   ''' <summary>
   ''' TYPE_CORRECT marks editing an existing grid row, which changes both the duplicate check and
   ''' the contract check in InputCheck.
   ''' </summary>
   Private Enum EditType
      TYPE_NEW = 0
      TYPE_CORRECT = 1
      TYPE_OFF = 2
   End Enum
#End Region

#Region "privateフィールド"
   ''' <summary>
   ''' This connection is used for master-list lookups, while the contract count in InputCheck goes
   ''' through the shared ComDB.
   ''' </summary>
   Private ComDBSvc As IxtaTix.ClassComDB
#End Region

#Region "コントロール"
#End Region

#Region "privateメソッド"

   Private Function InputCheck() As Boolean
      Dim SikyuURT As Integer          '支給開始日
      Dim SikyuUBT As Integer          '支給終了日
      Dim SikyuSEQ As Integer
      Dim vntValue As Object
      Dim strSQLCmd As String
      Dim dblSikyuJikan As Double

      ' 支給開始日チェック
      If GcDateFrom.Value Is Nothing Then
         MsgBox("支給開始日を入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
         GcDateFrom.Focus()
         Return False
      Else
         SikyuURT = CInt(Format(GcDateFrom.Value, "yyyyMMdd"))
      End If

      ' An empty end date becomes 99999999, so the period is treated as open-ended and sorts after
      ' any yyyyMMdd start in the overlap test.
      SikyuUBT = CInt(IIf(GcDateTo.Value Is Nothing, 99999999, Format(GcDateTo.Value, "yyyyMMdd")))

      ' 日付の逆転チェック
      If SikyuURT > SikyuUBT Then
         MsgBox("支給開始日と終了日が逆転しています。", MsgBoxStyle.Exclamation, "ゆう！ケア")
         GcDateTo.Focus()
         Return False
      End If

      ' サービス種類チェック
      If ComboSvcSyurui.SelectedIndex < 0 Then
         MsgBox("サービス種類を選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
         ComboSvcSyurui.Focus()
         Return False
      End If

      ' サービス内容チェック
      If ComboSvcNaiyou.SelectedIndex < 0 Then
         MsgBox("サービス内容を選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
         ComboSvcNaiyou.Focus()
         Return False
      End If

      ' 重複チェック
      For SikyuSEQ = 1 To FGridSikyu.Rows.Count - 1

         ' Row 0 is never checked, and in correct mode the row being edited is skipped so it
         ' cannot clash with itself.
         If (EditMode = EditType.TYPE_CORRECT And SikyuSEQ = SikyuRowNo) = False Then
            If (FGridSikyu.Item(SikyuSEQ, 0) = Mid(ComboSvcSyurui.Text, 1, 2)) And _
               (FGridSikyu.GetUserData(SikyuSEQ, 2) = Mid(ComboSvcNaiyou.Text, 1, 2)) Then

               ' This is an inclusive overlap test. For example, an existing row 5..10 and a new
               ' range 8..99999999 give 5 <= 99999999 and 10 >= 8, so the row is rejected.
               If CType(FGridSikyu.GetUserData(SikyuSEQ, 4), Integer) <= SikyuUBT And _
                  CType(FGridSikyu.GetUserData(SikyuSEQ, 5), Integer) >= SikyuURT Then

                  MsgBox("同種のサービスがすでに登録されています。" & vbCrLf & "期間が重複するサービスは登録できません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                  GcDateFrom.Focus()
                  Return False
               End If
            End If
         End If
      Next


      '-----------------------------------------------------------------
      ' サービス内容が修正の場合は、登録されている
      ' 契約情報がないかどうかをチェックする
      ' ある場合は保存しない。
      '-----------------------------------------------------------------
      If EditMode = EditType.TYPE_CORRECT Then     '修正のとき
         ' The contract check runs only when the kind or content code differs from what the edited
         ' row held.
         If FGridSikyu.Item(SikyuRowNo, 0) <> Mid(ComboSvcSyurui.Text, 1, 2) Or _
            FGridSikyu.GetUserData(SikyuRowNo, 2) <> Mid(ComboSvcNaiyou.Text, 1, 2) Then
            ' 契約情報の検索
            strSQLCmd = "SELECT COUNT(*) FROM T026_Keiyaku AS T026"
            strSQLCmd = strSQLCmd & " INNER JOIN T025_JkySkyNx AS T025"
            strSQLCmd = strSQLCmd & " ON (T026.ShikyuuKanriID = T025.ShikyuuKanriID"
            strSQLCmd = strSQLCmd & " AND T026.SvcSyuruiCD = T025.SvcSyuruiCD"
            strSQLCmd = strSQLCmd & " AND T026.SvcNx1CD = T025.SvcNx1CD)"

            ' The supply management ID comes from column 7 of the selected history row.
            strSQLCmd = strSQLCmd & " WHERE T025.ShikyuuKanriID = " & CInt(FGridRireki.Item(FGridRireki.Row, 7))
            strSQLCmd = strSQLCmd & " AND T025.SvcSyuruiCD = '" & FGridSikyu.Item(SikyuRowNo, 0) & "'"
            strSQLCmd = strSQLCmd & " AND T025.SvcNx1CD = '" & FGridSikyu.GetUserData(SikyuRowNo, 2) & "'"
            strSQLCmd = strSQLCmd & " AND T025.SvcNx2CD = '00'"
            ' These two conditions keep only contracts whose period overlaps the service row's
            ' period.
            strSQLCmd = strSQLCmd & " AND T026.FromDay <= T025.ToDay"
            strSQLCmd = strSQLCmd & " AND T026.ToDay >= T025.FromDay"

            vntValue = New Object
            ' If the query fails, the method returns False without showing a message of its own.
            If ComDB.GetScalar(strSQLCmd, vntValue, True) = False Then
               Return False
            End If
            If CInt(vntValue) > 0 Then
               MsgBox("このサービスは契約情報作成済みです。" & vbCrLf & _
                      "サービス内容を変更する場合は、先に" & vbCrLf & _
                      "契約情報を削除してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
               ComboSvcSyurui.Focus()
               Return False
            End If
         End If
      End If
      '-----------------------------------------------------------------
      Dim ans As MsgBoxResult
      ' This flag is set when any visible quantity panel holds zero. For example, 0 h 0 min gives
      ' 0 + 0/60 = 0 and sets it, while 1 h 30 min gives 1.5 and does not. An empty hour field
      ' skips the time test.
      Dim sikyuuFlg As Boolean = False
      If Me.PanelSikyuuTime.Visible = True Then
         If Me.GcNumberSikyuuH.Value IsNot Nothing Then
            dblSikyuJikan = Me.GcNumberSikyuuH.Value + (GcNumberSikyuuM.Value / 60)
            If dblSikyuJikan = 0 Then
               sikyuuFlg = True
            End If
         End If
      End If
      If Me.PanelSikyuuCount.Visible = True Then
         If Me.GcNumberSikyuuC.Value = 0 Then
            sikyuuFlg = True
         End If
      End If

      If Me.PanelSikyuuDay.Visible = True Then
         If Me.GcNumberSikyuuD.Value = 0 Then
            sikyuuFlg = True
         End If
      End If

      If sikyuuFlg = True Then
         ans = MsgBox("支給量が入力されていません。" & vbCrLf & _
                "このまま保存してもよろしいですか？", MsgBoxStyle.Question Or MsgBoxStyle.OkCancel, "ゆう！ケア")

         ' Cancel rejects the save, and OK lets validation pass even with a zero quantity.
         If ans = vbCancel Then
            Return False
         End If
      End If
      Return True
   End Function

   ''' <summary>
   ''' The combo is refilled with content codes for service type SvcCD that are valid in month
   ''' NenGetu. If the connection cannot be opened, the combo is left empty.
   ''' </summary>
   Private Sub SvcNaiyouComboSet(ByVal SvcCD As String, ByVal NenGetu As String)

      Dim OleDbReader As OleDb.OleDbDataReader

      Dim strSQL As String

      ComboSvcNaiyou.Items.Clear()               ' コンボボックス初期化

      If ComDBSvc.OpenConnection() = False Then
         Exit Sub
      End If

      ' サービス内容情報を取得
      strSQL = "SELECT SvcNx1CD,SvcNx1Mei"
      strSQL = strSQL & " FROM M902_ShikyuCDList"
      strSQL = strSQL & " WHERE SvcSyuruiCD = '" & Replace(SvcCD, "'", "''") & "'"
      ' Codes whose second character is '9' are never offered.
      strSQL = strSQL & " AND Mid(SvcNx1CD,2,1) <> '9'"
      ' Appending "31" and "01" to NenGetu keeps master rows whose FromDay..ToDay period overlaps
      ' that month.
      strSQL = strSQL & " AND FromDay <= " & NenGetu & "31"
      strSQL = strSQL & " AND ToDay >= " & NenGetu & "01"
      strSQL = strSQL & " ORDER BY SvcNx1CD"
      OleDbReader = Nothing

      If ComDBSvc.OpenReader(OleDbReader, strSQL) = True Then

         Do Until OleDbReader.Read = False
            ComboSvcNaiyou.Items.Add(OleDbReader("SvcNx1CD").ToString & ":" & OleDbReader("SvcNx1Mei").ToString)
         Loop
         OleDbReader.Close()

      End If

      ComDBSvc.CloseConnection()

      ' The first item is preselected so that InputCheck's SelectedIndex test passes unless the
      ' list is empty.
      If ComboSvcNaiyou.Items.Count > 0 Then
         ComboSvcNaiyou.SelectedIndex = 0
      End If

   End Sub

#End Region

End Class
