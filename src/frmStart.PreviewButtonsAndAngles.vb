' Handles the start form's input checks, the render start and stop buttons, and a degree picker
' for gauge angles. Each listed position, scale and font-size box has its text replaced by
' TextKontrolle's result when it validates, and no handler cancels the focus change. The scroll
' bar and txtDegree mirror each other in hundredths of a degree. Set Min and Set Max copy that
' degree into the min or max angle box of the selected Speed, RPM, Fuel or Turbo tab, moving
' negative min angles up by 360 and positive max angles down by 360. Start and Stop swap the two
' buttons' enabled state, and Stop also clears bolRunning.
Partial Public Class frmStart
    Inherits System.Windows.Forms.Form

    Private Sub txtTRACTIONLIGHT_POS_X_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTRACTIONLIGHT_POS_X.Validating
        ' Because sender is typed Object, .Text is resolved by late binding, which needs Option
        ' Strict off. e.Cancel is never set, so focus moves on whatever TextKontrolle returns.
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtTRACTIONLIGHT_POS_Y_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTRACTIONLIGHT_POS_Y.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtTRACTIONLIGHT_WIDTH_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTRACTIONLIGHT_WIDTH.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtTRACTIONLIGHT_HEIGHT_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTRACTIONLIGHT_HEIGHT.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFONTPOSITION_POS_X_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTPOSITION_POS_X.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFONTPOSITION_POS_Y_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTPOSITION_POS_Y.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFONTPOSITION_SCALE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTPOSITION_SCALE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFONTPOSITION_FONTSIZE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTPOSITION_FONTSIZE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFONTLAP_POS_X_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTLAP_POS_X.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFONTLAP_POS_Y_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTLAP_POS_Y.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFONTLAP_SCALE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTLAP_SCALE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFONTLAP_FONTSIZE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTLAP_FONTSIZE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFONTSPLIT_POS_X_1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTSPLIT_POS_X_1.Validating
        ' Only the first split position has scale and font-size handlers here; positions 2 and 3
        ' get X and Y only.
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFONTSPLIT_POS_Y_1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTSPLIT_POS_Y_1.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFONTSPLIT_SCALE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTSPLIT_SCALE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFONTSPLIT_FONTSIZE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTSPLIT_FONTSIZE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFONTSPLIT_POS_X_2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTSPLIT_POS_X_2.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFONTSPLIT_POS_Y_2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTSPLIT_POS_Y_2.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFONTSPLIT_POS_X_3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTSPLIT_POS_X_3.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFONTSPLIT_POS_Y_3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTSPLIT_POS_Y_3.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFONTLAPTIME_POS_X_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTLAPTIME_POS_X.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFONTLAPTIME_POS_Y_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTLAPTIME_POS_Y.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFONTLAPTIME_SCALE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTLAPTIME_SCALE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFONTLAPTIME_FONTSIZE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTLAPTIME_FONTSIZE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub cmdStopRender_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStopRender.Click
        ' Only the shared bolRunning flag is cleared here. Nothing waits for rendering to end
        ' before Start is enabled again.
        bolRunning = False
        cmdStartRender.Enabled = True
        cmdStopRender.Enabled = False
    End Sub

    Private Sub cmdStartRender_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStartRender.Click

        ' Nothing happens unless a car is chosen in cmbCar.
        If cmbCar.Text <> "" Then
            cmdStartRender.Enabled = False
            cmdStopRender.Enabled = True

            ' All four gauge tabs call the same Start. On any other tab Start is not called, but
            ' the buttons above are already swapped, so Stop must be pressed to enable Start
            ' again.
            If TabControl1.SelectedTab.Text = "Speed" Then
                Start()
            End If
            If TabControl1.SelectedTab.Text = "RPM" Then
                Start()
            End If
            If TabControl1.SelectedTab.Text = "Fuel" Then
                Start()
            End If
            If TabControl1.SelectedTab.Text = "Turbo" Then
                Start()
            End If
        End If
    End Sub

    Private Sub scroll_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles scroll.Scroll
        ' The bar's Value holds hundredths of a degree, so 4550 shows as 45.50. The decimal mark
        ' follows the current culture.
        txtDegree.Text = Format((scroll.Value / 100), "0.00")
    End Sub

    Private Sub cmdSetMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetMin.Click
        Dim dblVal As Double

        ' An empty or non-numeric degree box sets nothing; letters bring TextKontrolle's prompt.
        If TextKontrolle(txtDegree.Text) = "" Then Exit Sub

        Select Case TabControl1.SelectedTab.Text
            Case "Speed"
                ' The implicit conversion reads the number with the current culture.
                dblVal = txtDegree.Text
                ' Negative angles are shifted up by a full turn, so -30 becomes 180+(180-30)=330.
                ' Zero and positive values pass unchanged.
                If dblVal < 0 Then dblVal = 180 + (180 + dblVal)
                ' Str always writes a period as the decimal mark and a leading space for
                ' non-negative numbers. The result then goes through TextKontrolle like typed
                ' input.
                txtSPEED_MIN_ANGLE.Text = TextKontrolle(Str(dblVal))
            ' The RPM, Fuel and Turbo cases repeat the Speed steps, each against its own min angle
            ' box.
            Case "RPM"
                dblVal = txtDegree.Text
                If dblVal < 0 Then dblVal = 180 + (180 + dblVal)
                txtRPM_MIN_ANGLE.Text = TextKontrolle(Str(dblVal))
            Case "Fuel"
                dblVal = txtDegree.Text
                If dblVal < 0 Then dblVal = 180 + (180 + dblVal)
                txtFUEL_MIN_ANGLE.Text = TextKontrolle(Str(dblVal))
            Case "Turbo"
                dblVal = txtDegree.Text
                If dblVal < 0 Then dblVal = 180 + (180 + dblVal)
                txtTURBO_MIN_ANGLE.Text = TextKontrolle(Str(dblVal))
        End Select
    End Sub

    Private Sub cmdSetMax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetMax.Click
        Dim dblVal As Double

        ' An empty or non-numeric degree box sets nothing; letters bring TextKontrolle's prompt.
        If TextKontrolle(txtDegree.Text) = "" Then Exit Sub

        ' A tab other than the four gauge names matches no case and writes nothing.
        Select Case TabControl1.SelectedTab.Text
            Case "Speed"
                ' The implicit conversion reads the number with the current culture.
                dblVal = txtDegree.Text
                ' Positive angles are shifted down by a full turn, so 30 becomes
                ' -180-(180-30)=-330. Zero and negative values pass unchanged, so a max angle set
                ' here is never positive, while a min angle is never negative.
                If dblVal > 0 Then dblVal = -180 - (180 - dblVal)
                ' Same Str and TextKontrolle pass as in cmdSetMin, written to the max angle box of
                ' the tab.
                txtSPEED_MAX_ANGLE.Text = TextKontrolle(Str(dblVal))
            Case "RPM"
                dblVal = txtDegree.Text
                If dblVal > 0 Then dblVal = -180 - (180 - dblVal)
                txtRPM_MAX_ANGLE.Text = TextKontrolle(Str(dblVal))
            Case "Fuel"
                dblVal = txtDegree.Text
                If dblVal > 0 Then dblVal = -180 - (180 - dblVal)
                txtFUEL_MAX_ANGLE.Text = TextKontrolle(Str(dblVal))
            Case "Turbo"
                dblVal = txtDegree.Text
                If dblVal > 0 Then dblVal = -180 - (180 - dblVal)
                txtTURBO_MAX_ANGLE.Text = TextKontrolle(Str(dblVal))
        End Select
    End Sub

    Private Sub txtDegree_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDegree.TextChanged
        ' The bar follows only numeric text strictly between -180 and 180. Exactly 180, -180 or
        ' anything wider leaves the bar where it was.
        If txtDegree.Text <> "" Then
            If IsNumeric(txtDegree.Text) Then
                ' Comparing the String with a number converts it to Double by late binding, using
                ' the current culture.
                If txtDegree.Text > -180 Then
                    If txtDegree.Text < 180 Then
                        ' The product is converted to the Integer Value, so 12.5 gives 1250.
                        ' Setting Value in code does not raise Scroll, so this does not write back
                        ' into txtDegree.
                        scroll.Value = txtDegree.Text * 100
                    End If
                End If
            End If
        End If
    End Sub
End Class
