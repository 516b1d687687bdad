' Lists the chosen parent services in start-time order in a grid, with a row for each gap between
' one service and the next, and lets the user mark each real gap as 空き時間 or 運転. The caller sets
' OyaSvcIDList before showing the form, and the load handler builds the grid from it. The OK
' handler then copies the gaps marked 運転 into UntenTime and UntenCount, which the caller reads
' through the read-only properties after DialogResult OK.
Imports System.Windows.Forms

Public Class FormSpaceEdit

    ''' <summary>
    ''' Placed as-is inside the SQL IN ( ... ) clause, so it must already be a list that is valid
    ''' there.
    ''' </summary>
    Private OyaIDList As String
    Private UntenCount As Integer
    ''' <summary>
    ''' Each entry is the "start,end" text of one gap marked 運転, in grid order.
    ''' </summary>
    Private UntenTime() As String

    '==========================================================================================
    '■プロパティ
    '【Set】親サービスIDリスト
    Public WriteOnly Property OyaSvcIDList() As String

        Set(ByVal pOyaSvcIDList As String)
            OyaIDList = pOyaSvcIDList
        End Set
    End Property

    '【Get】設定した運転回数
    Public ReadOnly Property UntenRecCount() As Integer

        Get
            Return UntenCount
        End Get
    End Property

    '【Get】運転時間帯(開始,終了)
    Public ReadOnly Property UntenTimeInfo() As String()

        Get
            Return UntenTime
        End Get
    End Property


    '==========================================================================================
    '■フォームイベント

    'コンボリスト作成
    Private Sub FormSpaceEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim sqlstr1 As String

        Dim dtReader As OleDb.OleDbDataReader
        Dim clsProc As DordaVo.ClassComProc

        Dim gRet As Boolean = False


        'ＤＢのオープン
        If Not ComDB.OpenConnection Then
            Call Me.Close()
            '■終了
            Exit Sub
        End If


        'コンボの追加
        With FGridService
            ' Keeps only the header row. Service rows then fall at odd indices 1, 3, 5 and gap
            ' rows at the even indices between them, and the OK handler depends on that layout.
            .Rows.Count = 1

            '空き時間 運転
            Dim strCombo As String = "空き時間|運転"
            Dim style As C1.Win.C1FlexGrid.CellStyle = FGridService.Styles.Add("Aki")
            style.ComboList = strCombo

            Dim dt As DateTime
            Dim rng As C1.Win.C1FlexGrid.CellRange
            Dim i As Integer

            'サービスの期間取得
            sqlstr1 = "SELECT T031.SvcNx1AMei" & _
                      ", T036.StartTime, T036.EndTime" & _
                      " FROM T031_OyaSvc AS T031" & _
                      " INNER JOIN T036_OyaSvcHojo AS T036" & _
                      " ON T031.FutariFlg = T036.FutariFlg" & _
                      " AND T031.OyaSvcID = T036.OyaSvcID" & _
                      " WHERE T036.RcdType = 0" & _
                      " AND T031.OyaSvcID IN (" & OyaIDList & ")" & _
                      " ORDER BY T036.StartTime"


            dtReader = Nothing
            If ComDB.OpenReader(dtReader, sqlstr1) Then

                clsProc = New DordaVo.ClassComProc

                While dtReader.Read

                    With FGridService
                        .Rows.Add()
                        i = .Rows.Count - 1

                        ' From the second service on, a gap row is written first, while dt still
                        ' holds the previous service's EndTime. E.g. 9:00–10:00 then 11:00–12:00
                        ' gives gap row 2 showing 10:00～11:00 with the combo. If the next start is
                        ' not later than dt, the gap row shows only ～ and is locked.
                        If i > 1 Then
                            .Item(i, 1) = "～"
                            If dtReader("StartTime") > dt Then
                                .Item(i, 0) = dt
                                .Item(i, 2) = dtReader("StartTime")

                                rng = FGridService.GetCellRange(i, 3)
                                rng.Style = style
                            Else
                                .Rows(i).AllowEditing = False
                            End If

                            .Rows.Add()
                            i = .Rows.Count - 1
                        End If

                        .Item(i, 0) = dtReader("StartTime")
                        .Item(i, 1) = "～"
                        .Item(i, 2) = dtReader("EndTime")
                        .Item(i, 3) = dtReader("SvcNx1AMei")
                        .Rows(i).AllowEditing = False

                        ' Kept so the next record can fill in its gap row.
                        dt = dtReader("EndTime")

                    End With

                End While

                dtReader.Close()
                dtReader = Nothing

                clsProc = Nothing

                gRet = True

            End If

        End With

        'ＤＢのクローズ
        ComDB.CloseConnection()


        ' Reached when the query could not be opened. The connection is already closed, and the
        ' form shuts without setting DialogResult.
        If Not gRet Then
            Call Me.Close()
            '■終了
            Exit Sub
        End If

    End Sub

    'OKボタン
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click

        If MsgBox("この内容でサービスを集計します。" & vbNewLine & vbNewLine & "よろしいですか？", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "ゆう！ケア") = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        '■画面のコントロールに入力されたデータを退避 
        UntenCount = 0

        With FGridService
            Dim i As Integer
            ' Visits only the even gap rows. Locked or unchosen gaps never hold 運転, so they are
            ' skipped.
            For i = 2 To .Rows.Count - 1 Step 2
                If .Item(i, 3) = "運転" Then
                    ' Grows the array by one for each chosen gap, so its length matches
                    ' UntenCount.
                    ReDim Preserve UntenTime(UntenCount)
                    UntenTime(UntenCount) = .Item(i, 0).ToString & "," & .Item(i, 2).ToString
                    UntenCount = UntenCount + 1
                End If
            Next i

        End With

        ' Tells the caller that UntenRecCount and UntenTimeInfo now hold the user's choices.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub


End Class
