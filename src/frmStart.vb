' Holds the control fields of a Windows Forms form as one part of a partial class, and the
' DesignerGenerated attribute marks it for the Windows Forms designer. Each WithEvents field lets
' handlers declared with Handles on that field attach automatically whenever a control is assigned
' to it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmStart
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These fields are Friend, so any code in the same assembly can read or replace a control;
    ''' assigning a new one moves Handles-based handlers from the old instance to the new one.
    ''' </summary>
    Friend WithEvents txtBack_POS_X As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtBACK_POS_Y As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtBACK_WIDTH As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtBACK_HEIGHT As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents cmdGearFontColor As System.Windows.Forms.Button
    ''' <summary>
    ''' A ColorDialog is a component rather than a control, so it never appears on the form surface.
    ''' </summary>
    Friend WithEvents Color1 As System.Windows.Forms.ColorDialog
    Friend WithEvents cmdRPMFontColor As System.Windows.Forms.Button
    Friend WithEvents cmdSpeedFontColor As System.Windows.Forms.Button
    Friend WithEvents cmdFontShiftColor As System.Windows.Forms.Button
    Friend WithEvents cmdFuelFontColor As System.Windows.Forms.Button
    Friend WithEvents cmdPositionFontColor As System.Windows.Forms.Button
    Friend WithEvents cmdLapFontColor As System.Windows.Forms.Button
    Friend WithEvents cmdLapTimeFontColor As System.Windows.Forms.Button
    Friend WithEvents cmdSplitTimeFontColor As System.Windows.Forms.Button
    Friend WithEvents cmbFUEL_DIRECTION As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSPEED_DIRECTION As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRPM_DIRECTION As System.Windows.Forms.ComboBox
    Friend WithEvents cmbGEAR_DIRECTION As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTURBO_DIRECTION As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSPEED_TYP As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdStopRender As System.Windows.Forms.Button
    Friend WithEvents txtDegree As System.Windows.Forms.TextBox
    Friend WithEvents cmdSetMin As System.Windows.Forms.Button
    Friend WithEvents cmdSetMax As System.Windows.Forms.Button

    ''' <summary>
    ''' Public and not initialised here, so it stays Nothing until some caller assigns it; any code
    ''' reading it must handle that case.
    ''' </summary>
    Public GaugesFolder As String
End Class
