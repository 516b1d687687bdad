' A selection dialog that fills a grid with service-provider numbers and names read from the
' other-provider master, then lets the user pick rows by button or double-click. The select
' handler joins the chosen rows' numbers and names into two comma-separated strings, which the two
' read-only properties expose. A shared flag, set when nothing is selected, makes FormClosing
' cancel one close and then clear itself.
Option Strict Off
Option Explicit On

Imports IxtaTix.ClassComData

Public Class FormServiceJigyo

    ''' <summary>
    ''' Set by ButtonSelect_Click on an empty selection; FormClosing consumes it to cancel exactly
    ''' one close and then resets it.
    ''' </summary>
    Dim CancelFlg As Boolean = False
    Dim SelectJigyoNo As String = ""
    Dim SelectJigyoName As String = ""

    Private Sub FormServiceJigyo_Load( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs _
           ) Handles MyBase.Load

        Dim dBCom As IxtaTix.ClassComData
        Dim RS As DataSet
        Dim IntR As Integer
        Dim Ret As Boolean

        Me.Text = "サービス事業者選択"

        'グリッドの設定
        Me.FGridJigyo.Rows.Count = 1

        'その他事業所ファイルから該当の事業所情報を取る
        RS = New DataSet()
        dBCom = New IxtaTix.ClassComData()
        Ret = dBCom.OtherJgMasterRead(RS, IxtaTix.ClassComData.OtherJgType.ServiceJg, "OtherJgy")
        dBCom = Nothing
        ' On a failed read the grid keeps only its header row.
        If Ret = False Then
            RS.Dispose()
            Exit Sub
        End If

        ' Row 0 is the header, so data row IntR goes to grid row IntR + 1; e.g. 3 records give 4
        ' grid rows.
        Me.FGridJigyo.Rows.Count = RS.Tables(0).Rows.Count + 1

        For IntR = 0 To RS.Tables(0).Rows.Count - 1
            With RS.Tables(0).Rows(IntR)
                Me.FGridJigyo.Item(IntR + 1, 0) = .Item("JgyNo").ToString()
                Me.FGridJigyo.Item(IntR + 1, 1) = .Item("JgyMei").ToString()
            End With
        Next

        RS.Dispose()

    End Sub

    Private Sub FormServiceJigyo_FormClosing( _
                ByVal sender As Object, _
                ByVal e As System.Windows.Forms.FormClosingEventArgs _
            ) Handles MyBase.FormClosing
        If CancelFlg = True Then
            e.Cancel = True
            CancelFlg = False
        End If
    End Sub

    ''' <summary>
    ''' Double-click reuses the select logic, including the empty-selection check.
    ''' </summary>
    Private Sub FGridJigyo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FGridJigyo.DoubleClick
        Me.ButtonSelect.PerformClick()
    End Sub

    Private Sub ButtonSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelect.Click
        Dim i As Integer

        '選択がなければ、処理をキャンセル
        If Me.FGridJigyo.Rows.Selected.Count = 0 Then
            MsgBox("追加する事業者を選択してください。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            CancelFlg = True
            Exit Sub
        End If

        For i = 0 To Me.FGridJigyo.Rows.Selected.Count - 1
            ' A comma goes before every item except the first, so numbers and names stay aligned
            ' by position, e.g. "01,02" with "A,B".
            If Len(SelectJigyoNo) > 0 Then
                SelectJigyoNo = SelectJigyoNo & ","
                SelectJigyoName = SelectJigyoName & ","
            End If
            SelectJigyoNo = SelectJigyoNo & Me.FGridJigyo.Item(Me.FGridJigyo.Rows.Selected(i).Index, 0)
            SelectJigyoName = SelectJigyoName & Me.FGridJigyo.Item(Me.FGridJigyo.Rows.Selected(i).Index, 1)
        Next
    End Sub

#Region "プロパティ"

    ''' <summary>
    ''' Returns the comma-joined numbers as Object; an empty string if nothing was selected.
    ''' </summary>
    Public ReadOnly Property JigyoNo() As Object
        Get

            Return SelectJigyoNo

        End Get
    End Property

    Public ReadOnly Property JigyoName() As Object
        Get

            Return SelectJigyoName

        End Get
    End Property

#End Region

End Class
