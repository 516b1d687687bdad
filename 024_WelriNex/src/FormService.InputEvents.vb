' Event handlers for a service-entry form keep the main grid's end-date cell, the enabled state of
' related inputs and the highlight colors of radio buttons in step with what the user picks. The
' date and checkbox handlers do nothing while EventFlg is False, so code that fills controls
' itself can turn it off to avoid writing back into the grid. The service radio handler splits the
' button caption into a code and a name, stores them in shared fields and then calls
' ServiceDetailSet to load that service's details. Other handlers switch between pairs of numeric
' inputs and let certain arrow keys reach the radio buttons.
Imports System.Drawing

Partial Public Class FormService
    Inherits System.Windows.Forms.Form

#Region " メンバー定数宣言 "

#End Region

#Region "月間表と提供票確認外ロジック"

    Private Sub GcDateTo_ValueChanged(sender As Object, e As EventArgs) Handles GcDateTo.ValueChanged
        If EventFlg = False Then
            Exit Sub
        End If
        ' Writes to column 2 of the grid's current row: an empty date shows "無期限", otherwise the
        ' displayed text with every space removed.
        FGridMain.Item(FGridMain.Row, 2) = IIf(GcDateTo.Value Is Nothing, "無期限", Replace(Me.GcDateTo.Text, " ", ""))
    End Sub

    Private Sub CheckTo_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckTo.CheckedChanged
        If EventFlg = False Then
            Exit Sub
        End If
        ' Checking copies the start date's Number as the initial end date; unchecking locks the
        ' box and resets Number to 0.
        If CheckTo.Checked = True Then
            Me.GcDateTo.Enabled = True
            Me.GcDateTo.Number = Me.GcDateFrom.Number
        Else
            Me.GcDateTo.Enabled = False
            Me.GcDateTo.Number = 0
        End If
    End Sub

    Private Sub RadioService_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioService11.CheckedChanged, RadioService12.CheckedChanged, _
                    RadioService13.CheckedChanged, RadioService15.CheckedChanged, _
                    RadioService22.CheckedChanged, RadioService23.CheckedChanged, _
                    RadioService24.CheckedChanged, RadioService31.CheckedChanged, _
                    RadioService32.CheckedChanged, RadioService33.CheckedChanged, _
                    RadioService34.CheckedChanged, RadioService41.CheckedChanged, _
                    RadioService42.CheckedChanged, RadioService43.CheckedChanged, _
                    RadioService44.CheckedChanged, RadioService45.CheckedChanged, _
                    RadioService46.CheckedChanged, RadioService51.CheckedChanged, _
                    RadioService52.CheckedChanged, RadioService81.CheckedChanged, _
                    RadioService82.CheckedChanged, RadioService83.CheckedChanged, _
                    RadioService84.CheckedChanged, RadioService85.CheckedChanged, _
                    RadioService86.CheckedChanged, RadioService91.CheckedChanged, _
                    RadioService92.CheckedChanged, RadioService93.CheckedChanged, _
                    RadioService94.CheckedChanged, RadioService95.CheckedChanged

        With DirectCast(eventSender, System.Windows.Forms.RadioButton)
            ' One handler serves all service buttons; a selection change raises the event on both
            ' the newly checked and the unchecked button, and the Checked test tells the two
            ' apart.
            If DirectCast(eventSender, System.Windows.Forms.RadioButton).Checked Then
                DirectCast(eventSender, System.Windows.Forms.RadioButton).BackColor = Color.LightCoral
                ' Mid is 1-based, so a caption such as "11 X" gives code "11" and name "X"; the
                ' third character is skipped as a separator.
                SelectServiceCD = Mid(.Text, 1, 2)
                SelectServiceName = Mid(.Text, 4)
                GroupService.Text = .Text
                ServiceDetailSet()
            Else
                ' The unchecked button's code is kept as the previous selection, and its color
                ' goes back to the group background.
                SelectOldServiceCD = Mid(.Text, 1, 2)
                DirectCast(eventSender, System.Windows.Forms.RadioButton).BackColor = GroupServiceCD.BackColor
            End If
        End With

    End Sub

#End Region

#Region "サービス内容入力外ロジック"

    Private Sub RadioSvc24TankiKbn_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioSvc24TankiKbn1.CheckedChanged, _
                                                                                                                                    RadioSvc24TankiKbn2.CheckedChanged

        With DirectCast(eventSender, System.Windows.Forms.RadioButton)
            ' Only the newly checked button acts, so the pair's two events do not both run the
            ' combo logic.
            If .Checked = False Then Exit Sub
            ' The first button disables the combo and clears its selection (-1); the other enables
            ' it and selects item 0.
            If eventSender Is Me.RadioSvc24TankiKbn1 Then
                Me.ComboSvc24HontaiSisetu.Enabled = False
                Me.ComboSvc24HontaiSisetu.SelectedIndex = -1
            Else
                Me.ComboSvc24HontaiSisetu.Enabled = True
                Me.ComboSvc24HontaiSisetu.SelectedIndex = 0
            End If
        End With

    End Sub

#End Region

#Region "その他計画外ロジック"

    Private Sub RadioFoodDay_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles RadioFoodDay.PreviewKeyDown
        Select Case e.KeyCode
            Case Keys.Right, Keys.Down
                ' Marking the arrow key as an input key hands it to the button as an ordinary key
                ' press instead of having it used for navigation.
                e.IsInputKey = True
            Case Else
        End Select
    End Sub

    Private Sub RadioFoodMeal_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles RadioFoodMeal.PreviewKeyDown
        Select Case e.KeyCode
            Case Keys.Left, Keys.Up
                ' Same handling as RadioFoodDay, but for Left and Up.
                e.IsInputKey = True
            Case Else
        End Select
    End Sub

    Private Sub RadioLightDay_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles RadioLightDay.PreviewKeyDown
        Select Case e.KeyCode
            Case Keys.Left, Keys.Up
                ' Left and Up are treated as input keys here, as for RadioFoodMeal.
                e.IsInputKey = True
            Case Else
        End Select
    End Sub

    Private Sub RadioLightMonth_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles RadioLightMonth.PreviewKeyDown
        Select Case e.KeyCode
            Case Keys.Right, Keys.Down
                ' Right and Down are treated as input keys here, as for RadioFoodDay.
                e.IsInputKey = True
            Case Else
        End Select
    End Sub

    Private Sub RadioFood_CheckedChanged(sender As Object, e As EventArgs) Handles RadioFoodDay.CheckedChanged, RadioFoodMeal.CheckedChanged
        With DirectCast(sender, RadioButton)
            If .Checked Then
                ' A checked button is tinted light cyan; an unchecked one takes the group box's
                ' color.
                .BackColor = Color.FromArgb(192, 255, 255)
                ' Per-meal mode enables the breakfast, lunch and supper counts and disables the
                ' daily count; daily mode does the reverse.
                If sender Is Me.RadioFoodMeal Then
                    Me.GcNumberBreakfast.Enabled = True
                    Me.GcNumberLunch.Enabled = True
                    Me.GcNumberSupper.Enabled = True
                    Me.GcNumberFoodDay.Enabled = False
                Else
                    Me.GcNumberBreakfast.Enabled = False
                    Me.GcNumberLunch.Enabled = False
                    Me.GcNumberSupper.Enabled = False
                    Me.GcNumberFoodDay.Enabled = True

                End If
            Else
                .BackColor = Me.GroupHosokuKyufu.BackColor
            End If
        End With
    End Sub

    Private Sub RadioLight_CheckedChanged(sender As Object, e As EventArgs) Handles RadioLightDay.CheckedChanged, RadioLightMonth.CheckedChanged
        With DirectCast(sender, RadioButton)
            If .Checked Then
                .BackColor = Color.FromArgb(192, 255, 255)
                ' Only one of the daily and monthly number boxes is enabled at a time, matching
                ' the checked button.
                If sender Is Me.RadioLightDay Then
                    Me.GcNumberLightDay.Enabled = True
                    Me.GcNumberLightMonth.Enabled = False
                Else
                    Me.GcNumberLightDay.Enabled = False
                    Me.GcNumberLightMonth.Enabled = True

                End If
            Else
                .BackColor = Me.GroupHosokuKyufu.BackColor
            End If
        End With
    End Sub

    Private Sub NumUDSyoguGensan_GotFocus(sender As Object, e As EventArgs) Handles NumUDSyoguGensan.GotFocus
        ' Child control 1 is cast to TextBox and its whole text is selected, so typed digits
        ' replace the current value.
        DirectCast(Me.NumUDSyoguGensan.Controls.Item(1), TextBox).SelectAll()
    End Sub

    Private Sub NumUDSyoguGensan_KeyDown(sender As Object, e As KeyEventArgs) Handles NumUDSyoguGensan.KeyDown
        If e.KeyCode = Keys.Delete Then
            ' Suppressing the key press keeps the Delete key from changing the text.
            e.SuppressKeyPress = True
        End If
    End Sub

#End Region

End Class
