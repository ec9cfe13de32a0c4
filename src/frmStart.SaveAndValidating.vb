' Keeps the start form's settings text boxes in a consistent form and lets the user save them.
' Each Validating handler passes the box's current text to TextKontrolle and writes the returned
' string back into that same box, so the value is rewritten whenever WinForms validates the
' control, typically as focus leaves it. No handler sets e.Cancel, so a rewrite never keeps focus
' in the box, and whatever TextKontrolle returns is accepted as the new text. The save button
' calls INISchreiben without arguments, so saving works from whatever state the form holds at the
' moment of the click.
Partial Public Class frmStart
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When the button's CausesValidation is True (the WinForms default), the Validating handler of
    ''' the box that had focus runs before this Click. As a result, the last edited box has already
    ''' passed through TextKontrolle when INISchreiben is called.
    ''' </summary>
    Private Sub cmdSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSpeichern.Click

        ' INISchreiben returns no result that is checked here, and any exception it lets escape
        ' propagates out of this click handler.
        INISchreiben()

    End Sub

    ''' <summary>
    ''' The handlers below all share one body, and only the Handles clause ties each one to its box.
    ''' A new box therefore needs its own handler, or it can be appended to an existing Handles list
    ''' such as Handles a.Validating, b.Validating.
    ''' </summary>
    Private Sub txtSPEED_POS_X_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSPEED_POS_X.Validating
        ' sender is declared As Object, so .Text is resolved by late binding at run time. This
        ' needs Option Strict Off, and it throws a MissingMemberException if the sender has no
        ' Text member.
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    ''' <summary>
    ''' Using sender instead of the field txtSPEED_POS_Y keeps the body identical across handlers,
    ''' so it can be copied unchanged to another box.
    ''' </summary>
    Private Sub txtSPEED_POS_Y_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSPEED_POS_Y.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    ''' <summary>
    ''' Validating fires only after the user leaves the box, so the user sees the rewritten text
    ''' once focus has moved away. Typing is never altered keystroke by keystroke.
    ''' </summary>
    Private Sub txtSPEED_WIDTH_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSPEED_WIDTH.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtSPEED_HEIGHT_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSPEED_HEIGHT.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    ''' <summary>
    ''' Each box is checked on its own, and no handler here compares a pair of boxes such as a
    ''' minimum and a maximum value.
    ''' </summary>
    Private Sub txtSPEED_MAX_VALUE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSPEED_MAX_VALUE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    ''' <summary>
    ''' Angle boxes go through the same TextKontrolle call as pixel positions and sizes. Any range
    ''' specific to angles depends on what TextKontrolle itself does.
    ''' </summary>
    Private Sub txtSPEED_MIN_ANGLE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSPEED_MIN_ANGLE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtSPEED_MAX_ANGLE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSPEED_MAX_ANGLE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtSPEED_DIRECTION_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtSPEED_TYP_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    ''' <summary>
    ''' The font boxes for each gauge follow the same pattern. Scale and font size get no separate
    ''' treatment from the position boxes.
    ''' </summary>
    Private Sub txtFONTSPEED_POS_X_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTSPEED_POS_X.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtFONTSPEED_POS_Y_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTSPEED_POS_Y.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtFONTSPEED_SCALE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTSPEED_SCALE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtFONTSPEED_FONTSIZE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTSPEED_FONTSIZE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    ''' <summary>
    ''' This handler sits after the font handlers but behaves like the other speed boxes. The order
    ''' of handlers in the class has no effect on which one runs first, because that depends only on
    ''' how focus moves between controls.
    ''' </summary>
    Private Sub txtSPEED_MIN_VALUE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSPEED_MIN_VALUE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    ''' <summary>
    ''' txtBack_POS_X differs in case from txtBACK_POS_Y. VB identifiers are case-insensitive, so
    ''' the Handles clause still binds to the declared field.
    ''' </summary>
    Private Sub txtBack_POS_X_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtBack_POS_X.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtBACK_POS_Y_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtBACK_POS_Y.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtBACK_WIDTH_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtBACK_WIDTH.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtBACK_HEIGHT_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtBACK_HEIGHT.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    ''' <summary>
    ''' Each RPM box is wired separately, and the CancelEventArgs e is received but never read or
    ''' changed.
    ''' </summary>
    Private Sub txtRPM_POS_X_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtRPM_POS_X.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtRPM_POS_Y_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtRPM_POS_Y.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtRPM_WIDTH_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtRPM_WIDTH.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtRPM_HEIGHT_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtRPM_HEIGHT.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    ''' <summary>
    ''' The same processing applies whether the box holds a position, a size, a value or an angle.
    ''' TextKontrolle receives only the string, not the box it came from.
    ''' </summary>
    Private Sub txtRPM_MIN_VALUE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtRPM_MIN_VALUE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtRPM_MAX_VALUE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtRPM_MAX_VALUE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtRPM_MIN_ANGLE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtRPM_MIN_ANGLE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtRPM_MAX_ANGLE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtRPM_MAX_ANGLE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtRPM_DIRECTION_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtFONTRPM_POS_X_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTRPM_POS_X.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtFONTRPM_POS_Y_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTRPM_POS_Y.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtFONTRPM_SCALE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTRPM_SCALE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtFONTRPM_FONTSIZE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTRPM_FONTSIZE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    ''' <summary>
    ''' Nothing here converts the text to a number. The box keeps a String, and TextKontrolle alone
    ''' decides its form.
    ''' </summary>
    Private Sub txtGEAR_POS_X_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtGEAR_POS_X.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtGEAR_POS_Y_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtGEAR_POS_Y.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtGEAR_WIDTH_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtGEAR_WIDTH.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtGEAR_HEIGHT_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtGEAR_HEIGHT.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtGEAR_MIN_VALUE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtGEAR_MIN_VALUE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtGEAR_MAX_VALUE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtGEAR_MAX_VALUE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtGEAR_MIN_ANGLE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtGEAR_MIN_ANGLE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtGEAR_MAX_ANGLE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtGEAR_MAX_ANGLE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtGEAR_DIRECTION_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtFONTGEAR_POS_X_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTGEAR_POS_X.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    Private Sub txtFONTGEAR_POS_Y_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTGEAR_POS_Y.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub
    ''' <summary>
    ''' If TextKontrolle throws, the exception escapes this Validating handler and the box keeps its
    ''' old text, because the assignment runs only after the call returns.
    ''' </summary>
    Private Sub txtFONTGEAR_SCALE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTGEAR_SCALE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

End Class
