' Lets the user pick font colors for the display's text elements and normalizes the text of layout
' fields when they lose focus. Every color button reuses the single Color1 dialog. Each one forces
' it to full-open mode, shows it modally and, only on OK, writes the chosen color into its paired
' text box as four Dec2Hex pieces in alpha, red, green, blue order. Each Validating handler passes
' its box's current text through TextKontrolle and writes the result straight back. Because Color1
' is shared, the color last confirmed by any button is the one preselected when the next button
' opens it.
Partial Public Class frmStart
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validating runs as focus leaves the box. Text is read and written through the untyped sender
    ''' by late binding, so this relies on Option Strict being off and on sender exposing a Text
    ''' property. e.Cancel is never set, so focus always moves on whatever TextKontrolle returns.
    ''' </summary>
    Private Sub txtFONTGEAR_FONTSIZE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTGEAR_FONTSIZE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    ''' <summary>
    ''' All color buttons below follow this pattern. The text box changes only when the dialog
    ''' returns OK, and closing or cancelling leaves the earlier text as it was.
    ''' </summary>
    Private Sub cmdGearFontColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGearFontColor.Click

        ' Set again before every ShowDialog so the custom-color panel is always expanded,
        ' whichever button used the dialog before.
        Color1.FullOpen = True
        If Color1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The order is alpha, red, green, blue. For an opaque pure red this builds
            ' Dec2Hex(255) & Dec2Hex(255) & Dec2Hex(0) & Dec2Hex(0), so the box's width and format
            ' follow from whatever Dec2Hex returns for each byte.
            txtFONTGEAR_FONTCOLOR.Text = Dec2Hex(Color1.Color.A) & Dec2Hex(Color1.Color.R) & Dec2Hex(Color1.Color.G) & Dec2Hex(Color1.Color.B)
        End If

    End Sub

    ''' <summary>
    ''' Same shared dialog, so the RPM color starts from the last color confirmed anywhere on this
    ''' form rather than from what the RPM box currently holds.
    ''' </summary>
    Private Sub cmdRPMFontColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRPMFontColor.Click

        Color1.FullOpen = True
        If Color1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtFONTRPM_FONTCOLOR.Text = Dec2Hex(Color1.Color.A) & Dec2Hex(Color1.Color.R) & Dec2Hex(Color1.Color.G) & Dec2Hex(Color1.Color.B)
        End If

    End Sub

    Private Sub cmdSpeedFontColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSpeedFontColor.Click

        Color1.FullOpen = True
        If Color1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtFONTSPEED_FONTCOLOR.Text = Dec2Hex(Color1.Color.A) & Dec2Hex(Color1.Color.R) & Dec2Hex(Color1.Color.G) & Dec2Hex(Color1.Color.B)
        End If

    End Sub

    ''' <summary>
    ''' The shift color is stored in the RPM font group's txtFONTRPM_FONTSHIFTCOLOR box, next to the
    ''' normal RPM font color, and not in the shift-light layout fields validated further down.
    ''' </summary>
    Private Sub cmdFontShiftColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFontShiftColor.Click

        Color1.FullOpen = True
        If Color1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtFONTRPM_FONTSHIFTCOLOR.Text = Dec2Hex(Color1.Color.A) & Dec2Hex(Color1.Color.R) & Dec2Hex(Color1.Color.G) & Dec2Hex(Color1.Color.B)
        End If

    End Sub

    Private Sub cmdLapTimeFontColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLapTimeFontColor.Click

        Color1.FullOpen = True
        If Color1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtFONTLAPTIME_FONTCOLOR.Text = Dec2Hex(Color1.Color.A) & Dec2Hex(Color1.Color.R) & Dec2Hex(Color1.Color.G) & Dec2Hex(Color1.Color.B)
        End If

    End Sub

    ''' <summary>
    ''' Split time has its own color box, separate from lap time, so the two can be colored
    ''' independently.
    ''' </summary>
    Private Sub cmdSplitTimeFontColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSplitTimeFontColor.Click

        Color1.FullOpen = True
        If Color1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtFONTSPLIT_FONTCOLOR.Text = Dec2Hex(Color1.Color.A) & Dec2Hex(Color1.Color.R) & Dec2Hex(Color1.Color.G) & Dec2Hex(Color1.Color.B)
        End If

    End Sub

    Private Sub cmdLapFontColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLapFontColor.Click

        Color1.FullOpen = True
        If Color1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtFONTLAP_FONTCOLOR.Text = Dec2Hex(Color1.Color.A) & Dec2Hex(Color1.Color.R) & Dec2Hex(Color1.Color.G) & Dec2Hex(Color1.Color.B)
        End If

    End Sub

    Private Sub cmdPositionFontColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPositionFontColor.Click

        Color1.FullOpen = True
        If Color1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtFONTPOSITION_FONTCOLOR.Text = Dec2Hex(Color1.Color.A) & Dec2Hex(Color1.Color.R) & Dec2Hex(Color1.Color.G) & Dec2Hex(Color1.Color.B)
        End If

    End Sub

    Private Sub cmdFuelFontColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFuelFontColor.Click

        Color1.FullOpen = True
        If Color1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Last of the color buttons. A new text element needs its own handler in this same
            ' form, with its own Handles clause and target box.
            txtFONTFUEL_FONTCOLOR.Text = Dec2Hex(Color1.Color.A) & Dec2Hex(Color1.Color.R) & Dec2Hex(Color1.Color.G) & Dec2Hex(Color1.Color.B)
        End If

    End Sub

#Region "Validating"

    ''' <summary>
    ''' One handler per layout box for the fuel gauge, fuel text, turbo gauge, fuel warning, pit
    ''' light and shift light. They are all identical, so any rule on what counts as valid input
    ''' lives only in TextKontrolle.
    ''' </summary>
    Private Sub txtFUEL_POS_X_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFUEL_POS_X.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFUEL_POS_Y_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFUEL_POS_Y.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFUEL_WIDTH_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFUEL_WIDTH.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFUEL_HEIGHT_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFUEL_HEIGHT.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    ''' <summary>
    ''' Minimum and maximum are normalized independently, and nothing in this file compares them, so
    ''' their relative order is left to whatever later reads the values.
    ''' </summary>
    Private Sub txtFUEL_MIN_VALUE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFUEL_MIN_VALUE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFUEL_MAX_VALUE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFUEL_MAX_VALUE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    ''' <summary>
    ''' The angle pair gets the same treatment as the value pair. No range or unit check happens
    ''' here beyond TextKontrolle.
    ''' </summary>
    Private Sub txtFUEL_MIN_ANGLE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFUEL_MIN_ANGLE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFUEL_MAX_ANGLE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFUEL_MAX_ANGLE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    ''' <summary>
    ''' These FONTFUEL boxes belong to the fuel text label. Along with txtFONTGEAR_FONTSIZE at the
    ''' top, they are the only font-group fields validated in this file.
    ''' </summary>
    Private Sub txtFONTFUEL_POS_X_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTFUEL_POS_X.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFONTFUEL_POS_Y_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTFUEL_POS_Y.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFONTFUEL_SCALE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTFUEL_SCALE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFONTFUEL_FONTSIZE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFONTFUEL_FONTSIZE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    ''' <summary>
    ''' The turbo handlers mirror the fuel gauge set one for one: position, size, value range and
    ''' angle range.
    ''' </summary>
    Private Sub txtTURBO_POS_X_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTURBO_POS_X.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtTURBO_POS_Y_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTURBO_POS_Y.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtTURBO_WIDTH_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTURBO_WIDTH.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtTURBO_HEIGHT_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTURBO_HEIGHT.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtTURBO_MIN_VALUE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTURBO_MIN_VALUE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtTURBO_MAX_VALUE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTURBO_MAX_VALUE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtTURBO_MIN_ANGLE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTURBO_MIN_ANGLE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtTURBO_MAX_ANGLE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTURBO_MAX_ANGLE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    ''' <summary>
    ''' The fuel warning has a single VALUE box instead of a min/max pair, and it is normalized the
    ''' same way as the rest.
    ''' </summary>
    Private Sub txtFUELWARN_POS_X_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFUELWARN_POS_X.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFUELWARN_POS_Y_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFUELWARN_POS_Y.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFUELWARN_WIDTH_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFUELWARN_WIDTH.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFUELWARN_HEIGHT_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFUELWARN_HEIGHT.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtFUELWARN_VALUE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFUELWARN_VALUE.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    ''' <summary>
    ''' The pit light has only position and size boxes, with no value or angle fields to normalize.
    ''' </summary>
    Private Sub txtPITLIGHT_POS_X_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPITLIGHT_POS_X.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtPITLIGHT_POS_Y_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPITLIGHT_POS_Y.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtPITLIGHT_WIDTH_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPITLIGHT_WIDTH.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtPITLIGHT_HEIGHT_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPITLIGHT_HEIGHT.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    ''' <summary>
    ''' The handled control is named txtSHIFTLIGHT_POX_X. A Handles clause must match the field name
    ''' exactly, so renaming the control in the designer also means changing this clause, or the
    ''' handler stops being wired.
    ''' </summary>
    Private Sub txtSHIFTLIGHT_POX_X_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSHIFTLIGHT_POX_X.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtSHIFTLIGHT_POS_Y_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSHIFTLIGHT_POS_Y.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    Private Sub txtSHIFTLIGHT_WIDTH_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSHIFTLIGHT_WIDTH.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

    ''' <summary>
    ''' Adding a new layout box needs another handler in this form, because nothing attaches
    ''' TextKontrolle to controls automatically.
    ''' </summary>
    Private Sub txtSHIFTLIGHT_HEIGHT_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSHIFTLIGHT_HEIGHT.Validating
        sender.Text = TextKontrolle(sender.Text)
    End Sub

#End Region

End Class
